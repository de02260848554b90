''' <summary>
''' Saves the form's settings to a key=value text config under the user's local app data folder and
''' loads them back into Form1's controls and the shared globalvariables fields. SaveSettingsSub
''' rewrites the whole file each time, with one line per setting and one repeated key for each list
''' entry. It then adds or removes the current user's Run registry value to match the
''' start-with-Windows checkbox. LoadSettingsSub applies lines in file order, choosing a setting by
''' which key text the line contains. If reading fails before any line arrives, it calls
''' SaveSettingsSub to create the file from the form's current state.
''' </summary>
Public Class SettingsCodeFile
    Public Shared Sub SaveSettingsSub()
        ' CreateDirectory does nothing when the folder already exists, and it must run first
        ' because StreamWriter cannot create missing folders, so the first save would otherwise
        ' fail.
        IO.Directory.CreateDirectory(globalvariables.localappdata & "\ValdaNix\Easy System Utility\")
        Dim path As String = globalvariables.localappdata & "\ValdaNix\Easy System Utility\config.txt"
        ' This StreamWriter constructor overwrites rather than appends, so any key not written
        ' below is dropped from the file on this save.
        Using outputFile As New System.IO.StreamWriter(path)
            'Minimise to System Tray
            If Form1.Settings_Minimise_System_Tray_CheckBox.Checked = True Then
                outputFile.WriteLine("Minimise-System-Tray=True")
            Else
                outputFile.WriteLine("Minimise-System-Tray=False")
            End If
            'Auto Clean Settings
            If Form1.Settings_AutoClean_CheckBox.Checked = True Then
                outputFile.WriteLine("Auto-Clean-Enabled=True")
                ' Saving also applies the setting straight away by switching the timer on or off,
                ' not just recording it.
                Form1.AutoCleanTimer.Enabled = True
                ' These three checks are independent, so a combo text matching none of them writes
                ' no task or time lines, and GlobalAutoCleanTaskTime keeps its old value.
                If Form1.Settings_AutoClean_Task_ComboBox.Text = "Daily" Then
                    outputFile.WriteLine("Auto-Clean-Task-ComboBox=Daily")
                    ' The stored time is the next run: the picker value plus one interval. For
                    ' example, 08:00 on day 10 is written as 08:00 on day 11, and converted to
                    ' text in the current culture, which CDate in LoadSettingsSub must parse back.
                    Dim dt As DateTime = Form1.Settings_AutoClean_DateTimePicker.Value
                    dt = dt.AddDays(1)
                    outputFile.WriteLine("Auto-Clean-Task-Time=" & dt)
                    globalvariables.GlobalAutoCleanTaskTime = CStr(dt)
                End If
                If Form1.Settings_AutoClean_Task_ComboBox.Text = "Weekly" Then
                    outputFile.WriteLine("Auto-Clean-Task-ComboBox=Weekly")
                    Dim wt As DateTime = Form1.Settings_AutoClean_DateTimePicker.Value
                    wt = wt.AddDays(7)
                    outputFile.WriteLine("Auto-Clean-Task-Time=" & wt)
                    globalvariables.GlobalAutoCleanTaskTime = CStr(wt)
                End If
                If Form1.Settings_AutoClean_Task_ComboBox.Text = "Monthly" Then
                    outputFile.WriteLine("Auto-Clean-Task-ComboBox=Monthly")
                    Dim mt As DateTime = Form1.Settings_AutoClean_DateTimePicker.Value
                    ' AddMonths clamps to the last valid day, so a picker on the 31st moves to the
                    ' 30th when the next month has 30 days.
                    mt = mt.AddMonths(1)
                    outputFile.WriteLine("Auto-Clean-Task-Time=" & mt)
                    globalvariables.GlobalAutoCleanTaskTime = CStr(mt)
                End If
            Else
                outputFile.WriteLine("Auto-Clean-Enabled=False")
                Form1.AutoCleanTimer.Enabled = False
            End If
            'Run Clean Windows Startup Settings
            If Form1.Settings_Clean_On_Windows_Startup_CheckBox.Checked = True Then
                outputFile.WriteLine("Run-Clean-On-Windows-Startup=True")
            Else
                outputFile.WriteLine("Run-Clean-On-Windows-Startup=False")
            End If
            'Launch Items List Settings
            For Each item In Form1.Launch_Tab_ListBox.Items
                ' Items are written in list order, and LoadSettingsSub adds them back in that
                ' order.
                outputFile.WriteLine("Launch-Items-List=" & item.ToString)
            Next
            'Clean Items CheckedListbox Settings
            ' Each entry is saved by its name, without the " N.NN MB" that a run adds to it.
            For Each item1 In Form1.Clean_Tab_CheckedListBox.CheckedItems
                outputFile.WriteLine("Clean-Items-List-Checked=" & System.Text.RegularExpressions.Regex.Replace(item1.ToString, " [0-9.,]+ MB$", ""))
            Next
            'Clean Items Softwares CheckedListbox Settings
            For Each item1 In Form1.Clean_Tab_Software_CheckedListBox.CheckedItems
                ' Software items share the "Clean-Items-List-Checked=" key with the main clean
                ' list; on load, each saved name is tried against both lists.
                outputFile.WriteLine("Clean-Items-List-Checked=" & item1.ToString)
            Next
            'Start with Windows
            If Form1.Settings_Start_With_Windows_CheckBox.Checked = True Then
                outputFile.WriteLine("ESU-Start-With-Windows=True")
            Else
                outputFile.WriteLine("ESU-Start-With-Windows=False")
            End If
            'Quick Clean System Tray option
            If Form1.Settings_Quick_Clean_System_Tray_CheckBox.Checked = True Then
                outputFile.WriteLine("Quick-Clean-System-Tray=True")
            Else
                outputFile.WriteLine("Quick-Clean-System-Tray=False")
            End If
            'Selected Language
            outputFile.WriteLine("Settings-ESU-Language=" & Form1.Settings_Language_ComboBox.Text)
            'Custom Include Custom Paths
            For Each item In Form1.Settings_Tab_Custom_Include_Custom_Paths_ListBox.Items
                outputFile.WriteLine("Custom-Include-Items-List=" & item.ToString)
            Next
            'Custom Exclude Custom Paths
            For Each item In Form1.Settings_Tab_Custom_Exclude_Custom_Paths_ListBox.Items
                outputFile.WriteLine("Custom-Exclude-Items-List=" & item.ToString)
            Next
            'Share Usage Analytics
            outputFile.WriteLine("EnableAnalytics=" & Form1.Settings_Share_Usage_Analytics_CheckBox.Checked)
            'Ad Popup Next Shown Date
            If NotificationWindowForm.AD_Popup_Shown_Label.Text = "True" Then
                outputFile.WriteLine("APU=" & DateTime.Now)
            Else
                outputFile.WriteLine("APU=" & globalvariables.adpopupdate)
            End If
            If NotificationWindowForm.Feedback_Popup_Shown_Label.Text = "True" Then
                outputFile.WriteLine("APU2=" & DateTime.Now)
            Else
                outputFile.WriteLine("APU2=" & globalvariables.feedbackpopupdate)
            End If

            ' APU3 is written only when the ad popup was shown, so otherwise the key disappears
            ' from the file on this save.
            If NotificationWindowForm.AD_Popup_Shown_Label.Text = "True" Then
                outputFile.WriteLine("APU3=" & globalvariables.pushadpopup)
            End If
        End Using
        ' The registry step runs after the Using block has closed and flushed the file, so a
        ' registry failure cannot affect the saved config.
        If Form1.Settings_Start_With_Windows_CheckBox.Checked = True Then
            Try
                Dim registryKey As Microsoft.Win32.RegistryKey
                ' Opening with writable = True is needed for SetValue; when the key is missing,
                ' CreateSubKey returns it already open for writing.
                registryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)
                If registryKey Is Nothing Then
                    registryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run")
                End If
                ' Quoting the executable path keeps a path with spaces as one command, and
                ' "-wstart" is passed as a separate argument.
                registryKey.SetValue("Easy System Utility", $"""{Application.ExecutablePath}"" -wstart")
                registryKey.Close()
            Catch ex As Exception

            End Try
        End If
        ' Checked again rather than through Else, and the empty Catch blocks leave registry errors
        ' silent, so the config save still counts as done.
        If Form1.Settings_Start_With_Windows_CheckBox.Checked = False Then
            Try
                Dim registryKey As Microsoft.Win32.RegistryKey
                registryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)
                If registryKey IsNot Nothing Then
                    ' A value that does not exist is no error here, so the key is still closed. The
                    ' empty Catch absorbs any access error.
                    registryKey.DeleteValue("Easy System Utility", False)
                    registryKey.Close()
                End If
            Catch ex As Exception

            End Try
        End If
    End Sub
    Public Shared Sub LoadSettingsSub()
        ' A string flag that turns "True" once any line has been read; the outer Catch uses it to
        ' tell a missing or unreadable file from a failure partway through.
        Dim checkconfigcontents As String = "False"
        Try
            ' ReadLines opens the file lazily, so a missing file throws on the first pass of the
            ' loop, inside the outer Try.
            For Each line As String In System.IO.File.ReadLines(globalvariables.localappdata & "\ValdaNix\Easy System Utility\config.txt")
                Try
                    ' settingValue is shared by all the checks below. Each key is found with
                    ' Contains anywhere in the line, not at its start, so a list entry whose text
                    ' holds another key would also trigger that key.
                    Dim settingValue As String = line
                    checkconfigcontents = "True"
                    If line.Contains("Minimise-System-Tray=") Then
                        settingValue = settingValue.Replace("Minimise-System-Tray=", "")
                        Form1.Settings_Minimise_System_Tray_CheckBox.Checked = CBool(settingValue)
                    End If
                    ' Without the Pro flag these four keys are ignored, the controls keep their
                    ' defaults, and the next save writes those defaults over the stored values.
                    If globalvariables.GlobalActivatePro = "True" Then
                        If line.Contains("Auto-Clean-Enabled=") Then
                            settingValue = settingValue.Replace("Auto-Clean-Enabled=", "")
                            ' CBool and CDate throw on text they cannot convert; the inner Catch
                            ' then skips the rest of this line only.
                            Form1.Settings_AutoClean_CheckBox.Checked = CBool(settingValue)
                        End If
                        If line.Contains("Auto-Clean-Task-ComboBox=") Then
                            settingValue = settingValue.Replace("Auto-Clean-Task-ComboBox=", "")
                            Form1.Settings_AutoClean_Task_ComboBox.Text = settingValue
                        End If
                        If line.Contains("Auto-Clean-Task-Time=") Then
                            settingValue = settingValue.Replace("Auto-Clean-Task-Time=", "")
                            Form1.Settings_AutoClean_DateTimePicker.Value = CDate(settingValue)
                            ' The raw saved text is kept as the global time rather than the parsed
                            ' date, so its format is whatever SaveSettingsSub wrote.
                            globalvariables.GlobalAutoCleanTaskTime = settingValue
                        End If
                        If line.Contains("Run-Clean-On-Windows-Startup=") Then
                            settingValue = settingValue.Replace("Run-Clean-On-Windows-Startup=", "")
                            Form1.Settings_Clean_On_Windows_Startup_CheckBox.Checked = CBool(settingValue)
                        End If
                    End If
                    If line.Contains("Launch-Items-List=") Then
                        settingValue = settingValue.Replace("Launch-Items-List=", "")
                        ' Items.Add does not clear old entries, so calling this load twice on the
                        ' same form duplicates launch items and custom paths.
                        Form1.Launch_Tab_ListBox.Items.Add(settingValue)
                        ' Inserting at index 0 puts each later launch item above the earlier ones,
                        ' so the tray menu shows them in reverse file order.
                        Form1.System_Tray_ContextMenuStrip.Items.Insert(0, New ToolStripMenuItem(settingValue))
                    End If
                    If line.Contains("Clean-Items-List-Checked=") Then
                        settingValue = settingValue.Replace("Clean-Items-List-Checked=", "")
                        ' FindString returns the first item that starts with the text, ignoring
                        ' case, or -1. The saved name has its size suffix removed, so it still
                        ' matches an item whose text has " N.NN MB" added.
                        Dim targetIndex As Integer = Form1.Clean_Tab_CheckedListBox.FindString(settingValue)
                        Dim targetIndex2 As Integer = Form1.Clean_Tab_Software_CheckedListBox.FindString(settingValue)
                        If targetIndex <> -1 Then
                            Form1.Clean_Tab_CheckedListBox.SetItemChecked(targetIndex, True) ' Sets the item as checked
                        End If
                        ' A name found in both lists checks an item in each, since the key does
                        ' not record which list it came from.
                        If targetIndex2 <> -1 Then
                            Form1.Clean_Tab_Software_CheckedListBox.SetItemChecked(targetIndex2, True) ' Sets the item as checked
                        End If
                    End If
                    If line.Contains("ESU-Start-With-Windows=") Then
                        settingValue = settingValue.Replace("ESU-Start-With-Windows=", "")
                        Form1.Settings_Start_With_Windows_CheckBox.Checked = CBool(settingValue)
                    End If
                    If line.Contains("Quick-Clean-System-Tray=") Then
                        settingValue = settingValue.Replace("Quick-Clean-System-Tray=", "")
                        Form1.Settings_Quick_Clean_System_Tray_CheckBox.Checked = CBool(settingValue)
                    End If
                    If line.Contains("Settings-ESU-Language=") Then
                        settingValue = settingValue.Replace("Settings-ESU-Language=", "")
                        Form1.Settings_Language_ComboBox.Text = settingValue
                        ' Only these seven names set a code; any other name leaves the code combo
                        ' as it was.
                        If settingValue = "English" Then
                            Form1.Settings_Language_Code_ComboBox.Text = "EN"
                        End If
                        If settingValue = "Arabic" Then
                            Form1.Settings_Language_Code_ComboBox.Text = "AR"
                        End If
                        If settingValue = "Italian" Then
                            Form1.Settings_Language_Code_ComboBox.Text = "IT"
                        End If
                        If settingValue = "Polish" Then
                            Form1.Settings_Language_Code_ComboBox.Text = "PL"
                        End If
                        If settingValue = "French" Then
                            Form1.Settings_Language_Code_ComboBox.Text = "FR"
                        End If
                        If settingValue = "German" Then
                            Form1.Settings_Language_Code_ComboBox.Text = "DE"
                        End If
                        If settingValue = "Spanish" Then
                            Form1.Settings_Language_Code_ComboBox.Text = "ES"
                        End If
                    End If
                    If line.Contains("Custom-Include-Items-List=") Then
                        settingValue = settingValue.Replace("Custom-Include-Items-List=", "")
                        Form1.Settings_Tab_Custom_Include_Custom_Paths_ListBox.Items.Add(settingValue)
                    End If
                    If line.Contains("Custom-Exclude-Items-List=") Then
                        settingValue = settingValue.Replace("Custom-Exclude-Items-List=", "")
                        Form1.Settings_Tab_Custom_Exclude_Custom_Paths_ListBox.Items.Add(settingValue)
                    End If
                    If line.Contains("EnableAnalytics=") Then
                        settingValue = settingValue.Replace("EnableAnalytics=", "")
                        Form1.Settings_Share_Usage_Analytics_CheckBox.Checked = CBool(settingValue)
                    End If
                    ' The popup values stay as strings in globalvariables and are written back
                    ' unchanged by SaveSettingsSub unless a popup was shown.
                    If line.Contains("APU=") Then
                        settingValue = settingValue.Replace("APU=", "")
                        globalvariables.adpopupdate = settingValue
                    End If
                    ' "APU2=" does not contain "APU=", so these keys never overwrite each other.
                    If line.Contains("APU2=") Then
                        settingValue = settingValue.Replace("APU2=", "")
                        globalvariables.feedbackpopupdate = settingValue
                    End If
                    If line.Contains("APU3=") Then
                        settingValue = settingValue.Replace("APU3=", "")
                        globalvariables.pushadpopup = settingValue
                    End If
                Catch ex As Exception
                    ' A line that cannot be read is skipped, and the lines after it still load.
                End Try
            Next
        Catch ex As Exception
            ' Only a failure before the first line is read (for example, a missing file) writes a
            ' fresh config from the current form state. A failure to read on from the file leaves it
            ' as it is.
            If checkconfigcontents = "False" Then
                ' SaveSettingsSub creates the folder and file, so the next load finds a config
                ' built from the current controls.
                SaveSettingsSub()
            End If
        End Try
    End Sub
End Class

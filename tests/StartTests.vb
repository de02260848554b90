
''' <summary>
''' Checks start-up in two ways. One test launches the built program as a separate mono process with
''' a fresh HOME and waits for its first config file. The others run on the shared UI thread: one
''' checks that settings saved through the form come back after Reopen_Main_Form, and the other
''' checks that usage events reach the analytics file only while sharing is ticked. The settings
''' test saves back the values it changed.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub First_Start_Opens_The_Window_And_Writes_Config_Under_A_New_Home()
        Dim home = New_Folder()
        ' HOME/.local/share is where local application data falls on Mono when XDG_DATA_HOME is
        ' unset, so that variable is cleared below to keep the program from using the test
        ' runner's own setting.
        Dim configPath = Path.Combine(home, ".local", "share", "ValdaNix", "Easy System Utility", "config.txt")
        ' The assembly path is quoted so that a path with spaces stays a single argument to mono.
        Dim start As New ProcessStartInfo("mono", """" & GetType(Easy_System_Utility.Form1).Assembly.Location & """") With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        start.EnvironmentVariables("HOME") = home
        start.EnvironmentVariables("XDG_DATA_HOME") = Nothing
        Using program = Process.Start(start)
            Dim output As New Text.StringBuilder()
            ' Both streams go into one buffer, which becomes the failure message if the program
            ' exits early.
            AddHandler program.OutputDataReceived, Sub(s, e) output.AppendLine(e.Data)
            AddHandler program.ErrorDataReceived, Sub(s, e) output.AppendLine(e.Data)
            ' Asynchronous reads keep both pipes drained, so the child cannot block on a full
            ' output buffer.
            program.BeginOutputReadLine()
            program.BeginErrorReadLine()
            Dim deadline = DateTime.Now.AddSeconds(60)
            ' Polls every 200 ms until the config appears, the program exits, or 60 seconds pass,
            ' whichever comes first.
            While Not File.Exists(configPath) AndAlso Not program.HasExited AndAlso DateTime.Now < deadline
                Threading.Thread.Sleep(200)
            End While
            ' The extra two seconds let a crash that happens after the config is written show up
            ' as an exit before the check.
            Threading.Thread.Sleep(2000)
            Dim stillRunning = Not program.HasExited
            ' The child is killed before any assertion, so a failing assertion does not leave it
            ' running.
            If stillRunning Then program.Kill()
            Assert.True(stillRunning, output.ToString())
            Assert.True(File.Exists(configPath))
            Assert.Contains("Minimise-System-Tray=", File.ReadAllText(configPath))
            ' An exception printed to either stream fails the test even if the process stayed up.
            Assert.DoesNotContain("Exception", output.ToString())
        End Using
    End Sub

    <Fact>
    Public Sub Saved_Settings_Come_Back_When_The_Window_Loads_Again()
        Run(Sub()
                Dim mainForm = Main_Form()
                mainForm.Settings_Minimise_System_Tray_CheckBox.Checked = True
                mainForm.Settings_Quick_Clean_System_Tray_CheckBox.Checked = True
                ' The path is added to the list directly, so only the save and the load are
                ' tested.
                mainForm.Settings_Tab_Custom_Exclude_Custom_Paths_ListBox.Items.Add("/kept/out")
                Raise(mainForm.Main_TabControl_Settings_Label, "Click")
                Raise(mainForm.Settings_Save_Button, "Click")
                ' The saved label turning visible is the form's confirmation that the save ran.
                Assert.True(mainForm.Settings_Save_Button_Saved_Label.Visible)
                Dim reopened = Reopen_Main_Form()
                Assert.NotSame(mainForm, reopened)
                Assert.True(reopened.Settings_Minimise_System_Tray_CheckBox.Checked)
                ' The quick clean setting shows after reload as the clean saved selection tray
                ' item being available.
                Assert.True(reopened.CleanSavedSelectionToolStripMenuItem.Available)
                Assert.Contains("/kept/out", reopened.Settings_Tab_Custom_Exclude_Custom_Paths_ListBox.Items.Cast(Of String))
                ' The values are cleared and saved again so later tests start from unticked boxes
                ' and an empty exclude list.
                reopened.Settings_Minimise_System_Tray_CheckBox.Checked = False
                reopened.Settings_Quick_Clean_System_Tray_CheckBox.Checked = False
                reopened.Settings_Tab_Custom_Exclude_Custom_Paths_ListBox.Items.Clear()
                Raise(reopened.Settings_Save_Button, "Click")
            End Sub)
    End Sub

    <Fact>
    Public Sub An_Event_Is_Recorded_Only_While_Sharing_Is_Ticked()
        Run(Sub()
                Dim mainForm = Main_Form()
                Dim analyticsPath = Path.Combine(App_Data, "analytics.txt")
                mainForm.Settings_Share_Usage_Analytics_CheckBox.Checked = False
                ' Deleting first starts the check from no file; File.Delete does nothing if the
                ' file is already missing.
                File.Delete(analyticsPath)
                Raise(mainForm.Main_TabControl_Finder_Label, "Click")
                Assert.False(File.Exists(analyticsPath))
                mainForm.Settings_Share_Usage_Analytics_CheckBox.Checked = True
                Raise(mainForm.Main_TabControl_Finder_Label, "Click")
                ' The whole file must be exactly one line, a date and time followed by "Finder -
                ' Menu Button", so only the second click was recorded.
                Assert.Matches("^\d{4}-\d\d-\d\dT[\d:]+ Finder - Menu Button\r?\n$", File.ReadAllText(analyticsPath))
            End Sub)
    End Sub

End Class

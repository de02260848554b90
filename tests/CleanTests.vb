''' <summary>
''' Drives the Clean tab of the running main form the way a user would and checks what happens on
''' disk, in the lists and on the progress bar. Each test builds its own files under the user's
''' local application data folder, ticks only the entries it needs, raises the button's Click event
''' and then waits until the log box has text. Tests that change shared state (exclusions, settings,
''' the auto-clean time) undo it before they end, so later tests start from the same point.
''' </summary>
Public Class CleanTests

    ''' <summary>
    ''' Real per-user folder; the Temp and Firefox profile files the tests make are created beneath
    ''' it.
    ''' </summary>
    Private ReadOnly Local As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)

    ''' <summary>
    ''' Creates any missing parent folders first, so deep paths work, then writes size zero bytes; a
    ''' size of 0 gives an empty file.
    ''' </summary>
    Private Shared Function Make_File(filePath As String, size As Integer) As String
        Directory.CreateDirectory(Path.GetDirectoryName(filePath))
        File.WriteAllBytes(filePath, New Byte(size - 1) {})
        Return filePath
    End Function

    ''' <summary>
    ''' Sets every item in both lists, checking only those whose text starts with one of the
    ''' entries. Matching by prefix still finds an item after an analysis has added its size, as in
    ''' "Temporary Files 1.50 MB". IndexOf finds the first item with that text.
    ''' </summary>
    Private Shared Sub Tick_Only(mainForm As Easy_System_Utility.Form1, ParamArray entries() As String)
        For Each cleanList In {mainForm.Clean_Tab_CheckedListBox, mainForm.Clean_Tab_Software_CheckedListBox}
            For Each itemText As String In cleanList.Items.Cast(Of String).ToList()
                cleanList.SetItemChecked(cleanList.Items.IndexOf(itemText), entries.Any(Function(entry) itemText.StartsWith(entry)))
            Next
        Next
    End Sub

    ''' <summary>Ticks only the named entries, presses the button and waits for the run to end.</summary>
    Private Shared Sub Run_Clean_Tab(mainForm As Easy_System_Utility.Form1, button As Button, ParamArray entries() As String)
        Tick_Only(mainForm, entries)
        ' The log box is emptied first, so the wait below ends on this run's output and not on an
        ' earlier run's.
        mainForm.Clean_Tab_RichTextBox.Text = ""
        Raise(button, "Click")
        Assert.True(Pump_Until(Function() mainForm.Clean_Tab_RichTextBox.Text <> ""))
        ' One progress step per ticked entry; this holds only when each entry matches exactly one
        ' item.
        Assert.Equal(entries.Length, mainForm.Clean_Tab_ProgressBar.Maximum)
        Assert.Equal(entries.Length, mainForm.Clean_Tab_ProgressBar.Value)
    End Sub

    <Fact>
    Public Sub Analyze_Shows_The_Size_Of_A_Ticked_Entry_And_Removes_Nothing()
        Run(Sub()
                Dim mainForm = Main_Form()
                ' 1572864 bytes is 1.5 × 1048576, which the list shows as "1.50 MB".
                Dim tempFile = Make_File(Path.Combine(Local, "Temp", "analyze", "big.tmp"), 1572864)
                Run_Clean_Tab(mainForm, mainForm.Clean_Tab_Analyze_Button, "Temporary Files")
                Assert.Contains("Temporary Files 1.50 MB", mainForm.Clean_Tab_CheckedListBox.CheckedItems.Cast(Of String))
                Assert.True(File.Exists(tempFile))
                Assert.Contains("big.tmp", mainForm.Clean_Tab_RichTextBox.Text)
                ' The folder is the real one, so the file is removed by hand.
                File.Delete(tempFile)
            End Sub)
    End Sub

    <Fact>
    Public Sub Clean_Empties_The_Folder_But_Keeps_It_And_Its_Excluded_Path()
        Run(Sub()
                Dim mainForm = Main_Form()
                Dim tempFolder = Path.Combine(Local, "Temp")
                Dim removed = Make_File(Path.Combine(tempFolder, "old", "cache.tmp"), 1048576)
                Dim kept = Make_File(Path.Combine(tempFolder, "keep", "mine.tmp"), 10)
                ' The exclusion goes in before the run. Both it and FoldersToExcludeDelete are
                ' cleared afterwards, so no later test inherits the excluded path.
                mainForm.Settings_Tab_Custom_Exclude_Custom_Paths_ListBox.Items.Add(Path.Combine(tempFolder, "keep"))
                Run_Clean_Tab(mainForm, mainForm.Clean_Tab_Clean_Button, "Temporary Files")
                mainForm.Settings_Tab_Custom_Exclude_Custom_Paths_ListBox.Items.Clear()
                Easy_System_Utility.FoldersToExcludeDelete.Clear()
                Assert.False(File.Exists(removed))
                ' The emptied subfolder goes too, while Temp itself stays.
                Assert.False(Directory.Exists(Path.GetDirectoryName(removed)))
                Assert.True(Directory.Exists(tempFolder))
                Assert.True(File.Exists(kept))
                Assert.Contains("Temporary Files 1.00 MB", mainForm.Clean_Tab_CheckedListBox.Items.Cast(Of String))
            End Sub)
    End Sub

    <Fact>
    Public Sub A_Random_Profile_Path_Reaches_Every_Firefox_Profile()
        Run(Sub()
                Dim mainForm = Main_Form()
                Dim profiles = Path.Combine(Local, "Mozilla", "Firefox", "Profiles")
                ' Two profiles with unrelated names and different cache folders show that the
                ' entry is not tied to one fixed profile name.
                Dim first = Make_File(Path.Combine(profiles, "ab12.default", "cache2", "entries", "1"), 100)
                Dim second = Make_File(Path.Combine(profiles, "cd34.work", "startupCache", "2"), 100)
                Run_Clean_Tab(mainForm, mainForm.Clean_Tab_Clean_Button, "Firefox Cache")
                Assert.False(File.Exists(first))
                Assert.False(File.Exists(second))
                ' Only the contents go; the cache folder itself is kept.
                Assert.True(Directory.Exists(Path.Combine(profiles, "cd34.work", "startupCache")))
            End Sub)
    End Sub

    <Fact>
    Public Sub The_Recycle_Bin_Is_Emptied_Through_Cmd()
        Run(Sub()
                Dim mainForm = Main_Form()
                Dim binFile = Make_File(Path.Combine("C:", "$Recycle.bin", "S-1-5", "$R1.txt"), 100)
                Run_Clean_Tab(mainForm, mainForm.Clean_Tab_Clean_Button, "Recycle Bin")
                Assert.False(Directory.Exists(Path.Combine("C:", "$Recycle.bin")))
                ' The log shows that the work went through cmd's rd command.
                Assert_Host_Logged("cmd /c rd /s /q C:")
            End Sub)
    End Sub

    <Fact>
    Public Sub The_Saved_Selection_Survives_A_Run_And_A_Restart()
        Run(Sub()
                Dim mainForm = Main_Form()
                Run_Clean_Tab(mainForm, mainForm.Clean_Tab_Analyze_Button, "Temporary Files", "Firefox Cache")
                Raise(mainForm.Clean_Tab_CheckedListBox_Save_Button, "Click")
                Dim reopened = Reopen_Main_Form()
                ' After the restart each list holds only its own entry, under the bare name
                ' without the size that the analysis had added.
                Assert.Equal({"Temporary Files"}, reopened.Clean_Tab_CheckedListBox.CheckedItems.Cast(Of String))
                Assert.Equal({"Firefox Cache"}, reopened.Clean_Tab_Software_CheckedListBox.CheckedItems.Cast(Of String))
            End Sub)
    End Sub

    <Fact>
    Public Sub Select_All_Ticks_And_Clears_Every_Entry()
        Run(Sub()
                Dim mainForm = Main_Form()
                Dim cleanList = mainForm.Clean_Tab_CheckedListBox
                Raise(mainForm.Main_TabControl_Clean_Label, "Click")
                ' With no row selected, ticking row 0 and then selecting it ticks every entry, as
                ' the count check shows.
                cleanList.SelectedIndex = -1
                cleanList.SetItemChecked(0, True)
                cleanList.SelectedIndex = 0
                Assert.Equal(cleanList.Items.Count, cleanList.CheckedItems.Count)
                mainForm.Clean_Tab_RichTextBox.Text = ""
                Raise(mainForm.Clean_Tab_Analyze_Button, "Click")
                Assert.True(Pump_Until(Function() mainForm.Clean_Tab_RichTextBox.Text <> ""))
                Assert.Equal(mainForm.Clean_Tab_ProgressBar.Maximum, mainForm.Clean_Tab_ProgressBar.Value)
                cleanList.SetItemChecked(0, False)
                ' A left click at (5, 5) falls on the first row; after unticking it, the click
                ' clears every tick.
                Raise(cleanList, "MouseClick", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                Assert.Empty(cleanList.CheckedItems)

                Raise(mainForm.Clean_Tab_CheckedListBox_Software_Button, "Click")
                Assert.Equal("Software", mainForm.Clean_Tab_CheckedListBox_Header_Label.Text)
                Assert.True(mainForm.Clean_Tab_Software_CheckedListBox.Visible)
                Assert.False(cleanList.Visible)
                Raise(mainForm.Clean_Tab_CheckedListBox_Windows_Button, "Click")
                Assert.True(cleanList.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub The_Daily_Auto_Clean_Runs_Once_When_Due_And_Moves_The_Time_On()
        Run(Sub()
                Dim mainForm = Main_Form()
                ' One minute in the past, so the first tick finds the task due.
                Dim due = DateTime.Now.AddMinutes(-1)
                mainForm.Settings_AutoClean_CheckBox.Checked = True
                mainForm.Settings_AutoClean_Task_ComboBox.Text = "Daily"
                Easy_System_Utility.GlobalAutoCleanTaskTime = CStr(due)
                Dim tempFile = Make_File(Path.Combine(Local, "Temp", "auto.tmp"), 100)
                Tick_Only(mainForm, "Temporary Files")
                Dim notification = Easy_System_Utility.My.MyProject.Forms.NotificationWindowForm
                Raise(mainForm.AutoCleanTimer, "Tick")
                Assert.True(Pump_Until(Function() notification.Visible))
                Assert.Equal(1, notification.Main_Notifications_Window_TabControl.SelectedIndex)
                Assert.False(File.Exists(tempFile))
                Assert.Equal(CStr(due.AddDays(1)), Easy_System_Utility.GlobalAutoCleanTaskTime)

                notification.Close()
                Make_File(tempFile, 100)
                Raise(mainForm.AutoCleanTimer, "Tick")
                ' The condition is never true, so this only pumps until its limit; after that the
                ' file must still exist, because the due time is now a day ahead.
                Pump_Until(Function() False, 1)
                Assert.True(File.Exists(tempFile))
                mainForm.Settings_AutoClean_CheckBox.Checked = False
                ' Auto-clean is switched off and saved, so the setting does not stay on after the
                ' test.
                Easy_System_Utility.SettingsCodeFile.SaveSettingsSub()
            End Sub)
    End Sub

End Class

''' <summary>
''' Runs the Repair tab's actions and checks their progress bar, result label, side effects on disk
''' and the commands recorded in the host log. Most tests go through Run_Repair: it opens the tab,
''' hides the result label, clicks a button and waits for the label to reappear, returning its text.
''' A repair therefore counts as done only once that label is shown again. The Timer_Task, the dead
''' pixel form and the wifi list are then driven directly through their own events.
''' </summary>
Public Class RepairTests

    Private Shared Function Run_Repair(mainForm As Easy_System_Utility.Form1, button As Button) As String
        Raise(mainForm.Main_TabControl_Repair_Label, "Click")
        ' Hiding the label first stops a label left visible by an earlier repair from ending the
        ' wait below at once.
        mainForm.Repair_Tab_Attempt_Repair_Button_Label.Visible = False
        Raise(button, "Click")
        ' The bar must already be visible straight after the click, while the repair is still
        ' running.
        Assert.True(mainForm.Repair_Tab_Attempt_Repair_ProgressBar.Visible)
        Assert.True(Pump_Until(Function() mainForm.Repair_Tab_Attempt_Repair_Button_Label.Visible, 60))
        Return mainForm.Repair_Tab_Attempt_Repair_Button_Label.Text
    End Function

    <Fact>
    Public Sub Each_Repair_Runs_Its_Steps_To_Finished()
        Run(Sub()
                Dim mainForm = Main_Form()
                ' Each tuple gives a button, its step count and one command it must log. The bar's
                ' Maximum and final Value must both equal the count; the printer repair, for
                ' example, has 6 steps and logs net start printworkflow.
                For Each repair In {(mainForm.Repair_Tab_Attempt_Repair_Printer_Button, 6, "net start printworkflow"),
                                    (mainForm.Repair_Tab_Attempt_Repair_Internet_Button, 8, "netsh winsock reset"),
                                    (mainForm.Repair_Tab_Attempt_Repair_Windows_Updates_Button, 5, "net start bits"),
                                    (mainForm.Repair_Tab_Attempt_Repair_Graphical_Glitches_Button, 4, "cmd /c start C:"),
                                    (mainForm.Repair_Tab_Attempt_Repair_Edge_Button, 3, "cmd /c start msedge")}
                    Assert.Equal("Finished", Run_Repair(mainForm, repair.Item1))
                    Assert.Equal(repair.Item2, mainForm.Repair_Tab_Attempt_Repair_ProgressBar.Maximum)
                    Assert.Equal(repair.Item2, mainForm.Repair_Tab_Attempt_Repair_ProgressBar.Value)
                    Assert_Host_Logged(repair.Item3)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub System_Files_Moves_The_Bar_With_The_Scan_Percentages()
        Run(Sub()
                Dim mainForm = Main_Form()
                Raise(mainForm.Main_TabControl_Repair_Label, "Click")
                mainForm.Repair_Tab_Attempt_Repair_Button_Label.Visible = False
                ' A set gathers every bar value seen on each wait check, so intermediate values
                ' are kept even after the bar moves on.
                Dim barValues As New HashSet(Of Integer)
                Raise(mainForm.Repair_Tab_Attempt_Repair_System_Files_Button, "Click")
                Assert.True(Pump_Until(Function()
                                           barValues.Add(mainForm.Repair_Tab_Attempt_Repair_ProgressBar.Value)
                                           Return mainForm.Repair_Tab_Attempt_Repair_Button_Label.Visible
                                       End Function))
                Assert.Equal("Finished", mainForm.Repair_Tab_Attempt_Repair_Button_Label.Text)
                Assert.Equal(100, mainForm.Repair_Tab_Attempt_Repair_ProgressBar.Maximum)
                Assert.Equal(100, mainForm.Repair_Tab_Attempt_Repair_ProgressBar.Value)
                ' Superset needs 25, 50 and 75 all to have been seen, showing the bar followed the
                ' scan in steps rather than jumping to 100.
                Assert.Superset(New HashSet(Of Integer) From {25, 50, 75}, barValues)
            End Sub)
    End Sub

    <Fact>
    Public Sub A_Browser_Repair_Empties_Its_Cache_Folders()
        Run(Sub()
                Dim mainForm = Main_Form()
                Dim roaming = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
                ' A file in a Firefox profile's shader-cache under roaming AppData must be deleted
                ' by the repair, which must also log a forced taskkill of firefox.exe.
                Dim shaderFile = Path.Combine(roaming, "Mozilla", "Firefox", "Profiles", "x1.default", "shader-cache", "s.bin")
                Directory.CreateDirectory(Path.GetDirectoryName(shaderFile))
                File.WriteAllText(shaderFile, "cache")
                Assert.Equal("Finished", Run_Repair(mainForm, mainForm.Repair_Tab_Attempt_Repair_Firefox_Button))
                Assert.False(File.Exists(shaderFile))
                Assert_Host_Logged("cmd /c taskkill /f /im firefox.exe")
            End Sub)
    End Sub

    <Fact>
    Public Sub Software_Repair_Launches_The_Program_Then_Finishes_On_The_Timer()
        Run(Sub()
                Dim mainForm = Main_Form()
                Dim marker = Path.Combine(New_Folder(), "launched")
                Dim program = Path.Combine(New_Folder(), "game.sh")
                ' A shell script that touches a marker file stands as the program, so its launch
                ' can be seen on disk.
                File.WriteAllText(program, "#!/bin/sh" & vbLf & "touch '" & marker & "'" & vbLf)
                Diagnostics.Process.Start("chmod", "+x " & program).WaitForExit()
                mainForm.Repair_Tab_Browse_Repair_TextBox.Text = program
                ' This repair ends its first phase with Almost Done and leaves Timer_Task running.
                ' Raising Tick must stop the timer and set Finished.
                Assert.StartsWith("Almost Done.", Run_Repair(mainForm, mainForm.Repair_Tab_Attempt_Repair_Button))
                Assert.True(mainForm.Timer_Task.Enabled)
                Assert.True(Pump_Until(Function() File.Exists(marker), 10))
                Raise(mainForm.Timer_Task, "Tick")
                Assert.False(mainForm.Timer_Task.Enabled)
                Assert.Equal("Finished", mainForm.Repair_Tab_Attempt_Repair_Button_Label.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Deep_Analyze_Runs_Its_Steps_Into_The_Shown_Window()
        Run(Sub()
                Dim mainForm = Main_Form()
                mainForm.Repair_Tab_Browse_Repair_TextBox.Text = "/usr/bin/env"
                ' Two copies of sleep named mcshield and AvastUI run for 60 so the deep analysis
                ' finds them by process name. They are killed once the repair returns.
                Dim antiviruses = {"mcshield", "AvastUI"}.Select(Function(name)
                                                                    Dim copy = Path.Combine(New_Folder(), name)
                                                                    File.Copy("/bin/sleep", copy)
                                                                    Diagnostics.Process.Start("chmod", "+x " & copy).WaitForExit()
                                                                    Return Diagnostics.Process.Start(copy, "60")
                                                                End Function).ToList()
                ' Mono has no Windows folder; Windows gives a full path, as this one is.
                Dim windowsFolder = Easy_System_Utility.windowsfolder
                ' windowsfolder is swapped for a path under the current directory only for the
                ' repair, and restored before any assertion can fail.
                Easy_System_Utility.windowsfolder = Path.Combine(Directory.GetCurrentDirectory(), "C:", "Windows")
                Dim result = Run_Repair(mainForm, mainForm.Repair_Tab_Deep_Attempt_Repair_Button)
                Easy_System_Utility.windowsfolder = windowsFolder
                antiviruses.ForEach(Sub(antivirus) antivirus.Kill())
                Assert.Equal("Finished", result)
                Assert.Equal(8, mainForm.Repair_Tab_Attempt_Repair_ProgressBar.Value)
                Assert.True(mainForm.Info_RichTextBox.Visible)
                ' The info box must lie wholly inside the form's client area.
                Assert.True(mainForm.ClientRectangle.Contains(mainForm.Info_RichTextBox.Bounds))
                Assert.StartsWith("You are an admin which is a good thing.", mainForm.Info_RichTextBox.Text)
                ' Each of these three checks accepts either outcome, so the test does not depend
                ' on the machine's free space or boot settings.
                Assert.Matches("Windows Drive Disk Space: Good|Disk space low on your Windows Drive", mainForm.Info_RichTextBox.Text)
                Assert.Matches("Game Drive Disk Space: Good|Disk space low on the drive the game", mainForm.Info_RichTextBox.Text)
                Assert.Matches("Secure Boot|as an administrator for best results", mainForm.Info_RichTextBox.Text)
                Assert.Contains(mainForm.Info_RichTextBox.Lines, Function(line) line.StartsWith("MCAfee is running"))
                Assert.Contains(mainForm.Info_RichTextBox.Lines, Function(line) line.StartsWith("Avast is running"))
                Raise(mainForm.Info_RichTextBox_Label, "Click")
                Assert.False(mainForm.Info_RichTextBox.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub A_Repair_Of_A_Program_Needs_Its_Path()
        Run(Sub()
                Dim mainForm = Main_Form()
                mainForm.Repair_Tab_Browse_Repair_TextBox.Text = ""
                For Each button In {mainForm.Repair_Tab_Attempt_Repair_Button, mainForm.Repair_Tab_Deep_Attempt_Repair_Button}
                    Messages.Clear()
                    ' Hiding the bar first means a click that wrongly started a repair would make
                    ' it visible and fail the assertion below.
                    mainForm.Repair_Tab_Attempt_Repair_ProgressBar.Visible = False
                    Raise(button, "Click")
                    Assert.Equal({"Browse for the program you would like to repair first."}, Messages)
                    Assert.False(mainForm.Repair_Tab_Attempt_Repair_ProgressBar.Visible)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub Dead_Pixels_Brings_Its_Panel_Into_View_And_Runs_The_Test()
        Run(Sub()
                Dim mainForm = Main_Form()
                Raise(mainForm.Repair_Tab_Attempt_Repair_Dead_Pixels_Button, "Click")
                Assert.True(mainForm.Dead_PixelTab_Main_Panel.Visible)
                ' The dead pixel panel must be both visible and fully inside the form's client
                ' area.
                Assert.True(mainForm.ClientRectangle.Contains(mainForm.Dead_PixelTab_Main_Panel.Bounds))
                Raise(mainForm.Dead_PixelTab_Start_Test_Button, "Click")
                Dim deadPixels = Easy_System_Utility.My.MyProject.Forms.DeadPixelsForm
                Assert.True(deadPixels.Visible)
                Assert.True(deadPixels.Dead_Pixel_Test_Timer.Enabled)
                ' One test-timer Tick turns the form white, and Next then turns it black.
                Raise(deadPixels.Dead_Pixel_Test_Timer, "Tick")
                Assert.Equal(Color.White, deadPixels.BackColor)
                Raise(deadPixels.Dead_Pixel_Fixer_Next_Button, "Click")
                Assert.Equal(Color.Black, deadPixels.BackColor)
                Raise(mainForm.Dead_PixelTab_Run_Fixer_Button, "Click")
                ' A small form keeps each noise image the fixer draws small.
                deadPixels.Size = New Size(120, 90)
                Raise(deadPixels.Dead_Pixel_Fixer_Timer, "Tick")
                Dim firstNoise = deadPixels.Dead_Pixel_Fixer_PictureBox.Image
                Raise(deadPixels.Dead_Pixel_Fixer_Timer, "Tick")
                ' The second Tick must dispose the first noise image, so reading Width on the
                ' disposed image throws ArgumentException.
                Assert.Throws(Of ArgumentException)(Function() firstNoise.Width)
                deadPixels.Close()
                Raise(mainForm.Dead_PixelTab_Close_Label, "Click")
                Assert.False(mainForm.Dead_PixelTab_Main_Panel.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub A_Saved_Wifi_Profile_Shows_Its_Key()
        Run(Sub()
                ' The profiles file holds one name=key pair on each line, and the form is reopened
                ' after it is written so the list is filled from it.
                Dim profiles = Path.Combine(Environment.GetEnvironmentVariable("HOME"), ".esu-host", "wlan-profiles")
                Directory.CreateDirectory(Path.GetDirectoryName(profiles))
                File.WriteAllText(profiles, "Home Net=correct horse" & vbLf & "Cafe=latte42" & vbLf)
                Dim mainForm = Reopen_Main_Form()
                ' Profiles must appear in file order, and selecting one shows its key in the title
                ' label.
                Assert.Equal({"Home Net", "Cafe"}, mainForm.Wifi_Password_ListBox.Items.Cast(Of String))
                mainForm.Wifi_Password_ListBox.SelectedItem = "Home Net"
                Assert.Equal("Wifi Password: correct horse", mainForm.Key_Find_ListBox_Title_label.Text)
                File.Delete(profiles)
            End Sub)
    End Sub

End Class

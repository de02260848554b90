''' <summary>
''' Checks how the main window behaves on the shared UI thread: what Load sets up, how menu labels
''' switch pages and titles, dragging by the title, and hiding to the tray. Each test takes the
''' default Form1 from Main_Form or Reopen_Main_Form, raises events through Raise, and reads control
''' state straight back.
''' </summary>
Public Class WindowTests

    <Fact>
    Public Sub Load_Opens_Home_And_Enables_Repair_For_An_Administrator()
        Run(Sub()
                ' Reopening forces a fresh Load, so the state checked is what Load sets rather
                ' than what earlier tests left behind.
                Dim mainForm = Reopen_Main_Form()
                ' Load selects page index 1, the Home page, rather than page 0.
                Assert.Equal(1, mainForm.Main_TabControl.SelectedIndex)
                Raise(mainForm.Main_TabControl_Repair_Label, "Click")
                ' The tests run as root, whom the program counts as an administrator.
                Assert.True(mainForm.Repair_Tab_Attempt_Repair_Printer_Button.Enabled)
                Assert.True(mainForm.Repair_Tab_Attempt_Repair_System_Files_Button.Visible)
                Assert.False(mainForm.Start_ESU_As_Admin_Button.Visible)
                Assert.NotEqual("Unknown", mainForm.Home_Tab_Overview_OS_Label.Text)
                ' The loopback interface name lo must be among the DNS changer's entries.
                Assert.Contains("lo", mainForm.Pro_Tools_Tab_DNS_Changer_ComboBox.Items.Cast(Of String))
                Assert.True(mainForm.Updates_Timer.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub Each_Menu_Label_Opens_Its_Page_And_Names_It()
        Run(Sub()
                Dim mainForm = Main_Form()
                Raise(mainForm.Main_TabControl_Repair_Label, "Click")
                ' Page indices follow the tab order: Repair is page 9, and Folders and Files is
                ' page 3.
                Assert.Equal(9, mainForm.Main_TabControl.SelectedIndex)
                Assert.Equal("Repair", Easy_System_Utility.CurrentTab)
                Assert.Equal("Repair", mainForm.Easy_System_Utility_Main_Top_Title_Label.Text)
                ' The active label turns blue while the others are reset to white.
                Assert.Equal(Color.FromArgb(60, 130, 255), mainForm.Main_TabControl_Repair_Label.ForeColor)
                Assert.Equal(Color.White, mainForm.Main_TabControl_Home_Label.ForeColor)

                ' A quick link sets both the main page and the inner Unlocker page, and the title
                ' joins both names with " - ".
                Raise(mainForm.Home_Tab_Quick_Link_Watermark_Label, "Click")
                Assert.Equal(3, mainForm.Main_TabControl.SelectedIndex)
                Assert.Equal(3, mainForm.Unlocker_TabControl.SelectedIndex)
                Assert.Equal("Folders and Files - Watermark", mainForm.Easy_System_Utility_Main_Top_Title_Label.Text)

                Raise(mainForm.Settings_Tab_Custom_Exclude_Menu_Label, "Click")
                Assert.Equal(3, mainForm.Settings_Tab_Main_TabControl.SelectedIndex)
                Raise(mainForm.Pro_Tools_Tab_Bulk_Uninstaller_Menu_Label, "Click")
                Assert.Equal(1, mainForm.Pro_Tools_Tab_Main_TabControl.SelectedIndex)

                ' The hover colour is applied on MouseEnter and cleared back to Transparent on
                ' MouseLeave.
                Raise(mainForm.Main_TabControl_Clean_Label, "MouseEnter")
                Assert.Equal(Color.FromArgb(55, 65, 90), mainForm.Main_TabControl_Clean_Label.BackColor)
                Raise(mainForm.Main_TabControl_Clean_Label, "MouseLeave")
                Assert.Equal(Color.Transparent, mainForm.Main_TabControl_Clean_Label.BackColor)
            End Sub)
    End Sub

    <Fact>
    Public Sub Dragging_The_Title_Moves_The_Window()
        Run(Sub()
                Dim mainForm = Main_Form()
                Dim before = mainForm.Location
                ' Pressing at (10,10) and then moving to (30,25) shifts the form by the cursor's
                ' offset, (20,15).
                Raise(mainForm.Easy_System_Utility_Title_Label, "MouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
                Raise(mainForm.Easy_System_Utility_Title_Label, "MouseMove", New MouseEventArgs(MouseButtons.Left, 0, 30, 25, 0))
                Assert.Equal(New Point(before.X + 20, before.Y + 15), mainForm.Location)
            End Sub)
    End Sub

    <Fact>
    Public Sub Minimise_Hides_To_The_Tray_When_Ticked_And_Open_Brings_It_Back()
        Run(Sub()
                Dim mainForm = Main_Form()
                mainForm.Settings_Minimise_System_Tray_CheckBox.Checked = True
                ' With the box ticked, minimise hides the window and removes its taskbar button
                ' instead of minimising it.
                Raise(mainForm.Main_Minimize_Label, "Click")
                Assert.False(mainForm.Visible)
                Assert.False(mainForm.ShowInTaskbar)
                ' PerformClick goes through the tray menu item's normal click path.
                mainForm.OpenEasySystemUtilityToolStripMenuItem.PerformClick()
                Assert.True(mainForm.Visible)
                Assert.Equal(FormWindowState.Normal, mainForm.WindowState)
                ' The box is unticked again so later tests minimise normally.
                mainForm.Settings_Minimise_System_Tray_CheckBox.Checked = False
            End Sub)
    End Sub

End Class

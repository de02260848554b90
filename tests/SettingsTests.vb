Imports Microsoft.Win32

''' <summary>
''' Exercises the launch and settings pages of the main form on the shared UI thread through Run,
''' driving controls by raising their events with Raise. Results are checked on the form itself, in
''' the host log, in the Messages collected from closed dialogs, and in the current user's registry.
''' Because the default Form1 instance and its saved config carry over between tests, tests that
''' save end by undoing their changes and saving again. Reopen_Main_Form is used to show that saved
''' values are read back on load.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub A_Launch_Item_Is_Saved_Reaches_The_Tray_And_Opens_Through_Explorer()
        Run(Sub()
                Dim mainForm = Main_Form()
                ' The file is never created; only its path text travels through the list, the tray
                ' menu and the launch command.
                Dim program = Path.Combine(New_Folder(), "tool.sh")
                mainForm.Launch_Tab_Browse_TextBox.Text = program
                Raise(mainForm.Launch_Tab_Add_Button, "Click")
                ' Saving must come before reopening, because Reopen_Main_Form disposes this form
                ' and only what the save wrote comes back.
                Raise(mainForm.Settings_Save_Button, "Click")

                Dim reopened = Reopen_Main_Form()
                Assert.Contains(program, reopened.Launch_Tab_ListBox.Items.Cast(Of String))
                ' Single fails unless exactly one tray item carries this path, so a duplicate
                ' entry after reload also fails the test.
                Dim trayItem = reopened.System_Tray_ContextMenuStrip.Items.Cast(Of ToolStripItem).Single(Function(item) item.Text = program)
                ' ItemClicked is raised on the menu strip rather than on the item, with the found
                ' item in the args, as a tray click arrives.
                Raise(reopened.System_Tray_ContextMenuStrip, "ItemClicked", New ToolStripItemClickedEventArgs(trayItem))
                ' The launch runs on its own, so Assert_Host_Logged pumps messages for up to ten
                ' seconds while waiting for the line.
                Assert_Host_Logged("explorer.exe " & program)

                reopened.Launch_Tab_ListBox.SelectedItem = program
                Raise(reopened.Launch_Tab_Remove_Button, "Click")
                Assert.DoesNotContain(program, reopened.Launch_Tab_ListBox.Items.Cast(Of String))
                Assert.DoesNotContain(program, reopened.System_Tray_ContextMenuStrip.Items.Cast(Of ToolStripItem).Select(Function(item) item.Text))
                ' Saving after the removal leaves the saved launch list as it was before the test,
                ' for later tests that reopen the form.
                Raise(reopened.Settings_Save_Button, "Click")
            End Sub)
    End Sub

    <Fact>
    Public Sub An_Empty_Launch_Path_Is_Not_Added()
        Run(Sub()
                Dim mainForm = Main_Form()
                Dim launchItems = mainForm.Launch_Tab_ListBox.Items.Count
                ' Two spaces check that blank text is refused as well as a zero-length string.
                mainForm.Launch_Tab_Browse_TextBox.Text = "  "
                Raise(mainForm.Launch_Tab_Add_Button, "Click")
                Assert.Equal(launchItems, mainForm.Launch_Tab_ListBox.Items.Count)
                ' The message box is closed by the Ui timer, and its text is collected in
                ' Messages.
                Assert.Contains("Browse for a program, file or folder to add.", Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub Every_Key_Is_Refused_And_PRO_Stays_Off()
        Run(Sub()
                Dim mainForm = Main_Form()
                ' An empty key and a well-formed-looking key must both be refused, with the same
                ' single message.
                For Each enteredKey In {"", "ESU-PRO-1234-5678"}
                    mainForm.Settings_Tab_Activate_PRO_TextBox.Text = enteredKey
                    ' Cleared for each key, so the assertion below sees only the message from this
                    ' click.
                    Messages.Clear()
                    Raise(mainForm.Settings_Tab_Activate_PRO_Button, "Click")
                    ' GlobalActivatePro holds the string "False", not a Boolean.
                    Assert.Equal("False", Easy_System_Utility.GlobalActivatePro)
                    Assert.Equal({"This product key is not valid. Check the key and try again."}, Messages)
                Next
                ' The purchase button still opens the checkout page through explorer.exe even
                ' though no key was accepted.
                Raise(mainForm.Settings_Tab_Purchase_PRO_Button, "Click")
                Assert_Host_Logged("explorer.exe https://www.softvendor.example/software/easy-system-utility-pro-checkout/")
            End Sub)
    End Sub

    <Fact>
    Public Sub Unlock_PRO_Version_Opens_This_Products_Checkout_From_The_Open_Tab()
        Run(Sub()
                Dim mainForm = Main_Form()
                ' Home is opened first so that the current tab is fixed, and the checkout link
                ' carries it as its source query value.
                Raise(mainForm.Main_TabControl_Home_Label, "Click")
                Raise(mainForm.Unlock_Pro_Version_Label, "Click")
                Assert_Host_Logged("explorer.exe https://www.softvendor.example/software/easy-system-utility-pro-checkout/?source=Home")
            End Sub)
    End Sub

    <Fact>
    Public Sub Start_With_Windows_Adds_And_Removes_The_Run_Value()
        Run(Sub()
                Dim mainForm = Main_Form()
                Dim runKey = "SOFTWARE\Microsoft\Windows\CurrentVersion\Run"
                mainForm.Settings_Start_With_Windows_CheckBox.Checked = True
                Raise(mainForm.Settings_Save_Button, "Click")
                ' The value must end with a closing quote followed by the -wstart switch, so the
                ' stored command is a quoted program path plus that argument.
                Assert.EndsWith(""" -wstart", Registry.CurrentUser.OpenSubKey(runKey).GetValue("Easy System Utility"))
                mainForm.Settings_Start_With_Windows_CheckBox.Checked = False
                Raise(mainForm.Settings_Save_Button, "Click")
                ' Unticking and saving must delete the value rather than blank it, since GetValue
                ' returns Nothing only for a missing value.
                Assert.Null(Registry.CurrentUser.OpenSubKey(runKey).GetValue("Easy System Utility"))
            End Sub)
    End Sub

End Class

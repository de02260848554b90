Imports Microsoft.Win32

''' <summary>
''' Covers the password generator and the Pro Tools DNS changer and bulk uninstaller, checking text
''' boxes, the clipboard, the host command log and a list filled from the registry.
''' </summary>
Public Class GeneratorProToolsTests

    ''' <summary>
    ''' Ticks exactly the kinds named, by each item's display text, and unticks all others. With no
    ''' kinds given, every item ends unticked.
    ''' </summary>
    Private Shared Sub Tick_Kinds(mainForm As Easy_System_Utility.Form1, ParamArray kinds() As String)
        For itemIndex = 0 To mainForm.Generator_Tab_CheckedListBox.Items.Count - 1
            mainForm.Generator_Tab_CheckedListBox.SetItemChecked(itemIndex, kinds.Contains(mainForm.Generator_Tab_CheckedListBox.Items(itemIndex).ToString()))
        Next
    End Sub

    <Fact>
    Public Sub Opening_The_Generator_Shows_A_Password_Of_The_Ticked_Kinds_And_Length()
        Run(Sub()
                Dim mainForm = Main_Form()
                Tick_Kinds(mainForm, "Numbers", "Symbols")
                mainForm.Generator_Tab_NumericUpDown.Value = 24
                ' Kinds and length are set before the tab opens, so opening it is expected to
                ' produce a 24-character password straight away.
                Raise(mainForm.Main_TabControl_Generator_Label, "Click")
                Assert.Matches("^[0-9!@#$%^&*()\-_=+\[\]{};:,.<>?]{24}$", mainForm.Generator_Tab_Single_TextBox.Text)
                Raise(mainForm.Generator_Tab_Single_Copy_Password_Button, "Click")
                Assert.Equal(mainForm.Generator_Tab_Single_TextBox.Text, Clipboard.GetText())

                ' Length is kept in step both ways between the trackbar and the numeric box. A new
                ' length is expected to regenerate the password at once.
                mainForm.Generator_Tab_TrackBar.Value = 35
                Assert.Equal(35, mainForm.Generator_Tab_NumericUpDown.Value)
                Assert.Equal(35, mainForm.Generator_Tab_Single_TextBox.Text.Length)
                mainForm.Generator_Tab_NumericUpDown.Value = 7
                Assert.Equal(7, mainForm.Generator_Tab_TrackBar.Value)
                Tick_Kinds(mainForm, "Lowercase")
                ' A change of ticked kinds is not awaited synchronously, so the test waits with
                ' Pump_Until until the text becomes seven lowercase letters.
                Assert.True(Pump_Until(Function() Text.RegularExpressions.Regex.IsMatch(mainForm.Generator_Tab_Single_TextBox.Text, "^[a-z]{7}$")))

                Messages.Clear()
                Tick_Kinds(mainForm)
                ' Unticking every kind must give exactly one message, not one for each item
                ' unticked.
                Assert.True(Pump_Until(Function() Messages.Count = 1))
                Messages.Clear()
                ' Reaching the generator through the home quick link with nothing ticked must
                ' leave the box empty and repeat the tick-a-kind message.
                Raise(mainForm.Home_Tab_Quick_Link_Generator_Label, "Click")
                Assert.Equal("", mainForm.Generator_Tab_Single_TextBox.Text)
                Assert.Equal({"Tick at least one kind of character to make a password."}, Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub Bulk_Create_Makes_One_Password_A_Line()
        Run(Sub()
                Dim mainForm = Main_Form()
                Tick_Kinds(mainForm, "Lowercase", "Uppercase")
                mainForm.Generator_Tab_NumericUpDown.Value = 12
                mainForm.Generator_Tab_Bulk_NumericUpDown.Value = 5
                Raise(mainForm.Generator_Tab_Bulk_Button, "Click")
                ' bulkpasswords holds the joined bulk result. Splitting with
                ' StringSplitOptions.None keeps empty pieces, so a trailing newline would make the
                ' count 6 and fail the check for 5.
                Dim passwords = Easy_System_Utility.bulkpasswords.Split({Environment.NewLine}, StringSplitOptions.None)
                Assert.Equal(5, passwords.Length)
                Assert.All(passwords, Sub(password) Assert.Matches("^[a-zA-Z]{12}$", password))
                Assert.Equal(Easy_System_Utility.bulkpasswords, mainForm.Generator_Tab_Bulk_Textbox.Text)
                Raise(mainForm.Generator_Tab_Bulk_Copy_Password_Button, "Click")
                ' The clipboard text is changed to Environment.NewLine endings before comparing,
                ' so the check holds whichever line ending the clipboard returns.
                Assert.Equal(Easy_System_Utility.bulkpasswords, Clipboard.GetText().Replace(vbCrLf, vbLf).Replace(vbLf, Environment.NewLine))
            End Sub)
    End Sub

    <Fact>
    Public Sub The_Dns_Changer_Sets_Resets_And_Fails_On_An_Unknown_Interface()
        Run(Sub()
                Dim mainForm = Main_Form()
                ' This one label reports each attempt's outcome, so it is read after every click
                ' below.
                Dim result = mainForm.Pro_Tools_Tab_DNS_Changer_Button_Label
                Raise(mainForm.Main_TabControl_ProTools_Label, "Click")
                mainForm.Pro_Tools_Tab_DNS_Changer_ComboBox.SelectedItem = "lo"
                mainForm.Pro_Tools_Tab_DNS_Changer_ListBox.SelectedItem = "Google"
                Raise(mainForm.Pro_Tools_Tab_DNS_Changer_Button, "Click")
                Assert.Equal("Successfully Finished", result.Text)
                Assert_Host_Logged("cmd /c netsh interface ip set dns lo static 8.8.8.8 && netsh interface ip add dns lo 8.8.4.4 index=2")

                Raise(mainForm.Pro_Tools_Tab_DNS_Changer_Reset_Button, "Click")
                Assert.Equal("Successfully Finished", result.Text)
                ' After reset, the interface's DNS servers, read back through the form's own
                ' command helper, must no longer include 8.8.8.8.
                Assert.DoesNotContain("8.8.8.8", mainForm.Read_Cmd_Output("/c netsh interface ip show dnsservers lo"))

                mainForm.Pro_Tools_Tab_DNS_Changer_ListBox.ClearSelected()
                Raise(mainForm.Pro_Tools_Tab_DNS_Changer_Button, "Click")
                ' With no provider selected, the change must report Failed.
                Assert.Equal("Failed", result.Text)

                mainForm.Pro_Tools_Tab_DNS_Changer_ListBox.SelectedItem = "Google"
                ' The failure after renaming this label shows the button is expected to take the
                ' interface name from the label, not from the combo box.
                mainForm.Pro_Tools_Tab_DNS_Changer_InterfaceName_Label.Text = "No Such Adapter"
                Raise(mainForm.Pro_Tools_Tab_DNS_Changer_Button, "Click")
                Assert.Equal("Failed", result.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Uninstall_Runs_Each_Ticked_Programs_Uninstall_Command()
        Run(Sub()
                Dim uninstallKey = "Software\Microsoft\Windows\CurrentVersion\Uninstall"
                ' Two HKLM uninstall entries, each with a display name and an uninstall string,
                ' are created before the form is loaded.
                Using appKey = Registry.LocalMachine.CreateSubKey(uninstallKey & "\DemoApp")
                    appKey.SetValue("DisplayName", "Demo App")
                    appKey.SetValue("UninstallString", "msiexec /x {1234-ABCD} /qn")
                End Using
                Using appKey = Registry.LocalMachine.CreateSubKey(uninstallKey & "\OtherApp")
                    appKey.SetValue("DisplayName", "Other App")
                    appKey.SetValue("UninstallString", "other-uninstall.exe")
                End Using
                Dim mainForm = Main_Form()
                Raise(mainForm.Pro_Tools_Tab_Bulk_Uninstaller_Refresh_Button, "Click")
                Dim programs = mainForm.Pro_Tools_Tab_Bulk_Uninstaller_CheckedListBox
                programs.SetItemChecked(programs.Items.IndexOf("Demo App"), True)
                ' OtherApp is deleted after the refresh but before uninstalling. It is still
                ' listed yet unticked, and only the ticked Demo App's command may run.
                Registry.LocalMachine.DeleteSubKeyTree(uninstallKey & "\OtherApp")
                Raise(mainForm.Pro_Tools_Tab_Bulk_Uninstaller_Uninstall_Button, "Click")
                Assert_Host_Logged("cmd /c msiexec /x {1234-ABCD} /qn")
                Assert.DoesNotContain("other-uninstall.exe", Host_Log())
                ' After uninstalling, the list is expected to reflect the registry again, where
                ' only Demo App remains.
                Assert.Equal({"Demo App"}, programs.Items.Cast(Of String))
                Registry.LocalMachine.DeleteSubKeyTree(uninstallKey & "\DemoApp")
            End Sub)
    End Sub

End Class

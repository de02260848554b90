Imports System.Security.Cryptography
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Generator tab"
    ''' <summary>
    ''' A password of the chosen length, made only of the kinds ticked in the list; with none
    ''' ticked it says so and gives an empty text.
    ''' </summary>
    Private Function Generate_Password() As String
        Dim characterKinds As New Dictionary(Of String, String) From {
            {"Lowercase", "abcdefghijklmnopqrstuvwxyz"},
            {"Uppercase", "ABCDEFGHIJKLMNOPQRSTUVWXYZ"},
            {"Numbers", "0123456789"},
            {"Symbols", "!@#$%^&*()-_=+[]{};:,.<>?"}}
        Dim allowedCharacters As String = String.Concat(From kind In Generator_Tab_CheckedListBox.CheckedItems Select characterKinds(kind.ToString()))
        If allowedCharacters = "" Then
            MsgBox("Tick at least one kind of character to make a password.")
            Return ""
        End If
        Dim randomBytes(CInt(Generator_Tab_NumericUpDown.Value) - 1) As Byte
        Using randomSource = RandomNumberGenerator.Create()
            randomSource.GetBytes(randomBytes)
        End Using
        Return String.Concat(From randomByte In randomBytes Select allowedCharacters(randomByte Mod allowedCharacters.Length))
    End Function

    ''' <summary>
    ''' The slider and the number box give the length together: each follows the other, and a new
    ''' length shows a new password, as opening the tab does.
    ''' </summary>
    Private Sub Generator_Tab_TrackBar_ValueChanged(sender As Object, e As EventArgs) Handles Generator_Tab_TrackBar.ValueChanged
        Generator_Tab_NumericUpDown.Value = Generator_Tab_TrackBar.Value
    End Sub

    Private Sub Generator_Tab_NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Generator_Tab_NumericUpDown.ValueChanged
        ' A value the slider already has raises no new change, so the two stop there.
        Generator_Tab_TrackBar.Value = CInt(Generator_Tab_NumericUpDown.Value)
        Show_New_Password()
    End Sub

    Private Sub Generator_Tab_CheckedListBox_ItemCheck(sender As Object, e As ItemCheckEventArgs) Handles Generator_Tab_CheckedListBox.ItemCheck
        ' The list takes the new tick after this event, so the password is made just after it.
        BeginInvoke(New Action(AddressOf Show_New_Password))
    End Sub

    Private Sub Show_New_Password()
        ' The designer sets the length while it builds the form, before a password is wanted.
        If Visible Then Generator_Tab_Single_TextBox.Text = Generate_Password()
    End Sub

    Private Sub Generator_Tab_Single_Copy_Password_Button_Click(sender As Object, e As EventArgs) Handles Generator_Tab_Single_Copy_Password_Button.Click
        If Generator_Tab_Single_TextBox.Text <> "" Then Clipboard.SetText(Generator_Tab_Single_TextBox.Text)
    End Sub

    Private Sub Generator_Tab_Bulk_Button_Click(sender As Object, e As EventArgs) Handles Generator_Tab_Bulk_Button.Click
        Analytics.SendEvent("Generator - Bulk Create Button Started")
        Dim passwords As New List(Of String)
        For passwordNumber = 1 To CInt(Generator_Tab_Bulk_NumericUpDown.Value)
            Dim password As String = Generate_Password()
            If password = "" Then Exit For
            passwords.Add(password)
        Next
        bulkpasswords = String.Join(Environment.NewLine, passwords)
        Generator_Tab_Bulk_Textbox.Text = bulkpasswords
        Analytics.SendEvent("Generator - Bulk Create Button Completed")
    End Sub

    Private Sub Generator_Tab_Bulk_Copy_Password_Button_Click(sender As Object, e As EventArgs) Handles Generator_Tab_Bulk_Copy_Password_Button.Click
        If bulkpasswords <> "" Then Clipboard.SetText(bulkpasswords)
    End Sub
#End Region
#Region "Pro Tools tab (Bulk uninstaller)"
    Private Sub Pro_Tools_Tab_Bulk_Uninstaller_Uninstall_Button_Click(sender As Object, e As EventArgs) Handles Pro_Tools_Tab_Bulk_Uninstaller_Uninstall_Button.Click
        Analytics.SendEvent("Pro Tools - Run a Bulk Uninstaller Button Started")
        ' The same key that Refresh lists the programs from.
        Dim baseKey As RegistryKey = Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Uninstall")
        If baseKey IsNot Nothing Then
            For Each subKeyName As String In baseKey.GetSubKeyNames()
                Dim appKey As RegistryKey = baseKey.OpenSubKey(subKeyName)
                Dim displayName = appKey.GetValue("DisplayName")
                Dim uninstallString = appKey.GetValue("UninstallString")
                If displayName IsNot Nothing AndAlso uninstallString IsNot Nothing AndAlso Pro_Tools_Tab_Bulk_Uninstaller_CheckedListBox.CheckedItems.Contains(displayName.ToString()) Then
                    Read_Cmd_Output("/c " & uninstallString.ToString())
                End If
            Next
        End If
        Pro_Tools_Tab_Bulk_Uninstaller_Refresh_Button_Click(sender, e)
        Analytics.SendEvent("Pro Tools - Run a Bulk Uninstaller Button Completed")
    End Sub
#End Region

End Class

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Repair tab"
    ''' <summary>
    ''' Runs one RepairCodeFile routine with the bar shown, its Maximum at the routine's step count,
    ''' then says "Finished", or that it failed. The software repair ends on "Finished" later,
    ''' through Timer_Task, once it has launched the program.
    ''' </summary>
    Private Async Function Run_Repair_Async(steps As Integer, repairRoutine As Func(Of Task), repairName As String) As Task
        Analytics.SendEvent("Repair - Run " & repairName & " Button Started")
        Repair_Tab_Attempt_Repair_Button_Label.Visible = False
        Repair_Tab_Attempt_Repair_ProgressBar.Value = 0
        Repair_Tab_Attempt_Repair_ProgressBar.Maximum = steps
        Repair_Tab_Attempt_Repair_ProgressBar.Visible = True
        Try
            Await repairRoutine()
            If Not Timer_Task.Enabled Then Repair_Tab_Attempt_Repair_Button_Label.Text = "Finished"
        Catch ex As Exception
            Repair_Tab_Attempt_Repair_Button_Label.Text = "Failed: " & ex.Message
        End Try
        Repair_Tab_Attempt_Repair_Button_Label.Visible = True
        Analytics.SendEvent("Repair - Run " & repairName & " Button Completed")
    End Function

    Private Async Sub Repair_Tab_Attempt_Repair_Printer_Button_Click(sender As Object, e As EventArgs) Handles Repair_Tab_Attempt_Repair_Printer_Button.Click
        Await Run_Repair_Async(6, AddressOf RepairCodeFile.Repair_Tab_Attempt_Repair_Printer_Async, "Printing")
    End Sub

    Private Async Sub Repair_Tab_Attempt_Repair_Internet_Button_Click(sender As Object, e As EventArgs) Handles Repair_Tab_Attempt_Repair_Internet_Button.Click
        Await Run_Repair_Async(8, AddressOf RepairCodeFile.Repair_Tab_Attempt_Repair_Internet_Async, "Internet")
    End Sub

    Private Async Sub Repair_Tab_Attempt_Repair_Windows_Updates_Button_Click(sender As Object, e As EventArgs) Handles Repair_Tab_Attempt_Repair_Windows_Updates_Button.Click
        Await Run_Repair_Async(5, AddressOf RepairCodeFile.Repair_Tab_Attempt_Repair_Windows_Updates_Async, "Windows Updates")
    End Sub

    Private Async Sub Repair_Tab_Attempt_Repair_Graphical_Glitches_Button_Click(sender As Object, e As EventArgs) Handles Repair_Tab_Attempt_Repair_Graphical_Glitches_Button.Click
        Await Run_Repair_Async(4, AddressOf RepairCodeFile.Repair_Tab_Attempt_Repair_Graphical_Glitches_Async, "Graphical Glitches")
    End Sub

    Private Async Sub Repair_Tab_Attempt_Repair_System_Files_Button_Click(sender As Object, e As EventArgs) Handles Repair_Tab_Attempt_Repair_System_Files_Button.Click
        ' The scan sets the bar to the percentage it prints.
        Await Run_Repair_Async(100, AddressOf RepairCodeFile.Repair_Tab_Attempt_Repair_System_Files_Async, "System Files")
    End Sub

    Private Async Sub Repair_Tab_Attempt_Repair_Button_Click(sender As Object, e As EventArgs) Handles Repair_Tab_Attempt_Repair_Button.Click
        If Repair_Tab_Browse_Repair_TextBox.Text.Trim() = "" Then
            MsgBox("Browse for the program you would like to repair first.")
            Exit Sub
        End If
        Await Run_Repair_Async(3, AddressOf RepairCodeFile.Repair_Tab_Attempt_Repair_Software_Async, "Software")
    End Sub

    Private Async Sub Repair_Tab_Deep_Attempt_Repair_Button_Click(sender As Object, e As EventArgs) Handles Repair_Tab_Deep_Attempt_Repair_Button.Click
        If Repair_Tab_Browse_Repair_TextBox.Text.Trim() = "" Then
            MsgBox("Browse for the program you would like to repair first.")
            Exit Sub
        End If
        ' The findings are written to Info_RichTextBox, which lies off the window until now.
        Info_RichTextBox.Text = ""
        Info_RichTextBox.Location = New Point(235, 330)
        Info_RichTextBox_Label.Location = New Point(Info_RichTextBox.Right - Info_RichTextBox_Label.Width - 4, Info_RichTextBox.Top + 4)
        Info_RichTextBox.Visible = True
        Info_RichTextBox_Label.Visible = True
        Info_RichTextBox.BringToFront()
        Info_RichTextBox_Label.BringToFront()
        Await Run_Repair_Async(8, AddressOf RepairCodeFile.Repair_Tab_Attempt_Deep_Repair_Software_Async, "Deep Analyze")
    End Sub

    Private Sub Info_RichTextBox_Label_Click(sender As Object, e As EventArgs) Handles Info_RichTextBox_Label.Click
        Info_RichTextBox.Visible = False
        Info_RichTextBox_Label.Visible = False
    End Sub

    Private Sub Timer_Task_Tick(sender As Object, e As EventArgs) Handles Timer_Task.Tick
        Timer_Task.Stop()
        Repair_Tab_Attempt_Repair_Button_Label.Text = "Finished"
        Repair_Tab_Attempt_Repair_Button_Label.Visible = True
    End Sub

    Private Sub Repair_Tab_Browse_Button_Click(sender As Object, e As EventArgs) Handles Repair_Tab_Browse_Button.Click
        OpenFileDialog1.Filter = "Programs|*.exe|All files|*.*"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Repair_Tab_Browse_Repair_TextBox.Text = OpenFileDialog1.FileName
        End If
    End Sub

    ''' <summary>
    ''' Ends the browser, empties the cache folders that the Clean tab also empties, and starts it
    ''' again: three steps.
    ''' </summary>
    Private Async Function Repair_Browser_Async(browserProgram As String, cacheFolders As List(Of String)) As Task
        Await Task.Run(Sub() Read_Cmd_Output("/c taskkill /f /im " & browserProgram & ".exe"))
        Repair_Tab_Attempt_Repair_ProgressBar.Value += 1
        Await Task.Run(Sub() CleaningCodeFile.CleanOrAnalyzePaths(cacheFolders, "Clean"))
        Repair_Tab_Attempt_Repair_ProgressBar.Value += 1
        Await Task.Run(Sub() Read_Cmd_Output("/c start " & browserProgram))
        Repair_Tab_Attempt_Repair_ProgressBar.Value += 1
    End Function

    Private Async Sub Repair_Tab_Attempt_Repair_Chrome_Button_Click(sender As Object, e As EventArgs) Handles Repair_Tab_Attempt_Repair_Chrome_Button.Click
        Dim cacheFolders As New List(Of String) From {localappdata & "\Google\Chrome\User Data\Default\Cache", localappdata & "\Google\Chrome\User Data\Default\Code Cache", localappdata & "\Google\Chrome\User Data\Default\GPUCache"}
        Await Run_Repair_Async(3, Function() Repair_Browser_Async("chrome", cacheFolders), "Chrome")
    End Sub

    Private Async Sub Repair_Tab_Attempt_Repair_Edge_Button_Click(sender As Object, e As EventArgs) Handles Repair_Tab_Attempt_Repair_Edge_Button.Click
        Dim cacheFolders As New List(Of String) From {localappdata & "\Microsoft\Edge\User Data\Default\Cache", localappdata & "\Microsoft\Edge\User Data\Default\Code Cache", localappdata & "\Microsoft\Edge\User Data\Default\GPUCache"}
        Await Run_Repair_Async(3, Function() Repair_Browser_Async("msedge", cacheFolders), "Edge")
    End Sub

    Private Async Sub Repair_Tab_Attempt_Repair_Firefox_Button_Click(sender As Object, e As EventArgs) Handles Repair_Tab_Attempt_Repair_Firefox_Button.Click
        Dim cacheFolders As New List(Of String) From {localappdata & "\Mozilla\Firefox\Profiles\*RANDOM*\cache2", localappdata & "\Mozilla\Firefox\Profiles\*RANDOM*\jumpListCache", localappdata & "\Mozilla\Firefox\Profiles\*RANDOM*\startupCache", userappdataroaming & "\Mozilla\Firefox\Profiles\*RANDOM*\shader-cache"}
        Await Run_Repair_Async(3, Function() Repair_Browser_Async("firefox", cacheFolders), "Firefox")
    End Sub

    Private Sub Repair_Tab_Attempt_Repair_Dead_Pixels_Button_Click(sender As Object, e As EventArgs) Handles Repair_Tab_Attempt_Repair_Dead_Pixels_Button.Click
        ' The panel waits off the window; it is brought over the tabs, where its close label
        ' hides it again.
        Dead_PixelTab_Main_Panel.Location = New Point(Panel1.Left + (Panel1.Width - Dead_PixelTab_Main_Panel.Width) \ 2, Panel1.Top + (Panel1.Height - Dead_PixelTab_Main_Panel.Height) \ 2)
        Dead_PixelTab_Main_Panel.Visible = True
        Dead_PixelTab_Title_Panel.Visible = True
        Dead_PixelTab_Main_Panel.BringToFront()
    End Sub
#End Region
#Region "Finder tab (Wifi passwords)"
    Private Sub Wifi_Password_ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Wifi_Password_ListBox.SelectedIndexChanged
        If Wifi_Password_ListBox.SelectedItem Is Nothing Then Exit Sub
        Dim profileLines() As String = Read_Cmd_Output("/c netsh wlan show profile name=""" & Wifi_Password_ListBox.SelectedItem.ToString().Replace("""", "") & """ key=clear").Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
        Dim keyLine As String = profileLines.FirstOrDefault(Function(profileLine) profileLine.Contains("Key Content"))
        Key_Find_ListBox_Title_label.Text = "Wifi Password: " & If(keyLine Is Nothing, "None", keyLine.Substring(keyLine.IndexOf(":") + 1).Trim())
    End Sub
#End Region

End Class

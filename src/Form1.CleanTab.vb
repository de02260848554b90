Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Clean tab"
    ''' <summary>
    ''' Analyzes or cleans every ticked entry of both lists and lists each path found or removed.
    ''' </summary>
    Private Async Function Clean_Tab_Run_Async(CleanOrAnalyze As String) As Task
        Analytics.SendEvent("Clean - Run " & CleanOrAnalyze & " Button Started")
        ' Each ticked entry steps the bar once; "Select/Deselect All" (item 0) is not an entry.
        Clean_Tab_ProgressBar.Value = 0
        Clean_Tab_ProgressBar.Maximum = {Clean_Tab_CheckedListBox, Clean_Tab_Software_CheckedListBox}.Sum(Function(cleanList) cleanList.CheckedIndices.Cast(Of Integer).Count(Function(itemIndex) itemIndex <> 0))
        Rename_File_Before_Clean = CStr(Settings_Rename_Files_Before_Removing_CheckBox.Checked)
        Clean_And_Analyze_Info = ""
        ' The run rewrites each entry's text with its size, and Mono drops an entry's tick when
        ' its text is replaced, so the ticks are put back afterwards.
        Dim tickedEntries As List(Of Integer) = Clean_Tab_CheckedListBox.CheckedIndices.Cast(Of Integer).ToList()
        ' The run names each category in the label as it starts on it.
        Clean_Tab_Current_Process_Info_Label.Visible = True
        Await CleaningCodeFile.Clean_And_Analyze_Async(CleanOrAnalyze)
        Clean_Tab_Current_Process_Info_Label.Visible = False
        For Each tickedEntry In tickedEntries
            Clean_Tab_CheckedListBox.SetItemChecked(tickedEntry, True)
        Next
        Clean_Tab_RichTextBox.Text = If(Clean_And_Analyze_Info = "", "Nothing To Show", Clean_And_Analyze_Info)
        Analytics.SendEvent("Clean - Run " & CleanOrAnalyze & " Button Completed")
    End Function

    Private Async Sub Clean_Tab_Analyze_Button_Click(sender As Object, e As EventArgs) Handles Clean_Tab_Analyze_Button.Click
        Await Clean_Tab_Run_Async("Analyze")
    End Sub

    Private Async Sub Clean_Tab_Clean_Button_Click(sender As Object, e As EventArgs) Handles Clean_Tab_Clean_Button.Click
        Await Clean_Tab_Run_Async("Clean")
        If Clean_Tab_Shutdown_After_Clean_CheckBox.Checked Then
            Read_Cmd_Output("/c shutdown /s /t 0")
        End If
    End Sub

    ''' <summary>
    ''' Cleans the saved selection without the window (tray, automatic and startup cleans) and says
    ''' so in the notification window, whose "View Results" brings the window back.
    ''' </summary>
    Private Async Function Clean_Saved_Selection_Async() As Task
        Await Clean_Tab_Run_Async("Clean")
        NotificationWindowForm.Show()
        NotificationWindowForm.Main_Notifications_Window_TabControl.SelectedIndex = 1
    End Function

    Private Async Sub CleanSavedSelectionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CleanSavedSelectionToolStripMenuItem.Click
        Await Clean_Saved_Selection_Async()
    End Sub

    Private Async Sub AutoCleanTimer_Tick(sender As Object, e As EventArgs) Handles AutoCleanTimer.Tick
        If GlobalAutoCleanTaskTime = "" OrElse DateTime.Now < CDate(GlobalAutoCleanTaskTime) Then Exit Sub
        ' Saving from the time that was due writes, and makes due, the time one interval later, so
        ' each due time cleans once.
        Settings_AutoClean_DateTimePicker.Value = CDate(GlobalAutoCleanTaskTime)
        SaveSettingsSub()
        Await Clean_Saved_Selection_Async()
    End Sub

    Private Sub Clean_Tab_CheckedListBox_Windows_Button_Click(sender As Object, e As EventArgs) Handles Clean_Tab_CheckedListBox_Windows_Button.Click
        Clean_Tab_CheckedListBox.Visible = True
        Clean_Tab_Software_CheckedListBox.Visible = False
        Clean_Tab_CheckedListBox_Header_Label.Text = "Windows"
    End Sub

    Private Sub Clean_Tab_CheckedListBox_Software_Button_Click(sender As Object, e As EventArgs) Handles Clean_Tab_CheckedListBox_Software_Button.Click
        Clean_Tab_Software_CheckedListBox.Bounds = Clean_Tab_CheckedListBox.Bounds
        Clean_Tab_Software_CheckedListBox.Visible = True
        Clean_Tab_CheckedListBox.Visible = False
        Clean_Tab_CheckedListBox_Header_Label.Text = "Software"
    End Sub

    ''' <summary>
    ''' Item 0 of both lists is "Select/Deselect All": clicking it gives every entry its tick.
    ''' </summary>
    Private Sub Clean_Tab_Select_All(sender As Object, e As EventArgs) Handles Clean_Tab_CheckedListBox.SelectedIndexChanged, Clean_Tab_CheckedListBox.MouseClick, Clean_Tab_Software_CheckedListBox.SelectedIndexChanged
        Dim cleanList = DirectCast(sender, CheckedListBox)
        If cleanList.SelectedIndex <> 0 Then Exit Sub
        For itemIndex = 1 To cleanList.Items.Count - 1
            cleanList.SetItemChecked(itemIndex, cleanList.GetItemChecked(0))
        Next
    End Sub

    Private Sub Clean_Tab_CheckedListBox_MouseMove(sender As Object, e As MouseEventArgs) Handles Clean_Tab_CheckedListBox.MouseMove
        Dim itemIndex As Integer = Clean_Tab_CheckedListBox.IndexFromPoint(e.Location)
        Dim itemText As String = If(itemIndex = -1, "", Clean_Tab_CheckedListBox.Items(itemIndex).ToString())
        ' Set only when the item changes, so the tip does not restart on every move.
        If ToolTip1.GetToolTip(Clean_Tab_CheckedListBox) <> itemText Then
            ToolTip1.SetToolTip(Clean_Tab_CheckedListBox, itemText)
        End If
    End Sub

    Private Sub Clean_Tab_CheckedListBox_Save_Button_Click(sender As Object, e As EventArgs) Handles Clean_Tab_CheckedListBox_Save_Button.Click
        SaveSettingsSub()
    End Sub

    Private Sub Clean_Tab_CheckedListBox_Include_Button_Click(sender As Object, e As EventArgs) Handles Clean_Tab_CheckedListBox_Include_Button.Click
        Main_Menu_Label_Click(Main_TabControl_Settings_Label, e)
        Settings_Menu_Label_Click(Settings_Tab_Custom_Include_Menu_Label, e)
    End Sub

    Private Sub Clean_Tab_CheckedListBox_Exclude_Button_Click(sender As Object, e As EventArgs) Handles Clean_Tab_CheckedListBox_Exclude_Button.Click
        Main_Menu_Label_Click(Main_TabControl_Settings_Label, e)
        Settings_Menu_Label_Click(Settings_Tab_Custom_Exclude_Menu_Label, e)
    End Sub

    Private Sub Clean_Tab_RichTextBox_MouseDown(sender As Object, e As MouseEventArgs) Handles Clean_Tab_RichTextBox.MouseDown
        ' Selects the whole line under the pointer, for the menu's Open and Copy Location.
        Dim lineIndex As Integer = Clean_Tab_RichTextBox.GetLineFromCharIndex(Clean_Tab_RichTextBox.GetCharIndexFromPosition(e.Location))
        If lineIndex < Clean_Tab_RichTextBox.Lines.Length Then
            Clean_Tab_RichTextBox.Select(Clean_Tab_RichTextBox.GetFirstCharIndexFromLine(lineIndex), Clean_Tab_RichTextBox.Lines(lineIndex).Length)
        End If
    End Sub

    Private Sub OpenLocationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenLocationToolStripMenuItem.Click
        If Clean_Tab_RichTextBox.SelectedText.Trim() <> "" Then
            Process.Start("explorer.exe", Path.GetDirectoryName(Clean_Tab_RichTextBox.SelectedText.Trim()))
        End If
    End Sub

    Private Sub CopyLocationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyLocationToolStripMenuItem.Click
        If Clean_Tab_RichTextBox.SelectedText.Trim() <> "" Then
            Clipboard.SetText(Clean_Tab_RichTextBox.SelectedText.Trim())
        End If
    End Sub
#End Region

End Class

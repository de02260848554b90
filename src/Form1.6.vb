Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Settings tab"
    Private Sub Settings_Save_Button_Click(sender As Object, e As EventArgs) Handles Settings_Save_Button.Click
        SaveSettingsSub()
        Settings_Save_Button_Saved_Label.Visible = True
    End Sub
#End Region

End Class

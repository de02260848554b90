' Runs a small notification window that appears in the bottom-right corner of the screen and holds
' tab pages such as an offer popup, a feedback prompt and a cleaning result. Load places the
' window and collapses the tab headers. Each button either opens a web page, brings the main
' window back, or closes this window. Both offer dismissal handlers write the shown title and info
' text to one config file under local app data before closing.
Imports System.IO

Public Class NotificationWindowForm

    Private Sub NotificationWindowForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '' the next few vars just grab the screen height and width
        Dim Form_Screen_Width As Integer = Screen.PrimaryScreen.WorkingArea.Width
        Dim Form_Screen_Height As Integer = Screen.PrimaryScreen.WorkingArea.Height

        '' the next two grab the width and height of the notification window (if i change it i dont have to change the code aswell)
        Dim Form_Width As Integer = Me.Width
        Dim Form_Height As Integer = Me.Height

        '' sets the location based on the height and width vars
        Me.Location = New Point((Form_Screen_Width - Form_Width), (Form_Screen_Height - Form_Height))

        '' hides the stupid tiny small tabs
        Main_Notifications_Window_TabControl.Appearance = TabAppearance.FlatButtons
        Main_Notifications_Window_TabControl.ItemSize = New Size(0, 1)
        ' Fixed size mode makes the tab control apply ItemSize to every header, so the headers
        ' shrink almost to nothing.
        Main_Notifications_Window_TabControl.SizeMode = TabSizeMode.Fixed

    End Sub

    Private Sub Main_Notifications_Window_Close_Label_Click(sender As Object, e As EventArgs) Handles Main_Notifications_Window_Close_Label.Click

        Me.Close()

    End Sub

    Private Sub Main_Notifications_Window_Close_Label_MouseEnter(sender As Object, e As EventArgs) Handles Main_Notifications_Window_Close_Label.MouseEnter

        ' The hover colour is undone by MouseLeave below.
        Main_Notifications_Window_Close_Label.BackColor = Color.FromArgb(55, 65, 90)

    End Sub

    Private Sub Main_Notifications_Window_Close_Label_MouseLeave(sender As Object, e As EventArgs) Handles Main_Notifications_Window_Close_Label.MouseLeave

        Main_Notifications_Window_Close_Label.BackColor = Color.Transparent

    End Sub

    Private Sub AD_Popup_Button_Click(sender As Object, e As EventArgs) Handles AD_Popup_Button.Click

        ' Handing a URL to explorer.exe opens it in the default browser.
        Process.Start("explorer.exe", "https://valdanix.example/software/easy-system-utility-pro-checkout/")

    End Sub

    Private Sub AD_Popup_PictureBox_Click(sender As Object, e As EventArgs) Handles AD_Popup_PictureBox.Click

        ' The address comes from the shared globalvariables value rather than being fixed in this
        ' form.
        Process.Start("explorer.exe", globalvariables.GlobalADSiteURL)

    End Sub

    Private Sub Feedback_Popup_Button_Click(sender As Object, e As EventArgs) Handles Feedback_Popup_Button.Click

        Process.Start("explorer.exe", "https://valdanix.example/feedback/")

    End Sub

    Private Sub Cleaning_Tab_Results_Button_Click(sender As Object, e As EventArgs) Handles Cleaning_Tab_Results_Button.Click

        ' The main form is shown, restored from minimized and put back in the taskbar, and its
        ' minimize label's hover colour is reset.
        Form1.Show()
        Form1.WindowState = FormWindowState.Normal
        Form1.ShowInTaskbar = True
        Form1.Main_Minimize_Label.BackColor = Color.Transparent

    End Sub

    Private Sub AD_Popup_Dont_Show_Again_Button_Click(sender As Object, e As EventArgs) Handles AD_Popup_Dont_Show_Again_Button.Click

        Dim configFilePath As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\ValdaNix\Easy System Utility\notificationconfig.txt"

        ' CreateDirectory does nothing if the folder already exists, and WriteAllText would fail
        ' if the folder were missing.
        Directory.CreateDirectory(Path.GetDirectoryName(configFilePath))

        ' The title and info texts are joined with no separator, and any earlier file content is
        ' overwritten.
        File.WriteAllText(configFilePath, AD_Popup_Title_Label.Text + AD_Popup_Info_Label.Text)

        Me.Close()

    End Sub

    Private Sub AD_Popup_No_Thanks_Label_Click(sender As Object, e As EventArgs) Handles AD_Popup_No_Thanks_Label.Click

        ' Keep this path the same as in AD_Popup_Dont_Show_Again_Button_Click.
        Dim configFilePath As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\ValdaNix\Easy System Utility\notificationconfig.txt"

        Directory.CreateDirectory(Path.GetDirectoryName(configFilePath))

        ' This writes the same content as the don't-show-again button, so both dismissals have the
        ' same effect on the file.
        File.WriteAllText(configFilePath, AD_Popup_Title_Label.Text + AD_Popup_Info_Label.Text)

        Me.Close()

    End Sub

End Class

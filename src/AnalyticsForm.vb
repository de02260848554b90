Imports System.IO

Public Class AnalyticsForm

    Private startPoint As Point

    Private Sub AnalyticsForm_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown

        startPoint = e.Location

    End Sub

    Private Sub AnalyticsForm_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove

        If e.Button = Windows.Forms.MouseButtons.Left Then

            ' The form has no border, so it moves by the cursor's offset from the press point.
            ' Pressed at (100, 20) and dragged to (110, 25), it shifts by (10, 5).
            Me.Location = New Point(Me.Left + e.X - startPoint.X, Me.Top + e.Y - startPoint.Y)

        End If

    End Sub

    Private Sub Disable_Analytics_Button_Click(sender As Object, e As EventArgs) Handles Disable_Analytics_Button.Click

        Dim AppDataFolder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "ValdaNix\Easy System Utility")

        If Not Directory.Exists(AppDataFolder) Then

            Directory.CreateDirectory(AppDataFolder)

        End If

        Dim ConsentPath As String = Path.Combine(AppDataFolder, "analytics-consent.txt")

        ' WriteAllText replaces any earlier choice; the folder must exist first.
        File.WriteAllText(ConsentPath, "DISABLED")

        Form1.Settings_Share_Usage_Analytics_CheckBox.Checked = False

        ' Runs after the checkbox update so the saved settings include the new choice.
        Call SaveSettingsSub()

        Me.Close()

    End Sub

    Private Sub Enable_Analytics_Button_Click(sender As Object, e As EventArgs) Handles Enable_Analytics_Button.Click

        Dim AppDataFolder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "ValdaNix\Easy System Utility")

        If Not Directory.Exists(AppDataFolder) Then

            Directory.CreateDirectory(AppDataFolder)

        End If

        Dim ConsentPath As String = Path.Combine(AppDataFolder, "analytics-consent.txt")

        File.WriteAllText(ConsentPath, "ENABLED")

        Form1.Settings_Share_Usage_Analytics_CheckBox.Checked = True

        Call SaveSettingsSub()

        Me.Close()

    End Sub

    Private Sub Close_Label_Click(sender As Object, e As EventArgs) Handles Close_Label.Click
        ' Closing here writes nothing and leaves the previous choice in place.
        Me.Close()
    End Sub

End Class

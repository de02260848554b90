Imports System.Net

Public Class UpdatingForm

    Private startPoint As Point

    Private Sub UpdatingForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Check if user received error about fail to download update before plucking download from server.
        Dim File_Location = localappdata & "\ValdaNix\Easy System Utility\ESUSetup.msi"
        If IO.File.Exists(File_Location) Then
            Dim Modified_Date = IO.File.GetLastWriteTime(File_Location) 'Get the modified date of file
            Dim Modified_Date_String As String = Modified_Date.ToString("dd/MM/yy")
            Dim Today_Date = DateTime.Now
            Dim Today_Date_String As String = Today_Date.ToString("dd/MM/yy") 'Get todays date
            If Modified_Date_String = Today_Date_String Then 'If the modifed date of setup file matches the date, means user got an error and we can install the same setup file.
                Update_Message_Label.Text = "The update encountered an error! Wait a moment to allow the update to run again. If you see this error message again then please download the latest update manually from our website. Please contact our support email for further assistance if neeeded. ERROR CODE: 02"
                Offline_Update_Timer.Start()
            Else
                Update_Timer.Start()
                Panel1.BackColor = Color.FromArgb(235, 240, 250)
            End If
        Else
            Update_Timer.Start()
            Panel1.BackColor = Color.FromArgb(235, 240, 250)
        End If
    End Sub

    Private Sub Update_Timer_Tick(sender As Object, e As EventArgs) Handles Update_Timer.Tick

        Dim fileUrl As String = "https://downloads.valdanix.com/ESUSetup.msi" 'Path to the MSI installer on the server
        Dim localPath As String = localappdata & "\ValdaNix\Easy System Utility\ESUSetup.msi" 'Local path where the file will be saved

        Try
            Dim downloadClient As New WebClient() 'Create a new instance of 'WebClient' class to handle the file downloading
            downloadClient.DownloadFile(fileUrl, localPath) 'Download the file from the server to the local path
        Catch ex As Exception
            Update_Message_Label.Text = "The update encountered an error! Wait a moment to allow the update to run again. If you see this error message again then please download the latest update manually from our website. Please contact our support email for further assistance if neeeded. ERROR CODE: 01"
            ' Nothing was downloaded, so nothing is installed and the program stays open; the timer
            ' runs on and tries the download again.
            Exit Sub
        End Try

        Dim updated_client_app_file As String = Application.StartupPath + "\ESU.exe" 'For after update complete relaunch of app
        Dim setupPath As String = localappdata & "\ValdaNix\Easy System Utility\ESUSetup.msi" ' Full path to MSI file

        Dim startInfo As New ProcessStartInfo()
        startInfo.FileName = "cmd.exe"
        startInfo.Arguments = "/C msiexec /i """ & setupPath & """ /qn /passive /norestart && timeout /t 05 /nobreak && """ & updated_client_app_file & """"
        startInfo.RedirectStandardOutput = True
        startInfo.UseShellExecute = False
        startInfo.CreateNoWindow = True
        Dim installProcess As New Process With {
            .StartInfo = startInfo
        }
        installProcess.Start()

        Update_Timer.Stop()

        Form1.NotifyIcon1.Dispose()
        End

    End Sub

    Private Sub Close_Label_Click(sender As Object, e As EventArgs) Handles Close_Label.Click
        Form1.NotifyIcon1.Dispose()
        End
    End Sub

    Private Sub Offline_Update_Timer_Tick(sender As Object, e As EventArgs) Handles Offline_Update_Timer.Tick
        Dim updated_client_app_file As String = Application.StartupPath + "\ESU.exe" 'For after update complete relaunch of app
        Dim setupPath As String = localappdata & "\ValdaNix\Easy System Utility\ESUSetup.msi" ' Full path to MSI file

        Dim startInfo As New ProcessStartInfo()
        startInfo.FileName = "cmd.exe"
        startInfo.Arguments = "/C msiexec /i """ & setupPath & """ /qn /passive /norestart && timeout /t 05 /nobreak && """ & updated_client_app_file & """"
        startInfo.RedirectStandardOutput = True
        startInfo.UseShellExecute = False
        startInfo.CreateNoWindow = True
        Dim installProcess As New Process With {
            .StartInfo = startInfo
        }
        installProcess.Start()

        Update_Timer.Stop()

        Form1.NotifyIcon1.Dispose()
        End
    End Sub
    Private Sub UpdatingForm_MouseDown(sender As Object, e As MouseEventArgs) Handles MyBase.MouseDown
        startPoint = e.Location
    End Sub

    Private Sub UpdatingForm_MouseMove(sender As Object, e As MouseEventArgs) Handles MyBase.MouseMove
        If e.Button = MouseButtons.Left Then
            Me.Location = New Point(Me.Left + e.X - startPoint.X, Me.Top + e.Y - startPoint.Y)
        End If
    End Sub

    Private Sub Panel1_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel1.MouseDown
        startPoint = e.Location
    End Sub

    Private Sub Panel1_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel1.MouseMove
        If e.Button = MouseButtons.Left Then
            Me.Location = New Point(Me.Left + e.X - startPoint.X, Me.Top + e.Y - startPoint.Y)
        End If
    End Sub

End Class

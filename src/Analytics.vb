Imports System.IO

''' <summary>
''' Usage statistics, kept on this machine only: each event is written with its time to
''' analytics.txt in the app-data folder, and only while "share usage statistics" is ticked.
''' </summary>
Public Class Analytics
    Public Shared Sub SendEvent(EventName As String)
        If Not Form1.Settings_Share_Usage_Analytics_CheckBox.Checked Then Exit Sub
        Try
            Dim AppDataFolder As String = Path.Combine(localappdata, "ValdaNix\Easy System Utility")
            Directory.CreateDirectory(AppDataFolder)
            File.AppendAllText(Path.Combine(AppDataFolder, "analytics.txt"), DateTime.Now.ToString("s") & " " & EventName & Environment.NewLine)
        Catch
        End Try
    End Sub
End Class

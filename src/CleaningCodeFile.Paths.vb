Imports System.IO

Partial Public Class CleaningCodeFile

    ''' <summary>
    ''' Measures (Analyze) or removes (Clean) each listed folder's contents, or each listed file. A
    ''' *RANDOM* part of a path stands for every profile folder at that place; missing paths are
    ''' skipped. Runs off the UI thread, so it touches no control: what it finds is kept in
    ''' Clean_And_Analyze_Info and its size in Analyze_Total_Option_File_Size_Info.
    ''' </summary>
    Public Shared Sub CleanOrAnalyzePaths(Paths As List(Of String), CleanOrAnalyze As String)
        For Each listedPath In Paths
            Dim foundPaths As New List(Of String) From {listedPath}
            Dim randomAt As Integer = listedPath.IndexOf("*RANDOM*")
            If randomAt <> -1 Then
                foundPaths.Clear()
                Try
                    For Each profileFolder In Directory.GetDirectories(listedPath.Substring(0, randomAt))
                        foundPaths.Add(profileFolder & listedPath.Substring(randomAt + "*RANDOM*".Length))
                    Next
                Catch
                End Try
            End If
            For Each foundPath In foundPaths
                If Directory.Exists(foundPath) Then
                    CleanOrAnalyzeFolder(foundPath, CleanOrAnalyze)
                ElseIf File.Exists(foundPath) Then
                    CleanOrAnalyzeFile(foundPath, CleanOrAnalyze)
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Deletes everything inside the folder and keeps the folder itself.
    ''' </summary>
    Public Shared Sub DeleteFolderContents(FolderPath As String)
        CleanOrAnalyzeFolder(FolderPath, "Clean")
    End Sub

    Private Shared Sub CleanOrAnalyzeFolder(FolderPath As String, CleanOrAnalyze As String)
        If IsExcluded(FolderPath) OrElse Not Directory.Exists(FolderPath) Then Exit Sub
        Try
            For Each filePath In Directory.GetFiles(FolderPath)
                CleanOrAnalyzeFile(filePath, CleanOrAnalyze)
            Next
            For Each subFolder In Directory.GetDirectories(FolderPath)
                CleanOrAnalyzeFolder(subFolder, CleanOrAnalyze)
                If CleanOrAnalyze = "Clean" AndAlso Not IsExcluded(subFolder) Then
                    ' Only an empty folder is removed; one that still holds a locked file or an
                    ' excluded path stays.
                    Try
                        Directory.Delete(subFolder)
                    Catch
                    End Try
                End If
            Next
        Catch
        End Try
    End Sub

    Private Shared Sub CleanOrAnalyzeFile(FilePath As String, CleanOrAnalyze As String)
        If IsExcluded(FilePath) Then Exit Sub
        Try
            Dim fileSize As Long = New FileInfo(FilePath).Length
            If CleanOrAnalyze = "Clean" Then
                Dim removePath As String = FilePath
                If Rename_File_Before_Clean = "True" Then
                    removePath = Path.Combine(Path.GetDirectoryName(FilePath), Guid.NewGuid().ToString("N"))
                    File.Move(FilePath, removePath)
                End If
                File.Delete(removePath)
            End If
            Analyze_Total_Option_File_Size_Info = CDbl(Analyze_Total_Option_File_Size_Info) + fileSize / 1048576
            Clean_And_Analyze_Info &= FilePath & Environment.NewLine
        Catch
            ' A locked or vanished file is skipped.
        End Try
    End Sub

    Private Shared Function IsExcluded(CheckPath As String) As Boolean
        Dim checkedPath As String = CheckPath.Replace("\", "/").TrimEnd("/"c) & "/"
        For Each excludedPath In FoldersToExcludeDelete
            If excludedPath <> "" AndAlso checkedPath.StartsWith(excludedPath.Replace("\", "/").TrimEnd("/"c) & "/", StringComparison.OrdinalIgnoreCase) Then Return True
        Next
        Return False
    End Function

End Class

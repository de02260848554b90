' Runs two disk scans on the Finder tab, manages the include and exclude path lists on the
' Settings tab, and handles a rotating tip, a dump of control texts, language code mapping and
' form disposal. Each scan first walks the chosen drive's folders on the calling thread into a
' plain list. It then reads the files of those folders in parallel with at most four workers,
' gathering hits in a concurrent collection, and finally sorts them and fills a list box. Both
' scans block the UI thread until they finish and show a busy label meanwhile. The settings
' buttons edit list boxes and call Settings_Save_Button_Click to save; the language combo does the
' same unless ESULoadingSettings is True.
Imports System.Collections.Concurrent
Imports System.Drawing.Printing
Imports System.IO
Imports System.Management
Imports System.Runtime.ConstrainedExecution
Imports System.Runtime.InteropServices
Imports System.Security.Principal
Imports System.Text.RegularExpressions
Imports System.Threading
Imports Microsoft.Win32


Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    Private Sub Finder_Tab_Large_Files_Scan_Button_Click(sender As Object, e As EventArgs) Handles Finder_Tab_Large_Files_Scan_Button.Click

        ' The start event is sent before the drive check, so a click with no drive chosen logs a
        ' start event with no matching completion event.
        Analytics.SendEvent("Finder - Run a Largest Files Button Started")

        ' The scan root is the last three characters of the combo text, so the text must end in a
        ' drive root. For example, "Data D:\" gives "D:\". Nothing is chosen at first, and then
        ' the scan asks for a drive.
        If Finder_Tab_Large_Files_DriveLetter_Scan_ComboBox.Text = "" Then
            MsgBox("Choose a drive to scan first.")
            Exit Sub
        End If
        Dim selectedDrive As String = Finder_Tab_Large_Files_DriveLetter_Scan_ComboBox.Text.Substring(Finder_Tab_Large_Files_DriveLetter_Scan_ComboBox.Text.Length - 3)
        ' A ConcurrentBag is used because several parallel workers add matches at the same moment;
        ' a plain List would not be safe to share here.
        Dim files As New System.Collections.Concurrent.ConcurrentBag(Of FileInfo)()
        Dim directories As New List(Of String)()
        ' 100 * 1024 * 1024 = 104,857,600 bytes, evaluated as Integer before widening to Long; a
        ' limit above about 2 GB written this way would overflow Integer before the assignment.
        Dim minFileSize As Long = 100 * 1024 * 1024
        ' Only the 50 largest matches are kept after sorting; fewer are shown if fewer files pass
        ' the size limit.
        Dim maxResults As Integer = 50
        Finder_Tab_Large_Files_Scan_Button_Label.Visible = True
        ' The scan below runs on this thread, so DoEvents lets the busy label paint before the UI
        ' stops responding.
        Application.DoEvents()
        ' Depth-first walk of the whole drive with an explicit stack instead of recursion, so very
        ' deep folder trees cannot exhaust the call stack; there is no depth limit in this scan.
        Dim stack As New Stack(Of String)
        stack.Push(selectedDrive)
        While stack.Count > 0
            Dim currentPath As String = stack.Pop()
            Try
                ' The folder is recorded before its subfolders are listed, so a folder whose
                ' subfolders cannot be read is still queued for file reading, and only its
                ' children are lost.
                directories.Add(currentPath)
                For Each nextDir In Directory.GetDirectories(currentPath)
                    stack.Push(nextDir)
                Next
            Catch
            End Try
        End While
        Const threadLimit As Integer = 4
        ' On a 2-core machine this gives 2 workers, on an 8-core machine it caps at 4.
        Dim options As New ParallelOptions With {
            .MaxDegreeOfParallelism = Math.Min(threadLimit, Environment.ProcessorCount)
        }
        ' Parallel.ForEach returns only after every folder has been processed, so the sort below
        ' sees the complete bag.
        Parallel.ForEach(directories, options, Sub(currentPath)
                                                   Try
                                                       ' If listing a folder's files fails, the outer Catch
                                                       ' skips that folder alone and the other workers
                                                       ' carry on.
                                                       Dim currentFiles = Directory.GetFiles(currentPath)
                                                       For Each file In currentFiles
                                                           ' As in the folder scan, one file that goes or cannot be
                                                           ' read is skipped without dropping the rest of the folder.
                                                           Try
                                                               Dim fi As New FileInfo(file)
                                                               ' The comparison is inclusive, so a file of exactly
                                                               ' 104,857,600 bytes is listed.
                                                               If fi.Length >= minFileSize Then
                                                                   files.Add(fi)
                                                               End If
                                                           Catch
                                                           End Try
                                                       Next
                                                   Catch
                                                   End Try
                                               End Sub)


        ' Sorts by byte size, largest first; for example sizes of 300 MB, 120 MB and 500 MB come
        ' out as 500, 300, 120.
        Dim sortedFiles As List(Of FileInfo) = (From fi In files Order By fi.Length Descending).Take(maxResults).ToList()
        ' When called off the UI thread the list is filled through Invoke; both branches build the
        ' same rows.
        If Finder_Tab_Large_Files_ListBox.InvokeRequired Then
            Finder_Tab_Large_Files_ListBox.Invoke(New MethodInvoker(Sub()
                                                                        Finder_Tab_Large_Files_ListBox.Items.Clear()
                                                                        For Each fi In sortedFiles
                                                                            If GlobalActivatePro Then
                                                                                ' Bytes are divided by 1,048,576 for MB with two
                                                                                ' decimals; 157,286,400 bytes shows as "150.00 MB".
                                                                                Finder_Tab_Large_Files_ListBox.Items.Add($"{fi.FullName} - {(fi.Length / 1048576.0):N2} MB")
                                                                            End If
                                                                            ' Without Pro the first five rows show full paths
                                                                            ' and every later row shows the lock text with its
                                                                            ' size, because Items.Count includes the locked
                                                                            ' rows; eight results give five named rows and three
                                                                            ' locked ones.
                                                                            If Not CBool(GlobalActivatePro) Then
                                                                                If Finder_Tab_Large_Files_ListBox.Items.Count < 5 Then
                                                                                    Finder_Tab_Large_Files_ListBox.Items.Add($"{fi.FullName} - {(fi.Length / 1048576.0):N2} MB")
                                                                                Else
                                                                                    Finder_Tab_Large_Files_ListBox.Items.Add($"{"🔒 PURCHASE PRO TO VIEW THIS FILE"} - {(fi.Length / 1048576.0):N2} MB")
                                                                                End If
                                                                            End If
                                                                        Next
                                                                    End Sub))

        Else
            Finder_Tab_Large_Files_ListBox.Items.Clear()
            For Each fi In sortedFiles
                If GlobalActivatePro Then
                    Finder_Tab_Large_Files_ListBox.Items.Add($"{fi.FullName} - {(fi.Length / 1048576.0):N2} MB")
                End If
                If Not CBool(GlobalActivatePro) Then
                    If Finder_Tab_Large_Files_ListBox.Items.Count < 5 Then
                        Finder_Tab_Large_Files_ListBox.Items.Add($"{fi.FullName} - {(fi.Length / 1048576.0):N2} MB")
                    Else
                        Finder_Tab_Large_Files_ListBox.Items.Add($"{"🔒 PURCHASE PRO TO VIEW THIS FILE"} - {(fi.Length / 1048576.0):N2} MB")
                    End If
                End If

            Next
        End If
        ' Hidden only after the list is filled, so the label spans the whole scan.
        Finder_Tab_Large_Files_Scan_Button_Label.Visible = False

        Analytics.SendEvent("Finder - Run a Largest Files Button Completed")
    End Sub


    Private Sub Finder_Tab_Large_Folders_Scan_Button_Click(sender As Object, e As EventArgs) Handles Finder_Tab_Large_Folders_Scan_Button.Click

        ' As in the file scan, the start event is logged even when the drive check below exits
        ' early.
        Analytics.SendEvent("Finder - Run a Largest Folders Button Started")

        If Finder_Tab_Large_Folders_DriveLetter_Scan_ComboBox.Text = "" Then
            MsgBox("Choose a drive to scan first.")
            Exit Sub
        End If
        ' The drive root is again the last three characters of the combo text, for example "D:\".
        Dim selectedDrive As String = Finder_Tab_Large_Folders_DriveLetter_Scan_ComboBox.Text.Substring(Finder_Tab_Large_Folders_DriveLetter_Scan_ComboBox.Text.Length - 3)
        ' Keys are folder paths and values their byte totals; concurrent because parallel workers
        ' write to it.
        Dim folderSizes As New System.Collections.Concurrent.ConcurrentDictionary(Of String, Long)
        Dim directories As New List(Of String)()
        Dim minFolderSize As Long = 100 * 1024 * 1024
        Dim maxResults As Integer = 50
        Finder_Tab_Large_Folders_Scan_Button_Label.Visible = True
        Application.DoEvents()
        ' The root has depth 0, so with 3 the walk lists D:\, D:\A, D:\A\B and D:\A\B\C, but not
        ' D:\A\B\C\E.
        Dim maxDepth As Integer = 3

        Dim stack As New Stack(Of Tuple(Of String, Integer))
        stack.Push(Tuple.Create(selectedDrive, 0))

        While stack.Count > 0
            Dim current = stack.Pop()
            Dim currentPath As String = current.Item1
            Dim currentDepth As Integer = current.Item2

            Try
                ' The folder is added before the depth check, so depth-3 folders are measured
                ' while their children are never queued.
                directories.Add(currentPath)

                ' Only go deeper if within maxDepth
                If currentDepth < maxDepth Then
                    For Each nextDir In Directory.GetDirectories(currentPath)
                        stack.Push(Tuple.Create(nextDir, currentDepth + 1))
                    Next
                End If
            Catch
            End Try
        End While


        Const threadLimit As Integer = 4
        Dim options As New ParallelOptions With {
            .MaxDegreeOfParallelism = Math.Min(threadLimit, Environment.ProcessorCount)
        }
        Parallel.ForEach(directories, options, Sub(currentPath)
                                                   Try
                                                       Dim totalSize As Long = 0
                                                       ' Only files directly inside the folder are summed;
                                                       ' subfolders are not included, so a folder holding
                                                       ' 50 MB itself and 200 MB in a subfolder records 50
                                                       ' MB and is left out.
                                                       For Each file In Directory.GetFiles(currentPath)
                                                           Try
                                                               totalSize += New FileInfo(file).Length
                                                           Catch
                                                               ' File might disappear during read; skip
                                                           End Try

                                                       Next
                                                       ' A folder passes when its direct files total at
                                                       ' least 104,857,600 bytes, the same limit as the
                                                       ' file scan.
                                                       If totalSize >= minFolderSize Then
                                                           folderSizes.TryAdd(currentPath, totalSize)
                                                       End If

                                                   Catch
                                                       ' Access denied or other I/O issues; skip folder
                                                   End Try
                                               End Sub)

        ' Largest totals first, capped at 50 entries.
        Dim sortedFolders As List(Of KeyValuePair(Of String, Long)) =
            (From kv In folderSizes Order By kv.Value Descending).Take(maxResults).ToList()

        If Finder_Tab_Large_Folders_ListBox.InvokeRequired Then
            Finder_Tab_Large_Folders_ListBox.Invoke(New MethodInvoker(Sub()
                                                                          Finder_Tab_Large_Folders_ListBox.Items.Clear()
                                                                          For Each kv In sortedFolders
                                                                              ' Same byte-to-MB conversion as the file scan;
                                                                              ' 209,715,200 bytes shows as "200.00 MB".
                                                                              Dim sizeInMB As Double = kv.Value / (1024.0 * 1024.0)
                                                                              Dim folderName As String = kv.Key
                                                                              If GlobalActivatePro Then
                                                                                  Finder_Tab_Large_Folders_ListBox.Items.Add($"{folderName} - {sizeInMB:N2} MB")
                                                                              Else
                                                                                  If Finder_Tab_Large_Folders_ListBox.Items.Count < 5 Then
                                                                                      Finder_Tab_Large_Folders_ListBox.Items.Add($"{folderName} - {sizeInMB:N2} MB")
                                                                                  Else
                                                                                      ' Unlike the file scan, locked folder rows carry no
                                                                                      ' size.
                                                                                      Finder_Tab_Large_Folders_ListBox.Items.Add("🔒 PURCHASE PRO TO VIEW THIS FOLDER")
                                                                                  End If
                                                                              End If
                                                                          Next
                                                                      End Sub))
        Else
            Finder_Tab_Large_Folders_ListBox.Items.Clear()

            For Each kv In sortedFolders
                Dim sizeInMB As Double = kv.Value / (1024.0 * 1024.0)
                Dim folderName As String = kv.Key
                If GlobalActivatePro Then
                    Finder_Tab_Large_Folders_ListBox.Items.Add($"{folderName} - {sizeInMB:N2} MB")
                Else
                    If Finder_Tab_Large_Folders_ListBox.Items.Count < 5 Then
                        Finder_Tab_Large_Folders_ListBox.Items.Add($"{folderName} - {sizeInMB:N2} MB")
                    Else
                        Finder_Tab_Large_Folders_ListBox.Items.Add("🔒 PURCHASE PRO TO VIEW THIS FOLDER")
                    End If
                End If

            Next
        End If
        ' Hidden only once the list is complete.
        Finder_Tab_Large_Folders_Scan_Button_Label.Visible = False

        Analytics.SendEvent("Finder - Run a Largest Folders Button Completed")

    End Sub


    Private Sub Settings_Tab_Custom_Include_Browse_TextBox_Browse_Button_Click(sender As Object, e As EventArgs) Handles Settings_Tab_Custom_Include_Browse_TextBox_Browse_Button.Click
        ' The same FolderBrowserDialog instance serves both the include and exclude browse
        ' buttons.
        If FolderBrowserDialog.ShowDialog() = DialogResult.OK Then
            Settings_Tab_Custom_Include_Browse_TextBox.Text = FolderBrowserDialog.SelectedPath
        End If
    End Sub

    Private Sub Settings_Tab_Custom_Include_Browse_TextBox_Add_Button_Click(sender As Object, e As EventArgs) Handles Settings_Tab_Custom_Include_Browse_TextBox_Add_Button.Click
        ' Adds the text box content as it stands, whether it came from the browse dialog or was
        ' typed in.
        Settings_Tab_Custom_Include_Custom_Paths_ListBox.Items.Add(Settings_Tab_Custom_Include_Browse_TextBox.Text)
    End Sub

    Private Sub Settings_Tab_Custom_Include_Browse_TextBox_Remove_Button_Click(sender As Object, e As EventArgs) Handles Settings_Tab_Custom_Include_Browse_TextBox_Remove_Button.Click
        ' Without a selection there is nothing to remove, so the user is asked to pick an entry.
        If Settings_Tab_Custom_Include_Custom_Paths_ListBox.SelectedItem = Nothing Then
            MsgBox("Select a folder(s) to remove.")
            Exit Sub
        End If
        ' Items.Remove removes the first entry equal to the selected value, so with two identical
        ' paths the earlier copy is the one removed.
        Settings_Tab_Custom_Include_Custom_Paths_ListBox.Items.Remove(Settings_Tab_Custom_Include_Custom_Paths_ListBox.SelectedItem)
    End Sub

    Private Sub Settings_Tab_Custom_Settings_Save_Button_Click(sender As Object, e As EventArgs) Handles Settings_Tab_Custom_Settings_Save_Button.Click
        ' Reuses the general save handler with Nothing for sender and e, so that handler must not
        ' depend on either argument.
        Settings_Save_Button_Click(Nothing, Nothing)

        ' The saved label is only shown here; this handler never hides it again.
        Settings_Tab_Custom_Settings_Save_Button_Label.Visible = True

    End Sub

    Private Sub Settings_Tab_Custom_Exclude_Browse_TextBox_Browse_Button_Click(sender As Object, e As EventArgs) Handles Settings_Tab_Custom_Exclude_Browse_TextBox_Browse_Button.Click
        If FolderBrowserDialog.ShowDialog() = DialogResult.OK Then
            Settings_Tab_Custom_Exclude_Browse_TextBox.Text = FolderBrowserDialog.SelectedPath
        End If
    End Sub

    Private Sub Settings_Tab_Custom_Exclude_Browse_TextBox_Add_Button_Click(sender As Object, e As EventArgs) Handles Settings_Tab_Custom_Exclude_Browse_TextBox_Add_Button.Click
        ' As with the include list, the text is added as it stands.
        Settings_Tab_Custom_Exclude_Custom_Paths_ListBox.Items.Add(Settings_Tab_Custom_Exclude_Browse_TextBox.Text)
    End Sub

    Private Sub Settings_Tab_Custom_Exclude_Browse_TextBox_Remove_Button_Click(sender As Object, e As EventArgs) Handles Settings_Tab_Custom_Exclude_Browse_TextBox_Remove_Button.Click
        ' Same selection check as the include list.
        If Settings_Tab_Custom_Exclude_Custom_Paths_ListBox.SelectedItem = Nothing Then
            MsgBox("Select a folder(s) to remove.")
            Exit Sub
        End If
        Settings_Tab_Custom_Exclude_Custom_Paths_ListBox.Items.Remove(Settings_Tab_Custom_Exclude_Custom_Paths_ListBox.SelectedItem)
    End Sub

    Private Sub Settings_Tab_Custom_Exclude_Settings_Save_Button_Click(sender As Object, e As EventArgs) Handles Settings_Tab_Custom_Exclude_Settings_Save_Button.Click
        ' Same shared save call as the include Save button.
        Settings_Save_Button_Click(Nothing, Nothing)

        Settings_Tab_Custom_Exclude_Settings_Save_Button_Label.Visible = True
    End Sub

    Private Sub DidYouKnowTimer_Tick(sender As Object, e As EventArgs) Handles DidYouKnowTimer.Tick


        ' The list is rebuilt on every tick; with the 45 entries below, valid indices are 0 to 44.
        Dim facts As New List(Of String)

        facts.Add("Win + D Will show Desktop instantly.")
        facts.Add("Win + E Will open File Explorer.")
        facts.Add("Win + L Will lock your PC.")
        facts.Add("Alt + Tab Will switch between open apps.")
        facts.Add("Win + Shift + S Will take a screenshot.")
        facts.Add("Ctrl + Shift + Esc Will open Task Manager.")
        facts.Add("Win + V Will show clipboard history (if enabled).")
        facts.Add("Win + Arrow Keys Will Snap windows to sides/corners.")
        facts.Add("Win + 1-9 Will launch taskbar apps.")
        facts.Add("Win + . Will open emoji picker. 😀")
        facts.Add("Win + A Will open Action Center / Quick Settings.")
        facts.Add("Win + I Will open Settings.")
        facts.Add("Win + R Will open the Run dialog box.")
        facts.Add("Win + Ctrl + D Will create a new virtual desktop.")
        facts.Add("Win + Ctrl + Left/Right Arrow Will switch between virtual desktops.")
        facts.Add("Win + Ctrl + F4 Will close the current virtual desktop.")
        facts.Add("Win + H Will activate voice typing.")
        facts.Add("Win + K Will open the Connect pane (for wireless displays and audio devices).")
        facts.Add("Win + Spacebar Will switch between keyboard languages or layouts.")
        facts.Add("Ctrl + A Will select all items in a window or document.")
        facts.Add("Alt + F4 Will close the active window.")
        facts.Add("Ctrl + D (on Desktop/File Explorer) Will delete selected item to Recycle Bin.")
        facts.Add("F2 Will rename selected item.")
        facts.Add("F11 Will toggle full-screen mode in File Explorer or browsers.")
        facts.Add("Win + P Will change display mode (for multiple monitors).")
        facts.Add("Ctrl + Shift + N Will create a new folder in File Explorer.")
        facts.Add("Ctrl + N Will open a new window in File Explorer.")
        facts.Add("Shift + Delete Will permanently delete selected item (bypasses Recycle Bin).")
        facts.Add("Win + Shift + M Will restore minimized windows on desktop.")
        facts.Add("Win + M Will minimize all windows.")
        facts.Add("Win + Tab Will open Task View (timeline + virtual desktops).")
        facts.Add("Ctrl + Shift + Click on taskbar app Will open it as administrator.")
        facts.Add("Shift + Right-click on taskbar app Will show extended context menu.")
        facts.Add("Ctrl + Click on taskbar app group Will cycle through that app’s windows.")
        facts.Add("Win + B Will focus the system tray (notification area).")
        facts.Add("Win + U Will open Ease of Access settings.")
        facts.Add("Win + Esc Will exit Narrator if it’s running.")
        facts.Add("Ctrl + Alt + Tab Will show Alt+Tab view and keep it open (hands-free switcher).")
        facts.Add("Alt + Enter Will open Properties for selected file or folder.")
        facts.Add("Ctrl + E or Ctrl + F Will focus the search bar in File Explorer.")
        facts.Add("Ctrl + L Will highlight the address bar in File Explorer or browser.")
        facts.Add("Shift + F10 Will open context menu (like right-click).")
        facts.Add("Win + Ctrl + Shift + B Will reset your graphics driver (helpful if screen freezes).")
        facts.Add("Win + T Will cycle through apps on the taskbar.")
        facts.Add("Win + X Will open the hidden Start menu (Power User Menu).")

        ' Random.Next(n) returns 0 to n - 1, so every fact can be picked and the same one can come
        ' up on two ticks in a row.
        Dim randomIndex As Integer = New Random().Next(facts.Count)
        ' Each fact reads as the end of a sentence after the "Did you know " prefix.
        Main_Did_You_Know_Label.Text = "Did you know " + facts(randomIndex)

    End Sub


    ''' <summary>
    ''' This walks every nested container through HasChildren and writes Name.Text for text boxes,
    ''' labels and buttons to both the console and Control_Texts_RichTextBox. RichTextBox does not derive from
    ''' TextBox, so Control_Texts_RichTextBox is not listed itself.
    ''' </summary>
    Private Sub PrintControlTexts(ctrlCollection As Control.ControlCollection)
        For Each ctrl As Control In ctrlCollection
            ' TypeOf also matches derived types, so for example a LinkLabel is printed as a Label.
            If TypeOf ctrl Is TextBox OrElse TypeOf ctrl Is Label OrElse TypeOf ctrl Is Button Then
                Console.WriteLine($"{ctrl.Name}.Text = ""{ctrl.Text}""")
                Control_Texts_RichTextBox.AppendText($"{ctrl.Name}.Text = ""{ctrl.Text}""{Environment.NewLine}")
            End If
            ' Recursion reaches controls inside panels, group boxes and tab pages, which the
            ' top-level collection alone does not hold.
            If ctrl.HasChildren Then
                PrintControlTexts(ctrl.Controls)
            End If
        Next
    End Sub

    Private Sub Print_Control_Texts_Button_Click(sender As Object, e As EventArgs) Handles Print_Control_Texts_Button.Click
        ' Output is appended without clearing the rich text box first, so each press adds another
        ' full listing.
        PrintControlTexts(Me.Controls)
    End Sub

    Private Sub Settings_Language_Code_ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Settings_Language_Code_ComboBox.SelectedIndexChanged

        ' Each code sets the matching language name; a code not listed here leaves the name as it
        ' was.
        If Settings_Language_Code_ComboBox.Text = "EN" Then
            Settings_Language_ComboBox.Text = "English"
        End If
        If Settings_Language_Code_ComboBox.Text = "AR" Then
            Settings_Language_ComboBox.Text = "Arabic"
        End If
        If Settings_Language_Code_ComboBox.Text = "IT" Then
            Settings_Language_ComboBox.Text = "Italian"
        End If
        If Settings_Language_Code_ComboBox.Text = "PL" Then
            Settings_Language_ComboBox.Text = "Polish"
        End If
        If Settings_Language_Code_ComboBox.Text = "FR" Then
            Settings_Language_ComboBox.Text = "French"
        End If
        If Settings_Language_Code_ComboBox.Text = "DE" Then
            Settings_Language_ComboBox.Text = "German"
        End If
        If Settings_Language_Code_ComboBox.Text = "ES" Then
            Settings_Language_ComboBox.Text = "Spanish"
        End If
        ' While ESULoadingSettings is True a code change does not save, so only a change made
        ' afterwards saves straight away.
        If ESULoadingSettings = False Then
            Settings_Save_Button_Click(Nothing, Nothing)
        End If
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form is disposed even if disposing the components
        ' throws.
        Try
            ' components stays Nothing when the form holds no designer components, so it is
            ' checked first.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

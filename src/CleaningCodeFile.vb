Imports System.Diagnostics
Imports Microsoft.Win32
Imports Microsoft.VisualBasic.FileIO
Partial Public Class CleaningCodeFile

    ''' <summary>
    ''' Runs every ticked entry of the two checked list boxes in a fixed order, either clearing or
    ''' measuring it. CleanOrAnalyze is untyped and compared against the exact strings "Clean" and
    ''' "Analyze". For any other value neither branch runs, yet each ticked entry still has its item
    ''' text rewritten and the progress bar stepped. Form1 is the Visual Basic default form
    ''' instance, which is kept per thread, so this must be called on the UI thread that shows the
    ''' form. No Await here uses ConfigureAwait(False), so each Await resumes on that same UI
    ''' thread, and that is why control properties can be set directly after it. An exception from
    ''' any step passes through the Await and ends the whole method, so the categories after it are
    ''' not processed.
    ''' </summary>
    Public Shared Async Function Clean_And_Analyze_Async(CleanOrAnalyze) As Task


        ' Every exclude path is appended on each call, and this method never empties
        ' FoldersToExcludeDelete, so a second run adds the same entries again. Items are stored by
        ' their ToString text.
        For Each item In Form1.Settings_Tab_Custom_Exclude_Custom_Paths_ListBox.Items
            ' Each exclude path is added before any category starts. Because of that order, every
            ' CleanOrAnalyzePaths call below begins only after this run's exclude entries are in
            ' FoldersToExcludeDelete. Within this method the list is only appended to and never
            ' read.
            FoldersToExcludeDelete.Add(item.ToString)
        Next


        ' FindString returns the first item whose text starts with the given string, ignoring
        ' case. Each entry is later renamed with its size, e.g. "Custom Locations 12.35 MB", and
        ' prefix matching is what finds it again on the next run. No item earlier in a list may
        ' start with another entry's search text, or that earlier item is picked instead. An index
        ' of -1 means the label is not in the list, and the category is skipped without notice.
        Dim index As Integer = Form1.Clean_Tab_CheckedListBox.FindString("Custom Locations")
        ' AndAlso short-circuits, so GetItemChecked is never called with -1 when the label is
        ' missing. A plain And would evaluate both sides, and GetItemChecked(-1) throws
        ' ArgumentOutOfRangeException. Every category below uses the same guard.
        If index <> -1 AndAlso Form1.Clean_Tab_CheckedListBox.GetItemChecked(index) Then


            ' The include paths are read from the settings list box on every call, so edits made
            ' there apply on the next run.
            Dim FoldersToClean As New List(Of String)


            ' The list box is enumerated here, on the UI thread, before Task.Run. Only the
            ' resulting list of strings is handed to the worker, so the code inside the lambda
            ' never reads a control.
            For Each item In Form1.Settings_Tab_Custom_Include_Custom_Paths_ListBox.Items
                ' If the include list box is empty, the loop adds nothing and an empty list is
                ' still passed to CleanOrAnalyzePaths. The entry is then still relabelled,
                ' starting from the reset total of 0, and the progress bar still steps.
                FoldersToClean.Add(item.ToString)
            Next


            ' The shared total is reset before each category, so the size written into the item
            ' text covers only that category.
            Analyze_Total_Option_File_Size_Info = 0
            ' The label is set before the Await, on the UI thread, so it shows while the worker
            ' runs. This method never clears it afterwards, so once the run ends it still names
            ' the last ticked category.
            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Custom Locations"
                ' Task.Run receives a Sub lambda, so it returns a plain Task, and Await waits for
                ' CleanOrAnalyzePaths to return on a thread-pool thread. The closure captures
                ' FoldersToClean and CleanOrAnalyze, and neither is reassigned after this point,
                ' so the worker sees the values built above.
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            ' The two branches differ only in the label prefix. The call is identical and the mode
            ' value is forwarded as received, so clearing versus measuring is decided inside the
            ' callee.
            If CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Custom Locations"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            ' Formatted with two decimals in the current culture. A total of 12.3456 becomes
            ' "Custom Locations 12.35 MB", or "12,35 MB" under a culture that uses a decimal
            ' comma. The number is shown as it stands, with no unit conversion here.
            Form1.Clean_Tab_CheckedListBox.Items(index) = "Custom Locations " & CDbl(Analyze_Total_Option_File_Size_Info).ToString("0.00") & " MB"
            ' ProgressBar.Value must stay between Minimum and Maximum, and stepping past Maximum
            ' throws ArgumentOutOfRangeException. Maximum therefore has to be at least the number
            ' of entries ticked across both lists, since each ticked entry steps once in either
            ' mode.
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' index is reused for each lookup and is overwritten before it is tested. A -1 from a
        ' missing category therefore never carries over into the next one.
        index = Form1.Clean_Tab_CheckedListBox.FindString("Prefetch Files")
        ' Checked state is read when this line runs, not when the method starts. If the list box
        ' still accepts input while earlier Awaits are pending, a tick changed during that time is
        ' what this test sees.
        If index <> -1 AndAlso Form1.Clean_Tab_CheckedListBox.GetItemChecked(index) Then

            ' Paths under the Windows folder are machine-wide, not per user.
            Dim FoldersToClean As New List(Of String) From {globalvariables.windowsfolder & "\Prefetch"}


            ' Example: if the Custom Locations step left 12.3456 in the shared total, this reset
            ' brings it back to 0. Without the reset, the Prefetch label would show 12.35 plus
            ' whatever Prefetch adds.
            Analyze_Total_Option_File_Size_Info = 0
            If CleanOrAnalyze = "Clean" Then
                ' The status label uses the same words as the list item here. Later categories
                ' sometimes use a longer label, such as "Recycle Bin Files". Label text plays no
                ' part in the FindString lookups.
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Prefetch Files"
                ' The Prefetch folder list is captured by the closure in the same way in both
                ' branches, so a Clean run and an Analyze run of this entry work on the same
                ' single folder.
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            If CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Prefetch Files"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            ' The text written back begins with the same words passed to FindString, "Prefetch
            ' Files", which keeps the entry findable on the next run. If the search text and the
            ' written prefix stop matching, later runs get -1 and skip the entry without notice.
            Form1.Clean_Tab_CheckedListBox.Items(index) = "Prefetch Files " & CDbl(Analyze_Total_Option_File_Size_Info).ToString("0.00") & " MB"
            ' The bar is stepped only after the item text is written, so each step marks a
            ' category whose work has finished and whose entry has been relabelled.
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' After a run the item reads, for example, "Recycle Bin 0.00 MB", which still starts with
        ' "Recycle Bin". Repeated runs therefore keep finding the same entry.
        index = Form1.Clean_Tab_CheckedListBox.FindString("Recycle Bin")
        If index <> -1 AndAlso Form1.Clean_Tab_CheckedListBox.GetItemChecked(index) Then

            ' This list is passed on only in Analyze mode. In Clean mode the bin is removed
            ' through cmd instead, and the list is never used. Unlike the other paths in this
            ' method, it is a literal C: path with a trailing backslash.
            Dim FoldersToClean As New List(Of String) From {"C:\$Recycle.bin\"}

            ' In Clean mode nothing in this block changes the total after this reset. After a
            ' clean, the entry therefore reads "Recycle Bin 0.00 MB", and only Analyze reports a
            ' size for it.
            Analyze_Total_Option_File_Size_Info = 0
            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Recycle Bin Files"
                ' The Process object is created and configured here on the UI thread. Starting it
                ' and waiting for it happen later, inside the Task.Run lambda.
                Dim RecycleBinCleanProcess As New Process
                ' rd /s /q removes the whole C:\$Recycle.bin tree without prompting, as far as
                ' this process's rights allow. Recycle bins on other drives are not touched by
                ' this command. The && runs the timeout only when rd exits with code 0, and
                ' /nobreak stops a key press from cutting it short. On success, WaitForExit
                ' therefore returns after at least five seconds. UseShellExecute must be False for
                ' CreateNoWindow to take effect, because the window flag is ignored under shell
                ' execute.
                Dim RecycleBinCleanProcessInfo As New ProcessStartInfo("cmd", "/c rd /s /q C:\$Recycle.bin && timeout /t 05 /nobreak") With {
                    .UseShellExecute = False,
                    .CreateNoWindow = True
                }
                ' Start reads the file name, arguments and window flags from StartInfo, so it is
                ' assigned here, before the worker calls Start.
                RecycleBinCleanProcess.StartInfo = RecycleBinCleanProcessInfo
                ' Start and WaitForExit run on a thread-pool thread so the UI thread keeps pumping
                ' messages while cmd runs. WaitForExit has no timeout, so a cmd that never exits
                ' holds this method indefinitely. The exit code is not read, so a failed rd still
                ' counts as done.
                Await Task.Run(Sub()
                                   ' If cmd cannot be launched, Start throws inside the lambda.
                                   ' That faults the task, and the exception surfaces at the Await
                                   ' and ends this method before any later category runs.
                                   RecycleBinCleanProcess.Start()
                                   ' WaitForExit without a timeout waits for the cmd process
                                   ' itself. rd and timeout run inside that cmd, so both have
                                   ' ended by the time it returns.
                                   RecycleBinCleanProcess.WaitForExit()
                                   ' Dispose runs only after WaitForExit has returned, and the
                                   ' Process object is not used again once this lambda finishes.
                                   RecycleBinCleanProcess.Dispose()
                               End Sub)
            End If

            ' Analyze reaches the bin through CleanOrAnalyzePaths, like the other categories,
            ' while Clean bypasses that helper completely. The two modes therefore touch
            ' C:\$Recycle.bin by different means.
            If CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Recycle Bin Files"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            ' In Analyze mode, the figure written here is whatever the shared total holds once the
            ' awaited call has returned, starting from the reset value of 0.
            Form1.Clean_Tab_CheckedListBox.Items(index) = "Recycle Bin " & CDbl(Analyze_Total_Option_File_Size_Info).ToString("0.00") & " MB"
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' This entry and Clipboard below build no path list and never call CleanOrAnalyzePaths.
        ' Their work is done by a cmd command, or in Analyze mode by nothing beyond a label
        ' change.
        index = Form1.Clean_Tab_CheckedListBox.FindString("DNS Cache")
        If index <> -1 AndAlso Form1.Clean_Tab_CheckedListBox.GetItemChecked(index) Then

            ' Nothing in this block adds to the total, so the DNS Cache entry is written with 0.00
            ' MB.
            Analyze_Total_Option_File_Size_Info = 0
            ' Only an exact "Clean" starts ipconfig. An Analyze run leaves the resolver cache as
            ' it is.
            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: DNS Cache"
                ' No && timeout is chained to this command, so the wait below returns as soon as
                ' ipconfig ends.
                Dim FlushDNSCacheProcess As New Process
                ' ipconfig /flushdns empties the Windows DNS resolver cache. It is started through
                ' cmd /c with the same hidden-window settings, and its exit code is not checked.
                Dim FlushDNSCacheProcessInfo As New ProcessStartInfo("cmd", "/c ipconfig /flushdns") With {
                    .UseShellExecute = False,
                    .CreateNoWindow = True
                }
                FlushDNSCacheProcess.StartInfo = FlushDNSCacheProcessInfo
                Await Task.Run(Sub()
                                   ' Start and WaitForExit share one lambda, so the blocking wait
                                   ' stays on the pool thread. The Await then resumes on the UI
                                   ' thread before the item text is set.
                                   FlushDNSCacheProcess.Start()
                                   FlushDNSCacheProcess.WaitForExit()
                               End Sub)
            End If
            If CleanOrAnalyze = "Analyze" Then
                ' Analyze only updates the label because there is no file size to measure for the
                ' DNS cache.
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: DNS Cache"
            End If
            ' Both modes write "DNS Cache 0.00 MB". That text still begins with the search string,
            ' so the next lookup finds it.
            Form1.Clean_Tab_CheckedListBox.Items(index) = "DNS Cache " & CDbl(Analyze_Total_Option_File_Size_Info).ToString("0.00") & " MB"
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' FindString ignores case, so an item whose text begins "clipboard" or "CLIPBOARD" would
        ' be found here as well.
        index = Form1.Clean_Tab_CheckedListBox.FindString("Clipboard")
        If index <> -1 AndAlso Form1.Clean_Tab_CheckedListBox.GetItemChecked(index) Then

            ' No size is added in this block either, so Clipboard is written with 0.00 MB.
            Analyze_Total_Option_File_Size_Info = 0

            ' Only the Clean branch runs a process. No path list is built, because nothing here is
            ' passed to CleanOrAnalyzePaths.
            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Clipboard"
                Dim CleanClipboardProcess As New Process
                ' echo. writes an empty line and clip copies its standard input to the clipboard.
                ' The clipboard therefore ends up holding a line break rather than nothing. The
                ' pipe is a cmd feature, which is why clip is not started on its own.
                Dim CleanClipboardProcessInfo As New ProcessStartInfo("cmd", "/c echo.|clip") With {
                    .UseShellExecute = False,
                    .CreateNoWindow = True
                }
                ' The clipboard is changed through the external clip program, not through the
                ' Windows Forms Clipboard class. The Clipboard class needs an STA thread, which a
                ' thread-pool thread is not.
                CleanClipboardProcess.StartInfo = CleanClipboardProcessInfo
                Await Task.Run(Sub()
                                   CleanClipboardProcess.Start()
                                   ' cmd /c waits for both sides of the echo.|clip pipe before it
                                   ' exits, so WaitForExit on cmd covers clip as well.
                                   CleanClipboardProcess.WaitForExit()
                               End Sub)
            End If
            ' In Analyze mode the Clipboard entry only changes the label, and it then receives
            ' 0.00 MB like DNS Cache.
            If CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Clipboard"
            End If
            Form1.Clean_Tab_CheckedListBox.Items(index) = "Clipboard " & CDbl(Analyze_Total_Option_File_Size_Info).ToString("0.00") & " MB"
            Form1.Clean_Tab_ProgressBar.Value += 1

        End If


        ' FindString matches the search text literally, spaces included. The item must begin with
        ' exactly these three words separated by single spaces.
        index = Form1.Clean_Tab_CheckedListBox.FindString("Downloaded Program Files")
        If index <> -1 AndAlso Form1.Clean_Tab_CheckedListBox.GetItemChecked(index) Then

            ' The folder name contains spaces, but it travels as a .NET string inside a list, not
            ' as a command-line argument, so no quoting is needed.
            Dim FoldersToClean As New List(Of String) From {globalvariables.windowsfolder & "\Downloaded Program Files"}

            ' Reset again so this entry shows only the total left by its own CleanOrAnalyzePaths
            ' call.
            Analyze_Total_Option_File_Size_Info = 0
            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Downloaded Program Files"

                ' The Clean and Analyze branches below pass the same single-folder list. Only the
                ' label wording tells the two runs apart while the worker is busy.
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            If CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Downloaded Program Files"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            ' The written prefix "Downloaded Program Files " matches the FindString text, so the
            ' relabelled entry is still found by the next run.
            Form1.Clean_Tab_CheckedListBox.Items(index) = "Downloaded Program Files " & CDbl(Analyze_Total_Option_File_Size_Info).ToString("0.00") & " MB"
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' This lookup finds the first item starting with "Temporary Files". After a run that is
        ' the relabelled entry, for example "Temporary Files 120.50 MB".
        index = Form1.Clean_Tab_CheckedListBox.FindString("Temporary Files")
        If index <> -1 AndAlso Form1.Clean_Tab_CheckedListBox.GetItemChecked(index) Then

            ' Two temp roots are covered: the machine-wide Windows Temp and the current user's
            ' LocalAppData Temp.
            Dim FoldersToClean As New List(Of String) From {globalvariables.windowsfolder & "\Temp", globalvariables.localappdata & "\Temp"}

            ' Both temp folders go through one call after a single reset, so the entry shows one
            ' figure for the pair. If that call leaves 120.5 in the total, the item reads
            ' "Temporary Files 120.50 MB".
            Analyze_Total_Option_File_Size_Info = 0
            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Temporary Files"
                ' The two temp roots are handed over together. Any per-folder handling, including
                ' what happens when one of them is missing, is left to the callee.
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            If CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Temporary Files"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            ' The size is formatted only after the Await has resumed on the UI thread, so the
            ' shared total is read after the worker's call has returned.
            Form1.Clean_Tab_CheckedListBox.Items(index) = "Temporary Files " & CDbl(Analyze_Total_Option_File_Size_Info).ToString("0.00") & " MB"
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' The search text is "Thumbnail Cache", while the status label says "Thumbnail Cache
        ' Files". Only the search text has to match the item.
        index = Form1.Clean_Tab_CheckedListBox.FindString("Thumbnail Cache")
        If index <> -1 AndAlso Form1.Clean_Tab_CheckedListBox.GetItemChecked(index) Then

            ' A fixed list of Explorer thumbcache database files. Only these exact file names are
            ' covered.
            Dim ThumbnailFiles As New List(Of String) From {
                globalvariables.localappdata & "\Microsoft\Windows\Explorer\thumbcache_16.db",
                globalvariables.localappdata & "\Microsoft\Windows\Explorer\thumbcache_32.db",
                globalvariables.localappdata & "\Microsoft\Windows\Explorer\thumbcache_48.db",
                globalvariables.localappdata & "\Microsoft\Windows\Explorer\thumbcache_96.db",
                globalvariables.localappdata & "\Microsoft\Windows\Explorer\thumbcache_256.db",
                globalvariables.localappdata & "\Microsoft\Windows\Explorer\thumbcache_768.db",
                globalvariables.localappdata & "\Microsoft\Windows\Explorer\thumbcache_1280.db",
                globalvariables.localappdata & "\Microsoft\Windows\Explorer\thumbcache_1920.db",
                globalvariables.localappdata & "\Microsoft\Windows\Explorer\thumbcache_2560.db",
                globalvariables.localappdata & "\Microsoft\Windows\Explorer\thumbcache_custom_stream.db",
                globalvariables.localappdata & "\Microsoft\Windows\Explorer\thumbcache_exif.db",
                globalvariables.localappdata & "\Microsoft\Windows\Explorer\thumbcache_idx.db",
                globalvariables.localappdata & "\Microsoft\Windows\Explorer\thumbcache_sr.db",
                globalvariables.localappdata & "\Microsoft\Windows\Explorer\thumbcache_wide.db",
                globalvariables.localappdata & "\Microsoft\Windows\Explorer\thumbcache_wide_alternate.db"
            }

            ' All 15 thumbcache files are passed as individual file paths, not as their folder.
            ' Other files in the Explorer folder are therefore never named here.
            Analyze_Total_Option_File_Size_Info = 0
            ' From this category on, Analyze is written as an ElseIf of Clean. A value cannot
            ' equal both strings, so this behaves like the two separate Ifs used above, and any
            ' other value still runs neither branch.
            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Thumbnail Cache Files"
                ' The same file list object is captured in both branches, and nothing changes it
                ' between its creation and the call.
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(ThumbnailFiles, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Thumbnail Cache Files"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(ThumbnailFiles, CleanOrAnalyze)
                               End Sub)
            End If
            ' The figure written here covers only the 15 files passed above, because the total was
            ' reset just before the call.
            Form1.Clean_Tab_CheckedListBox.Items(index) = "Thumbnail Cache " & CDbl(Analyze_Total_Option_File_Size_Info).ToString("0.00") & " MB"
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' Search text and written prefix are both "DirectX Shader Cache", so the entry survives
        ' the rename that follows each run.
        index = Form1.Clean_Tab_CheckedListBox.FindString("DirectX Shader Cache")
        If index <> -1 AndAlso Form1.Clean_Tab_CheckedListBox.GetItemChecked(index) Then

            ' D3DSCache sits directly under Local AppData, not inside a Microsoft subfolder like
            ' the thumbcache files.
            Dim FoldersToClean As New List(Of String) From {globalvariables.localappdata & "\D3DSCache"}

            ' Reset before the call, so the shader cache figure does not include the thumbnail
            ' total left over from the block above.
            Analyze_Total_Option_File_Size_Info = 0
            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: DirectX Shader Cache Files"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: DirectX Shader Cache Files"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            ' The entry becomes "DirectX Shader Cache" followed by the two-decimal total and "
            ' MB".
            Form1.Clean_Tab_CheckedListBox.Items(index) = "DirectX Shader Cache " & CDbl(Analyze_Total_Option_File_Size_Info).ToString("0.00") & " MB"
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' "Windows Log Files" is a different prefix from any "Windows ..." entry that follows,
        ' because FindString compares the whole search text, not just its first word.
        index = Form1.Clean_Tab_CheckedListBox.FindString("Windows Log Files")
        If index <> -1 AndAlso Form1.Clean_Tab_CheckedListBox.GetItemChecked(index) Then


            ' Only the Logs folder directly under the Windows directory is listed. Log folders
            ' elsewhere on the system are not part of this entry.
            Dim FoldersToClean As New List(Of String) From {globalvariables.windowsfolder & "\Logs"}


            ' Reset so the log folder's figure stands alone.
            Analyze_Total_Option_File_Size_Info = 0
            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Windows Log Files"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Windows Log Files"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            ' The item text is rebuilt from the literal "Windows Log Files " every time, so
            ' whatever size was shown by a previous run is replaced, not appended to.
            Form1.Clean_Tab_CheckedListBox.Items(index) = "Windows Log Files " & CDbl(Analyze_Total_Option_File_Size_Info).ToString("0.00") & " MB"
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' The "Microsoft Office Recent Files" entry further down does not interfere with this
        ' lookup. It lives in the other list box, and FindString only matches text from its start.
        index = Form1.Clean_Tab_CheckedListBox.FindString("Recent Files")
        If index <> -1 AndAlso Form1.Clean_Tab_CheckedListBox.GetItemChecked(index) Then

            ' Recent is a Roaming AppData folder, so its path is built from userappdataroaming
            ' rather than localappdata.
            Dim FoldersToClean As New List(Of String) From {globalvariables.userappdataroaming & "\Microsoft\Windows\Recent"}


            ' The total is cleared here, just as it is for every system entry, before its single
            ' call.
            Analyze_Total_Option_File_Size_Info = 0
            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Windows Recent Files"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Windows Recent Files"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            ' Written back as "Recent Files " plus the size, which keeps the prefix FindString
            ' needs next time.
            Form1.Clean_Tab_CheckedListBox.Items(index) = "Recent Files " & CDbl(Analyze_Total_Option_File_Size_Info).ToString("0.00") & " MB"
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' The search text uses the spelling "Optimisation". FindString compares characters, so an
        ' item spelled "Optimization" gives -1 and this category is skipped.
        index = Form1.Clean_Tab_CheckedListBox.FindString("Delivery Optimisation Files")
        If index <> -1 AndAlso Form1.Clean_Tab_CheckedListBox.GetItemChecked(index) Then

            ' The Delivery Optimization cache sits under the NetworkService account's profile
            ' inside the Windows folder, not under the current user's LocalAppData.
            Dim FoldersToClean As New List(Of String) From {globalvariables.windowsfolder & "\ServiceProfiles\NetworkService\AppData\Local\Microsoft\Windows\DeliveryOptimization\Cache"}


            ' Reset before the call, so the figure covers only the Delivery Optimization cache
            ' folder.
            Analyze_Total_Option_File_Size_Info = 0
            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Windows Delivery Optimisation Files"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Windows Delivery Optimisation Files"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If

            ' The written prefix keeps the "Optimisation" spelling, so it stays consistent with
            ' the FindString text above.
            Form1.Clean_Tab_CheckedListBox.Items(index) = "Delivery Optimisation Files " & CDbl(Analyze_Total_Option_File_Size_Info).ToString("0.00") & " MB"
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' Search text is "Crash Dump Files", while the label says "Windows Crash Dump Files". Only
        ' the search text has to start the item.
        index = Form1.Clean_Tab_CheckedListBox.FindString("Crash Dump Files")
        If index <> -1 AndAlso Form1.Clean_Tab_CheckedListBox.GetItemChecked(index) Then

            ' CrashDumps is taken from the current user's Local AppData, so only that user's dumps
            ' are covered.
            Dim FoldersToClean As New List(Of String) From {globalvariables.localappdata & "\CrashDumps"}

            ' Reset so the crash dump figure excludes the Delivery Optimisation total.
            Analyze_Total_Option_File_Size_Info = 0
            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Windows Crash Dump Files"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Windows Crash Dump Files"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            ' The item is renamed to "Crash Dump Files " plus the size, keeping the prefix intact
            ' for the next lookup.
            Form1.Clean_Tab_CheckedListBox.Items(index) = "Crash Dump Files " & CDbl(Analyze_Total_Option_File_Size_Info).ToString("0.00") & " MB"
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' This lookup and the "Windows ..." entries after it share the word "Windows" but differ
        ' later in the text, so each one finds its own item.
        index = Form1.Clean_Tab_CheckedListBox.FindString("Windows Error Report Archive")
        If index <> -1 AndAlso Form1.Clean_Tab_CheckedListBox.GetItemChecked(index) Then

            ' ProgramData paths are shared by all users on the machine.
            Dim FoldersToClean As New List(Of String) From {globalvariables.programdata & "\Microsoft\Windows\WER\ReportArchive"}


            ' Reset before the ReportArchive call, as in every system category.
            Analyze_Total_Option_File_Size_Info = 0


            ' Only ReportArchive is listed. Other folders under WER are not part of this entry.
            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Windows Error Report Archive"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Windows Error Report Archive"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            ' Written back with the full "Windows Error Report Archive " prefix.
            Form1.Clean_Tab_CheckedListBox.Items(index) = "Windows Error Report Archive " & CDbl(Analyze_Total_Option_File_Size_Info).ToString("0.00") & " MB"
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' The search text ends in "Url Cache", with that capitalisation. FindString ignores case,
        ' so "URL Cache" in the item would also match.
        index = Form1.Clean_Tab_CheckedListBox.FindString("Windows Cryptnet Url Cache")
        If index <> -1 AndAlso Form1.Clean_Tab_CheckedListBox.GetItemChecked(index) Then


            ' LocalLow is a sibling of Local under the user profile. Because localappdata points
            ' at Local and cannot reach it, this path is built from userprofile.
            Dim FoldersToClean As New List(Of String) From {globalvariables.userprofile & "\AppData\LocalLow\Microsoft\CryptnetUrlCache"}
            ' Here the reset comes after the list is built rather than before it. Both still
            ' happen before the call, so the result is the same as in the other blocks.
            Analyze_Total_Option_File_Size_Info = 0

            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Windows Cryptnet Url Cache"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Windows Cryptnet Url Cache"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            ' Renamed to "Windows Cryptnet Url Cache " plus the size.
            Form1.Clean_Tab_CheckedListBox.Items(index) = "Windows Cryptnet Url Cache " & CDbl(Analyze_Total_Option_File_Size_Info).ToString("0.00") & " MB"
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' Search text and written prefix are both "Windows Defender Backup Files".
        index = Form1.Clean_Tab_CheckedListBox.FindString("Windows Defender Backup Files")
        If index <> -1 AndAlso Form1.Clean_Tab_CheckedListBox.GetItemChecked(index) Then

            ' Only the Backup folder under Definition Updates is named. Other Definition Updates
            ' subfolders are not in the list.
            Dim FoldersToClean As New List(Of String) From {globalvariables.programdata & "\Microsoft\Windows Defender\Definition Updates\Backup"}

            ' Reset so the Defender figure covers only this folder.
            Analyze_Total_Option_File_Size_Info = 0
            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Windows Defender Backup Files"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Windows Defender Backup Files"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            ' The size shown is whatever the total holds after the Backup folder's call, e.g. 0.5
            ' becomes "0.50 MB".
            Form1.Clean_Tab_CheckedListBox.Items(index) = "Windows Defender Backup Files " & CDbl(Analyze_Total_Option_File_Size_Info).ToString("0.00") & " MB"
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If

        ' This is the last entry taken from Clean_Tab_CheckedListBox. Everything after it is
        ' looked up in the software list box.
        index = Form1.Clean_Tab_CheckedListBox.FindString("Windows Data Usage")
        If index <> -1 AndAlso Form1.Clean_Tab_CheckedListBox.GetItemChecked(index) Then

            ' This path is built from the System32 folder, so it sits inside the Windows
            ' installation rather than a user profile.
            Dim FoldersToClean As New List(Of String) From {globalvariables.system32folder & "\sru"}

            ' This is the last reset of the shared total in this method. The software entries
            ' below never clear it.
            Analyze_Total_Option_File_Size_Info = 0
            ' Both branches pass the same single sru folder built from system32folder.
            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Windows Data Usage"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Windows Data Usage"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            ' The last relabelled entry. After this point, no item text is changed for the rest of
            ' the method.
            Form1.Clean_Tab_CheckedListBox.Items(index) = "Windows Data Usage " & CDbl(Analyze_Total_Option_File_Size_Info).ToString("0.00") & " MB"
            ' The final progress step for the system list. Software steps follow on the same bar,
            ' so its Maximum has to cover both lists together.
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' From here on the entries come from Clean_Tab_Software_CheckedListBox, and index refers
        ' to that list. Unlike the system entries above, these neither reset
        ' Analyze_Total_Option_File_Size_Info nor rewrite their item text, so no size appears next
        ' to them. Each one only steps the progress bar.
        index = Form1.Clean_Tab_Software_CheckedListBox.FindString("Microsoft Edge Cache")
        ' The three Edge cache folders, Cache, Code Cache and GPUCache, go through one call.
        ' Because the total is not reset here, any change CleanOrAnalyzePaths makes to it is added
        ' to the value left by the last system entry.
        If index <> -1 AndAlso Form1.Clean_Tab_Software_CheckedListBox.GetItemChecked(index) Then

            ' These browser paths name only the "Default" profile folder, so other profiles of the
            ' same browser are not covered. The same holds for the Chrome, Brave, Vivaldi and
            ' Opera entries below.
            Dim FoldersToClean As New List(Of String) From {globalvariables.localappdata & "\Microsoft\Edge\User Data\Default\Cache", globalvariables.localappdata & "\Microsoft\Edge\User Data\Default\Code Cache", globalvariables.localappdata & "\Microsoft\Edge\User Data\Default\GPUCache"}

            ' Only the label and the awaited call depend on the mode. The progress step after this
            ' If runs in every case.
            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Microsoft Edge Cache"


                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Microsoft Edge Cache"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            ' Only the bar moves. The item keeps its original text, so FindString finds it by that
            ' same text on every run.
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' "Microsoft Edge Visited Links" and "Microsoft Edge Cache" share the words "Microsoft
        ' Edge " and differ after them, so each lookup picks its own item.
        index = Form1.Clean_Tab_Software_CheckedListBox.FindString("Microsoft Edge Visited Links")
        If index <> -1 AndAlso Form1.Clean_Tab_Software_CheckedListBox.GetItemChecked(index) Then

            ' Visited Links is a single file, not a folder.
            Dim FilesToClean As New List(Of String) From {globalvariables.localappdata & "\Microsoft\Edge\User Data\Default\Visited Links"}


            ' The list is named FilesToClean, yet it goes to the same CleanOrAnalyzePaths call as
            ' the folder lists. The helper receives file and folder paths alike.
            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Microsoft Edge Visited Links"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FilesToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Microsoft Edge Visited Links"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FilesToClean, CleanOrAnalyze)
                               End Sub)
            End If
            ' No size is shown for this entry, so the user sees only the progress step.
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' Search text "Microsoft Edge Top Sites". It shares its first two words with the other
        ' Edge entries but is distinct after them.
        index = Form1.Clean_Tab_Software_CheckedListBox.FindString("Microsoft Edge Top Sites")
        If index <> -1 AndAlso Form1.Clean_Tab_Software_CheckedListBox.GetItemChecked(index) Then

            ' Top Sites is a single entry at the root of the Default profile folder.
            Dim FilesToClean As New List(Of String) From {globalvariables.localappdata & "\Microsoft\Edge\User Data\Default\Top Sites"}
            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Microsoft Edge Top Sites"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FilesToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Microsoft Edge Top Sites"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FilesToClean, CleanOrAnalyze)
                               End Sub)
            End If
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If

        ' Session Storage and Sessions are two sibling folders in the Default profile. Both are
        ' handled by one call.
        index = Form1.Clean_Tab_Software_CheckedListBox.FindString("Microsoft Edge Session History")
        If index <> -1 AndAlso Form1.Clean_Tab_Software_CheckedListBox.GetItemChecked(index) Then

            Dim FoldersToClean As New List(Of String) From {globalvariables.localappdata & "\Microsoft\Edge\User Data\Default\Session Storage", globalvariables.localappdata & "\Microsoft\Edge\User Data\Default\Sessions"}
            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Microsoft Edge Session History"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Microsoft Edge Session History"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' Named FoldersToClean here, while the Opera block further down puts its own Login Data
        ' entry in FilesToClean. The helper is called the same way either way.
        index = Form1.Clean_Tab_Software_CheckedListBox.FindString("Microsoft Edge Login Data")
        If index <> -1 AndAlso Form1.Clean_Tab_Software_CheckedListBox.GetItemChecked(index) Then

            Dim FoldersToClean As New List(Of String) From {globalvariables.localappdata & "\Microsoft\Edge\User Data\Default\Login Data"}
            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Microsoft Edge Login Data"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Microsoft Edge Login Data"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' The same three cache subfolders as the Edge entry, rooted under Google\Chrome\User
        ' Data\Default instead.
        index = Form1.Clean_Tab_Software_CheckedListBox.FindString("Google Chrome Cache")
        If index <> -1 AndAlso Form1.Clean_Tab_Software_CheckedListBox.GetItemChecked(index) Then

            Dim FoldersToClean As New List(Of String) From {globalvariables.localappdata & "\Google\Chrome\User Data\Default\Cache", globalvariables.localappdata & "\Google\Chrome\User Data\Default\Code Cache", globalvariables.localappdata & "\Google\Chrome\User Data\Default\GPUCache"}

            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Google Chrome Cache"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Google Chrome Cache"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' "Google Chrome Visited Links" differs from "Google Chrome Cache" after its first two
        ' words, so the two lookups are independent.
        index = Form1.Clean_Tab_Software_CheckedListBox.FindString("Google Chrome Visited Links")
        If index <> -1 AndAlso Form1.Clean_Tab_Software_CheckedListBox.GetItemChecked(index) Then

            ' A single Visited Links entry at the Default profile root, held in FilesToClean.
            Dim FilesToClean As New List(Of String) From {globalvariables.localappdata & "\Google\Chrome\User Data\Default\Visited Links"}
            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Google Chrome Visited Links"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FilesToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Google Chrome Visited Links"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FilesToClean, CleanOrAnalyze)
                               End Sub)
            End If
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' Each Chrome entry searches for its full label, so ticking one Chrome item never runs
        ' another.
        index = Form1.Clean_Tab_Software_CheckedListBox.FindString("Google Chrome Top Sites")
        If index <> -1 AndAlso Form1.Clean_Tab_Software_CheckedListBox.GetItemChecked(index) Then

            Dim FilesToClean As New List(Of String) From {globalvariables.localappdata & "\Google\Chrome\User Data\Default\Top Sites"}

            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Google Chrome Top Sites"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FilesToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Google Chrome Top Sites"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FilesToClean, CleanOrAnalyze)
                               End Sub)
            End If
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' Two sibling folders, Session Storage and Sessions, in one call, as in the Edge block.
        index = Form1.Clean_Tab_Software_CheckedListBox.FindString("Google Chrome Session History")
        If index <> -1 AndAlso Form1.Clean_Tab_Software_CheckedListBox.GetItemChecked(index) Then

            Dim FoldersToClean As New List(Of String) From {globalvariables.localappdata & "\Google\Chrome\User Data\Default\Session Storage", globalvariables.localappdata & "\Google\Chrome\User Data\Default\Sessions"}

            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Google Chrome Session History"

                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Google Chrome Session History"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' Login Data for the Default Chrome profile only. Like the other software entries, it
        ' leaves the item text unchanged.
        index = Form1.Clean_Tab_Software_CheckedListBox.FindString("Google Chrome Login Data")
        If index <> -1 AndAlso Form1.Clean_Tab_Software_CheckedListBox.GetItemChecked(index) Then

            Dim FoldersToClean As New List(Of String) From {globalvariables.localappdata & "\Google\Chrome\User Data\Default\Login Data"}
            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Google Chrome Login Data"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Google Chrome Login Data"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' Firefox entries begin with "Firefox" and no vendor word, so the item text must itself
        ' start with "Firefox".
        index = Form1.Clean_Tab_Software_CheckedListBox.FindString("Firefox Cache")
        If index <> -1 AndAlso Form1.Clean_Tab_Software_CheckedListBox.GetItemChecked(index) Then


            ' Firefox keeps cache2, jumpListCache and startupCache under Local AppData, but
            ' shader-cache under Roaming AppData. The list therefore mixes both roots.
            Dim FoldersToClean As New List(Of String) From {globalvariables.localappdata & "\Mozilla\Firefox\Profiles\*RANDOM*\cache2", globalvariables.localappdata & "\Mozilla\Firefox\Profiles\*RANDOM*\jumpListCache", globalvariables.localappdata & "\Mozilla\Firefox\Profiles\*RANDOM*\startupCache", globalvariables.userappdataroaming & "\Mozilla\Firefox\Profiles\*RANDOM*\shader-cache"}

            ' All four Firefox cache paths are handled by one awaited call, with one progress step
            ' for the entry.
            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Firefox Cache"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Firefox Cache"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' sessionCheckpoints.json and sessionstore-backups are both passed in FilesToClean, and
        ' both are taken from the Roaming profile root.
        index = Form1.Clean_Tab_Software_CheckedListBox.FindString("Firefox Session History")
        If index <> -1 AndAlso Form1.Clean_Tab_Software_CheckedListBox.GetItemChecked(index) Then

            Dim FilesToClean As New List(Of String) From {globalvariables.userappdataroaming & "\Mozilla\Firefox\Profiles\*RANDOM*\sessionCheckpoints.json", globalvariables.userappdataroaming & "\Mozilla\Firefox\Profiles\*RANDOM*\sessionstore-backups"}

            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Firefox Session History"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FilesToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Firefox Session History"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FilesToClean, CleanOrAnalyze)
                               End Sub)
            End If
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' A single file, formhistory.sqlite, from the Roaming profile.
        index = Form1.Clean_Tab_Software_CheckedListBox.FindString("Firefox Form History")
        If index <> -1 AndAlso Form1.Clean_Tab_Software_CheckedListBox.GetItemChecked(index) Then

            Dim FilesToClean As New List(Of String) From {globalvariables.userappdataroaming & "\Mozilla\Firefox\Profiles\*RANDOM*\formhistory.sqlite"}
            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Firefox Form History"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FilesToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Firefox Form History"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FilesToClean, CleanOrAnalyze)
                               End Sub)
            End If
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If



        ' Opera search texts all begin with "Opera ". Each one differs after that prefix, so each
        ' finds its own item.
        index = Form1.Clean_Tab_Software_CheckedListBox.FindString("Opera Session History")
        If index <> -1 AndAlso Form1.Clean_Tab_Software_CheckedListBox.GetItemChecked(index) Then

            ' Opera keeps session, visited-link and login data under Roaming AppData, while the
            ' Opera Cache entry below uses Local AppData.
            Dim FoldersToClean As New List(Of String) From {globalvariables.userappdataroaming & "\Opera Software\Opera Stable\Default\Session Storage", globalvariables.userappdataroaming & "\Opera Software\Opera Stable\Default\Sessions"}

            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Opera Session History"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Opera Session History"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' Visited Links for Opera sits in the Roaming "Opera Stable\Default" folder, next to
        ' Session Storage and Sessions.
        index = Form1.Clean_Tab_Software_CheckedListBox.FindString("Opera Visited Links")
        If index <> -1 AndAlso Form1.Clean_Tab_Software_CheckedListBox.GetItemChecked(index) Then

            Dim FilesToClean As New List(Of String) From {globalvariables.userappdataroaming & "\Opera Software\Opera Stable\Default\Visited Links"}
            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Opera Visited Links"

                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FilesToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Opera Visited Links"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FilesToClean, CleanOrAnalyze)
                               End Sub)
            End If
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' Login Data for Opera is taken from the same Roaming Default folder.
        index = Form1.Clean_Tab_Software_CheckedListBox.FindString("Opera Login Data")
        If index <> -1 AndAlso Form1.Clean_Tab_Software_CheckedListBox.GetItemChecked(index) Then

            Dim FilesToClean As New List(Of String) From {globalvariables.userappdataroaming & "\Opera Software\Opera Stable\Default\Login Data"}
            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Opera Login Data"

                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FilesToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Opera Login Data"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FilesToClean, CleanOrAnalyze)
                               End Sub)
            End If
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' Crash Reports\reports hangs off "Opera Stable" itself, not the Default subfolder.
        index = Form1.Clean_Tab_Software_CheckedListBox.FindString("Opera Crash Reports")
        If index <> -1 AndAlso Form1.Clean_Tab_Software_CheckedListBox.GetItemChecked(index) Then

            ' The only Opera path below Crash Reports. Other folders there are not listed.
            Dim FoldersToClean As New List(Of String) From {globalvariables.userappdataroaming & "\Opera Software\Opera Stable\Crash Reports\reports"}
            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Opera Crash Reports"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Opera Crash Reports"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' FindString("Opera Cache") cannot match "Opera Crash Reports", because after "Opera C"
        ' the texts continue with 'a' and 'r' respectively.
        index = Form1.Clean_Tab_Software_CheckedListBox.FindString("Opera Cache")
        If index <> -1 AndAlso Form1.Clean_Tab_Software_CheckedListBox.GetItemChecked(index) Then

            ' Both the "Opera Stable" folder and its "Default" subfolder have their own Cache and
            ' System Cache, so all four are listed.
            Dim FoldersToClean As New List(Of String) From {globalvariables.localappdata & "\Opera Software\Opera Stable\Cache", globalvariables.localappdata & "\Opera Software\Opera Stable\System Cache", globalvariables.localappdata & "\Opera Software\Opera Stable\Default\Cache", globalvariables.localappdata & "\Opera Software\Opera Stable\Default\System Cache"}
            ' All four Opera cache folders go through one call and one progress step.
            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Opera Cache"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Opera Cache"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' The three Chromium-style cache folders again, under BraveSoftware\Brave-Browser\User
        ' Data\Default.
        index = Form1.Clean_Tab_Software_CheckedListBox.FindString("Brave Browser Cache")
        If index <> -1 AndAlso Form1.Clean_Tab_Software_CheckedListBox.GetItemChecked(index) Then


            Dim FoldersToClean As New List(Of String) From {globalvariables.localappdata & "\BraveSoftware\Brave-Browser\User Data\Default\Cache", globalvariables.localappdata & "\BraveSoftware\Brave-Browser\User Data\Default\Code Cache", globalvariables.localappdata & "\BraveSoftware\Brave-Browser\User Data\Default\GPUCache"}

            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Brave Browser Cache"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Brave Browser Cache"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' Session Storage and Sessions for Brave, both from Local AppData, unlike Opera's Roaming
        ' session paths.
        index = Form1.Clean_Tab_Software_CheckedListBox.FindString("Brave Browser Session History")
        If index <> -1 AndAlso Form1.Clean_Tab_Software_CheckedListBox.GetItemChecked(index) Then

            Dim FoldersToClean As New List(Of String) From {globalvariables.localappdata & "\BraveSoftware\Brave-Browser\User Data\Default\Session Storage", globalvariables.localappdata & "\BraveSoftware\Brave-Browser\User Data\Default\Sessions"}

            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Brave Browser Session History"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Brave Browser Session History"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' Brave Login Data from the Default profile only.
        index = Form1.Clean_Tab_Software_CheckedListBox.FindString("Brave Browser Login Data")
        If index <> -1 AndAlso Form1.Clean_Tab_Software_CheckedListBox.GetItemChecked(index) Then

            Dim FoldersToClean As New List(Of String) From {globalvariables.localappdata & "\BraveSoftware\Brave-Browser\User Data\Default\Login Data"}
            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Brave Browser Login Data"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Brave Browser Login Data"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' Brave Top Sites is held in FoldersToClean, while the Edge and Chrome Top Sites entries
        ' use FilesToClean. The call is the same either way.
        index = Form1.Clean_Tab_Software_CheckedListBox.FindString("Brave Browser Top Sites")
        If index <> -1 AndAlso Form1.Clean_Tab_Software_CheckedListBox.GetItemChecked(index) Then

            Dim FoldersToClean As New List(Of String) From {globalvariables.localappdata & "\BraveSoftware\Brave-Browser\User Data\Default\Top Sites"}

            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Brave Browser Top Sites"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Brave Browser Top Sites"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' "Brave Browser Visited Links" is the last Brave lookup. All four Brave entries share
        ' "Brave Browser " and differ after it.
        index = Form1.Clean_Tab_Software_CheckedListBox.FindString("Brave Browser Visited Links")
        If index <> -1 AndAlso Form1.Clean_Tab_Software_CheckedListBox.GetItemChecked(index) Then

            Dim FoldersToClean As New List(Of String) From {globalvariables.localappdata & "\BraveSoftware\Brave-Browser\User Data\Default\Visited Links"}

            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Brave Browser Visited Links"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Brave Browser Visited Links"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' Vivaldi uses the same three cache subfolders, directly under Vivaldi\User Data\Default
        ' with no vendor folder above it.
        index = Form1.Clean_Tab_Software_CheckedListBox.FindString("Vivaldi Browser Cache")
        If index <> -1 AndAlso Form1.Clean_Tab_Software_CheckedListBox.GetItemChecked(index) Then


            Dim FoldersToClean As New List(Of String) From {globalvariables.localappdata & "\Vivaldi\User Data\Default\Cache", globalvariables.localappdata & "\Vivaldi\User Data\Default\Code Cache", globalvariables.localappdata & "\Vivaldi\User Data\Default\GPUCache"}


            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Vivaldi Browser Cache"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Vivaldi Browser Cache"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If

        ' Session Storage and Sessions for Vivaldi, handled in one call.
        index = Form1.Clean_Tab_Software_CheckedListBox.FindString("Vivaldi Browser Session History")
        If index <> -1 AndAlso Form1.Clean_Tab_Software_CheckedListBox.GetItemChecked(index) Then


            Dim FoldersToClean As New List(Of String) From {globalvariables.localappdata & "\Vivaldi\User Data\Default\Session Storage", globalvariables.localappdata & "\Vivaldi\User Data\Default\Sessions"}

            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Vivaldi Browser Session History"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Vivaldi Browser Session History"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' Vivaldi Login Data from the Default profile.
        index = Form1.Clean_Tab_Software_CheckedListBox.FindString("Vivaldi Browser Login Data")
        If index <> -1 AndAlso Form1.Clean_Tab_Software_CheckedListBox.GetItemChecked(index) Then

            Dim FoldersToClean As New List(Of String) From {globalvariables.localappdata & "\Vivaldi\User Data\Default\Login Data"}
            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Vivaldi Browser Login Data"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Vivaldi Browser Login Data"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' Vivaldi Top Sites, a single entry in the Default profile.
        index = Form1.Clean_Tab_Software_CheckedListBox.FindString("Vivaldi Browser Top Sites")
        If index <> -1 AndAlso Form1.Clean_Tab_Software_CheckedListBox.GetItemChecked(index) Then

            Dim FoldersToClean As New List(Of String) From {globalvariables.localappdata & "\Vivaldi\User Data\Default\Top Sites"}
            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Vivaldi Browser Top Sites"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Vivaldi Browser Top Sites"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If

        ' The last browser entry. Like the others, it only steps the bar.
        index = Form1.Clean_Tab_Software_CheckedListBox.FindString("Vivaldi Browser Visited Links")
        If index <> -1 AndAlso Form1.Clean_Tab_Software_CheckedListBox.GetItemChecked(index) Then

            Dim FoldersToClean As New List(Of String) From {globalvariables.localappdata & "\Vivaldi\User Data\Default\Visited Links"}
            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Vivaldi Browser Visited Links"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Vivaldi Browser Visited Links"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' Discord adds DawnCache to the three cache folders listed for the browsers, so four paths
        ' go through one call.
        index = Form1.Clean_Tab_Software_CheckedListBox.FindString("Discord Cache")
        If index <> -1 AndAlso Form1.Clean_Tab_Software_CheckedListBox.GetItemChecked(index) Then

            ' Discord keeps all four caches under Roaming AppData, not Local.
            Dim FoldersToClean As New List(Of String) From {globalvariables.userappdataroaming & "\discord\Cache", globalvariables.userappdataroaming & "\discord\Code Cache", globalvariables.userappdataroaming & "\discord\DawnCache", globalvariables.userappdataroaming & "\discord\GPUCache"}

            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Discord Cache"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Discord Cache"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' Office keeps its own Recent folder under Roaming Microsoft\Office, separate from the
        ' Windows "Recent Files" entry in the system list.
        index = Form1.Clean_Tab_Software_CheckedListBox.FindString("Microsoft Office Recent Files")
        If index <> -1 AndAlso Form1.Clean_Tab_Software_CheckedListBox.GetItemChecked(index) Then


            ' One folder, passed the same way in both modes.
            Dim FoldersToClean As New List(Of String) From {globalvariables.userappdataroaming & "\Microsoft\Office\Recent"}


            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Microsoft Office Recent Files"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Microsoft Office Recent Files"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' Search text "Microsoft OneDrive Cache". It shares "Microsoft OneDrive " with the Logs
        ' entry below and differs after it.
        index = Form1.Clean_Tab_Software_CheckedListBox.FindString("Microsoft OneDrive Cache")
        If index <> -1 AndAlso Form1.Clean_Tab_Software_CheckedListBox.GetItemChecked(index) Then

            ' This cache path is under LocalAppData\OneDrive, while the OneDrive Logs entry below
            ' uses LocalAppData\Microsoft\OneDrive.
            Dim FoldersToClean As New List(Of String) From {globalvariables.localappdata & "\OneDrive\cache"}


            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Microsoft OneDrive Cache"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Microsoft OneDrive Cache"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' Two OneDrive log folders, logs and setup\logs, both under
        ' LocalAppData\Microsoft\OneDrive.
        index = Form1.Clean_Tab_Software_CheckedListBox.FindString("Microsoft OneDrive Logs")
        If index <> -1 AndAlso Form1.Clean_Tab_Software_CheckedListBox.GetItemChecked(index) Then

            Dim FoldersToClean As New List(Of String) From {globalvariables.localappdata & "\Microsoft\OneDrive\logs", globalvariables.localappdata & "\Microsoft\OneDrive\setup\logs"}
            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Microsoft OneDrive Logs"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Microsoft OneDrive Logs"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' "OBS Studio" is the whole search text, so any item beginning with these words matches,
        ' whatever follows.
        index = Form1.Clean_Tab_Software_CheckedListBox.FindString("OBS Studio")
        If index <> -1 AndAlso Form1.Clean_Tab_Software_CheckedListBox.GetItemChecked(index) Then

            ' OBS keeps crashes and logs as sibling folders under Roaming obs-studio.
            Dim FoldersToClean As New List(Of String) From {globalvariables.userappdataroaming & "\obs-studio\crashes", globalvariables.userappdataroaming & "\obs-studio\logs"}

            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: OBS Studio"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: OBS Studio"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' "LibreOffice" is matched as one word, so an item must start with it exactly, apart from
        ' case.
        index = Form1.Clean_Tab_Software_CheckedListBox.FindString("LibreOffice")
        If index <> -1 AndAlso Form1.Clean_Tab_Software_CheckedListBox.GetItemChecked(index) Then

            ' The "4" is part of the LibreOffice user profile path as written, so a profile stored
            ' under another folder name is not covered.
            Dim FoldersToClean As New List(Of String) From {globalvariables.userappdataroaming & "\LibreOffice\4\cache"}
            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: LibreOffice"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: LibreOffice"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' Razer Central's Logs and Razer Cortex's Log are both passed in one call.
        index = Form1.Clean_Tab_Software_CheckedListBox.FindString("Razer Software")
        If index <> -1 AndAlso Form1.Clean_Tab_Software_CheckedListBox.GetItemChecked(index) Then

            ' Both Razer log folders are under ProgramData, so they are shared by all users on the
            ' machine.
            Dim FoldersToClean As New List(Of String) From {globalvariables.programdata & "\Razer\Razer Central\Logs", globalvariables.programdata & "\Razer\RazerCortex\Log"}

            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Razer Software"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Razer Software"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' Blender's Cache folder under Local AppData, one path.
        index = Form1.Clean_Tab_Software_CheckedListBox.FindString("Blender")
        If index <> -1 AndAlso Form1.Clean_Tab_Software_CheckedListBox.GetItemChecked(index) Then

            Dim FoldersToClean As New List(Of String) From {globalvariables.localappdata & "\Blender Foundation\Blender\Cache"}
            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Blender"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Blender"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If


        ' The dot in "Battle.net" is an ordinary character to FindString and is matched as
        ' written.
        index = Form1.Clean_Tab_Software_CheckedListBox.FindString("Battle.net")
        If index <> -1 AndAlso Form1.Clean_Tab_Software_CheckedListBox.GetItemChecked(index) Then

            ' The two Battle.net paths sit under different ProgramData parents, one under
            ' "Blizzard Entertainment" and one directly under "Battle.net".
            Dim FoldersToClean As New List(Of String) From {globalvariables.programdata & "\Blizzard Entertainment\Battle.net\Cache", globalvariables.programdata & "\Battle.net\Agent\Logs"}
            If CleanOrAnalyze = "Clean" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning: Battle.net"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            ElseIf CleanOrAnalyze = "Analyze" Then
                Form1.Clean_Tab_Current_Process_Info_Label.Text = "Currently Analyzing: Battle.net"
                Await Task.Run(Sub()
                                   CleanOrAnalyzePaths(FoldersToClean, CleanOrAnalyze)
                               End Sub)
            End If
            ' This is the last step of the method. Afterwards the label still names the last
            ' category processed, and the bar holds its final value when the caller's Await
            ' completes.
            Form1.Clean_Tab_ProgressBar.Value += 1
        End If

    End Function


End Class

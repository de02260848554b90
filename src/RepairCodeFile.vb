' Runs repair and diagnostic routines, each a shared async method that starts command-line tools
' one after another and moves the repair progress bar on Form1 forward after each step. Each
' blocking call runs inside Task.Run and is awaited, so the form stays responsive and the steps
' still run strictly in order. The methods keep no state of their own. They read paths from the
' form's browse text box and from globalvariables.windowsfolder, and they write to the form's
' progress bar, status label and info text box. A caller must set the bar's Maximum for the
' routine it starts, because each routine advances the bar by its own fixed number of steps.
Imports System.Management
Imports System.IO
Imports System.Net.NetworkInformation

''' <summary>
''' Holds only shared methods, so it is never instantiated, and each method can be awaited on its
''' own.
''' </summary>
Public Class RepairCodeFile
    ''' <summary>
    ''' Stops the three print services and then starts them again in the same order, which moves the
    ''' bar forward six times in all. All three services are stopped before any of them is started
    ''' again.
    ''' </summary>
    Public Shared Async Function Repair_Tab_Attempt_Repair_Printer_Async() As Task
        ' A local async lambda that is defined and then awaited right away. It takes nothing from
        ' the enclosing method except the form's default instance.
        Dim stopPrintServices = Async Function()
                                    Dim spooler As New Process
                                    ' The && runs timeout only when net stop exits with success. A
                                    ' failing stop, such as stopping a service that is already
                                    ' stopped, therefore skips the three-second pause. /nobreak
                                    ' keeps a key press from cutting the pause short.
                                    spooler.StartInfo = New ProcessStartInfo("cmd", "/c net stop spooler && timeout /t 03 /nobreak") With {
                                        .UseShellExecute = False,
                                        .CreateNoWindow = True}
                                    ' Start and WaitForExit both block, so they run inside
                                    ' Task.Run. Awaiting that task keeps the steps in sequence
                                    ' without freezing the form.
                                    Await Task.Run(
                                        Sub()
                                            spooler.Start()
                                            spooler.WaitForExit()
                                        End Sub)
                                    ' When the routine is started from the UI thread, the await
                                    ' resumes there, so the bar is changed directly without
                                    ' Invoke. Setting Value above Maximum throws, so the Maximum
                                    ' must leave room for every increment in the routine.
                                    Form1.Repair_Tab_Attempt_Repair_ProgressBar.Value += 1

                                    Dim printnotify As New Process
                                    printnotify.StartInfo = New ProcessStartInfo("cmd", "/c net stop printnotify && timeout /t 03 /nobreak") With {
                                        .UseShellExecute = False,
                                        .CreateNoWindow = True}
                                    Await Task.Run(
                                        Sub()
                                            printnotify.Start()
                                            printnotify.WaitForExit()
                                        End Sub)
                                    Form1.Repair_Tab_Attempt_Repair_ProgressBar.Value += 1

                                    Dim printworkflow As New Process
                                    printworkflow.StartInfo = New ProcessStartInfo("cmd", "/c net stop printworkflow && timeout /t 03 /nobreak") With {
                                        .UseShellExecute = False,
                                        .CreateNoWindow = True}
                                    Await Task.Run(
                                        Sub()
                                            printworkflow.Start()
                                            printworkflow.WaitForExit()
                                        End Sub)
                                    Form1.Repair_Tab_Attempt_Repair_ProgressBar.Value += 1
                                End Function
        ' The stop sequence, including its three increments, finishes completely before the start
        ' sequence is even created.
        Await stopPrintServices()

        Dim startPrintServices = Async Function()
                                     Dim spooler As New Process
                                     ' Services start in the same order they were stopped, with
                                     ' spooler first, and each start is again followed by a pause
                                     ' only on success.
                                     spooler.StartInfo = New ProcessStartInfo("cmd", "/c net start spooler && timeout /t 03 /nobreak") With {
                                         .UseShellExecute = False,
                                         .CreateNoWindow = True}
                                     Await Task.Run(
                                         Sub()
                                             spooler.Start()
                                             spooler.WaitForExit()
                                         End Sub)
                                     Form1.Repair_Tab_Attempt_Repair_ProgressBar.Value += 1

                                     Dim printnotify As New Process
                                     printnotify.StartInfo = New ProcessStartInfo("cmd", "/c net start printnotify && timeout /t 03 /nobreak") With {
                                         .UseShellExecute = False,
                                         .CreateNoWindow = True}
                                     Await Task.Run(
                                         Sub()
                                             printnotify.Start()
                                             printnotify.WaitForExit()
                                         End Sub)
                                     Form1.Repair_Tab_Attempt_Repair_ProgressBar.Value += 1

                                     Dim printworkflow As New Process
                                     printworkflow.StartInfo = New ProcessStartInfo("cmd", "/c net start printworkflow && timeout /t 03 /nobreak") With {
                                         .UseShellExecute = False,
                                         .CreateNoWindow = True}
                                     Await Task.Run(
                                         Sub()
                                             printworkflow.Start()
                                             printworkflow.WaitForExit()
                                         End Sub)
                                     Form1.Repair_Tab_Attempt_Repair_ProgressBar.Value += 1
                                 End Function
        Await startPrintServices()
    End Function
    ''' <summary>
    ''' Releases and renews the IP configuration, resets Winsock and the IP stack, flushes the DNS
    ''' cache, and then turns three named adapters off and on, moving the bar forward eight times.
    ''' The release comes before the renew, so the renew asks for new leases. Each step counts
    ''' toward the bar whatever its exit code.
    ''' </summary>
    Public Shared Async Function Repair_Tab_Attempt_Repair_Internet_Async() As Task
        Dim resetInternet = Async Function()
                                Dim releaseCmd As New Process
                                releaseCmd.StartInfo = New ProcessStartInfo("cmd", "/c ipconfig /release && timeout /t 03 /nobreak") With {
                                    .UseShellExecute = False,
                                    .CreateNoWindow = True}
                                Await Task.Run(
                                    Sub()
                                        releaseCmd.Start()
                                        releaseCmd.WaitForExit()
                                    End Sub)
                                Form1.Repair_Tab_Attempt_Repair_ProgressBar.Value += 1

                                Dim renewCmd As New Process
                                renewCmd.StartInfo = New ProcessStartInfo("cmd", "/c ipconfig /renew && timeout /t 03 /nobreak") With {
                                    .UseShellExecute = False,
                                    .CreateNoWindow = True}
                                Await Task.Run(
                                    Sub()
                                        renewCmd.Start()
                                        renewCmd.WaitForExit()
                                    End Sub)
                                Form1.Repair_Tab_Attempt_Repair_ProgressBar.Value += 1

                                Dim winsockCmd As New Process
                                ' Each step is independent of how the step before it exited. Only
                                ' inside one cmd line does && make a later command depend on an
                                ' earlier one.
                                winsockCmd.StartInfo = New ProcessStartInfo("cmd", "/c netsh winsock reset && timeout /t 03 /nobreak") With {
                                    .UseShellExecute = False,
                                    .CreateNoWindow = True}
                                Await Task.Run(
                                    Sub()
                                        winsockCmd.Start()
                                        winsockCmd.WaitForExit()
                                    End Sub)
                                Form1.Repair_Tab_Attempt_Repair_ProgressBar.Value += 1

                                Dim ipResetCmd As New Process
                                ipResetCmd.StartInfo = New ProcessStartInfo("cmd", "/c netsh int ip reset && timeout /t 03 /nobreak") With {
                                    .UseShellExecute = False,
                                    .CreateNoWindow = True}
                                Await Task.Run(
                                    Sub()
                                        ipResetCmd.Start()
                                        ipResetCmd.WaitForExit()
                                    End Sub)
                                Form1.Repair_Tab_Attempt_Repair_ProgressBar.Value += 1

                                Dim flushDnsCmd As New Process
                                flushDnsCmd.StartInfo = New ProcessStartInfo("cmd", "/c ipconfig /flushdns && timeout /t 03 /nobreak") With {
                                    .UseShellExecute = False,
                                    .CreateNoWindow = True}
                                Await Task.Run(
                                    Sub()
                                        flushDnsCmd.Start()
                                        flushDnsCmd.WaitForExit()
                                    End Sub)
                                Form1.Repair_Tab_Attempt_Repair_ProgressBar.Value += 1

                                Dim wifiCmd As New Process
                                ' Disable, pause and enable are joined with &&, so when the
                                ' disable command fails, for example because no interface has this
                                ' name, the enable never runs.
                                wifiCmd.StartInfo = New ProcessStartInfo("cmd", "/c netsh interface set interface ""Wi-Fi"" admin=disable && timeout /t 3 /nobreak && netsh interface set interface ""Wi-Fi"" admin=enable") With {
                                    .UseShellExecute = False,
                                    .CreateNoWindow = True}
                                Await Task.Run(
                                    Sub()
                                        wifiCmd.Start()
                                        wifiCmd.WaitForExit()
                                    End Sub)
                                Form1.Repair_Tab_Attempt_Repair_ProgressBar.Value += 1

                                Dim ethernetCmd As New Process
                                ' Each interface name gets its own process, so a name that does
                                ' not exist on this machine does not stop the steps for the other
                                ' names.
                                ethernetCmd.StartInfo = New ProcessStartInfo("cmd", "/c netsh interface set interface ""Ethernet"" admin=disable && timeout /t 3 /nobreak && netsh interface set interface ""Ethernet"" admin=enable") With {
                                    .UseShellExecute = False,
                                    .CreateNoWindow = True}
                                Await Task.Run(
                                    Sub()
                                        ethernetCmd.Start()
                                        ethernetCmd.WaitForExit()
                                    End Sub)
                                Form1.Repair_Tab_Attempt_Repair_ProgressBar.Value += 1

                                Dim localAreaCmd As New Process
                                localAreaCmd.StartInfo = New ProcessStartInfo("cmd", "/c netsh interface set interface ""Local Area Connection"" admin=disable && timeout /t 3 /nobreak && netsh interface set interface ""Local Area Connection"" admin=enable") With {
                                    .UseShellExecute = False,
                                    .CreateNoWindow = True}
                                Await Task.Run(
                                    Sub()
                                        localAreaCmd.Start()
                                        localAreaCmd.WaitForExit()
                                    End Sub)
                                Form1.Repair_Tab_Attempt_Repair_ProgressBar.Value += 1
                            End Function
        Await resetInternet()
    End Function
    ''' <summary>
    ''' Stops the update service and the background transfer service, empties the
    ''' SoftwareDistribution folder under globalvariables.windowsfolder, and then starts both
    ''' services again, moving the bar forward five times. The pauses here last five seconds and, as
    ''' elsewhere, follow only a command that succeeded.
    ''' </summary>
    Public Shared Async Function Repair_Tab_Attempt_Repair_Windows_Updates_Async() As Task
        Dim stopUpdateServices = Async Function()
                                     Dim wuauserv As New Process
                                     wuauserv.StartInfo = New ProcessStartInfo("cmd", "/c net stop wuauserv && timeout /t 05 /nobreak") With {
                                         .UseShellExecute = False,
                                         .CreateNoWindow = True}
                                     Await Task.Run(
                                         Sub()
                                             wuauserv.Start()
                                             wuauserv.WaitForExit()
                                         End Sub)
                                     Form1.Repair_Tab_Attempt_Repair_ProgressBar.Value += 1

                                     Dim bits As New Process
                                     bits.StartInfo = New ProcessStartInfo("cmd", "/c net stop bits && timeout /t 05 /nobreak") With {
                                         .UseShellExecute = False,
                                         .CreateNoWindow = True}
                                     Await Task.Run(
                                         Sub()
                                             bits.Start()
                                             bits.WaitForExit()
                                         End Sub)
                                     Form1.Repair_Tab_Attempt_Repair_ProgressBar.Value += 1
                                 End Function
        Await stopUpdateServices()

        Dim clearSoftwareDistribution = Async Function()
                                            ' The folder is emptied only after both stop commands
                                            ' have returned, and the deletion runs on a worker
                                            ' thread. An exception thrown by DeleteFolderContents
                                            ' comes back through this await, and the services are
                                            ' then not restarted.
                                            Await Task.Run(Sub() CleaningCodeFile.DeleteFolderContents(globalvariables.windowsfolder & "\SoftwareDistribution"))
                                            Form1.Repair_Tab_Attempt_Repair_ProgressBar.Value += 1
                                        End Function
        Await clearSoftwareDistribution()

        Dim startUpdateServices = Async Function()
                                      Dim wuauserv As New Process
                                      wuauserv.StartInfo = New ProcessStartInfo("cmd", "/c net start wuauserv && timeout /t 05 /nobreak") With {
                                          .UseShellExecute = False,
                                          .CreateNoWindow = True}
                                      Await Task.Run(
                                          Sub()
                                              wuauserv.Start()
                                              wuauserv.WaitForExit()
                                          End Sub)
                                      Form1.Repair_Tab_Attempt_Repair_ProgressBar.Value += 1

                                      Dim bits As New Process
                                      bits.StartInfo = New ProcessStartInfo("cmd", "/c net start bits && timeout /t 05 /nobreak") With {
                                          .UseShellExecute = False,
                                          .CreateNoWindow = True}
                                      Await Task.Run(
                                          Sub()
                                              bits.Start()
                                              bits.WaitForExit()
                                          End Sub)
                                      Form1.Repair_Tab_Attempt_Repair_ProgressBar.Value += 1
                                  End Function
        Await startUpdateServices()
    End Function
    ''' <summary>
    ''' Force-ends the shell process and the Start menu host, and then starts the shell again,
    ''' moving the bar forward four times. The restart step adds two increments on its own.
    ''' </summary>
    Public Shared Async Function Repair_Tab_Attempt_Repair_Graphical_Glitches_Async() As Task
        Dim stopExplorer = Async Function()
                               Dim explorercmd As New Process
                               ' /f forces the process to end, and the pause after it runs only if
                               ' taskkill succeeded.
                               explorercmd.StartInfo = New ProcessStartInfo("cmd", "/c taskkill /f /im explorer.exe && timeout /t 05") With {
                                   .UseShellExecute = False,
                                   .CreateNoWindow = True}
                               Await Task.Run(
                                   Sub()
                                       explorercmd.Start()
                                       explorercmd.WaitForExit()
                                   End Sub)
                               Form1.Repair_Tab_Attempt_Repair_ProgressBar.Value += 1

                               Dim startmenucmd As New Process
                               ' This routine does not start this host again. Only the shell is
                               ' relaunched below.
                               startmenucmd.StartInfo = New ProcessStartInfo("cmd", "/c taskkill /f /im StartMenuExperienceHost.exe") With {
                                   .UseShellExecute = False,
                                   .CreateNoWindow = True}
                               Await Task.Run(
                                   Sub()
                                       startmenucmd.Start()
                                       startmenucmd.WaitForExit()
                                   End Sub)
                               Form1.Repair_Tab_Attempt_Repair_ProgressBar.Value += 1
                           End Function
        Await stopExplorer()

        Dim startExplorer = Async Function()
                                Dim explorercmd As New Process
                                ' With UseShellExecute True, CreateNoWindow has no effect. cmd's
                                ' start command launches the shell and returns at once, so
                                ' WaitForExit waits for cmd and not for the shell. The shell path
                                ' is fixed here rather than taken from
                                ' globalvariables.windowsfolder.
                                explorercmd.StartInfo = New ProcessStartInfo("cmd", "/c start C:\Windows\explorer.exe") With {
                                    .UseShellExecute = True,
                                    .CreateNoWindow = True}
                                Await Task.Run(
                                    Sub()
                                        explorercmd.Start()
                                        explorercmd.WaitForExit()
                                    End Sub)
                                Form1.Repair_Tab_Attempt_Repair_ProgressBar.Value += 1
                                Form1.Repair_Tab_Attempt_Repair_ProgressBar.Value += 1
                            End Function
        Await startExplorer()
    End Function
    ''' <summary>
    ''' Runs the system file checker with its output redirected and turns each progress line into
    ''' the bar's value, then sets the bar to 100 once the checker exits. Unlike the other routines
    ''' it sets Value outright instead of adding to it, so the bar's Maximum must be at least 100.
    ''' </summary>
    Public Shared Async Function Repair_Tab_Attempt_Repair_System_Files_Async() As Task
        Dim scanSystemFiles = Async Function()
                                  Dim sfcCmd As New Process
                                  ' OutputDataReceived fires only when output is redirected.
                                  ' CreateNoWindow False leaves the console window visible while
                                  ' the scan runs.
                                  Dim psi As New ProcessStartInfo("cmd", "/c sfc /scannow") With {
                                      .UseShellExecute = False,
                                      .RedirectStandardOutput = True,
                                      .RedirectStandardError = True,
                                      .CreateNoWindow = False
                                  }
                                  sfcCmd.StartInfo = psi
                                  ' The output lines arrive on another thread, where Form1 would be another
                                  ' default instance, so the shown form is kept here.
                                  Dim shownForm As Form1 = Form1

                                  ' Attach the output event
                                  AddHandler sfcCmd.OutputDataReceived, Sub(sender, e)
                                                                             ' Data is Nothing once the stream closes, which
                                                                             ' marks the end of output.
                                                                             If e.Data IsNot Nothing Then
                                                                                 ' For example, a line reading "Verification 42%
                                                                                 ' complete." matches with group 1 equal to 42, so
                                                                                 ' the bar shows 42. Lines without that pattern are
                                                                                 ' ignored.
                                                                                 Dim match = Text.RegularExpressions.Regex.Match(e.Data, "Verification\s+(\d+)%\s+complete")
                                                                                 If match.Success Then
                                                                                     Dim percent As Integer = Integer.Parse(match.Groups(1).Value) ' Get the percentage
                                                                                     ' Invoke blocks this reader thread until the UI
                                                                                     ' thread has set the value, so the updates land in
                                                                                     ' the order the checker printed them.
                                                                                     shownForm.Invoke(Sub() shownForm.Repair_Tab_Attempt_Repair_ProgressBar.Value = percent) ' Update ProgressBar
                                                                                 End If
                                                                             End If
                                                                         End Sub
                                  ' Standard error is redirected as well, so it has to be read.
                                  ' This empty handler, together with BeginErrorReadLine, drains
                                  ' it so the checker cannot stall on a full error pipe.
                                  AddHandler sfcCmd.ErrorDataReceived, Sub(sender, e)
                                                                        End Sub

                                  sfcCmd.Start()
                                  ' Both asynchronous reads can begin only after Start, because
                                  ' the streams exist only once the process is running.
                                  sfcCmd.BeginOutputReadLine() ' Start reading output asynchronously
                                  sfcCmd.BeginErrorReadLine() ' Start reading errors asynchronously

                                  ' WaitForExit with no timeout also waits for the redirected
                                  ' streams to reach their end, so the last percentage line is
                                  ' handled before the bar is set to 100.
                                  Await Task.Run(Sub() sfcCmd.WaitForExit()) ' Wait for the process to exit

                                  ' After process is complete, set the progress bar to 100%
                                  Form1.Invoke(Sub() Form1.Repair_Tab_Attempt_Repair_ProgressBar.Value = 100)
                              End Function
        Await scanSystemFiles()
    End Function
    ''' <summary>
    ''' Flushes the DNS cache, ends four named processes, and then launches the program whose path
    ''' is in the browse text box, asking for elevation. The bar moves forward three times when the
    ''' launch works and twice when the launch throws.
    ''' </summary>
    Public Shared Async Function Repair_Tab_Attempt_Repair_Software_Async() As Task
        Dim repairSoftware = Async Function()
                                 Dim flushdnscmd As New Process
                                 flushdnscmd.StartInfo = New ProcessStartInfo("cmd", "/c ipconfig /flushdns") With {
                                     .UseShellExecute = False,
                                     .CreateNoWindow = True}
                                 Await Task.Run(
                                     Sub()
                                         flushdnscmd.Start()
                                         flushdnscmd.WaitForExit()
                                     End Sub)
                                 Form1.Repair_Tab_Attempt_Repair_ProgressBar.Value += 1

                                 Dim taskkillcmd As New Process
                                 ' The names are joined with &&, so each later taskkill runs only
                                 ' if the one before it found and ended its process.
                                 taskkillcmd.StartInfo = New ProcessStartInfo("cmd", "/c taskkill /f /im MSIAfterburner.exe && taskkill /f /im RTSS.exe && taskkill /f /im RTSSHooksLoader64.exe && taskkill /f /im EncoderServer.exe") With {
                                     .UseShellExecute = False,
                                     .CreateNoWindow = True}
                                 Await Task.Run(
                                     Sub()
                                         taskkillcmd.Start()
                                         taskkillcmd.WaitForExit()
                                     End Sub)
                                 Form1.Repair_Tab_Attempt_Repair_ProgressBar.Value += 1
                                 Try
                                     ' The path comes straight from the text box. The runas verb
                                     ' needs UseShellExecute True and makes Windows ask for
                                     ' elevation. The Arguments text is passed to the launched
                                     ' program as its command line.
                                     Dim launchProgram As New Process With {
                                         .StartInfo = New ProcessStartInfo With {
                                             .FileName = Form1.Repair_Tab_Browse_Repair_TextBox.Text,
                                             .WindowStyle = ProcessWindowStyle.Normal,
                                             .UseShellExecute = True,
                                             .Verb = "runas",
                                             .Arguments = "/user:Administrator"}}
                                     ' Start throws when the file cannot be found or when the user
                                     ' declines the elevation prompt, and control then goes to the
                                     ' Catch block before any of the lines below run.
                                     launchProgram.Start()
                                     Form1.Repair_Tab_Attempt_Repair_Button_Label.Visible = True
                                     Form1.Repair_Tab_Attempt_Repair_Button_Label.Text = "Almost Done. Attempting To Launch the program. Try launching it manually if it fails :)"
                                     Form1.Repair_Tab_Attempt_Repair_ProgressBar.Value += 1
                                     ' Stopping before changing Interval restarts the countdown
                                     ' from zero.
                                     Form1.Timer_Task.Stop()
                                     ' 15000 ms is fifteen seconds until the timer's next tick.
                                     Form1.Timer_Task.Interval = 15000
                                     Form1.Timer_Task.Start()
                                 Catch ex As Exception
                                     ' On failure the bar is not moved forward a third time, and a
                                     ' line is appended to the info box instead.
                                     Form1.Info_RichTextBox.Text += "Error: Failed to launch the program. Try launching it manually and see if the fixes helped :)" & Environment.NewLine
                                     Form1.Repair_Tab_Attempt_Repair_Button_Label.Text = "Finished"
                                 End Try
                             End Function
        Await repairSoftware()
    End Function
    ''' <summary>
    ''' Runs a series of checks and system commands in a fixed order, appends advice to the info
    ''' text box, and moves the bar forward eight times. The checks cover the account's group
    ''' membership and password age, GPU driver age, free space on the Windows drive and on the
    ''' game's drive, a memory command, the Secure Boot state, a time resync, and known antivirus
    ''' processes. Steps inside Task.Run write through shownForm with Invoke, while code after each
    ''' await writes to Form1 directly.
    ''' </summary>
    Public Shared Async Function Repair_Tab_Attempt_Deep_Repair_Software_Async() As Task
        Dim checkSystem = Async Function()
                              ' The Task.Run steps run on other threads, where Form1 would be another
                              ' default instance, so they write to the shown form kept here.
                              Dim shownForm As Form1 = Form1
                              Dim netUserCmd As New Process
                              ' The name is quoted, so a name with a space stays one argument.
                              Dim psi As New ProcessStartInfo("cmd.exe", " /c net user """ & SystemInformation.UserName & """") With {
                                  .UseShellExecute = False,
                                  .RedirectStandardOutput = True,
                                  .CreateNoWindow = True
                              }
                              netUserCmd.StartInfo = psi
                              Await Task.Run(
                                  Sub()
                                      netUserCmd.Start() : netUserCmd.WaitForExit()
                                  End Sub)
                              Form1.Repair_Tab_Attempt_Repair_ProgressBar.Value += 1
                              Dim output As String
                              ' The whole output is read after the command exits. Disposing the
                              ' reader also closes the process's output stream.
                              Using reader As StreamReader = netUserCmd.StandardOutput
                                  output = reader.ReadToEnd()
                              End Using
                              ' net user lists each local group with a leading asterisk, so this
                              ' text matches membership in the group named Administrators.
                              If output.Contains("*Administrators") Then
                                  Form1.Info_RichTextBox.Text += "You are an admin which is a good thing." & Environment.NewLine

                              Else
                                  Form1.Info_RichTextBox.Text += "You are not a administrator this could be casuing problems" & Environment.NewLine
                              End If
                              If output.Contains("Password last set") Then
                                  ' The label is matched together with its padding spaces, so the
                                  ' value starts after them. The text up to the next space is
                                  ' taken as the date, and the time that follows is dropped.
                                  Dim propertyString As String = "Password last set           "
                                  Dim propertyIndex As Integer = InStr(output, propertyString)
                                  Dim propertyValue As String = output.Substring(propertyIndex + propertyString.Length)
                                  Dim spaceIndex As Integer = propertyValue.IndexOf(" ")
                                  Dim propertyValueTrimmed As String = propertyValue.Substring(0, spaceIndex)
                                  ' A password set three months or more before DateTime.Now counts
                                  ' as old. TryParse uses the current culture, and when the text
                                  ' does not parse, no message is written.
                                  Dim passwordThresholdDate As DateTime = DateTime.Now.AddMonths(-3)
                                  Dim passwordLastSet As DateTime

                                  If DateTime.TryParse(propertyValueTrimmed, passwordLastSet) AndAlso passwordLastSet <= passwordThresholdDate Then
                                      Form1.Info_RichTextBox.Text += "Try launching the program on a new user account as it appears you have been using the one you are currently signed into for a while." & Environment.NewLine

                                  End If
                              End If

                              Await Task.Run(
                                  Sub()
                                      ' WMI returns one object per video adapter, so the driver
                                      ' check, and any message it writes, repeats for each
                                      ' adapter.
                                      Dim query As New SelectQuery("Win32_VideoController")
                                      Dim searcher As New ManagementObjectSearcher(query)
                                      For Each queryObject As ManagementObject In searcher.Get()
                                          Dim gpuName As String = queryObject("Caption").ToString()
                                          ' An adapter with no driver date, such as a virtual one, has no age to check.
                                          If queryObject("DriverDate") Is Nothing Then Continue For
                                          Dim driverDateStr As String = queryObject("DriverDate").ToString()

                                          ' The DriverDate might be in the format 'YYYYMMDD' like "20190823" meaning YYYY-MM-DD
                                          ' Convert it to a DateTime
                                          Dim year As Integer = CInt(driverDateStr.Substring(0, 4))
                                          Dim month As Integer = CInt(driverDateStr.Substring(4, 2))
                                          Dim day As Integer = CInt(driverDateStr.Substring(6, 2))
                                          ' Only the first eight characters are used, so the time
                                          ' and offset that follow in the WMI datetime string are
                                          ' ignored and the date falls at midnight.
                                          Dim driverDate As DateTime = New DateTime(year, month, day)
                                          ' This is the same three-month cutoff as the password
                                          ' check. A driver dated exactly at the cutoff counts as
                                          ' out of date.
                                          Dim thresholdDate As DateTime = DateTime.Now.AddMonths(-3)

                                          ' Compare the GPU driver date with the threshold date
                                          If driverDate <= thresholdDate Then
                                              ' This loop runs inside Task.Run, so the append is
                                              ' passed to the UI thread through Invoke.
                                              shownForm.Invoke(Sub() shownForm.Info_RichTextBox.Text += gpuName & " - Update your GPU driver, it's a bit out of date." & Environment.NewLine)
                                          End If
                                      Next
                                  End Sub)
                              Form1.Repair_Tab_Attempt_Repair_ProgressBar.Value += 1
                              Await Task.Run(
                                  Sub()
                                      ' GetPathRoot turns a folder path such as C:\Windows into
                                      ' its root C:\, which DriveInfo accepts as a drive name.
                                      Dim driveLetter As String = Path.GetPathRoot(globalvariables.windowsfolder)
                                      Dim windowsDrive As New DriveInfo(driveLetter)

                                      ' A drive that is not ready gets no message at all.
                                      If windowsDrive.IsReady Then
                                          ' Dividing bytes by 1024 three times gives gibibytes, so
                                          ' 42,949,672,960 bytes is exactly 40.0. That value meets
                                          ' neither test below, so it produces no message, while
                                          ' 30 gives the low-space warning and 50 gives the good
                                          ' one.
                                          Dim freeSpaceInGB As Double = windowsDrive.AvailableFreeSpace / 1024 / 1024 / 1024
                                          If freeSpaceInGB < 40 Then
                                              shownForm.Invoke(Sub() shownForm.Info_RichTextBox.Text += "Disk space low on your Windows Drive, free up some space as this could be the reason your game keeps crashing." & Environment.NewLine)

                                          End If
                                          If freeSpaceInGB > 40 Then
                                              shownForm.Invoke(Sub() shownForm.Info_RichTextBox.Text += "Windows Drive Disk Space: Good :)" & Environment.NewLine)
                                          End If
                                      End If
                                  End Sub)
                              Form1.Repair_Tab_Attempt_Repair_ProgressBar.Value += 1

                              ' The root of the game path is read on the UI thread before
                              ' Task.Run, so the worker never touches the text box.
                              Dim gameDriveLetter As String = Path.GetPathRoot(Form1.Repair_Tab_Browse_Repair_TextBox.Text)
                              Dim gameDrive As New DriveInfo(gameDriveLetter)
                              Await Task.Run(
                                  Sub()
                                      If gameDrive.IsReady Then
                                          Dim freeSpaceInGB As Double = gameDrive.AvailableFreeSpace / 1024 / 1024 / 1024
                                          ' These are the same tests as for the Windows drive.
                                          ' When the game sits on the Windows drive, both messages
                                          ' describe the same drive.
                                          If freeSpaceInGB < 40 Then
                                              shownForm.Invoke(Sub() shownForm.Info_RichTextBox.Text += "Disk space low on the drive the game is installed on, free up some up as this could be the reason your game keeps crashing." & Environment.NewLine)

                                          End If
                                          If freeSpaceInGB > 40 Then
                                              shownForm.Invoke(Sub() shownForm.Info_RichTextBox.Text += "Game Drive Disk Space: Good :)" & Environment.NewLine)
                                          End If
                                      End If
                                  End Sub)
                              Form1.Repair_Tab_Attempt_Repair_ProgressBar.Value += 1

                              Dim memorycmd As New Process
                              ' The routine waits for this command to finish and then moves on
                              ' without examining its result.
                              Dim memoryPsi As New ProcessStartInfo("cmd.exe", " /c wmic os set FreePhysicalMemory=0") With {
                                  .UseShellExecute = False,
                                  .RedirectStandardOutput = True,
                                  .CreateNoWindow = True
                              }
                              memorycmd.StartInfo = memoryPsi
                              Await Task.Run(
                                  Sub()
                                      memorycmd.Start() : memorycmd.WaitForExit()
                                  End Sub)
                              Form1.Repair_Tab_Attempt_Repair_ProgressBar.Value += 1

                              Dim secureBootCmd As New Process
                              ' Confirm-SecureBootUEFI prints True or False, and it writes an
                              ' error when it cannot query the firmware, for example without
                              ' elevation. The code below therefore treats any error text as a
                              ' lack of administrator rights.
                              Dim secureBootPsi As New ProcessStartInfo("powershell.exe", "Confirm-SecureBootUEFI") With {
                                  .UseShellExecute = False,
                                  .RedirectStandardOutput = True,
                                  .RedirectStandardError = True,
                                  .CreateNoWindow = True
                              }
                              secureBootCmd.StartInfo = secureBootPsi
                              Await Task.Run(
                                  Sub()
                                      secureBootCmd.Start()
                                      secureBootCmd.WaitForExit()
                                  End Sub)
                              Form1.Repair_Tab_Attempt_Repair_ProgressBar.Value += 1
                              Dim secureBootOutput As String = ""
                              Dim errorOutput As String = ""
                              ' Both streams are read only after the process has exited. The
                              ' second WaitForExit below returns at once because the process has
                              ' already ended.
                              Using reader As StreamReader = secureBootCmd.StandardOutput
                                  secureBootOutput = reader.ReadToEnd()
                              End Using
                              Using errorReader As StreamReader = secureBootCmd.StandardError
                                  errorOutput = errorReader.ReadToEnd()
                              End Using
                              secureBootCmd.WaitForExit()

                              ' Error handling: if error output is present, show error message
                              If Not String.IsNullOrEmpty(errorOutput) Then
                                  Form1.Info_RichTextBox.Text += "Run Easy Gamer Utility as an administrator for best results." & Environment.NewLine
                              Else
                                  ' Any output without the text True, including False, leads to
                                  ' the not-enabled message.
                                  If secureBootOutput.Contains("True") Then
                                      Form1.Info_RichTextBox.Text += "You have Secure Boot enabled which is a good thing." & Environment.NewLine
                                  Else
                                      Form1.Info_RichTextBox.Text += "Secure Boot is not enabled." & Environment.NewLine

                                  End If
                              End If

                              Dim resyncwindowstime As New Process
                              ' Each command runs only if the one before it succeeded, so the
                              ' first failure in the chain ends the rest. Starting the time service
                              ' fails when it already runs, so the resync follows the start either way.
                              Dim timePsi As New ProcessStartInfo("cmd.exe", " /c w32tm /config /syncfromflags:manual /manualpeerlist:time.windows.com /reliable:YES /update && sc config w32time start= auto && (net start w32time & w32tm /resync)") With {
                                  .UseShellExecute = False,
                                  .RedirectStandardOutput = True,
                                  .CreateNoWindow = True
                              }
                              resyncwindowstime.StartInfo = timePsi
                              Await Task.Run(
                                  Sub()
                                      resyncwindowstime.Start()
                                      resyncwindowstime.WaitForExit()
                                  End Sub)
                              Form1.Repair_Tab_Attempt_Repair_ProgressBar.Value += 1
                              Await Task.Run(
                                  Sub()
                                      ' The keys are process names without the .exe extension, as
                                      ' GetProcessesByName expects. The values are the display
                                      ' names used in the messages.
                                      Dim antiviruses As New Dictionary(Of String, String) From {
                                          {"mcshield", "MCAfee"},
                                          {"mbamtray", "Malwarebytes"},
                                          {"AVGUI", "AVG"},
                                          {"AvastUI", "Avast"},
                                          {"NortonSecurity", "Norton Security"}
                                      }
                                      For Each antivirus In antiviruses
                                          ' Each running match produces one message, sent to the
                                          ' UI thread with Invoke. The For Each variable is new on
                                          ' each pass, so each lambda keeps its own pair.
                                          If System.Diagnostics.Process.GetProcessesByName(antivirus.Key).Length > 0 Then
                                              shownForm.Invoke(Sub() shownForm.Info_RichTextBox.Text += antivirus.Value & " is running and could be causing problems, put " & antivirus.Value & " into a silent/game mode or make sure the game is added to the allow list." & Environment.NewLine)
                                          End If
                                      Next
                                  End Sub)
                              Form1.Repair_Tab_Attempt_Repair_ProgressBar.Value += 1
                          End Function
        Await checkSystem()
    End Function
End Class

Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs test code on one Windows Forms thread, as the program runs: Form1 and the other forms are
''' default instances kept per thread, and their async routines resume on that thread. Message
''' boxes and dialogs that the code opens are closed at once and their texts kept in Messages.
''' </summary>
Public Module Ui
    Public ReadOnly Messages As New List(Of String)
    ' A new working folder, whose "C:" folder stands in for drive C: as it does for the program.
    Private ReadOnly Work_Folder As String = Enter_Work_Folder()
    Private ReadOnly Marshal As Control = Start_Ui_Thread()

    Private Function Enter_Work_Folder() As String
        Dim folder = New_Folder()
        Directory.CreateDirectory(Path.Combine(folder, "C:"))
        Directory.SetCurrentDirectory(folder)
        ' Mono reads a bare "C:\" as a name, so a link of that name leads there too.
        Diagnostics.Process.Start("ln", "-s C: ""C:\\""").WaitForExit()
        Return folder
    End Function

    Private Function Start_Ui_Thread() As Control
        Dim ready As New ManualResetEventSlim()
        Dim marshalControl As Control = Nothing
        Dim uiThread As New Thread(Sub()
                                       SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
                                       marshalControl = New Control()
                                       marshalControl.CreateControl()
                                       Dim dialogCloser As New Windows.Forms.Timer With {.Interval = 50}
                                       AddHandler dialogCloser.Tick, AddressOf Close_Dialogs
                                       dialogCloser.Start()
                                       ready.Set()
                                       Application.Run()
                                   End Sub)
        uiThread.IsBackground = True
        uiThread.SetApartmentState(ApartmentState.STA)
        uiThread.Start()
        ready.Wait()
        ' At exit the UI thread ends its own loop; Mono aborting it in mid-paint can crash and hang.
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub()
                                                             marshalControl.BeginInvoke(New Action(AddressOf Application.ExitThread))
                                                             uiThread.Join(10000)
                                                         End Sub
        Return marshalControl
    End Function

    Private Sub Close_Dialogs(sender As Object, e As EventArgs)
        For Each openForm In Application.OpenForms.Cast(Of Form).ToList()
            If openForm.Modal Then
                Dim messageField = openForm.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                Messages.Add(If(messageField IsNot Nothing, messageField.GetValue(openForm), openForm.Text))
                openForm.Close()
            End If
        Next
    End Sub

    ''' <summary>Runs the body on the UI thread and passes on what it throws.</summary>
    Public Sub Run(body As Action)
        Dim failure As Exception = Nothing
        Marshal.Invoke(Sub()
                           Try
                               body()
                           Catch ex As Exception
                               failure = ex
                           End Try
                       End Sub)
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>On the UI thread, pumps messages until the condition holds or the seconds pass.</summary>
    Public Function Pump_Until(condition As Func(Of Boolean), Optional seconds As Integer = 30) As Boolean
        Dim deadline = DateTime.Now.AddSeconds(seconds)
        While Not condition() AndAlso DateTime.Now < deadline
            Application.DoEvents()
            Thread.Sleep(10)
        End While
        Return condition()
    End Function

    ''' <summary>Raises a control's event as the user would, through its protected On... method.</summary>
    Public Sub Raise(target As Object, eventName As String, Optional args As EventArgs = Nothing)
        Dim onMethod = target.GetType().GetMethods(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).First(Function(m) m.Name = "On" & eventName AndAlso m.GetParameters().Length = 1)
        onMethod.Invoke(target, {If(args, EventArgs.Empty)})
    End Sub

    ''' <summary>The program's main form, shown (so loaded) as the program shows it.</summary>
    Public Function Main_Form() As Easy_System_Utility.Form1
        Dim mainForm = Easy_System_Utility.My.MyProject.Forms.Form1
        If Not mainForm.Visible Then mainForm.Show()
        Return mainForm
    End Function

    Public Function New_Folder() As String
        Return Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
    End Function

    ''' <summary>Closes the main form as its close label does, and opens a new one.</summary>
    Public Function Reopen_Main_Form() As Easy_System_Utility.Form1
        Dim mainForm = Easy_System_Utility.My.MyProject.Forms.Form1
        Raise(mainForm.Main_Close_Label, "Click")
        Assert.True(mainForm.IsDisposed)
        Return Main_Form()
    End Function

    Public ReadOnly Property App_Data As String
        Get
            Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "ValdaNix", "Easy System Utility")
        End Get
    End Property

    ''' <summary>Asserts that a stand-in logged the text; the programs they stand for run on their own, so it waits.</summary>
    Public Sub Assert_Host_Logged(expected As String)
        Pump_Until(Function() Host_Log().Contains(expected), 10)
        Assert.Contains(expected, Host_Log())
    End Sub

    ''' <summary>What the stand-ins have logged so far; empty before the first one runs.</summary>
    Public Function Host_Log() As String
        Dim logPath = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "esu-host.log")
        Return If(File.Exists(logPath), File.ReadAllText(logPath), "")
    End Function
End Module

' Test helper: runs every form on one UI thread, as the program does, in a temporary working folder.
Imports System.IO
Imports System.Threading

Public Module Ui
    Private ReadOnly host As Control
    Public ReadOnly WorkFolder As String = Path.Combine(Path.GetTempPath(), "rallavo-tests-" & Process.GetCurrentProcess().Id)

    Sub New()
        Directory.CreateDirectory(WorkFolder)
        Environment.CurrentDirectory = WorkFolder
        ' The UI thread must not touch this module's fields while its initialiser runs.
        Dim ready As New ManualResetEvent(False)
        Dim created As Control = Nothing
        Dim uiThread As New Thread(Sub()
                                       created = New Control()
                                       created.CreateControl()
                                       ready.Set()
                                       Application.Run()
                                   End Sub)
        uiThread.SetApartmentState(ApartmentState.STA)
        uiThread.IsBackground = True
        uiThread.Start()
        ready.WaitOne()
        host = created
    End Sub

    ''' <summary>Runs the action on the UI thread and rethrows what it throws.</summary>
    Public Sub Run(action As Action)
        Dim failure As Exception = Nothing
        Dim call1 = host.BeginInvoke(Sub()
                                         Try
                                             action()
                                         Catch ex As Exception
                                             failure = ex
                                         End Try
                                     End Sub)
        If Not call1.AsyncWaitHandle.WaitOne(60000) Then Throw New TimeoutException("The UI thread did not finish within a minute.")
        If failure IsNot Nothing Then Throw New Exception(failure.ToString(), failure)
    End Sub

    ''' <summary>Lets the UI thread handle its messages for a while (timers, painting).</summary>
    Public Sub Pump(milliseconds As Integer)
        Dim stopAt = DateTime.Now.AddMilliseconds(milliseconds)
        Do While DateTime.Now < stopAt
            Run(Sub() Application.DoEvents())
            Thread.Sleep(20)
        Loop
    End Sub

End Module

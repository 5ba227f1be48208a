' Test helper: runs every form on one UI thread, as the program does, in a temporary working folder.
Imports System.IO
Imports System.Threading

' The forms share one UI thread and one working folder: the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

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
                                             ' libgdiplus is not thread-safe: closed forms' fonts are freed here, while the UI
                                             ' thread waits, and not on the finalizer thread while it draws.
                                             GC.Collect()
                                             GC.WaitForPendingFinalizers()
                                         Catch ex As Exception
                                             failure = ex
                                         End Try
                                     End Sub)
        If Not call1.AsyncWaitHandle.WaitOne(30000) Then
            ' A box that nobody answers would block every later test: close it and say which it was.
            Dim open = ""
            host.BeginInvoke(Sub()
                                 For Each f In Application.OpenForms.OfType(Of Form)().Where(Function(x) x.Modal).ToList()
                                     open &= f.Text & "; "
                                     f.DialogResult = DialogResult.Cancel
                                 Next
                             End Sub).AsyncWaitHandle.WaitOne(5000)
            Throw New TimeoutException("The UI thread did not finish; open boxes: " & open)
        End If
        If failure IsNot Nothing Then Throw New Exception(failure.ToString(), failure)
    End Sub

    ''' <summary>
    ''' From inside Run: answers the next modal box (MsgBox, InputBox, a dialog) when it shows,
    ''' typing the text first where one is given, and records its caption and text in Seen.
    ''' </summary>
    Public Sub AnswerNextDialog(answer As DialogResult, Optional typed As String = Nothing)
        Dim t As New System.Windows.Forms.Timer With {.Interval = 200}
        Dim shown As Form = Nothing
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If Not f.Modal Then Continue For
                                   ' Answered on the tick after it shows, once it has drawn itself.
                                   If f IsNot shown Then shown = f : Return
                                   t.Stop()
                                   Dim all = AllControls(f)
                                   Seen.Add(f.Text & ": " & String.Join(" ", all.Select(Function(c) c.Text)))
                                   If typed IsNot Nothing Then all.First(Function(c) TypeOf c Is TextBox OrElse (TypeOf c Is ComboBox AndAlso CType(c, ComboBox).DropDownStyle <> ComboBoxStyle.DropDownList)).Text = typed
                                   Dim button = all.OfType(Of Button)().FirstOrDefault(Function(b) b.DialogResult = answer OrElse (answer = DialogResult.OK AndAlso b.Text.Replace("&", "") = "Save"))
                                   If button Is Nothing Then button = all.OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = answer.ToString())
                                   If button IsNot Nothing Then button.PerformClick() Else f.DialogResult = answer
                                   Return
                               Next
                           End Sub
        t.Start()
    End Sub

    Public ReadOnly Seen As New List(Of String)

    Private Function AllControls(parent As Control) As List(Of Control)
        Dim found As New List(Of Control)
        For Each c As Control In parent.Controls
            found.Add(c)
            found.AddRange(AllControls(c))
        Next
        Return found
    End Function

    ''' <summary>Calls a private method of a form, as its own events do.</summary>
    Public Function CallPrivate(target As Object, name As String, ParamArray args As Object()) As Object
        Return target.GetType().GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, args)
    End Function

    ''' <summary>Sets a private field of a form.</summary>
    Public Sub SetPrivate(target As Object, name As String, value As Object)
        target.GetType().GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(target, value)
    End Sub
    ''' <summary>The PDFs that the stand-in printer has written (README).</summary>
    Private Function PrintedPdfs() As String()
        Dim folder = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        Return If(Directory.Exists(folder), Directory.GetFiles(folder, "*.pdf"), New String() {})
    End Function

    Private Sub WaitForNewPdf(before As String())
        Dim stopAt = DateTime.Now.AddSeconds(30)
        Do Until PrintedPdfs().Except(before).Any()
            If DateTime.Now > stopAt Then Throw New TimeoutException("The stand-in printer wrote no PDF.")
            Thread.Sleep(200)
        Loop
    End Sub
    ''' <summary>The launcher, shown as the program starts it.</summary>
    Public Function Launcher() As StartUpOptions
        RALLAVO.My.MyProject.Forms.StartUpOptions.Show()
        Return RALLAVO.My.MyProject.Forms.StartUpOptions
    End Function
    ''' <summary>
    ''' PREVIEW, PRINT on the stand-in printer, then PREVIEW again: each must draw the document, and
    ''' the print after the preview must reach the printer.
    ''' </summary>
    Public Sub PreviewPrintPreview(document As Drawing.Printing.PrintDocument, print As Button, preview As Button)
        Dim pages = 0
        AddHandler document.PrintPage, Sub(sender, e) pages += 1
        AnswerNextDialog(DialogResult.Cancel)
        preview.PerformClick()
        Dim printed = PrintedPdfs()
        AnswerNextDialog(DialogResult.OK)
        print.PerformClick()
        WaitForNewPdf(printed)
        AnswerNextDialog(DialogResult.Cancel)
        preview.PerformClick()
        Assert.True(pages >= 3, "preview, print and preview draw the document")
    End Sub
    ''' <summary>The pages that a document draws, counted without a printer.</summary>
    Public Function PagesPrinted(document As Drawing.Printing.PrintDocument) As Integer
        Dim controller As New Drawing.Printing.PreviewPrintController()
        document.PrintController = controller
        document.Print()
        Return controller.GetPreviewPageInfo().Length
    End Function
End Module

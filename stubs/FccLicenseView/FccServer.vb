' Stand-in for the FCC licence service (license-view basicSearch), which can't be reached here.
' It answers getLicenses?searchValue=CALL&format=jsonp&jsonCallback=NAME on 127.0.0.1 from
' licences.txt (one CALL|NAME|FRN a line), read anew for every request.
Imports System.IO
Imports System.Net
Imports System.Text

Public Module FccServer
    Public Const PathPrefix As String = "/api/license-view/basicSearch/"

    ''' <summary>Usage: FccLicenseView.exe [port] [data file]</summary>
    Sub Main(args As String())
        Dim port = If(args.Length > 0, CInt(args(0)), 8765)
        Dim dataFile = If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "licences.txt"))
        Start(port, dataFile)
        Console.WriteLine("FCC stand-in: http://127.0.0.1:" & port & PathPrefix & "getLicenses?searchValue=")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    ''' <summary>Starts answering on 127.0.0.1:port in the background.</summary>
    Public Function Start(port As Integer, dataFile As String) As HttpListener
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & port & PathPrefix)
        listener.Start()
        Dim worker As New Threading.Thread(Sub()
                                               Do While listener.IsListening
                                                   Try
                                                       Answer(listener.GetContext(), dataFile)
                                                   Catch ex As HttpListenerException
                                                       Exit Do
                                                   Catch ex As ObjectDisposedException
                                                       Exit Do
                                                   End Try
                                               Loop
                                           End Sub)
        worker.IsBackground = True
        worker.Start()
        Return listener
    End Function

    Private Sub Answer(context As HttpListenerContext, dataFile As String)
        Dim query = context.Request.QueryString
        Dim body As String
        If Not context.Request.Url.AbsolutePath.EndsWith("/getLicenses") Then
            context.Response.StatusCode = 404
            body = ""
        Else
            body = Licences(If(query("searchValue"), ""), dataFile)
            If query("format") = "jsonp" Then body = If(query("jsonCallback"), "callback") & "(" & body & ")"
        End If
        Dim bytes = Encoding.UTF8.GetBytes(body)
        context.Response.ContentType = "application/javascript"
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
        context.Response.Close()
    End Sub

    ''' <summary>The JSON answer for one call sign: its licences from the data file, or none.</summary>
    Public Function Licences(callSign As String, dataFile As String) As String
        Dim found As New List(Of String)
        For Each line In File.ReadAllLines(dataFile)
            Dim fields = line.Split("|"c)
            If fields.Length = 3 AndAlso String.Equals(fields(0).Trim(), callSign.Trim(), StringComparison.OrdinalIgnoreCase) Then
                found.Add("{""licName"":""" & Escape(fields(1).Trim()) & """,""frn"":""" & Escape(fields(2).Trim()) &
                          """,""callsign"":""" & Escape(fields(0).Trim().ToUpper()) & """}")
            End If
        Next
        ' Each licence here carries only licName, frn and callsign, and Licenses carries only
        ' totalRows. The FCC service returns more fields for each licence and for the result as a
        ' whole.
        Return "{""status"":""OK"",""Licenses"":{""totalRows"":""" & found.Count & """,""License"":[" & String.Join(",", found) & "]}}"
    End Function

    Private Function Escape(text As String) As String
        Return text.Replace("\", "\\").Replace("""", "\""")
    End Function
End Module

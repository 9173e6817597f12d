' Stand-in for the download page that Form1's update check reads, which this machine cannot reach:
' a small web server on 127.0.0.1 that answers every GET with a page giving the latest version.
' Usage: mono DownloadPage.exe PORT VERSION

Public Module DownloadPage
    Sub Main(args As String())
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        listener.Start()
        Serve(listener, args(1))
    End Sub

    ''' <summary>
    ''' Answers each request that comes to the listener with the page, until the listener stops.
    ''' </summary>
    Public Sub Serve(listener As TcpListener, version As String)
        Do
            Using client As TcpClient = listener.AcceptTcpClient(), stream As NetworkStream = client.GetStream()
                Dim reader As New StreamReader(stream)
                Do While reader.ReadLine() <> ""
                Loop
                Dim page As String = "<html><body>Version: <span itemprop=""softwareVersion"">" & version & "</span></body></html>"
                Dim writer As New StreamWriter(stream)
                writer.Write("HTTP/1.0 200 OK" & vbCrLf & "Content-Type: text/html" & vbCrLf & "Content-Length: " & page.Length & vbCrLf & vbCrLf & page)
                writer.Flush()
            End Using
        Loop
    End Sub
End Module

Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading.Tasks

Public Class UpdateCheckTests

    ''' <summary>A server on 127.0.0.1 that answers one request with the status and body given.</summary>
    Private Class OneReply
        ''' <summary>
        ''' Port 0 lets the system pick a free port, which the constructor then reads back to build
        ''' Url.
        ''' </summary>
        Private ReadOnly listener As New TcpListener(IPAddress.Loopback, 0)
        Friend ReadOnly Url As String
        ''' <summary>
        ''' The background task fills this in once the request arrives, so it stays Nothing until a
        ''' client connects.
        ''' </summary>
        Friend RequestLine As String

        Friend Sub New(status As String, body As String)
            listener.Start()
            Url = "http://127.0.0.1:" & CType(listener.LocalEndpoint, IPEndPoint).Port & "/zalvevo_dn/version.txt"
            Task.Run(Sub()
                         Using c = listener.AcceptTcpClient(), s = c.GetStream(), r As New StreamReader(s)
                             RequestLine = r.ReadLine()
                             ' Skips the headers up to the blank line; at end of stream ReadLine
                             ' gives Nothing, which VB treats as equal to "", so the loop also
                             ' ends there.
                             Do While r.ReadLine() <> ""
                             Loop
                             ' The Content-Length is the character count of body, which matches
                             ' the byte count only because the reply is encoded as ASCII.
                             Dim reply = Text.Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf & "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf & body)
                             s.Write(reply, 0, reply.Length)
                         End Using
                         ' Stopping after one exchange means that any later request to this Url is
                         ' refused.
                         listener.Stop()
                     End Sub)
        End Sub
    End Class

    ''' <summary>
    ''' xUnit makes a new instance for each test, so FirstStart runs before every test.
    ''' </summary>
    Public Sub New()
        FirstStart()
    End Sub

    ''' <summary>
    ''' The form is moved and then closed, because closing is what stores the position and fetches
    ''' the version from url.
    ''' </summary>
    Private Shared Sub ClosedAt(where As Point, url As String)
        Settings("versionurl") = url
        Dim f = Shown()
        f.Location = where
        f.Close()
    End Sub

    <Fact>
    Public Sub ClosingStoresThePositionAndTheServedVersion()
        Dim server As New OneReply("200 OK", "9.1.0.0")
        ClosedAt(New Point(120, 80), server.Url)
        Assert.Equal("GET /zalvevo_dn/version.txt?c=1.0.0.0 HTTP/1.1", server.RequestLine)
        Assert.Equal(New Point(120, 80), Settings.uxy)
        Assert.Equal("9.1.0.0", Settings.version)
    End Sub

    <Theory>
    <InlineData("404 Not Found", "9.1.0.0")>
    <InlineData("200 OK", "<html>busy</html>")>
    Public Sub ClosingStoresNoVersionFromAnotherReply(status As String, body As String)
        ClosedAt(New Point(120, 80), New OneReply(status, body).Url)
        ' A status other than 200, or a body that is not a version number, leaves version empty.
        Assert.Equal("", Settings.version)
    End Sub

    <Fact>
    Public Sub ClosingWithTheServerUnreachableStillStoresThePosition()
        ' The port is bound and then released, so nothing listens there and the connection is
        ' refused.
        Dim gone As New TcpListener(IPAddress.Loopback, 0)
        gone.Start()
        Dim url = "http://127.0.0.1:" & CType(gone.LocalEndpoint, IPEndPoint).Port & "/zalvevo_dn/version.txt"
        gone.Stop()
        ClosedAt(New Point(120, 80), url)
        Assert.Equal(New Point(120, 80), Settings.uxy)
        Assert.Equal("", Settings.version)
    End Sub

    ''' <summary>Starts the keyboard, answering No to any box that its Load puts up; gives back that box's caption.</summary>
    Private Shared Function AskedOnStart() As String
        Dim asked As String = Nothing
        ' The WinForms timer ticks on the UI thread, so it keeps firing inside the modal loop, and
        ' setting DialogResult closes that box.
        Using t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   For Each w As Form In Application.OpenForms
                                       If w.Modal Then
                                           asked = w.Text
                                           w.DialogResult = DialogResult.No
                                           Exit For
                                       End If
                                   Next
                               End Sub
            t.Start()
            Using f = Shown()
                Assert.Equal(New Point(120, 80), f.Location)
            End Using
        End Using
        Return asked
    End Function

    <Fact>
    Public Sub StartRestoresThePositionAndOffersOnlyANewerVersion()
        Settings.uxy = New Point(120, 80)
        Settings.version = "1.0.0.0"
        Assert.Null(AskedOnStart())
        Settings.version = "1.0.1.0"
        Assert.Equal("Upgrade", AskedOnStart())
    End Sub

End Class

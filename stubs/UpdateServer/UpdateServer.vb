' Stand-in for the vendor's update server, which can't be reached here: a small HTTP server on
' 127.0.0.1 that answers /updater.txt with the version it is given, as updater.vb reads it.
' Use: UpdateServer.exe PORT VERSION
Imports System.Net
Imports System.Text

Public Class UpdateServer
    Private ReadOnly listener As New HttpListener()
    Public Property Version As String

    Public Sub New(port As Integer, version As String)
        Me.Version = version
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        listener.BeginGetContext(AddressOf Answer, Nothing)
    End Sub

    Private Sub Answer(result As IAsyncResult)
        If Not listener.IsListening Then Return
        Dim context As HttpListenerContext = listener.EndGetContext(result)
        listener.BeginGetContext(AddressOf Answer, Nothing)
        If context.Request.Url.AbsolutePath = "/updater.txt" Then
            Dim body As Byte() = Encoding.UTF8.GetBytes(Version)
            context.Response.ContentType = "text/plain"
            context.Response.OutputStream.Write(body, 0, body.Length)
        Else
            context.Response.StatusCode = 404
        End If
        context.Response.Close()
    End Sub

    Public Sub [Stop]()
        listener.Close()
    End Sub

    Public Shared Sub Main(args As String())
        Dim server As New UpdateServer(Integer.Parse(args(0)), args(1))
        Console.WriteLine("Serving version " & args(1) & " at http://127.0.0.1:" & args(0) & "/updater.txt")
        System.Threading.Thread.Sleep(System.Threading.Timeout.Infinite)
    End Sub
End Class

' Stand-in for the update server that the configurator asks (dev.anticheat.example,
' files.anticheat.example), which can't be had here. A small HTTP proxy on 127.0.0.1: the program
' reaches it through http_proxy, and each request gets the file <root>/<host>/<path>, or 404 where
' there is none.
Imports System.Net
Imports System.Net.Sockets

Public Module UpdateServer

    ''' <summary>
    ''' Starts answering on 127.0.0.1:Port in the background; Stop the listener to end it.
    ''' </summary>
    Public Function Start(ByVal Port As Integer, ByVal Root As String) As TcpListener
        Dim Listener As New TcpListener(IPAddress.Loopback, Port)
        Listener.Start()
        Dim Worker As New Threading.Thread(Sub() Serve(Listener, Root))
        Worker.IsBackground = True
        Worker.Start()
        Return Listener
    End Function

    Private Sub Serve(ByVal Listener As TcpListener, ByVal Root As String)
        Do
            Dim Client As TcpClient
            Try
                Client = Listener.AcceptTcpClient()
            Catch
                Exit Sub
            End Try
            Using Client
                Try
                    Answer(Client.GetStream(), Root)
                Catch Ex As Exception
                    Console.Error.WriteLine(Ex.Message)
                End Try
            End Using
        Loop
    End Sub

    Private Sub Answer(ByVal Stream As NetworkStream, ByVal Root As String)
        Dim Reader As New IO.StreamReader(Stream)
        ' A proxy gets the whole URL: GET http://host/path HTTP/1.1
        Dim Target As New Uri(Reader.ReadLine().Split(" "c)(1))
        Do
        Loop Until String.IsNullOrEmpty(Reader.ReadLine())

        Dim File As String = IO.Path.Combine(Root, Target.Host, Uri.UnescapeDataString(Target.AbsolutePath.TrimStart("/"c)))
        Dim Status As String = "200 OK"
        Dim Body As Byte()
        If IO.File.Exists(File) Then
            Body = IO.File.ReadAllBytes(File)
        Else
            Status = "404 Not Found"
            Body = Text.Encoding.UTF8.GetBytes("Not found: " & Target.ToString())
        End If
        Console.WriteLine(Status & " " & Target.ToString())
        Dim Head As Byte() = Text.Encoding.ASCII.GetBytes("HTTP/1.1 " & Status & vbCrLf & "Content-Length: " & Body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
        Stream.Write(Head, 0, Head.Length)
        Stream.Write(Body, 0, Body.Length)
    End Sub

    ''' <summary>
    ''' UpdateServer.exe [port [root]]: port 8080 and the folder stubs/update by default.
    ''' </summary>
    Sub Main(ByVal Args As String())
        Dim Port As Integer = If(Args.Length > 0, CInt(Args(0)), 8080)
        Dim Root As String = If(Args.Length > 1, Args(1), IO.Path.Combine("stubs", "update"))
        Start(Port, Root)
        Console.WriteLine("Update server stand-in: proxy on 127.0.0.1:" & Port & ", files from " & IO.Path.GetFullPath(Root))
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module

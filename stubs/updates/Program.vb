' Stands in for the update server: listens on 127.0.0.1 at the port given first on the command
' line and answers every GET, whatever its host name, with the version text given second, until
' it is stopped. The program reaches it through the http_proxy environment variable.
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Module Program

    Sub Main(args As String())
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        Dim body As Byte() = Encoding.ASCII.GetBytes(args(1))
        listener.Start()
        Do
            Using client As TcpClient = listener.AcceptTcpClient()
                Try
                    Dim stream As NetworkStream = client.GetStream()
                    Dim reader As New IO.StreamReader(stream, Encoding.ASCII)
                    ' The request line and headers end with an empty line; a GET has no body.
                    Do
                        Dim line As String = reader.ReadLine()
                        If String.IsNullOrEmpty(line) Then Exit Do
                    Loop
                    Dim head As Byte() = Encoding.ASCII.GetBytes("HTTP/1.0 200 OK" & vbCrLf &
                        "Content-Type: text/plain" & vbCrLf & "Content-Length: " & body.Length & vbCrLf &
                        "Connection: close" & vbCrLf & vbCrLf)
                    stream.Write(head, 0, head.Length)
                    stream.Write(body, 0, body.Length)
                Catch ex As IO.IOException
                    ' The client went away before the answer; wait for the next one.
                End Try
            End Using
        Loop
    End Sub

End Module

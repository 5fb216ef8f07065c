Imports System.IO
Imports WindowsApplication1.My
Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' The update check through the update-server stand-in, reached as the program would be through
''' http_proxy, which is set for these tests only.
''' </summary>
Public Class UpdateTests
    Implements IDisposable

    ''' <summary>
    ''' Shared, so the port is chosen once and every test instance points http_proxy at the same
    ''' one.
    ''' </summary>
    Shared ReadOnly Port As Integer = FreePort()
    Dim server As Process

    Shared Function FreePort() As Integer
        ' Binding to port 0 makes the system pick a free loopback port; the listener is stopped
        ' again so the server process can bind that port.
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        FreePort = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
    End Function

    Sub New()
        ' Set in the constructor, which xUnit runs for each test, so every update check goes
        ' through the local port; Dispose clears it.
        Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & Port)
    End Sub

    Sub Serve(version As String)
        server = Process.Start(New ProcessStartInfo(Path.Combine(TestDir, "updates.exe"), Port & " " & version) With {.UseShellExecute = False})
        ' Polls for up to 20 seconds, retrying every 100 ms; once the deadline passes, the filter
        ' no longer matches and the SocketException fails the test.
        Dim until = DateTime.Now.AddSeconds(20)
        Do
            Try
                ' Opening and closing a connection only proves the server is listening.
                Using c As New TcpClient("127.0.0.1", Port)
                End Using
                Exit Do
            Catch ex As SocketException When DateTime.Now < until
                Threading.Thread.Sleep(100)
            End Try
        Loop
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If server IsNot Nothing Then
            ' Kills the server, if Serve started one, and waits for it to exit so its port is free
            ' for the next test.
            server.Kill()
            server.WaitForExit()
        End If
        Environment.SetEnvironmentVariable("http_proxy", Nothing)
    End Sub

    Sub Prepare(updateLine As String)
        Scratch()
        ' Each test starts with a new UpdateWin, as a new start of the program does.
        MyProject.Forms.UpdateWin = Nothing
        SaveSettings(MakeFolder("roms"))
        ' Judging by ShownChecksUnlessThePrefsTurnItOff, the last field decides whether showing
        ' the main window runs a check: "1" does, "0" does not.
        WritePrefs("0", "1", "1", "1", "0", "default", updateLine)
    End Sub

    Function StartMain(updateLine As String) As arcadeWindow
        Prepare(updateLine)
        Dim w As arcadeWindow = Nothing
        ' Opening the main window must show no dialog, so only the check's own dialogs reach a
        ' test's list.
        Assert.Empty(CloseDialogs(Sub() w = ShowMain()))
        Return w
    End Function

    <Fact>
    Sub NewerVersionOpensUpdateWinAndTheSameOneNothing()
        Dim w = StartMain("0")
        Try
            Serve("7.2")
            Dim family As String = "", height, linesHeight As Integer
            ' The handler reads Label1 before closing the form; linesHeight is two font lines, so
            ' a 15-pixel font needs at least 30 pixels.
            Dim seen = CloseDialogs(Sub() w.UpdateCheck(),
                                    Sub(f)
                                        Dim label = CType(f, UpdateWin).Label1
                                        family = label.Font.FontFamily.Name
                                        height = label.Height
                                        linesHeight = 2 * label.Font.Height
                                        f.Close()
                                    End Sub)
            Assert.StartsWith("UpdateWin", Assert.Single(seen))
            Assert.Contains("is now available", seen(0))
            ' Its two lines in the program's font, each a line high (without stubs/fontfix: 31 pixels, or thousands).
            Assert.Equal("DejaVu Sans Mono", family)
            Assert.InRange(height, linesHeight, 999)
            ' Stops the 7.2 server so the port is free for one reporting 7.1.
            server.Kill()
            server.WaitForExit()

            Serve("7.1")
            Assert.Empty(CloseDialogs(Sub() w.UpdateCheck()))
        Finally
            w.Close()
        End Try
    End Sub

    <Fact>
    Sub NoServerSaysUnableToCheck()
        Dim w = StartMain("0")
        Try
            ' Serve is never called here, so nothing answers on the proxy port and the check must
            ' end in one failure dialog.
            Dim seen = CloseDialogs(Sub() w.UpdateCheck())
            Assert.Contains("Unable to check for updates.", Assert.Single(seen))
        Finally
            w.Close()
        End Try
    End Sub

    <Fact>
    Sub ShownChecksUnlessThePrefsTurnItOff()
        ' The server is started first, so the check that runs when the window is shown can reach
        ' it.
        Serve("7.2")
        Dim w As arcadeWindow = Nothing
        Prepare("1")
        Dim seen = CloseDialogs(Sub()
                                    w = MyProject.Forms.arcadeWindow
                                    w.Show()
                                    ' Pumping for 1.5 seconds gives that check time to run and
                                    ' open its window.
                                    Pump(1500)
                                End Sub)
        w.Close()
        Assert.StartsWith("UpdateWin", Assert.Single(seen))

        Prepare("0")
        seen = CloseDialogs(Sub()
                                w = ShowMain()
                                Pump(1500)
                            End Sub)
        w.Close()
        Assert.Empty(seen)
    End Sub

End Class

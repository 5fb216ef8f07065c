''' <summary>
''' An about box that opens at arcadeWindow's position, loops a sound effect and scrolls Label1
''' upward two pixels per timer tick, then shows the close button once the label nears the top. If
''' the font file exists under the user's application-data folder, the label uses it. The sound
''' stops when the form loses activation.
''' </summary>
Public Class aboutWindow
    ' Kept for the form's life: a font made from the collection is unusable once it is disposed.
    Dim pfc As New Drawing.Text.PrivateFontCollection

    Private Sub closeBtn_Click(sender As Object, e As EventArgs) Handles closeBtn.Click

        Me.Close()

    End Sub


    Private Sub aboutWindow_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate

        My.Computer.Audio.Stop()

    End Sub

    Private Sub aboutWindow_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        Dim applicationDataFile As String
        ' The path is ApplicationData\<assembly name>\Arcade Classic.ttf; without that file the
        ' label keeps its designer font.
        applicationDataFile = System.IO.Path.Combine(System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), My.Application.Info.AssemblyName), "Arcade Classic.ttf")


        Me.Top = arcadeWindow.Top
        Me.Left = arcadeWindow.Left

        ' From 446 at two pixels per tick, the label reaches 2 after 222 ticks.
        Label1.Top = 446

        ' BackgroundLoop repeats until the Audio.Stop call in the Deactivate handler.
        My.Computer.Audio.Play(My.Resources.Hakan_s_Video_Game_Effect_3, AudioPlayMode.BackgroundLoop)

        If System.IO.File.Exists(applicationDataFile) = True Then
            pfc.AddFontFile(applicationDataFile)
            Label1.Font = New Font(pfc.Families(0), 14, FontStyle.Regular)
            Label1.Left = -2
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Label1.Top = Label1.Top - 2

        ' The close button stays hidden until the scroll ends.
        If Label1.Location.Y <= 2 Then
            Timer1.Stop()
            Timer1.Enabled = False

            closeBtn.Visible = True

        End If
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub
End Class

' Dialog form that plays a reward sound on load without waiting for it to finish. It shows Label1
' in a font loaded at runtime from the user's application data folder when that file exists;
' otherwise the designer font stays. Button1 only closes it.
Imports System.IO

Public Class UpdateWin
    ' Kept for the form's life: a font made from the collection is unusable once it is disposed.
    Dim pfc As Drawing.Text.PrivateFontCollection
    Protected Overrides ReadOnly Property CreateParams() _
    As System.Windows.Forms.CreateParams
        Get
            Dim c As CreateParams = MyBase.CreateParams
            ' Adds one bit to the window class style while keeping every style the base form
            ' already set.
            c.ClassStyle = c.ClassStyle Or &H20000
            Return c
        End Get
    End Property

    Private Sub UpdateWin_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        My.Computer.Audio.Play(My.Resources.RewardSound, AudioPlayMode.Background)

        Dim fontPath As String = Path.Combine(Path.Combine(System.Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), My.Application.Info.AssemblyName), "Arcade Classic.ttf")

        pfc = New Drawing.Text.PrivateFontCollection

        If File.Exists(fontPath) Then
            pfc.AddFontFile(fontPath)
            Label1.Font = New Drawing.Font(pfc.Families(0), 14, FontStyle.Regular)
        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub


End Class

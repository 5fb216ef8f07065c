Imports System.IO
Imports WindowsApplication1.My

Public Class StartTests

    <Fact>
    Sub ProgramStartsWithItsGameList()
        Scratch()
        SaveSettings(MakeFolder("roms", "pacman.zip", "galaga.zip"))
        WritePrefs("1", "1", "1", "1", "0", "default", "0")
        Dim w = ShowMain()
        Try
            Assert.Equal({" Galaga (Namco rev. B)", " Pac-Man (Midway)"}, GridTexts(w).ToArray())
            Assert.True(w.Gamelist_Grid.Enabled)
            Assert.Equal("Arcade", machineName(1))
        Finally
            w.Dispose()
        End Try
    End Sub

    <Fact>
    Sub AboutScrollsTheCreditsAndShowsClose()
        Scratch()
        Dim about As aboutWindow = MyProject.Forms.aboutWindow
        about.Show()
        Try
            Assert.Contains("MAME", about.Label1.Text)
            Assert.False(about.closeBtn.Visible)
            Dim until = DateTime.Now.AddSeconds(30)
            While Not about.closeBtn.Visible AndAlso DateTime.Now < until
                System.Windows.Forms.Application.DoEvents()
                Threading.Thread.Sleep(10)
            End While
            Assert.True(about.closeBtn.Visible)
            Assert.True(about.Label1.Top <= 2)
        Finally
            about.Dispose()
        End Try
    End Sub

    <Fact>
    Sub ViewHelpOpensAndCloses()
        Scratch()
        SaveSettings(MakeFolder("roms"))
        WritePrefs("1", "1", "1", "1", "0", "default", "0")
        Dim w = ShowMain()
        Try
            Dim seen = CloseDialogs(Sub() w.view_help.PerformClick())
            Assert.Single(seen)
            Assert.StartsWith("helpWin", seen(0))
            Assert.Contains("Settings", seen(0))
            Assert.Contains("Play", seen(0))
        Finally
            w.Dispose()
        End Try
    End Sub

End Class

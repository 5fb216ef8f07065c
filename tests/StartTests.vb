Imports System.IO
Imports WindowsApplication1.My

Public Class StartTests

    <Fact>
    Sub ProgramStartsWithItsGameList()
        Scratch()
        ' Two zips in the ROM folder give two described rows.
        SaveSettings(MakeFolder("roms", "pacman.zip", "galaga.zip"))
        WritePrefs("1", "1", "1", "1", "0", "default", "0")
        Dim w = ShowMain()
        Try
            Assert.Equal({" Galaga (Namco rev. B)", " Pac-Man (Midway)"}, GridTexts(w).OrderBy(Function(t) t).ToArray())
            ' With games found, the grid is enabled and the no-games label hidden.
            Assert.True(w.Gamelist_Grid.Enabled)
            Assert.False(w.NoGamesLabel.Visible)
            ' Every arcade row has "Arcade" as its machine name.
            Assert.Equal({"Arcade", "Arcade"}, machineName.ToArray())
        Finally
            w.Close()
        End Try
    End Sub

    <Fact>
    Sub AboutScrollsTheCreditsAndShowsClose()
        Scratch()
        SaveSettings(MakeFolder("roms"))
        WritePrefs("1", "1", "1", "1", "0", "default", "0")
        Dim w = ShowMain()
        ' About is opened without blocking, so its form is read afterwards as the default
        ' instance.
        w.AboutToolStripMenuItem7.PerformClick()
        Dim about As aboutWindow = MyProject.Forms.aboutWindow
        Try
            Assert.Contains("MAME", about.Label1.Text)
            ' The credits in the program's font, as high as their lines (this libgdiplus without
            ' stubs/fontfix gives heights in the thousands or millions).
            Assert.Equal("DejaVu Sans Mono", about.Label1.Font.FontFamily.Name)
            Assert.InRange(about.Label1.Height, about.Label1.Text.Split(ChrW(10)).Length * about.Label1.Font.Height, 999)
            ' The credits start at Top 446 and must have scrolled to Top 2 or less once the close
            ' button shows.
            Assert.Equal(446, about.Label1.Top)
            Assert.False(about.closeBtn.Visible)
            ' Pump keeps timers running for up to 30 seconds, until the credits finish and the
            ' close button appears.
            Dim until = DateTime.Now.AddSeconds(30)
            While Not about.closeBtn.Visible AndAlso DateTime.Now < until
                Pump(50)
            End While
            Assert.True(about.closeBtn.Visible)
            Assert.True(about.Label1.Top <= 2)
            about.closeBtn.PerformClick()
            Assert.True(about.IsDisposed)
        Finally
            ' Disposed here as well, so a failed assertion does not leave the window open for the
            ' next test.
            about.Dispose()
            w.Close()
        End Try
    End Sub

    <Fact>
    Sub ViewHelpOpensAndCloses()
        Scratch()
        SaveSettings(MakeFolder("roms"))
        WritePrefs("1", "1", "1", "1", "0", "default", "0")
        Dim w = ShowMain()
        Try
            ' The help window opens modal and the timer closes it; its recorded text names
            ' Settings and Play.
            Dim seen = CloseDialogs(Sub() w.view_help.PerformClick())
            Assert.Single(seen)
            Assert.StartsWith("helpWin", seen(0))
            Assert.Contains("Settings", seen(0))
            Assert.Contains("Play", seen(0))
        Finally
            w.Close()
        End Try
    End Sub

End Class

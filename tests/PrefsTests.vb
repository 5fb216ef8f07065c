Imports System.IO
Imports WindowsApplication1.My

Public Class PrefsTests

    ''' <summary>
    ''' Starts the program, then saves a 40 by 30 skin, far from the 914 by 801 default background,
    ''' so the background size shows which skin is on.
    ''' </summary>
    Function StartWithSkin() As arcadeWindow
        SaveSettings(MakeFolder("roms", "pacman.zip"), "Nintendo Entertainment System", MakeFolder("nes", "mario.nes"))
        WritePrefs("1", "1", "1", "1", "0", "default", "0")
        Dim w = ShowMain()
        Using skin As New Bitmap(40, 30)
            skin.Save(SkinFile("neon.png"), Imaging.ImageFormat.Png)
        End Using
        Return w
    End Function

    Function OpenPrefs() As prefsWindow
        ' The default instance, the same form the main window opens.
        Dim p As prefsWindow = MyProject.Forms.prefsWindow
        p.Show()
        Return p
    End Function

    <Fact>
    Sub SkinIsShownAtOnceAndCancelPutsTheOldOneBack()
        Scratch()
        Dim w = StartWithSkin()
        Try
            ' A non-image file in the Skins folder must not be offered as a skin.
            File.WriteAllText(SkinFile("desktop.ini"), "[.ShellClassInfo]")
            Dim p = OpenPrefs()
            Assert.Equal({"default", "neon.png"}, p.skinList.Items.Cast(Of String)().ToArray())
            ' Picking a skin repaints the main window at once, before any Save.
            p.skinList.SelectedIndex = 1
            Assert.Equal(New Size(40, 30), w.BackgroundImage.Size)
            ' Close restores the default background and leaves the skin line of the prefs file,
            ' index 6, unchanged.
            p.closebtn.PerformClick()
            Assert.Equal(New Size(914, 801), w.BackgroundImage.Size)
            Assert.True(File.ReadAllLines(PrefsFile)(6) = "default")
        Finally
            w.Close()
        End Try
    End Sub

    <Fact>
    Sub SavedPrefsAreUsedAtTheNextStart()
        Scratch()
        Dim w = StartWithSkin()
        Dim p = OpenPrefs()
        Click(p.soundfxOpt)
        Assert.False(useSoundFx)
        Click(p.verticalScroll_CB)
        Assert.Equal(ScrollBars.None, w.Gamelist_Grid.ScrollBars)
        Click(p.loadArcade_CB)
        p.skinList.SelectedIndex = 1
        p.savebtn.PerformClick()
        w.Close()
        ' The order is version, sound, arcade, systems, scroll, skin index, skin name, update; the
        ' three clicks turned sound, arcade and scroll off.
        Assert.Equal({"7.1.0.0", "0", "0", "1", "0", "1", "neon.png", "0"}, File.ReadAllLines(PrefsFile))

        ' Reset so that the next start must take these values from the file.
        useSoundFx = True : LoadArcade = True : CheckForUpdates = True
        w = ShowMain()
        Try
            Assert.False(useSoundFx)
            Assert.False(LoadArcade)
            Assert.True(LoadSystems)
            Assert.False(CheckForUpdates)
            Assert.Equal(ScrollBars.None, w.Gamelist_Grid.ScrollBars)
            Assert.Equal(New Size(40, 30), w.BackgroundImage.Size)
            ' With arcade off only the NES header and its game are listed.
            Assert.Equal({"***** Nintendo Entertainment System *****", "mario.nes"}, GridTexts(w).ToArray())
            p = OpenPrefs()
            Assert.False(p.soundfxOpt.Checked Or p.loadArcade_CB.Checked Or p.verticalScroll_CB.Checked Or p.UpdateCheckBox.Checked)
            Assert.True(p.loadSystems_CB.Checked)
            Assert.Equal("neon.png", p.skinList.Text)
            p.Close()
            w.Close()

            ' The saved skin deleted since, then the whole Skins folder: the default skin.
            File.Delete(SkinFile("neon.png"))
            ' A saved skin that no longer exists falls back on the default without stopping the
            ' game list from loading.
            w = ShowMain()
            Assert.Equal(New Size(914, 801), w.BackgroundImage.Size)
            Assert.Contains("mario.nes", GridTexts(w))
            p = OpenPrefs()
            Assert.Equal("default", p.skinList.Text)
            p.Close()
            ' SkinFile("") is the Skins folder itself; with it gone, only "default" is offered.
            Directory.Delete(SkinFile(""), True)
            p = OpenPrefs()
            Assert.Equal({"default"}, p.skinList.Items.Cast(Of String)().ToArray())
            p.Close()
        Finally
            w.Close()
        End Try
    End Sub

End Class

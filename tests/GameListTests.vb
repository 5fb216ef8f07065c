Imports System.IO

Public Class GameListTests

    ''' <summary>
    ''' Index of the first grid row whose first cell equals text; it is -1 when no row matches,
    ''' which makes Rows(-1) in Play throw and the test fail.
    ''' </summary>
    Function RowOf(w As arcadeWindow, text As String) As Integer
        Return GridTexts(w).IndexOf(text)
    End Function

    ''' <summary>Plays the row through launchMAME and returns the line the MAME stand-in logged.</summary>
    Function Play(w As arcadeWindow, text As String) As String
        ' Snapshot of mame.log, so the text after it is what this launch alone appended; with no
        ' log yet it is "" and the whole file is returned.
        Dim before = ReadMameLog()
        w.Gamelist_Grid.CurrentCell = w.Gamelist_Grid.Rows(RowOf(w, text)).Cells(0)
        ' launchMAME reads the row set through CurrentCell; an empty list means the launch opened
        ' no dialog.
        Assert.Empty(CloseDialogs(Sub() w.launchMAME()))
        ' Empty when nothing was appended, as for a header row.
        Return ReadMameLog().Substring(before.Length)
    End Function

    <Fact>
    Sub ArcadeGamesAreListedByDescription()
        Scratch()
        SaveSettings(MakeFolder("roms", "pacman.zip", "dkong.zip", "dir.txt"))
        WritePrefs("1", "1", "0", "1", "0", "default", "0")
        Dim w = ShowMain()
        Try
            ' Arcade rows show a description with a leading space, not the zip name, and dir.txt
            ' gives no row; sorting makes the comparison independent of grid order.
            Assert.Equal({" Donkey Kong (US set 1)", " Pac-Man (Midway)"}, GridTexts(w).OrderBy(Function(t) t).ToArray())
            ' romName keeps the zip file names behind the described rows.
            Assert.Equal({"dkong.zip", "pacman.zip"}, romName.Cast(Of String)().OrderBy(Function(t) t).ToArray())
        Finally
            w.Close()
        End Try

        Scratch()
        ' This ROM folder was never created, so the start shows exactly one error dialog, sets
        ' noMAMERoms and leaves the grid empty.
        SaveSettings("missing roms")
        WritePrefs("1", "1", "0", "1", "0", "default", "0")
        ' ShowMain runs inside CloseDialogs because the error dialog is modal and would otherwise
        ' block the start.
        Dim seen = CloseDialogs(Sub() w = ShowMain())
        Try
            Assert.Single(seen)
            Assert.Contains("Unable To find path For MAME games.", seen(0))
            Assert.True(noMAMERoms)
            Assert.Empty(GridTexts(w))
        Finally
            w.Close()
        End Try
    End Sub

    <Fact>
    Sub ConsoleListsKeepFilesByEachSystemsRules()
        Scratch()
        ' Arguments are pairs of system name and folder; files a system does not take, such as
        ' notes.txt and the extensionless ab, must be dropped.
        SaveSettings(MakeFolder("roms"),
                     "Nintendo Entertainment System", MakeFolder("nes", "mario.nes", "zelda.zip", "notes.txt", "ab"),
                     "TurboGrafx 16", MakeFolder("tg16", "bonk.pce", "ys.cue"),
                     "TurboGrafx 16 CD", MakeFolder("tg16cd", "ys.cue", "ys.bin"),
                     "NEO-GEO AES", MakeFolder("aes", "kof98.zip"),
                     "Playstation", MakeFolder("psx", "ridge.chd", "ridge.zip"),
                     "NEO-GEO CDZ", "no such folder")
        ' These prefs turn arcade games off and systems on, so the empty roms folder adds nothing.
        WritePrefs("1", "0", "1", "1", "0", "default", "0")
        Dim seen As List(Of String) = Nothing
        Dim w As arcadeWindow = Nothing
        ' The missing NEO-GEO CDZ folder gives the single dialog, and that system gets no header
        ' row.
        seen = CloseDialogs(Sub() w = ShowMain())
        Try
            Assert.Single(seen)
            Assert.Contains("Can't find path for NEO-GEO CDZ", seen(0))
            Dim texts = GridTexts(w)
            For Each shown In {"***** Nintendo Entertainment System *****", "mario.nes", "zelda.zip",
                               "***** TurboGrafx 16 *****", "bonk.pce", "***** TurboGrafx 16 CD *****", "ys.cue",
                               "***** NEO-GEO AES *****", "kof98", "***** Playstation *****", "ridge.chd"}
                Assert.Contains(shown, texts)
            Next
            For Each dropped In {"notes.txt", "ab", "ys.bin", "kof98.zip", "ridge.zip"}
                Assert.DoesNotContain(dropped, texts)
            Next
            ' Both TurboGrafx folders hold a ys.cue, yet it is listed once.
            Assert.Equal(1, texts.Where(Function(t) t = "ys.cue").Count())
            ' 11 is five headers plus mario.nes, zelda.zip, bonk.pce, ys.cue, kof98 and ridge.chd.
            Assert.Equal(11, texts.Count)
            ' machineName has one entry per grid row, headers included, so a row index maps
            ' straight into it.
            Assert.Equal(texts.Count, machineName.Count)
        Finally
            w.Close()
        End Try
    End Sub

    <Fact>
    Sub OptionsStringFollowsTheSettingsFile()
        Scratch()
        Dim art = MakeFolder("artwork", "scanlines.png")
        ' Options set in the Settings window before Save; effect index 1 is scanlines.png from the
        ' artwork folder, since index 0 is "none".
        SaveSettings(Sub(s)
                         s.artworkPath.Text = art
                         s.loadartwork()
                         s.effectList.SelectedIndex = 1
                         s.BrightnessSlider.Value = 12
                         s.autoframeskipOpt.Checked = True
                         s.glslScreen9.Text = "last.vsh"
                     End Sub, MakeFolder("roms"))
        WritePrefs("1", "1", "1", "1", "0", "default", "0")
        Dim w = ShowMain()
        w.Close()
        ' PathTOMAME and PathToBIOS come from the saved file, the BIOS folder exactly as typed.
        Assert.Equal(Path.Combine(TestDir, "mame.exe"), PathTOMAME)
        Assert.Equal("bios", PathToBIOS)
        ' Slider value 12 becomes brightness 1.2; pause brightness, joystick saturation and the
        ' shadow mask carry the values the form holds when those controls are left alone.
        For Each part In {" -autoframeskip ", " -effect scanlines ", " -brightness 1.2 ", " -pause_brightness 0.65 ",
                          " -joystick_saturation 0.85 ", " -input_directory ",
                          " -bgfx_shadow_mask slot-mask.png ", " -nohttp ", " -glsl_shader_screen9 last.vsh"}
            ' The appended space lets the last option match a pattern that ends in a space.
            Assert.Contains(part, usersettings & " ")
        Next

        ' Truncates the file well before its end; a start must still build the options, keeping
        ' joystick saturation and leaving out the BGFX path and the GLSL shader option.
        CutSettingsAt("slot-mask.png", 8, "3dScreen 0")
        w = ShowMain()
        w.Close()
        Assert.Contains(" -joystick_saturation 0.85", usersettings)
        Assert.DoesNotContain("-bgfx_path", usersettings)
        Assert.DoesNotContain("-glsl_shader_mame0", usersettings)
    End Sub

    ''' <summary>
    ''' One arcade game and one game in each of four systems, with arcade and systems both enabled.
    ''' </summary>
    Function ShowConsoleAndArcade() As arcadeWindow
        SaveSettings(MakeFolder("roms", "pacman.zip"),
                     "Nintendo Entertainment System", MakeFolder("nes", "mario.nes"),
                     "TurboGrafx 16", MakeFolder("tg16", "bonk.pce"),
                     "TurboGrafx 16 CD", MakeFolder("tg16cd", "ys.cue"),
                     "NEO-GEO AES", MakeFolder("aes", "kof98.zip"))
        WritePrefs("1", "1", "1", "1", "0", "default", "0")
        Return ShowMain()
    End Function

    <Fact>
    Sub PlayStartsMameWithEachRowsCommand()
        ' Expected commands join the system folder with "/" and the file with "\", as the launch
        ' builds them.
        Dim dir = Scratch()
        Dim w = ShowConsoleAndArcade()
        Try
            Dim arcade = Play(w, " Pac-Man (Midway)")
            Assert.Contains("pacman.zip -rompath", arcade)
            Assert.Contains("-cheatpath", arcade)
            Assert.StartsWith("nes -cart " & dir & "/nes\mario.nes -rompath", Play(w, "mario.nes"))
            Dim cd = Play(w, "ys.cue")
            ' A TurboGrafx 16 CD game is started with a CD System Card zip from the TurboGrafx 16
            ' folder, which need not exist for the command to be built.
            Assert.StartsWith("pce -cdrom " & dir & "/tg16cd\ys.cue -cart " & dir & "/tg16\CDSuperSystemCard.zip -rompath", cd)
            ' NEO-GEO AES passes the game name without .zip.
            Assert.StartsWith("aes -cart kof98 -rompath", Play(w, "kof98"))
            ' Four launches give four lines, so each Play started MAME exactly once.
            Assert.Equal(4, ReadMameLog().Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries).Length)

            ' A header row starts nothing and opens no dialog.
            Assert.Equal("", Play(w, "***** NEO-GEO AES *****"))
            w.Gamelist_Grid.CurrentCell = Nothing
            Dim seen = CloseDialogs(Sub() w.launchMAME())
            ' With no current cell, launchMAME shows one dialog instead of starting MAME.
            Assert.Contains("NO GAME SELECTED", Assert.Single(seen))
        Finally
            w.Close()
        End Try
    End Sub

    <Fact>
    Sub RowsStillLaunchRightAfterTheSettingsButton()
        Scratch()
        Dim w = ShowConsoleAndArcade()
        Try
            Dim rows = GridTexts(w).Count
            ' The handler is private, so it is reached through reflection with the button as
            ' sender.
            Dim settingsButton = GetType(arcadeWindow).GetMethod("settingsBtn_OnMouseUp", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            Dim seen = CloseDialogs(Sub() settingsButton.Invoke(w, {w.settingsBtn, EventArgs.Empty}))
            ' The Settings window opens modal; after it closes the lists must be neither lost nor
            ' doubled.
            Assert.StartsWith("settingsWindow", Assert.Single(seen))
            Assert.Equal(rows, GridTexts(w).Count)
            Assert.Equal(rows, machineName.Count)
            ' romName still holds just pacman.zip after the reload.
            Assert.Equal(1, romName.Count)
            ' Rows still launch their own games afterwards, so grid, machineName and romName stay
            ' aligned.
            Assert.Contains("pacman.zip -rompath", Play(w, " Pac-Man (Midway)"))
            Assert.StartsWith("nes -cart ", Play(w, "mario.nes"))
            Assert.StartsWith("aes -cart kof98", Play(w, "kof98"))
        Finally
            w.Close()
        End Try
    End Sub

    <Fact>
    Sub EnterStartsTheSelectedRow()
        Dim dir = Scratch()
        SaveSettings(MakeFolder("roms"), "Nintendo Entertainment System", MakeFolder("nes", "mario.nes", "zelda.nes"))
        WritePrefs("1", "0", "1", "1", "0", "default", "0")
        Dim w = ShowMain()
        Try
            ' Row 0 is the system header; the game is read from row 1 because the order of the two
            ' files is not fixed here.
            Dim chosen = GridTexts(w)(1)
            w.Gamelist_Grid.CurrentCell = w.Gamelist_Grid.Rows(1).Cells(0)
            ' OnKeyDown is protected on Control, so the Enter key is fed to the grid by
            ' reflection.
            Dim onKeyDown = GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            Assert.Empty(CloseDialogs(Sub() onKeyDown.Invoke(w.Gamelist_Grid, {New KeyEventArgs(Keys.Enter)})))
            ' The space after the file name checks that the whole chosen name was passed.
            Assert.StartsWith("nes -cart " & dir & "/nes\" & chosen & " ", ReadMameLog())
        Finally
            w.Close()
        End Try
    End Sub

    <Fact>
    Sub FilesMissingFromTheGameListShiftNoRows()
        Dim dir = Scratch()
        ' namco51.zip lies in the ROM folder but gets no row in the game list.
        SaveSettings(MakeFolder("roms", "pacman.zip", "galaga.zip", "namco51.zip"),
                     "Nintendo Entertainment System", MakeFolder("nes", "zelda.nes"))
        WritePrefs("1", "1", "1", "1", "0", "default", "0")
        Dim w = ShowMain()
        Try
            ' Each row still launches its own zip, so a file left out of the list shifts nothing
            ' against romName.
            Assert.Contains("pacman.zip -rompath", Play(w, " Pac-Man (Midway)"))
            Assert.Contains("galaga.zip -rompath", Play(w, " Galaga (Namco rev. B)"))
            Assert.StartsWith("nes -cart " & dir & "/nes\zelda.nes", Play(w, "zelda.nes"))
            Assert.DoesNotContain("namco51", ReadMameLog())
        Finally
            w.Close()
        End Try
    End Sub

End Class

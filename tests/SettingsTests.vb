Imports System.IO

Public Class SettingsTests

    ''' <summary>
    ''' A fresh instance rather than the default one, so each test starts from the form's initial
    ''' state.
    ''' </summary>
    Function OpenSettings() As settingsWindow
        Dim w As New settingsWindow()
        w.Show()
        Return w
    End Function

    <Fact>
    Sub ChoosingTheMameProgramFillsTheFoldersAndUnlocksThem()
        Scratch()
        Dim emu = MakeFolder("emu", "mame.exe")
        Dim w = OpenSettings()
        Try
            ' Without a MAME program, Button2 and the ROM box start disabled.
            Assert.False(w.Button2.Enabled Or w.romPathTXT.Enabled)
            ' Button1 opens a file dialog, answered with the path of the mame.exe just created.
            Dim seen = CloseDialogs(Sub() w.Button1.PerformClick(), ChooseFile(Path.Combine(emu, "mame.exe")))
            Assert.Single(seen)
            Assert.Equal(Path.Combine(emu, "mame.exe"), w.mamePathTxt.Text)
            ' Both MAME folders become the program's folder and PathToRom its roms subfolder.
            Assert.Equal({emu, emu, emu & "\roms"}, {PathofMame, ParentMame, PathToRom})
            ' Each folder is the MAME folder plus a fixed name joined with "\", so emu gives
            ' emu\roms, emu\bios, emu\bgfx and emu\inp.
            Assert.Equal({emu & "\roms", emu & "\bios", emu & "\bgfx", emu & "\inp"}, {w.romPathTXT.Text, w.biosPathTxt.Text, w.BGFXPath.Text, w.inputPathTxt.Text})
            Assert.True(w.Button2.Enabled And w.inputBtn.Enabled And w.BGFXButton.Enabled And w.romPathTXT.Enabled And w.inputPathTxt.Enabled)
        Finally
            w.Dispose()
        End Try
    End Sub

    <Fact>
    Sub ShadowMaskAndLutAreChosenAsFiles()
        Scratch()
        Dim bgfx = MakeFolder("bgfx", "mask.png", "lut.png")
        Dim w = OpenSettings()
        Try
            w.tabs.SelectedTab = w.TabPage3
            ' Each button opens exactly one file dialog, and the chosen path lands in its box.
            Assert.Single(CloseDialogs(Sub() w.BGFXShadowButton.PerformClick(), ChooseFile(Path.Combine(bgfx, "mask.png"))))
            Assert.Single(CloseDialogs(Sub() w.BGFXLUT_Btn.PerformClick(), ChooseFile(Path.Combine(bgfx, "lut.png"))))
            Assert.Equal({Path.Combine(bgfx, "mask.png"), Path.Combine(bgfx, "lut.png")}, {w.BGFXShadow.Text, w.BGFXLUT.Text})
        Finally
            w.Dispose()
        End Try
    End Sub

    <Fact>
    Sub EveryKindOfValueComesBackAfterSaveAndReopen()
        Scratch()
        Dim w = OpenSettings()
        ' Relative values are enough here; nothing in this test needs the folders to exist.
        w.mamePathTxt.Text = "emu\mame.exe" : PathofMame = "emu" : ParentMame = "emu"
        w.romPathTXT.Text = "roms" : w.hashPath.Text = "hashes" : w.inputPathTxt.Text = "inputs"
        w.throttleOpt.Checked = True : w.httpserverOpt.Checked = True : w.FlipYOpt.Checked = True : w.joystickOpt.Checked = False
        w.videoType.SelectedIndex = 4 : w.samplerateVal.SelectedIndex = 1 : w.mousedeviceList.SelectedIndex = 4 : w.BGFXChainsList.SelectedIndex = 2
        w.BrightnessSlider.Value = 12 : w.PauseBrightnessSlider.Value = 40 : w.JoystickSaturationSlider.Value = 90 : w.volumedBVAL.Value = -7 : w.volumedBTxt.Text = "-7"
        w.localHostTxt.Text = "gamehost" : w.glslScreen9.Text = "screen9.vsh" : w.BGFXLUT.Text = "lut.png"
        SystemRow(w, "Famicom Disk System").Cells(1).Value = "fds games"
        w.save_btn.PerformClick()
        ' Save writes the file and then disposes the window.
        Assert.True(w.IsDisposed)
        Dim lines = File.ReadAllLines(SettingsFile)
        ' The file opens with version 7.1, the MAME folder, the MAME program and the ROM folder.
        Assert.Equal({"7.1", "emu", "emu\mame.exe", "roms"}, lines.Take(4).ToArray())
        Assert.Equal("3dScreen 0", lines.Last())

        Dim r = OpenSettings()
        Try
            Assert.Equal("emu\mame.exe", r.mamePathTxt.Text)
            ' Reopening sets PathofMame to the program path read from the file, not the folder it
            ' held before Save.
            Assert.Equal("emu\mame.exe", PathofMame)
            Assert.Equal({"roms", "hashes", "inputs"}, {r.romPathTXT.Text, r.hashPath.Text, r.inputPathTxt.Text})
            Assert.True(r.throttleOpt.Checked And r.httpserverOpt.Checked And r.FlipYOpt.Checked)
            Assert.False(r.joystickOpt.Checked Or r.FlipXOpt.Checked)
            Assert.Equal({4, 1, 4, 2}, {r.videoType.SelectedIndex, r.samplerateVal.SelectedIndex, r.mousedeviceList.SelectedIndex, r.BGFXChainsList.SelectedIndex})
            Assert.Equal({12, 40, 90, -7}, {r.BrightnessSlider.Value, r.PauseBrightnessSlider.Value, r.JoystickSaturationSlider.Value, r.volumedBVAL.Value})
            ' Brightness in tenths, pause brightness and saturation in hundredths, the volume as typed.
            Assert.Equal({"1.2", "0.4", "0.9", "-7"}, {r.brightnessValue.Text, r.pausebrightnessValue.Text, r.joysticksaturationValue.Text, r.volumedBTxt.Text})
            Assert.Equal({"gamehost", "screen9.vsh", "lut.png"}, {r.localHostTxt.Text, r.glslScreen9.Text, r.BGFXLUT.Text})
            ' A system folder survives the round trip through its grid row.
            Assert.Equal("fds games", SystemRow(r, "Famicom Disk System").Cells(1).Value)
            ' Because a MAME path was loaded, the folder controls come back unlocked.
            Assert.True(r.Button2.Enabled And r.inputBtn.Enabled And r.romPathTXT.Enabled And r.inputPathTxt.Enabled)
        Finally
            r.Dispose()
        End Try
    End Sub

    <Fact>
    Sub OlderFilesAndTheThreeDScreenMarkerFallBackOnTheParentFolder()
        Scratch()
        ' The NES folder need not exist for the settings to keep it.
        SaveSettings(MakeFolder("roms"), "Nintendo Entertainment System", "nes games")
        ' A file below 7.1 has no plugin-to-input folder lines (lines 15 to 23).
        Dim lines As New List(Of String)(File.ReadAllLines(SettingsFile))
        ' Marking the file as 7.0 and taking out those nine lines leaves the later lines where an
        ' older file has them.
        lines(0) = "7.0"
        lines.RemoveRange(14, 9)
        File.WriteAllLines(SettingsFile, lines)
        Dim r As New settingsWindow()
        r.Show()
        ' The missing folder lines fall back on ParentMame, which SaveSettings set to TestDir.
        Assert.Equal({TestDir & "\plugins", TestDir & "\inp"}, {r.pluginsPathTxt.Text, r.inputPathTxt.Text})
        ' Lines after the gap still land in the right fields.
        Assert.Equal("nes games", SystemRow(r, "Nintendo Entertainment System").Cells(1).Value)
        Assert.Equal("slot-mask.png", r.BGFXShadow.Text)
        r.Dispose()

        ' "3dScreen 0" in place of the uneven stretch line (eight lines above the shadow mask).
        SaveSettings(MakeFolder("roms"))
        ' The file ends eight lines before the shadow mask with the 3dScreen marker.
        CutSettingsAt("slot-mask.png", 8, "3dScreen 0")
        r = New settingsWindow()
        r.Show()
        ' The BGFX folder falls back on ParentMame, joystick saturation keeps 0.85 and the BGFX
        ' button is enabled.
        Assert.Equal(TestDir & "\bgfx", r.BGFXPath.Text)
        Assert.Equal("0.85", r.joysticksaturationValue.Text)
        Assert.True(r.BGFXButton.Enabled)
        r.Dispose()
    End Sub

    <Fact>
    Sub OnlyEnabledSystemsOpenTheFolderDialog()
        Scratch()
        Dim w = OpenSettings()
        Try
            ' CD-i shows as disabled: a read-only folder cell and a gray name, with its MAME
            ' command in the fourth cell.
            Dim cdi = SystemRow(w, "CD-i")
            Assert.True(cdi.Cells(1).ReadOnly)
            Assert.Equal(Color.DarkGray, cdi.Cells(0).Style.ForeColor)
            Assert.Equal("cdimono1 -cdrom", cdi.Cells(3).Value)
            w.SystemsGridView.CurrentCell = cdi.Cells(0)
            ' Asking for a folder on a disabled system opens no dialog.
            Assert.Empty(CloseDialogs(Sub() w.getPathTOGames()))

            Dim nes = SystemRow(w, "Nintendo Entertainment System")
            Assert.False(nes.Cells(1).ReadOnly)
            w.SystemsGridView.CurrentCell = nes.Cells(0)
            ' An enabled system opens one folder dialog; the timer closes it without a choice, so
            ' the cell stays empty.
            Assert.Single(CloseDialogs(Sub() w.getPathTOGames()))
            Assert.Null(nes.Cells(1).Value)
        Finally
            w.Dispose()
        End Try
    End Sub

    <Fact>
    Sub EffectListOffersNoneAndEachPicture()
        Scratch()
        Dim w = OpenSettings()
        Try
            ' readme.txt must be left out; only the pictures follow "none".
            w.artworkPath.Text = MakeFolder("artwork", "scanlines.png", "crt.png", "readme.txt")
            w.loadartwork()
            Assert.Equal("none", w.effectList.Items(0))
            ' The order of the pictures after "none" is not fixed, so they are sorted before
            ' comparing.
            Assert.Equal({"crt.png", "scanlines.png"}, w.effectList.Items.Cast(Of String)().Skip(1).OrderBy(Function(n) n).ToArray())
        Finally
            w.Dispose()
        End Try
    End Sub

    <Fact>
    Sub SaveNeedsTheMamePathAndCancelWritesNothing()
        Scratch()
        Dim w = OpenSettings()
        ' Save without a MAME path shows one warning, keeps the window open and writes no file.
        Dim seen = CloseDialogs(Sub() w.save_btn.PerformClick())
        Assert.Single(seen)
        Assert.Contains("Please set Path to MAME before saving.", seen(0))
        Assert.True(w.Visible)
        Assert.False(File.Exists(SettingsFile))

        ' Cancel puts PathToRom back to "" and still writes no file.
        PathToRom = "roms"
        w.close_btn.PerformClick()
        Assert.True(w.IsDisposed)
        Assert.Equal("", PathToRom)
        Assert.False(File.Exists(SettingsFile))
    End Sub

End Class

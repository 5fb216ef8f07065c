' Persists the form's configuration in two formats, each written from the same form controls.
' saveSettings writes a positional file in a fixed folder under ProgramData: one value per line,
' so any reader must consume the lines in exactly this order and count. Check boxes become "1" or
' "0", lists usually give their index and then their text, and the grid contributes a count line
' followed by five lines per row. saveMameIni rewrites the ini file named in mameiniTxt, keeping a
' one-time copy of the file it first replaces. In that ini only some options come from controls;
' the rest are fixed literals. Neither method calls the other.
Imports System.IO

Partial Public Class settingsWindow
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes every setting as one line of text. The line order is the only structure the file has:
    ''' nothing is keyed, so inserting, removing or reordering a WriteLine shifts every later value
    ''' for whatever reads the file back. New values belong at the end, just before the final
    ''' literal line, or the reading side must change in step.
    ''' </summary>
    Function saveSettings()
        ' The folder and file are fixed rather than taken from the form, so each save replaces the
        ' same file.
        Dim strDirectory As String = "C:\ProgramData\Talmenia Arcade"
        Dim strFileName As String = "C:\ProgramData\Talmenia Arcade\Arcade.set"

        ' CreateDirectory also creates any missing parent folders, so the folder exists before the
        ' StreamWriter opens a file inside it.
        If Directory.Exists(strDirectory) Then

        Else
            Directory.CreateDirectory(strDirectory)
        End If
        'Declare variable 
        Dim file As System.IO.StreamWriter

        ' Append is False, so an existing file is truncated and rewritten from its first line. The
        ' constructor's default encoding is UTF-8.
        file = New System.IO.StreamWriter(strFileName, False)

        ' The first two lines come from version and ParentMame rather than from controls on this
        ' form. Both are written as their text form before the first path line.
        file.WriteLine(version)
        file.WriteLine(ParentMame)
        ' Twenty-one path text boxes follow, written exactly as typed. An empty box still produces
        ' an empty line, so positions stay fixed.
        file.WriteLine(mamePathTxt.Text)
        file.WriteLine(romPathTXT.Text)
        file.WriteLine(mameiniTxt.Text)
        file.WriteLine(cheatPathTxt.Text)
        file.WriteLine(cfgPathTxt.Text)
        file.WriteLine(nvramPathTxt.Text)
        file.WriteLine(savestatePathTxt.Text)
        file.WriteLine(snapshotPathTxt.Text)
        file.WriteLine(diffPathTxt.Text)
        file.WriteLine(biosPathTxt.Text)
        file.WriteLine(artworkPath.Text)
        file.WriteLine(hashPath.Text)
        file.WriteLine(pluginsPathTxt.Text)
        file.WriteLine(languagePathTxt.Text)
        file.WriteLine(samplesPathTxt.Text)
        file.WriteLine(ctrlrPathTxt.Text)
        file.WriteLine(loosePathTxt.Text)
        file.WriteLine(crosshairPathTxt.Text)
        file.WriteLine(fontPathTxt.Text)
        file.WriteLine(commentsPathTxt.Text)
        file.WriteLine(inputPathTxt.Text)

        ' The grid block is a count line followed by five lines for each row visited by the loop.
        Dim i As Integer
        ' The count line holds Rows.Count minus one, while the loop runs for every index from 0 to
        ' Rows.Count - 1. With 3 rows, this line reads 2 and 3 × 5 = 15 cell lines follow, so the
        ' reader has to be written against both figures.
        file.WriteLine(SystemsGridView.Rows.Count - 1)
        For i = 0 To SystemsGridView.Rows.Count - 1
            ' Columns 0 to 4 are written in order for each row. WriteLine(Object) writes a bare
            ' line break for a cell whose Value is Nothing, so every row still takes exactly five
            ' lines.
            file.WriteLine(SystemsGridView.Rows.Item(i).Cells(0).Value)
            file.WriteLine(SystemsGridView.Rows.Item(i).Cells(1).Value)
            file.WriteLine(SystemsGridView.Rows.Item(i).Cells(2).Value)
            file.WriteLine(SystemsGridView.Rows.Item(i).Cells(3).Value)
            file.WriteLine(SystemsGridView.Rows.Item(i).Cells(4).Value)

        Next i
        ' Each check box is stored as the string "1" when checked and "0" otherwise; this pattern
        ' repeats for every option below.
        If autoframeskipOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        ' Numeric settings read from text boxes are stored as typed. A non-numeric entry is saved
        ' unchanged, so the reading side has to cope with it.
        file.WriteLine(frameskipVal.Text)
        If throttleOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        file.WriteLine(speedVal.Text)
        ' A constant "0" occupies this position whatever the form shows. It has to stay, because
        ' the reading side still counts it as a line.
        file.WriteLine("0")
        file.WriteLine(numprocVal.Text)
        If rotateOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        If resSwitchOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        If windowModeOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        If maxWindowOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        If aspectOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        If waitSyncOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        If syncRefreshOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        ' Drop-down lists are stored as two lines, the selected index and then the displayed text.
        ' SelectedIndex is -1 when nothing is selected, while Text can still hold whatever was
        ' typed into the box.
        file.WriteLine(numScreensVal.SelectedIndex.ToString)
        file.WriteLine(numScreensVal.Text())
        file.WriteLine(videoType.SelectedIndex.ToString)
        file.WriteLine(videoType.Text())

        If filterOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If

        file.WriteLine(prescaleVal.Text)
        file.WriteLine(priorityVal.SelectedIndex.ToString)
        file.WriteLine(priorityVal.Text)
        If trippleBufferOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        file.WriteLine(effectList.SelectedIndex.ToString)
        file.WriteLine(effectList.Text)
        ' The four sliders store their integer Value as text, for example "100". Their ranges come
        ' from the controls themselves.
        file.WriteLine(BrightnessSlider.Value.ToString)
        file.WriteLine(ContrastSlider.Value.ToString)
        file.WriteLine(GammaSlider.Value.ToString)
        file.WriteLine(PauseBrightnessSlider.Value.ToString)
        ' Only the index is stored for audioOutputVal, unlike the other lists, so it takes one
        ' line here instead of two.
        file.WriteLine(audioOutputVal.SelectedIndex.ToString)
        ' samplerateVal follows the usual index-then-text pair, and audiolatencyVal after it is a
        ' single text line.
        file.WriteLine(samplerateVal.SelectedIndex.ToString)
        file.WriteLine(samplerateVal.Text)
        file.WriteLine(audiolatencyVal.Text)

        ' Eight check boxes for cheats, quit confirmation, mouse and joystick input, coin lockout
        ' and multiple keyboards and mice follow, each as "1" or "0".
        If cheatOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        If quitOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        If mouseCursorOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        If mouseInputOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        If joystickOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        If coinlockoutOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        If multikeyboardOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        If multimouseOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If

        ' WriteLine with an Integer writes the same digits that ToString would, so the two slider
        ' values match the format of the other sliders.
        file.WriteLine(JoystickDeadZoneSlider.Value)
        file.WriteLine(JoystickSaturationSlider.Value)
        If unevenStretchOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        If unevenStretchXOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        ' The BGFX block stores the path, then the list as an index and text pair. A constant "0"
        ' follows, then the chains list as another pair, then the shadow and LUT text.
        file.WriteLine(BGFXPath.Text)
        file.WriteLine(BGFXList.SelectedIndex.ToString)
        file.WriteLine(BGFXList.Text)
        ' Another fixed "0" line whose position is part of the format.
        file.WriteLine("0")
        file.WriteLine(BGFXChainsList.SelectedIndex.ToString)
        file.WriteLine(BGFXChainsList.Text)
        file.WriteLine(BGFXShadow.Text)
        file.WriteLine(BGFXLUT.Text)
        ' The stretch, latency and overscan flags are written in the order shown. This order is
        ' not grouped by meaning, and the reader depends on it.
        If refreshSpeedOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        If unevenStretchYOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        If autostretchXYOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        If lowLatencyOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        If integerOverscanOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If


        ' The orientation flags are written as eight lines: rotate right and left, auto-rotate
        ' right and left, flip X and Y, and center horizontal and vertical.
        If rotateRightOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        If rotateLeftOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        If autoRotateRightOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        If autoRotateLeftOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        If FlipXOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        If FlipYOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        If centerHorzOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        If centerVertOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        ' Integer scale, beam width, beam weight and flicker are written from text boxes exactly
        ' as typed.
        file.WriteLine(intScaleXValue.Text)
        file.WriteLine(intScaleYValue.Text)
        file.WriteLine(beamMinWidthValue.Text)
        file.WriteLine(beamMaxWidthValue.Text)
        file.WriteLine(beamIntWeightVal.Text)
        file.WriteLine(FlickerValue.Text)
        ' The PortAudio API, device and latency are written as text. Volume is stored twice: the
        ' text box content and the Value of volumedBVAL.
        file.WriteLine(portAudioAPIVal.Text)
        file.WriteLine(portAudioDeviceVal.Text)
        file.WriteLine(portAudioLatency.Text)
        file.WriteLine(volumedBTxt.Text)
        file.WriteLine(volumedBVAL.Value.ToString)
        ' The artwork crop, plugins, frame sync, HTTP server, skip-system-info and NVRAM save
        ' flags follow, each as "1" or "0".
        If ArtWorkCropOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        If PluginsOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        If CommFrameSyncOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        If httpserverOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        If skipSystemInfoOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If

        If nvramSaveOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        ' The network and HTTP fields and the language name are saved as raw text with no
        ' validation. An empty host or port simply gives an empty line.
        file.WriteLine(localHostTxt.Text)
        file.WriteLine(localPortTxt.Text)
        file.WriteLine(remoteHostTxt.Text)
        file.WriteLine(remotePortTxt.Text)
        file.WriteLine(httpPortTxt.Text)
        file.WriteLine(httpRootTxt.Text)
        file.WriteLine(languageTxt.Text)

        ' Next come the lightgun and contradictory-joystick flags, followed by eight device lists,
        ' each as an index line and then a text line, for 16 lines in all.
        If lightgunOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        If joystickContOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        file.WriteLine(paddleDeviceList.SelectedIndex.ToString)
        file.WriteLine(paddleDeviceList.Text)
        file.WriteLine(adstickDeviceList.SelectedIndex.ToString)
        file.WriteLine(adstickDeviceList.Text)
        file.WriteLine(pedaldeviceList.SelectedIndex.ToString)
        file.WriteLine(pedaldeviceList.Text)
        file.WriteLine(dialdeviceList.SelectedIndex.ToString)
        file.WriteLine(dialdeviceList.Text)
        file.WriteLine(trackballdeviceList.SelectedIndex.ToString)
        file.WriteLine(trackballdeviceList.Text)
        file.WriteLine(lightgundeviceList.SelectedIndex.ToString)
        file.WriteLine(lightgundeviceList.Text)
        file.WriteLine(positionaldeviceList.SelectedIndex.ToString)
        file.WriteLine(positionaldeviceList.Text)
        file.WriteLine(mousedeviceList.SelectedIndex.ToString)
        file.WriteLine(mousedeviceList.Text)
        ' Seven rendering flags follow, from bilinear filtering through GLSL filtering, in the
        ' order the reader expects.
        If bilinearFliterOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        If forcepowerOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        If notextureRectOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        If vboOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        If pboOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        If GLSLOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If
        If GLSLFilterOpt.Checked Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If

        ' The GLSL prescale line comes first, then ten glslMAME text boxes numbered 0 to 9, then
        ' ten glslScreen boxes numbered 0 to 9. Together they make 21 lines, and empty boxes keep
        ' their slots.
        file.WriteLine(glslPrescaleVal.Text)
        file.WriteLine(glslMAME0.Text)
        file.WriteLine(glslMAME1.Text)
        file.WriteLine(glslMAME2.Text)
        file.WriteLine(glslMAME3.Text)
        file.WriteLine(glslMAME4.Text)
        file.WriteLine(glslMAME5.Text)
        file.WriteLine(glslMAME6.Text)
        file.WriteLine(glslMAME7.Text)
        file.WriteLine(glslMAME8.Text)
        file.WriteLine(glslMAME9.Text)
        file.WriteLine(glslScreen0.Text)
        file.WriteLine(glslScreen1.Text)
        file.WriteLine(glslScreen2.Text)
        file.WriteLine(glslScreen3.Text)
        file.WriteLine(glslScreen4.Text)
        file.WriteLine(glslScreen5.Text)
        file.WriteLine(glslScreen6.Text)
        file.WriteLine(glslScreen7.Text)
        file.WriteLine(glslScreen8.Text)
        file.WriteLine(glslScreen9.Text)
        ' The file always ends with this literal line, so it is the last entry the reader sees.
        file.WriteLine("3dScreen 0")

        ' Close flushes the writer's buffer and releases the file. Until this runs, the file on
        ' disk may hold only part of the data.
        file.Close()
        file = Nothing

    End Function

    ''' <summary>
    ''' Replaces the ini file at the path in mameiniTxt with a complete configuration built line by
    ''' line. A few values come from this form's controls; every other option is a fixed literal, so
    ''' a change made elsewhere to those options is overwritten on each save. The backup step runs
    ''' before the delete so that the user's original file survives.
    ''' </summary>
    Function saveMameIni()

        Dim strFileName As String = mameiniTxt.Text
        ' GetDirectoryName strips the file name, so "D:\emu\mame.ini" gives "D:\emu". The result
        ' is used both for the backup path and for the inipath line written below.
        Dim strDirectory As String = Path.GetDirectoryName(mameiniTxt.Text)

        ' The backup sits in the same folder as the ini file, under a fixed name.
        Dim strNewFile As String = Path.Combine(strDirectory, "Original mame.ini")

        ' The file found at the first save is kept once, as "Original mame.ini" beside it.
        If System.IO.File.Exists(strFileName) AndAlso Not System.IO.File.Exists(strNewFile) Then
            Dim strExistingFile As String = mameiniTxt.Text

            If System.IO.File.Exists(strExistingFile) Then
                ' Copy is called without the overwrite flag. It cannot collide with an existing
                ' file here, because the outer condition already required that no backup exists.
                System.IO.File.Copy(strExistingFile, strNewFile)
            End If
        End If

        ' The old file is removed, so the write below always starts from an empty file.
        If System.IO.File.Exists(strFileName) Then
            System.IO.File.Delete(strFileName)

        End If

        ' Create a file to write to. 
        Dim file As System.IO.StreamWriter
        ' With Append False, the writer creates the file at the same path. From here on, every
        ' line is emitted in a fixed order, grouped under "#" heading blocks.
        file = New System.IO.StreamWriter(strFileName, False)

        file.WriteLine("#")
        file.WriteLine("# CORE CONFIGURATION OPTIONS")
        file.WriteLine("#")
        file.WriteLine("readconfig 1")
        file.WriteLine("writeconfig 0")
        file.WriteLine("")
        file.WriteLine("#")
        file.WriteLine("# CORE SEARCH PATH OPTIONS")
        file.WriteLine("#")
        ' The ROM and BIOS folders are joined with a semicolon into one search list. For example,
        ' "roms" and "bios" give "rompath roms;bios".
        file.WriteLine("rompath " & romPathTXT.Text & ";" & biosPathTxt.Text)
        file.WriteLine("hashpath hash")
        file.WriteLine("samplepath samples")
        file.WriteLine("artpath " & artworkPath.Text)
        file.WriteLine("ctrlrpath ctrlr")
        ' The ini file's own folder is searched first, then a relative "ini" folder. An ini at
        ' "D:\emu\mame.ini" yields "inipath D:\emu;ini".
        file.WriteLine("inipath " & strDirectory & ";ini")
        file.WriteLine("fontpath .")
        file.WriteLine("cheatpath " & cheatPathTxt.Text)
        file.WriteLine("crosshairpath crosshair")
        file.WriteLine("")
        file.WriteLine("#")
        file.WriteLine("# CORE OUTPUT DIRECTORY OPTIONS")
        file.WriteLine("#")
        ' The cfg, nvram, state, snapshot and diff output folders come from the form. The input
        ' and comment folders are fixed relative names.
        file.WriteLine("cfg_directory " & cfgPathTxt.Text)
        file.WriteLine("nvram_directory " & nvramPathTxt.Text)
        file.WriteLine("input_directory inp")
        file.WriteLine("state_directory " & savestatePathTxt.Text)
        file.WriteLine("snapshot_directory " & snapshotPathTxt.Text)
        file.WriteLine("diff_directory " & diffPathTxt.Text)
        file.WriteLine("comment_directory comments")
        file.WriteLine("")
        file.WriteLine("#")
        file.WriteLine("# CORE OUTPUT DIRECTORY OPTIONS")
        file.WriteLine("#")
        ' Several options are written with their name and no value, for example "state " and
        ' "playback ". Each still takes its own line.
        file.WriteLine("state ")
        file.WriteLine("autosave 0")
        file.WriteLine("playback ")
        file.WriteLine("record ")
        file.WriteLine("mngwrite ")
        file.WriteLine("aviwrite ")
        file.WriteLine("wavwrite ")
        file.WriteLine("snapname  %g/%i")
        file.WriteLine("snapsize auto")
        file.WriteLine("snapview internal")
        file.WriteLine("snapbilinear 1")
        file.WriteLine("statename  %g")
        file.WriteLine("burnin 0")
        file.WriteLine("")
        file.WriteLine("#")
        file.WriteLine("# CORE PERFORMANCE OPTIONS")
        file.WriteLine("#")
        ' Only autoframeskip and throttle follow the check boxes in this section. Frameskip is
        ' always 0 here, while frameskipVal is kept only in the settings file.
        If autoframeskipOpt.Checked Then
            file.WriteLine("autoframeskip 1")
        Else
            file.WriteLine("autoframeskip 0")
        End If
        file.WriteLine("frameskip 0")
        file.WriteLine("seconds_to_run 0")
        If throttleOpt.Checked Then
            file.WriteLine("throttle 1")
        Else
            file.WriteLine("throttle 0")
        End If
        file.WriteLine("sleep 1")
        ' speedVal is appended as typed, so "1.5" becomes "speed 1.5".
        file.WriteLine("speed " & speedVal.Text)
        file.WriteLine("refreshspeed   0")
        file.WriteLine("")
        file.WriteLine("#")
        file.WriteLine("# CORE PERFORMANCE OPTIONS")
        file.WriteLine("#")

        ' rotate follows rotateOpt. The ror, rol, autoror, autorol, flipx and flipy lines after it
        ' are always 0, whatever the orientation boxes hold in the settings file.
        If rotateOpt.Checked Then
            file.WriteLine("rotate 1")
        Else
            file.WriteLine("rotate 0")
        End If

        file.WriteLine("ror 0")
        file.WriteLine("rol 0")
        file.WriteLine("autoror 0")
        file.WriteLine("autorol 0")
        file.WriteLine("flipx   0")
        file.WriteLine("flipy   0")
        file.WriteLine("")
        file.WriteLine("#")
        file.WriteLine("# CORE ARTWORK OPTIONS")
        file.WriteLine("#")
        ' The artwork options are fixed: cropping is off, and backdrops, overlays, bezels, control
        ' panels and marquees are all on. ArtWorkCropOpt is not consulted here.
        file.WriteLine("artwork_crop 0")
        file.WriteLine("use_backdrops 1")
        file.WriteLine("use_overlays  1")
        file.WriteLine("use_bezels  1")
        file.WriteLine("use_cpanels 1")
        file.WriteLine("use_marquees 1")
        file.WriteLine("")
        file.WriteLine("#")
        file.WriteLine("# CORE ARTWORK OPTIONS")
        file.WriteLine("#")
        ' Brightness, contrast, gamma and pause brightness are constants. The matching sliders are
        ' stored only by saveSettings.
        file.WriteLine("brightness 1.0")
        file.WriteLine("contrast 1.0")
        file.WriteLine("gamma 1.0")
        file.WriteLine("pause_brightness .065")
        file.WriteLine("effect none")

        file.WriteLine("")
        file.WriteLine("#")
        file.WriteLine("# CORE VECTOR OPTIONS")
        file.WriteLine("#")
        ' The vector options are fixed values and do not read the beam or flicker text boxes.
        file.WriteLine("antialias 1")
        file.WriteLine("beam 1.0")
        file.WriteLine("gamma 1.0")
        file.WriteLine("flicker 0")

        file.WriteLine("")
        file.WriteLine("#")
        file.WriteLine("# CORE SOUND OPTIONS")
        file.WriteLine("#")
        ' samplerate uses the list's displayed text, not its index. Sample playback and volume are
        ' fixed.
        file.WriteLine("samplerate " & samplerateVal.Text)
        file.WriteLine("samples 1")
        file.WriteLine("volume 0")


        file.WriteLine("")
        file.WriteLine("#")
        file.WriteLine("# CORE INPUT OPTIONS")
        file.WriteLine("#")

        ' coin_lockout, mouse, joystick, multikeyboard and multimouse follow their check boxes.
        ' lightgun is always written as 0.
        If coinlockoutOpt.Checked Then
            file.WriteLine("coin_lockout 1")
        Else
            file.WriteLine("coin_lockout 0")
        End If

        file.WriteLine("ctrlr    ")

        If mouseInputOpt.Checked Then
            file.WriteLine("mouse 1")
        Else
            file.WriteLine("mouse 0")
        End If
        If joystickOpt.Checked Then
            ' The run of spaces after an option name only lines up the columns. A single space
            ' between name and value carries the same meaning.
            file.WriteLine("joystick   1")
        Else
            file.WriteLine("joystick   0")
        End If

        file.WriteLine("lightgun 0")

        If multikeyboardOpt.Checked Then
            file.WriteLine("multikeyboard             1")
        Else
            file.WriteLine("multikeyboard             0")
        End If

        If multimouseOpt.Checked Then
            file.WriteLine("multimouse                1")
        Else
            file.WriteLine("multimouse                0")
        End If

        file.WriteLine("steadykey                 0")
        file.WriteLine("ui_active                 0")
        file.WriteLine("offscreen_reload          0")
        file.WriteLine("joystick_map              auto")
        ' The deadzone and saturation are fixed at 0.3 and 0.85. The two joystick sliders do not
        ' feed these lines.
        file.WriteLine("joystick_deadzone         0.3")
        file.WriteLine("joystick_saturation       0.85")
        file.WriteLine("natural                   0")
        file.WriteLine("joystick_contradictory    0")
        file.WriteLine("coin_impulse              0")

        file.WriteLine("")
        file.WriteLine("#")
        file.WriteLine("# CORE INPUT AUTOMATIC ENABLE OPTIONS")
        file.WriteLine("#")
        ' Every analog device type is set to keyboard and mouse_device to mouse. The eight device
        ' lists saved by saveSettings are not read here.
        file.WriteLine("paddle_device             keyboard")
        file.WriteLine("adstick_device            keyboard")
        file.WriteLine("pedal_device              keyboard")
        file.WriteLine("dial_device               keyboard")
        file.WriteLine("trackball_device          keyboard")
        file.WriteLine("lightgun_device           keyboard")
        file.WriteLine("positional_device         keyboard")
        file.WriteLine("mouse_device              mouse")

        file.WriteLine("")
        file.WriteLine("#")
        file.WriteLine("# CORE DEBUGGING OPTIONS")
        file.WriteLine("#")
        ' All debugging switches are written off, and debugscript has no value.
        file.WriteLine("verbose                   0")
        file.WriteLine("log                       0")
        file.WriteLine("oslog                     0")
        file.WriteLine("debug                     0")
        file.WriteLine("update_in_pause           0")
        file.WriteLine("debugscript          ")

        file.WriteLine("")
        file.WriteLine("#")
        file.WriteLine("# CORE MISC OPTIONS")
        file.WriteLine("#")
        file.WriteLine("drc                       1")
        file.WriteLine("drc_use_c                 0")
        file.WriteLine("drc_log_uml               0")
        file.WriteLine("drc_log_native            0")
        file.WriteLine("bios     ")
        ' Cheats, quit confirmation and the UI mouse come from their check boxes. The other misc
        ' options, including the http lines, are constants, so httpserverOpt and httpPortTxt do
        ' not affect this file.
        If cheatOpt.Checked Then
            file.WriteLine("cheat                     1")
        Else
            file.WriteLine("cheat                     0")
        End If
        file.WriteLine("skip_gameinfo             0")
        file.WriteLine("uifont                    default")
        file.WriteLine("ramsize      ")

        If quitOpt.Checked Then
            file.WriteLine("confirm_quit              1")
        Else
            file.WriteLine("confirm_quit              0")
        End If

        If mouseCursorOpt.Checked Then
            file.WriteLine("ui_mouse                  1")
        Else
            file.WriteLine("ui_mouse                  0")
        End If

        file.WriteLine("autoboot_command     ")
        file.WriteLine("autoboot_delay            2")
        file.WriteLine("autoboot_script         ")
        file.WriteLine("http                      0")
        file.WriteLine("http_port                 8080")
        file.WriteLine("http_path                 web")
        file.WriteLine("console                   0")

        file.WriteLine("")
        file.WriteLine("#")
        file.WriteLine("# OSD FONT OPTIONS")
        file.WriteLine("#")
        file.WriteLine("uifontprovider            auto")

        file.WriteLine("")
        file.WriteLine("#")
        file.WriteLine("#  OSD DEBUGGING OPTIONS")
        file.WriteLine("#")
        file.WriteLine("debugger                  auto")
        file.WriteLine("debugger_font             auto")
        file.WriteLine("debugger_font_size        0")
        file.WriteLine("watchdog                  0")

        file.WriteLine("")
        file.WriteLine("#")
        file.WriteLine("#  OSD VIDEO OPTIONS")
        file.WriteLine("#")
        ' The video backend and screen count are taken from the lists' displayed text. An empty
        ' selection therefore writes the option name with nothing after it.
        file.WriteLine("video     " & videoType.Text)
        file.WriteLine("numscreens " & numScreensVal.Text)
        ' The window, maximize and keepaspect flags follow their check boxes.
        If windowModeOpt.Checked Then
            file.WriteLine("window                    1")
        Else
            file.WriteLine("window                    0")
        End If

        If maxWindowOpt.Checked Then
            file.WriteLine("maximize                  1")
        Else
            file.WriteLine("maximize                  0")
        End If

        If aspectOpt.Checked Then
            file.WriteLine("keepaspect                1")
        Else
            file.WriteLine("keepaspect                0")
        End If
        ' unevenstretch is always 1, independent of unevenStretchOpt.
        file.WriteLine("unevenstretch             1")
        ' The waitvsync and syncrefresh flags come from their check boxes.
        If waitSyncOpt.Checked Then
            file.WriteLine("waitvsync                 1")
        Else
            file.WriteLine("waitvsync                 0")
        End If

        If syncRefreshOpt.Checked Then
            file.WriteLine("syncrefresh               1")
        Else
            file.WriteLine("syncrefresh               0")
        End If
        file.WriteLine("")
        file.WriteLine("#")
        file.WriteLine("# OSD PER-WINDOW VIDEO OPTIONS")
        file.WriteLine("#")
        ' The default screen and screens 0 to 3 are all set to auto for screen, aspect, resolution
        ' and view.
        file.WriteLine("screen                    auto")
        file.WriteLine("resolution                auto")
        file.WriteLine("view                      auto")
        file.WriteLine("screen0                   auto")
        file.WriteLine("aspect0                   auto")
        file.WriteLine("resolution0               auto")
        file.WriteLine("view0                     auto")
        file.WriteLine("screen1                   auto")
        file.WriteLine("aspect1                   auto")
        file.WriteLine("resolution1               auto")
        file.WriteLine("view1                     auto")
        file.WriteLine("screen2                   auto")
        file.WriteLine("aspect2                   auto")
        file.WriteLine("resolution2               auto")
        file.WriteLine("view2                     auto")
        file.WriteLine("screen3                   auto")
        file.WriteLine("aspect3                   auto")
        file.WriteLine("resolution3               auto")
        file.WriteLine("view3                     auto")
        file.WriteLine("")
        file.WriteLine("#")
        file.WriteLine("# OSD FULL SCREEN OPTIONS")
        file.WriteLine("#")
        ' switchres mirrors resSwitchOpt, which saveSettings stores next to the rotate flag.
        If resSwitchOpt.Checked Then
            file.WriteLine("switchres                 1")
        Else
            file.WriteLine("switchres                 0")
        End If

        file.WriteLine("")
        file.WriteLine("#")
        file.WriteLine("# OSD ACCELERATED VIDEO OPTIONS")
        file.WriteLine("#")
        ' filter and prescale come from the form. The prescale text is appended unchanged.
        If filterOpt.Checked Then
            file.WriteLine("filter                    1")
        Else
            file.WriteLine("filter                    0")
        End If
        file.WriteLine("prescale                  " & prescaleVal.Text)
        file.WriteLine("")
        file.WriteLine("#")
        file.WriteLine("# OSD SOUND OPTIONS")
        file.WriteLine("#")
        ' sound takes audioOutputVal's text, whereas the settings file keeps only that list's
        ' index. audio_latency uses the latency text as typed.
        file.WriteLine("sound                     " & audioOutputVal.Text)
        file.WriteLine("audio_latency            " & audiolatencyVal.Text)
        file.WriteLine("")
        file.WriteLine("#")
        file.WriteLine("# WINDOWS PERFORMANCE OPTIONS")
        file.WriteLine("#")
        ' priority is written from the list text. profile and menu are fixed at 0, and hwstretch
        ' at 1.
        file.WriteLine("priority                    " & priorityVal.Text)
        file.WriteLine("profile                   0")

        file.WriteLine("")
        file.WriteLine("#")
        file.WriteLine("# WINDOWS VIDEO OPTIONS")
        file.WriteLine("#")
        file.WriteLine("menu                      0")
        file.WriteLine("#")
        file.WriteLine("# DIRECTDRAW-SPECIFIC OPTIONS")
        file.WriteLine("#")
        file.WriteLine("hwstretch                 1")

        file.WriteLine("")
        file.WriteLine("#")
        file.WriteLine("# DIRECT3D POST-PROCESSING OPTIONS")
        file.WriteLine("#")
        ' The post-processing block is written as fixed values with hlsl_enable 0. None of these
        ' lines reads a control, so editing them requires changing the literals.
        file.WriteLine("hlsl_enable               0")
        file.WriteLine("hlsl_prescale_x           0")
        file.WriteLine("hlsl_prescale_y           0")
        file.WriteLine("hlsl_preset               -1")
        file.WriteLine("hlsl_write        ")
        file.WriteLine("hlsl_snap_width           2048")
        file.WriteLine("hlsl_snap_height          1536")
        file.WriteLine("shadow_mask_alpha         0.0")
        file.WriteLine("shadow_mask_texture       aperture.png")
        file.WriteLine("shadow_mask_x_count       320")
        file.WriteLine("shadow_mask_y_count       240")
        file.WriteLine("shadow_mask_usize         0.09375")
        file.WriteLine("shadow_mask_vsize         0.109375")
        file.WriteLine("curvature                 0.03")
        file.WriteLine("pincushion                0.03")
        file.WriteLine("scanline_alpha            1.0")
        file.WriteLine("scanline_size             1.0")
        file.WriteLine("scanline_height           1.0")
        file.WriteLine("scanline_bright_scale     1.0")
        file.WriteLine("scanline_bright_offset    0.0")
        file.WriteLine("scanline_jitter           0.0")
        file.WriteLine("defocus                   0.0,0.0")
        file.WriteLine("converge_x                0.3,0.0,-0.3")
        file.WriteLine("converge_y                0.0,0.3,-0.3")
        file.WriteLine("radial_converge_x         0.0,0.0,0.0")
        file.WriteLine("radial_converge_y         0.0,0.0,0.0")
        file.WriteLine("red_ratio                 1.0,0.0,0.0")
        file.WriteLine("grn_ratio                 0.0,1.0,0.0")
        file.WriteLine("blu_ratio                 0.0,0.0,1.0")
        file.WriteLine("saturation                1.4")
        file.WriteLine("offset                    0.0,0.0,0.0")
        file.WriteLine("scale                     0.95,0.95,0.95")
        file.WriteLine("power                     0.8,0.8,0.8")
        file.WriteLine("floor                     0.05,0.05,0.05")
        file.WriteLine("phosphor_life             0.4,0.4,0.4")

        file.WriteLine("")
        file.WriteLine("#")
        file.WriteLine("# NTSC POST-PROCESSING OPTIONS")
        file.WriteLine("#")
        ' The NTSC options are constants with yiq_enable set to 0.
        file.WriteLine("yiq_enable                0")
        file.WriteLine("yiq_cc                    3.59754545")
        file.WriteLine("yiq_a                     0.5")
        file.WriteLine("yiq_b                     0.5")
        file.WriteLine("yiq_o                     1.570796325")
        file.WriteLine("yiq_p                     1.0")
        file.WriteLine("yiq_n                     1.0")
        file.WriteLine("yiq_y                     6.0")
        file.WriteLine("yiq_i                     1.2")
        file.WriteLine("yiq_q                     0.6")
        file.WriteLine("yiq_scan_time             52.6")
        file.WriteLine("yiq_phase_count           2")

        file.WriteLine("")
        file.WriteLine("#")
        file.WriteLine("# BLOOM POST-PROCESSING OPTIONS")
        file.WriteLine("#")
        ' The bloom scales and per-level weights are constants.
        file.WriteLine("vector_bloom_scale        0.3")
        file.WriteLine("raster_bloom_scale        0.225")
        file.WriteLine("bloom_lvl0_weight         1.0")
        file.WriteLine("bloom_lvl1_weight         0.21")
        file.WriteLine("bloom_lvl2_weight         0.19")
        file.WriteLine("bloom_lvl3_weight         0.17")
        file.WriteLine("bloom_lvl4_weight         0.15")
        file.WriteLine("bloom_lvl5_weight         0.14")
        file.WriteLine("bloom_lvl6_weight         0.13")
        file.WriteLine("bloom_lvl7_weight         0.12")
        file.WriteLine("bloom_lvl8_weight         0.11")
        file.WriteLine("bloom_lvl9_weight         0.10")
        file.WriteLine("bloom_lvl10_weight        0.09")


        file.WriteLine("")
        file.WriteLine("#")
        file.WriteLine("# FULL SCREEN OPTIONS")
        file.WriteLine("#")
        ' triplebuffer follows trippleBufferOpt, and the three full-screen levels are fixed at
        ' 1.0.
        If trippleBufferOpt.Checked Then
            file.WriteLine("triplebuffer              1")
        Else
            file.WriteLine("triplebuffer              0")
        End If
        file.WriteLine("full_screen_brightness    1.0")
        file.WriteLine("full_screen_contrast      1.0")
        file.WriteLine("full_screen_gamma         1.0")

        file.WriteLine("")
        file.WriteLine("#")
        file.WriteLine("# INPUT DEVICE OPTIONS")
        file.WriteLine("#")
        ' dual_lightgun is the last option written. Nothing appears after this line.
        file.WriteLine("dual_lightgun             0")


        ' Closing flushes the completed ini to disk and releases the file so other programs can
        ' open it.
        file.Close()
        file = Nothing

    End Function


End Class

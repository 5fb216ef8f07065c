Partial Public Class settingsWindow
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Picking the emulator program sets up the whole form at once: it unlocks the path controls
    ''' and fills each path box with a default folder beside the program. It also sets the shared
    ''' PathofMame, ParentMame and PathToRom, which later saves depend on.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' No filter or starting folder is set, so any file can be picked, and the folder defaults
        ' below are built from whatever file that is.
        Dim fdlg As New OpenFileDialog
        ' Cancelling the dialog leaves every field, button and shared path as it was.
        If DialogResult.OK = fdlg.ShowDialog() Then
            ' mamePathTxt keeps the full file name of the program, while PathofMame below keeps
            ' only its folder.
            mamePathTxt.Text = fdlg.FileName

            ' Picking a program unlocks every folder browse button at once. Until then they keep
            ' whatever state the designer or loadsettings gave them.
            Button2.Enabled = True
            ' Button3 and Button4 pick files, the ini and the cheat file, while every other button
            ' in this block picks a folder.
            Button3.Enabled = True
            Button4.Enabled = True
            Button5.Enabled = True
            Button6.Enabled = True
            Button7.Enabled = True
            Button8.Enabled = True
            Button9.Enabled = True
            Button10.Enabled = True
            Button11.Enabled = True
            ' Button12 is not in this list, so its Enabled state is left as it was.
            Button13.Enabled = True
            BGFXButton.Enabled = True

            ' The second group of browse buttons is unlocked together with the first, and each one
            ' pairs with a path box enabled further down.
            PluginsBtn.Enabled = True
            languageBtn.Enabled = True
            samplesBtn.Enabled = True
            ctrlrBtn.Enabled = True
            looseBtn.Enabled = True
            crosshairBtn.Enabled = True
            fontBtn.Enabled = True
            commentsBtn.Enabled = True
            inputBtn.Enabled = True

            ' Each box enabled here gets a default below. A box left out of one list would be
            ' filled but locked, or unlocked but empty.
            romPathTXT.Enabled = True
            ' Enabling mameiniTxt lets the ini path be typed as well as browsed. saveMameIni later
            ' uses this text as the full path of the file it rewrites.
            mameiniTxt.Enabled = True
            cheatPathTxt.Enabled = True
            cfgPathTxt.Enabled = True
            nvramPathTxt.Enabled = True
            savestatePathTxt.Enabled = True
            snapshotPathTxt.Enabled = True
            diffPathTxt.Enabled = True
            biosPathTxt.Enabled = True
            artworkPath.Enabled = True
            hashPath.Enabled = True
            BGFXPath.Enabled = True
            pluginsPathTxt.Enabled = True
            languagePathTxt.Enabled = True
            samplesPathTxt.Enabled = True
            ctrlrPathTxt.Enabled = True
            loosePathTxt.Enabled = True
            crosshairPathTxt.Enabled = True
            fontPathTxt.Enabled = True
            commentsPathTxt.Enabled = True
            inputPathTxt.Enabled = True

            ' With no "/" in the name, the inner Mid returns the whole name and the outer Mid
            ' keeps what follows the last backslash. For example, "C:\emu\mame.exe" gives
            ' "mame.exe".
            Dim mamepath As String = Mid(Mid(fdlg.FileName, InStrRev(fdlg.FileName, "/") + 1), InStrRev(fdlg.FileName, "\") + 1)

            ' Every data folder below is derived from this folder. For example, "C:\emu\mame.exe"
            ' gives "C:\emu" and a rom path of "C:\emu\roms".
            Dim MyFolder As String = My.Computer.FileSystem.GetFileInfo(fdlg.FileName).DirectoryName


            ' save_btn refuses to save while PathofMame is empty, so setting it here is what lets
            ' a save go through after the program is picked.
            PathofMame = MyFolder
            ' ParentMame gets the same folder as PathofMame. saveSettings writes it as the second
            ' line of Arcade.set, right after version.
            ParentMame = MyFolder

            ' The rom default is a "roms" subfolder of the program folder. saveMameIni later joins
            ' it with the BIOS box as "rompath <roms>;<bios>".
            romPathTXT.Text = MyFolder & "\roms"
            ' PathToRom takes the text box value at this moment. Browsing later with Button2
            ' changes only the text box, not PathToRom.
            PathToRom = romPathTXT.Text

            ' The ini file sits in the same folder: "C:\emu\mame.ini".
            mameiniTxt.Text = MyFolder & "\mame.ini"
            ' The cheat default is a folder name, although Button4 later replaces it with a single
            ' file's full name.
            cheatPathTxt.Text = MyFolder & "\cheat"
            cfgPathTxt.Text = MyFolder & "\cfg"
            nvramPathTxt.Text = MyFolder & "\nvram"
            ' Save states default to a folder named "sta", and saveMameIni writes this box after
            ' "state_directory".
            savestatePathTxt.Text = MyFolder & "\sta"
            snapshotPathTxt.Text = MyFolder & "\snap"
            diffPathTxt.Text = MyFolder & "\diff"
            biosPathTxt.Text = MyFolder & "\bios"
            artworkPath.Text = MyFolder & "\artwork"
            hashPath.Text = MyFolder & "\hash"
            BGFXPath.Text = MyFolder & "\bgfx"
            pluginsPathTxt.Text = MyFolder & "\plugins"
            languagePathTxt.Text = MyFolder & "\language"
            samplesPathTxt.Text = MyFolder & "\samples"
            ctrlrPathTxt.Text = MyFolder & "\ctrlr"
            ' loosePathTxt defaults to a "software" folder even though its control is named for
            ' loose files.
            loosePathTxt.Text = MyFolder & "\software"
            crosshairPathTxt.Text = MyFolder & "\crosshair"
            fontPathTxt.Text = MyFolder & "\font"
            commentsPathTxt.Text = MyFolder & "\comments"
            ' The input default is "inp". saveMameIni writes a fixed "input_directory inp", so
            ' this box only reaches Arcade.set.
            inputPathTxt.Text = MyFolder & "\inp"

        End If
    End Sub

    ''' <summary>
    ''' Picks the rom folder. Only romPathTXT changes, so PathToRom keeps the value Button1_Click
    ''' gave it.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim folderDialog As New FolderBrowserDialog
        If folderDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' Cancelling leaves the rom path unchanged. The same holds for every browse handler
            ' below.
            romPathTXT.Text = folderDialog.SelectedPath
        End If

    End Sub

    ''' <summary>
    ''' The file picked here is the one saveMameIni deletes and rebuilds, after first copying it as
    ''' "Original mame.ini" beside it if no such copy exists yet.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim fdlg As New OpenFileDialog
        If DialogResult.OK = fdlg.ShowDialog() Then
            mameiniTxt.Text = fdlg.FileName
        End If
    End Sub

    ''' <summary>
    ''' Picks a single cheat file. saveMameIni writes this text after "cheatpath" exactly as chosen.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim fdlg As New OpenFileDialog
        ' Unlike the folder buttons, the cheat path is picked with a file dialog, so the field
        ' gets a full file name.
        If DialogResult.OK = fdlg.ShowDialog() Then
            cheatPathTxt.Text = fdlg.FileName
        End If
    End Sub

    ''' <summary>
    ''' Picks the cfg folder, written by saveMameIni after "cfg_directory".
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim folderDialog As New FolderBrowserDialog
        If folderDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            cfgPathTxt.Text = folderDialog.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Picks the nvram folder, written by saveMameIni after "nvram_directory".
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Dim folderDialog As New FolderBrowserDialog
        If folderDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            nvramPathTxt.Text = folderDialog.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Picks the save-state folder, written by saveMameIni after "state_directory".
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Dim folderDialog As New FolderBrowserDialog
        If folderDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            savestatePathTxt.Text = folderDialog.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Picks the snapshot folder, written by saveMameIni after "snapshot_directory".
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Dim folderDialog As New FolderBrowserDialog
        If folderDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            snapshotPathTxt.Text = folderDialog.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Picks the diff folder, written by saveMameIni after "diff_directory".
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Dim folderDialog As New FolderBrowserDialog
        If folderDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            diffPathTxt.Text = folderDialog.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Picks the BIOS folder, which saveMameIni appends to the rom path after a ";" on the
    ''' "rompath" line.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Dim folderDialog As New FolderBrowserDialog
        If folderDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            biosPathTxt.Text = folderDialog.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Closes without writing anything to disk, so Arcade.set keeps whatever it held before the
    ''' window opened.
    ''' </summary>
    Private Sub close_btn_Click(sender As Object, e As EventArgs) Handles close_btn.Click
        ' Closing without saving clears PathToRom and PathTOMAME. PathofMame and ParentMame keep
        ' whatever was set while the window was open.
        PathToRom = ""
        PathTOMAME = ""
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saving writes only Arcade.set through saveSettings. This handler does not call saveMameIni,
    ''' so the emulator ini is left as it is.
    ''' </summary>
    Private Sub save_btn_Click(sender As Object, e As EventArgs) Handles save_btn.Click

        ' An empty PathofMame blocks the save with a message and keeps the window open, so nothing
        ' is written without a program folder.
        If PathofMame = "" Then
            ' The message box is modal, so the window stays open and the user can pick the program
            ' with Button1 and then save again.
            MsgBox("Please set Path to MAME before saving.")
        Else
            ' Settings are written before Close so they are read from the controls while the form
            ' is still open.
            saveSettings()
            ' Closing comes only after saveSettings returns. If saveSettings throws, for example
            ' because the folder cannot be created, the window stays open.
            Me.Close()
        End If


    End Sub

    ''' <summary>
    ''' Shows the raw slider integer. saveSettings stores frameskipVal.Text, so what is saved is the
    ''' text shown here, not the slider value itself.
    ''' </summary>
    Private Sub frameskipSlider_Scroll(sender As Object, e As EventArgs) Handles frameskipSlider.Scroll
        frameskipVal.Text = frameskipSlider.Value.ToString()
    End Sub

    ''' <summary>
    ''' Fills every combo box with fixed items and a default selection, then lets loadSystems and
    ''' loadsettings run. The order matters, because a selection made before its items exist would
    ''' fail.
    ''' </summary>
    Private Sub settingsWindow_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Clear drops any items already in the list, so the indices set below count from these
        ' additions alone.
        numScreensVal.Items.Clear()
        numScreensVal.Items.Add("1")
        numScreensVal.Items.Add("2")
        numScreensVal.Items.Add("3")
        numScreensVal.Items.Add("4")
        ' Index 0 is "1", so one screen is the default. saveMameIni writes this text after
        ' "numscreens", giving "numscreens 1".
        numScreensVal.SelectedIndex = 0

        ' saveSettings stores both the index and the text of this list, and saveMameIni writes the
        ' text after "video", so the default produces "video     d3d".
        videoType.Items.Clear()
        videoType.Items.Add("auto")
        videoType.Items.Add("gdi")
        videoType.Items.Add("ddraw")
        videoType.Items.Add("d3d")
        videoType.Items.Add("bgfx")
        ' Index 3 selects "d3d" as the default video type.
        videoType.SelectedIndex = 3

        ' Arcade.set keeps only this list's index, while saveMameIni writes its text after
        ' "sound". The default index 0 therefore reaches the ini as "auto".
        audioOutputVal.Items.Clear()
        audioOutputVal.Items.Add("auto")
        audioOutputVal.Items.Add("dsound")
        audioOutputVal.Items.Add("port audio")
        audioOutputVal.Items.Add("none")
        audioOutputVal.SelectedIndex = 0

        ' saveMameIni writes this list's text, so the default at index 3 becomes "samplerate
        ' 48000". Arcade.set keeps both the index and the text.
        samplerateVal.Items.Clear()
        samplerateVal.Items.Add("11025")
        samplerateVal.Items.Add("22050")
        samplerateVal.Items.Add("44100")
        samplerateVal.Items.Add("48000")
        ' Index 3 selects 48000 as the default sample rate.
        samplerateVal.SelectedIndex = 3

        ' The list runs from "1" downward. saveMameIni writes the selected text after "priority",
        ' so the default gives a value of 0.
        priorityVal.Items.Clear()
        priorityVal.Items.Add("1")
        priorityVal.Items.Add("0")
        priorityVal.Items.Add("-1")
        priorityVal.Items.Add("-2")
        priorityVal.Items.Add("-3")
        priorityVal.Items.Add("-4")
        priorityVal.Items.Add("-5")
        priorityVal.Items.Add("-5")
        priorityVal.Items.Add("-6")
        priorityVal.Items.Add("-7")
        priorityVal.Items.Add("-8")
        priorityVal.Items.Add("-9")
        priorityVal.Items.Add("-10")
        priorityVal.Items.Add("-11")
        priorityVal.Items.Add("-12")
        priorityVal.Items.Add("-13")
        priorityVal.Items.Add("-14")
        priorityVal.Items.Add("-15")


        ' Index 1 selects "0" as the default priority.
        priorityVal.SelectedIndex = 1

        ' With only one item offered, the pair saveSettings writes for this list is normally "0"
        ' and "none".
        effectList.Items.Clear()
        effectList.Items.Add("none")
        effectList.SelectedIndex = 0

        ' These defaults are plain text written to Arcade.set as they are. BGFXShadowButton and
        ' BGFXLUT_Btn replace them with a full file name.
        BGFXShadow.Text = "slot-mask.png"
        BGFXLUT.Text = "none"


        ' Index 0, "auto", is the default. saveSettings writes this list's index and text, then a
        ' fixed "0" line before the chains pair.
        BGFXList.Items.Clear()
        BGFXList.Items.Add("auto")
        BGFXList.Items.Add("d3d9")
        BGFXList.Items.Add("d3d11")
        BGFXList.Items.Add("d3d12")

        BGFXList.SelectedIndex = 0

        ' Index 0 selects "default". Like the list above, it is saved as an index line followed by
        ' a text line.
        BGFXChainsList.Items.Clear()
        BGFXChainsList.Items.Add("default")
        BGFXChainsList.Items.Add("hlsl")
        BGFXChainsList.Items.Add("unfiltered")
        BGFXChainsList.SelectedIndex = 0

        ' The device lists are saved in this order, paddle first and mouse last, each as an index
        ' line and then a text line. Reordering them here does not change the file order, which
        ' saveSettings fixes.
        paddleDeviceList.Items.Clear()
        paddleDeviceList.Items.Add("none")
        paddleDeviceList.Items.Add("keyboard")
        paddleDeviceList.Items.Add("mouse")
        paddleDeviceList.Items.Add("lightgun")
        paddleDeviceList.Items.Add("joystick")
        ' Index 1 is "keyboard". Every device list here uses the same five items in the same
        ' order, so the same index means the same device in each.
        paddleDeviceList.SelectedIndex = 1

        adstickDeviceList.Items.Clear()
        adstickDeviceList.Items.Add("none")
        adstickDeviceList.Items.Add("keyboard")
        adstickDeviceList.Items.Add("mouse")
        adstickDeviceList.Items.Add("lightgun")
        adstickDeviceList.Items.Add("joystick")
        adstickDeviceList.SelectedIndex = 1

        pedaldeviceList.Items.Clear()
        pedaldeviceList.Items.Add("none")
        pedaldeviceList.Items.Add("keyboard")
        pedaldeviceList.Items.Add("mouse")
        pedaldeviceList.Items.Add("lightgun")
        pedaldeviceList.Items.Add("joystick")
        pedaldeviceList.SelectedIndex = 1


        dialdeviceList.Items.Clear()
        dialdeviceList.Items.Add("none")
        dialdeviceList.Items.Add("keyboard")
        dialdeviceList.Items.Add("mouse")
        dialdeviceList.Items.Add("lightgun")
        dialdeviceList.Items.Add("joystick")
        dialdeviceList.SelectedIndex = 1


        trackballdeviceList.Items.Clear()
        trackballdeviceList.Items.Add("none")
        trackballdeviceList.Items.Add("keyboard")
        trackballdeviceList.Items.Add("mouse")
        trackballdeviceList.Items.Add("lightgun")
        trackballdeviceList.Items.Add("joystick")
        trackballdeviceList.SelectedIndex = 1


        ' The lightgun list also defaults to "keyboard" at index 1, not to "lightgun" at index 3.
        lightgundeviceList.Items.Clear()
        lightgundeviceList.Items.Add("none")
        lightgundeviceList.Items.Add("keyboard")
        lightgundeviceList.Items.Add("mouse")
        lightgundeviceList.Items.Add("lightgun")
        lightgundeviceList.Items.Add("joystick")
        lightgundeviceList.SelectedIndex = 1


        positionaldeviceList.Items.Clear()
        positionaldeviceList.Items.Add("none")
        positionaldeviceList.Items.Add("keyboard")
        positionaldeviceList.Items.Add("mouse")
        positionaldeviceList.Items.Add("lightgun")
        positionaldeviceList.Items.Add("joystick")
        positionaldeviceList.SelectedIndex = 1


        mousedeviceList.Items.Clear()
        mousedeviceList.Items.Add("none")
        mousedeviceList.Items.Add("keyboard")
        mousedeviceList.Items.Add("mouse")
        mousedeviceList.Items.Add("lightgun")
        mousedeviceList.Items.Add("joystick")
        ' Index 2 makes "mouse" the default for the mouse device list, unlike the other device
        ' lists.
        mousedeviceList.SelectedIndex = 2


        ' loadSystems runs once the combo boxes are built and before loadsettings.
        loadSystems()

        ' loadsettings runs after every list is filled and given a default. Any selection it makes
        ' finds its items in place, and anything it sets replaces the defaults above.
        loadsettings()


    End Sub

    ''' <summary>
    ''' Shows the raw integer. saveMameIni copies audiolatencyVal.Text after "audio_latency", so the
    ''' text shown here is what reaches the ini.
    ''' </summary>
    Private Sub audioLatencySlider_Scroll(sender As Object, e As EventArgs) Handles audioLatencySlider.Scroll

        audiolatencyVal.Text = audioLatencySlider.Value.ToString()

    End Sub

    ''' <summary>
    ''' Picks the artwork folder, which saveMameIni writes after "artpath" without quotes.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Dim folderDialog As New FolderBrowserDialog
        If folderDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            artworkPath.Text = folderDialog.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' The button, a double click on the grid and Enter in the grid all call getPathTOGames with no
    ''' arguments.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        getPathTOGames()
    End Sub

    ''' <summary>
    ''' A double click on any cell, header included, reaches this handler, since the event arguments
    ''' are not checked.
    ''' </summary>
    Private Sub SystemsGridView_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles SystemsGridView.CellDoubleClick
        ' The clicked row and column are not passed to getPathTOGames.
        getPathTOGames()
    End Sub

    ''' <summary>
    ''' Keys other than Enter are ignored. The KeyEventArgs are passed on as plain EventArgs, and
    ''' Button12_Click does not use either argument.
    ''' </summary>
    Private Sub SystemsGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles SystemsGridView.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter is routed through Button12_Click, so the Enter key, a double click and the
            ' button all end in getPathTOGames.
            Button12_Click(sender, e)
        End If

    End Sub


    ''' <summary>
    ''' saveSettings stores BrightnessSlider.Value, not this text. For example, a value of 15 is
    ''' saved as "15", while the label shows "1.5".
    ''' </summary>
    Private Sub BrightnessSlider_Scroll(sender As Object, e As EventArgs) Handles BrightnessSlider.Scroll
        ' The slider works in tenths with one decimal, so 15 shows "1.5". The fourth FormatNumber
        ' argument, TriState.True, puts a negative value in parentheses, so -3 would show "(0.3)".
        ' The decimal separator follows the current culture.
        brightnessValue.Text = FormatNumber(BrightnessSlider.Value / 10, 1, , TriState.True)
    End Sub

    ''' <summary>
    ''' Contrast uses tenths too, so a slider value of 10 shows "1.0". saveMameIni still writes a
    ''' fixed "contrast 1.0".
    ''' </summary>
    Private Sub ContrastSlider_Scroll(sender As Object, e As EventArgs) Handles ContrastSlider.Scroll
        contrastValue.Text = FormatNumber(ContrastSlider.Value / 10, 1, , TriState.True)

    End Sub

    ''' <summary>
    ''' Gamma uses tenths as well. The ini gets a fixed "gamma 1.0" whatever this slider shows.
    ''' </summary>
    Private Sub GammaSlider_Scroll(sender As Object, e As EventArgs) Handles GammaSlider.Scroll
        gammaValue.Text = FormatNumber(GammaSlider.Value / 10, 1, , TriState.True)

    End Sub

    ''' <summary>
    ''' Only the label is scaled. saveSettings stores the slider's integer, and the ini gets a fixed
    ''' pause_brightness line.
    ''' </summary>
    Private Sub PauseBrightnessSlider_Scroll(sender As Object, e As EventArgs) Handles PauseBrightnessSlider.Scroll
        ' This slider works in hundredths with two decimals, so 65 shows "0.65".
        pausebrightnessValue.Text = FormatNumber(PauseBrightnessSlider.Value / 100, 2, , TriState.True)

    End Sub
    ''' <summary>
    ''' The shown value is derived only for display. saveSettings writes the slider integer, and the
    ''' ini keeps a fixed "joystick_deadzone 0.3".
    ''' </summary>
    Private Sub JoystickDeadZoneSlider_Scroll(sender As Object, e As EventArgs) Handles JoystickDeadZoneSlider.Scroll
        ' This slider works in tenths like brightness, so 3 shows "0.3".
        JoystickDeadzoneValue.Text = FormatNumber(JoystickDeadZoneSlider.Value / 10, 1, , TriState.True)

    End Sub

    ''' <summary>
    ''' As with the dead zone, the saved value is the integer, and the ini keeps a fixed
    ''' "joystick_saturation 0.85".
    ''' </summary>
    Private Sub JoystickSaturationSlider_Scroll(sender As Object, e As EventArgs) Handles JoystickSaturationSlider.Scroll
        ' This slider works in hundredths, so 85 shows "0.85".
        joysticksaturationValue.Text = FormatNumber(JoystickSaturationSlider.Value / 100, 2, , TriState.True)

    End Sub

    ''' <summary>
    ''' Picks the hash folder. saveMameIni writes a fixed "hashpath hash", so this box reaches only
    ''' Arcade.set.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        Dim folderDialog As New FolderBrowserDialog
        If folderDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            hashPath.Text = folderDialog.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Picks the BGFX folder, which saveSettings writes just before the BGFX list pair.
    ''' </summary>
    Private Sub BGFXButton_Click(sender As Object, e As EventArgs) Handles BGFXButton.Click
        Dim folderDialog As New FolderBrowserDialog
        If folderDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            BGFXPath.Text = folderDialog.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Picks a shadow-mask file, replacing the "slot-mask.png" default with a full file name.
    ''' </summary>
    Private Sub BGFXShadowButton_Click(sender As Object, e As EventArgs) Handles BGFXShadowButton.Click
        Dim fdlg As New OpenFileDialog
        If fdlg.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            BGFXShadow.Text = fdlg.FileName
        End If
    End Sub

    Private Sub videoType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles videoType.SelectedIndexChanged

    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub mameiniTxt_TextChanged(sender As Object, e As EventArgs) Handles mameiniTxt.TextChanged

    End Sub

    Private Sub beamMinWidthValue_MaskInputRejected(sender As Object, e As MaskInputRejectedEventArgs) Handles beamMinWidthValue.MaskInputRejected

    End Sub

    ''' <summary>
    ''' Picks a LUT file, replacing the "none" default with a full file name.
    ''' </summary>
    Private Sub BGFXLUT_Btn_Click(sender As Object, e As EventArgs) Handles BGFXLUT_Btn.Click
        Dim fdlg As New OpenFileDialog
        If fdlg.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            BGFXLUT.Text = fdlg.FileName
        End If
    End Sub

    Private Sub Label17_Click(sender As Object, e As EventArgs) Handles Label17.Click

    End Sub

    ''' <summary>
    ''' The raw value shown here and the slider value are both saved, as two separate lines in
    ''' Arcade.set.
    ''' </summary>
    Private Sub volumedBVAL_Scroll(sender As Object, e As EventArgs) Handles volumedBVAL.Scroll

        ' The volume slider value is shown as is, with no scaling, unlike the tenths and
        ' hundredths sliders.
        volumedBTxt.Text = volumedBVAL.Value.ToString()
    End Sub

    ''' <summary>
    ''' Picks the plugins folder. This box and the eight path boxes handled below are saved only to
    ''' Arcade.set, since saveMameIni writes fixed names such as "samplepath samples" and "fontpath
    ''' ." for them.
    ''' </summary>
    Private Sub PluginsBtn_Click(sender As Object, e As EventArgs) Handles PluginsBtn.Click
        Dim folderDialog As New FolderBrowserDialog
        If folderDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            pluginsPathTxt.Text = folderDialog.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Picks the language folder.
    ''' </summary>
    Private Sub languageBtn_Click(sender As Object, e As EventArgs) Handles languageBtn.Click
        Dim folderDialog As New FolderBrowserDialog
        If folderDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            languagePathTxt.Text = folderDialog.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Picks the samples folder, while the ini keeps "samplepath samples".
    ''' </summary>
    Private Sub samplesBtn_Click(sender As Object, e As EventArgs) Handles samplesBtn.Click
        Dim folderDialog As New FolderBrowserDialog
        If folderDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            samplesPathTxt.Text = folderDialog.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Picks the controller folder, while the ini keeps "ctrlrpath ctrlr".
    ''' </summary>
    Private Sub ctrlrBtn_Click(sender As Object, e As EventArgs) Handles ctrlrBtn.Click
        Dim folderDialog As New FolderBrowserDialog
        If folderDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ctrlrPathTxt.Text = folderDialog.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Picks the folder shown in loosePathTxt.
    ''' </summary>
    Private Sub looseBtn_Click(sender As Object, e As EventArgs) Handles looseBtn.Click
        Dim folderDialog As New FolderBrowserDialog
        If folderDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            loosePathTxt.Text = folderDialog.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Picks the crosshair folder, while the ini keeps "crosshairpath crosshair".
    ''' </summary>
    Private Sub crosshairBtn_Click(sender As Object, e As EventArgs) Handles crosshairBtn.Click
        Dim folderDialog As New FolderBrowserDialog
        If folderDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            crosshairPathTxt.Text = folderDialog.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Picks the font folder, while the ini keeps "fontpath .".
    ''' </summary>
    Private Sub fontBtn_Click(sender As Object, e As EventArgs) Handles fontBtn.Click
        Dim folderDialog As New FolderBrowserDialog
        If folderDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            fontPathTxt.Text = folderDialog.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Picks the comments folder, while the ini keeps "comment_directory comments".
    ''' </summary>
    Private Sub commentsBtn_Click(sender As Object, e As EventArgs) Handles commentsBtn.Click
        Dim folderDialog As New FolderBrowserDialog
        If folderDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            commentsPathTxt.Text = folderDialog.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Picks the input folder, while the ini keeps "input_directory inp".
    ''' </summary>
    Private Sub inputBtn_Click(sender As Object, e As EventArgs) Handles inputBtn.Click
        Dim folderDialog As New FolderBrowserDialog
        If folderDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            inputPathTxt.Text = folderDialog.SelectedPath
        End If
    End Sub

    Private Sub Label104_Click(sender As Object, e As EventArgs) Handles Label104.Click

    End Sub

    Private Sub glslPrescaleVal_TextChanged(sender As Object, e As EventArgs) Handles glslPrescaleVal.TextChanged

    End Sub

    ''' <summary>
    ''' Each glslMAME and glslScreen button fills only the box with the same number. A chosen folder
    ''' replaces that box's text.
    ''' </summary>
    Private Sub glslMAMEBtn0_Click(sender As Object, e As EventArgs) Handles glslMAMEBtn0.Click
        ' The ten glslMAME boxes are saved in order 0 to 9, followed by the ten glslScreen boxes,
        ' so each box keeps a fixed line in Arcade.set.
        Dim folderDialog As New FolderBrowserDialog
        If folderDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            glslMAME0.Text = folderDialog.SelectedPath
        End If
    End Sub

    Private Sub glslMAMEBtn1_Click(sender As Object, e As EventArgs) Handles glslMAMEBtn1.Click
        Dim folderDialog As New FolderBrowserDialog
        If folderDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            glslMAME1.Text = folderDialog.SelectedPath
        End If
    End Sub

    Private Sub glslMAMEBtn2_Click(sender As Object, e As EventArgs) Handles glslMAMEBtn2.Click
        Dim folderDialog As New FolderBrowserDialog
        If folderDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            glslMAME2.Text = folderDialog.SelectedPath
        End If
    End Sub

    Private Sub glslMAMEBtn3_Click(sender As Object, e As EventArgs) Handles glslMAMEBtn3.Click
        Dim folderDialog As New FolderBrowserDialog
        If folderDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            glslMAME3.Text = folderDialog.SelectedPath
        End If
    End Sub

    Private Sub glslMAMEBtn4_Click(sender As Object, e As EventArgs) Handles glslMAMEBtn4.Click
        Dim folderDialog As New FolderBrowserDialog
        If folderDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            glslMAME4.Text = folderDialog.SelectedPath
        End If
    End Sub

    Private Sub glslMAMEBtn5_Click(sender As Object, e As EventArgs) Handles glslMAMEBtn5.Click
        Dim folderDialog As New FolderBrowserDialog
        If folderDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            glslMAME5.Text = folderDialog.SelectedPath
        End If
    End Sub

    Private Sub glslMAMEBtn6_Click(sender As Object, e As EventArgs) Handles glslMAMEBtn6.Click
        Dim folderDialog As New FolderBrowserDialog
        If folderDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            glslMAME6.Text = folderDialog.SelectedPath
        End If
    End Sub

    Private Sub glslMAMEBtn7_Click(sender As Object, e As EventArgs) Handles glslMAMEBtn7.Click
        Dim folderDialog As New FolderBrowserDialog
        If folderDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            glslMAME7.Text = folderDialog.SelectedPath
        End If
    End Sub

    Private Sub glslMAMEBtn8_Click(sender As Object, e As EventArgs) Handles glslMAMEBtn8.Click
        Dim folderDialog As New FolderBrowserDialog
        If folderDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            glslMAME8.Text = folderDialog.SelectedPath
        End If
    End Sub

    Private Sub glslMAMEBtn9_Click(sender As Object, e As EventArgs) Handles glslMAMEBtn9.Click
        Dim folderDialog As New FolderBrowserDialog
        If folderDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            glslMAME9.Text = folderDialog.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' The glslScreen boxes are saved after all ten glslMAME boxes, in order 0 to 9.
    ''' </summary>
    Private Sub glslScreenBtn0_Click(sender As Object, e As EventArgs) Handles glslScreenBtn0.Click
        Dim folderDialog As New FolderBrowserDialog
        If folderDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            glslScreen0.Text = folderDialog.SelectedPath
        End If
    End Sub

    Private Sub glslScreenBtn1_Click(sender As Object, e As EventArgs) Handles glslScreenBtn1.Click
        Dim folderDialog As New FolderBrowserDialog
        If folderDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            glslScreen1.Text = folderDialog.SelectedPath
        End If
    End Sub

    Private Sub glslScreenBtn2_Click(sender As Object, e As EventArgs) Handles glslScreenBtn2.Click
        Dim folderDialog As New FolderBrowserDialog
        If folderDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            glslScreen2.Text = folderDialog.SelectedPath
        End If
    End Sub

    Private Sub glslScreenBtn3_Click(sender As Object, e As EventArgs) Handles glslScreenBtn3.Click
        Dim folderDialog As New FolderBrowserDialog
        If folderDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            glslScreen3.Text = folderDialog.SelectedPath
        End If
    End Sub

    Private Sub glslScreenBtn4_Click(sender As Object, e As EventArgs) Handles glslScreenBtn4.Click
        Dim folderDialog As New FolderBrowserDialog
        If folderDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            glslScreen4.Text = folderDialog.SelectedPath
        End If
    End Sub

    Private Sub glslScreenBtn5_Click(sender As Object, e As EventArgs) Handles glslScreenBtn5.Click
        Dim folderDialog As New FolderBrowserDialog
        If folderDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            glslScreen5.Text = folderDialog.SelectedPath
        End If
    End Sub

    Private Sub glslScreenBtn6_Click(sender As Object, e As EventArgs) Handles glslScreenBtn6.Click
        Dim folderDialog As New FolderBrowserDialog
        If folderDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            glslScreen6.Text = folderDialog.SelectedPath
        End If
    End Sub

    Private Sub glslScreenBtn7_Click(sender As Object, e As EventArgs) Handles glslScreenBtn7.Click
        Dim folderDialog As New FolderBrowserDialog
        If folderDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            glslScreen7.Text = folderDialog.SelectedPath
        End If
    End Sub

    Private Sub glslScreenBtn8_Click(sender As Object, e As EventArgs) Handles glslScreenBtn8.Click
        Dim folderDialog As New FolderBrowserDialog
        If folderDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            glslScreen8.Text = folderDialog.SelectedPath
        End If
    End Sub

    Private Sub glslScreenBtn9_Click(sender As Object, e As EventArgs) Handles glslScreenBtn9.Click
        Dim folderDialog As New FolderBrowserDialog
        If folderDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' glslScreen9 is the last box saved before the fixed "3dScreen 0" line that ends
            ' Arcade.set.
            glslScreen9.Text = folderDialog.SelectedPath
        End If
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components is Nothing when the form holds no designer components. MyBase.Dispose
            ' sits in Finally so it runs even if disposing them throws.
            If disposing AndAlso components IsNot Nothing Then
                ' Disposing components releases the designer-created components; the controls
                ' themselves are released through MyBase.Dispose.
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

' Settings form that fills a grid of emulated systems and a large set of emulator option controls.
' loadSystems builds one grid row per system from an embedded resource. loadsettings then overlays
' saved paths and statuses onto those rows by matching names in column 0, so loadSystems has to
' run first. loadsettings reads a fixed, one-value-per-line settings file in strict order, calls
' loadartwork once the artwork path is known so the saved effect index lands on a filled list, and
' enables the path boxes and buttons only after a complete read. getPathTOGames lets the user pick
' a games folder for the selected row, and the grid columns are used by position throughout: 0
' name, 1 games path, 2 emulator, 3 front end, 4 status.
Partial Public Class settingsWindow
    Inherits Form

    ''' <summary>
    ''' InitializeComponent has to run first so the grid and option controls exist before
    ''' loadSystems or loadsettings touch them.
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Opens a folder picker for the current grid row and stores the chosen folder in its
    ''' games-path column. Rows not marked enabled in column 4 are ignored, and a cancelled dialog
    ''' changes nothing. Declared without a return type, it returns Nothing as Object.
    ''' </summary>
    Function getPathTOGames()
        Dim mBrowse As New FolderBrowserDialog
        Dim res As DialogResult
        ' Column 4 holds the status text set by loadSystems or loadsettings; only the exact text
        ' "enabled" lets the picker open.
        If SystemsGridView.CurrentRow.Cells(4).Value = "enabled" Then
            res = mBrowse.ShowDialog
            If res = Windows.Forms.DialogResult.OK Then
                ' Indexing Rows by CurrentRow.Index addresses the same row as CurrentRow; column 1
                ' is the games path that loadsettings also fills from the saved file.
                SystemsGridView.Rows(SystemsGridView.CurrentRow.Index).Cells(1).Value = mBrowse.SelectedPath
                ' RefreshEdit pushes the new cell value into the editing control when the cell is
                ' being edited, so an open editor does not keep showing the old text.
                SystemsGridView.RefreshEdit() 'if file found draw overlays
            End If
        End If
    End Function
    ''' <summary>
    ''' Builds the grid rows from the embedded Systems resource, which holds five lines per system:
    ''' name, emulator, front end, a second front-end part, and status. The grid is expected to be
    ''' empty on entry, because counter doubles as the index of the row just added; rows already
    ''' present would make counter point at the wrong row.
    ''' </summary>
    Function loadSystems()

        Dim systemName As String 'can rewrite code to be more efficient but since its only needed once..will leave
        Dim emuText As String
        Dim frontEndText As String
        Dim systemsList As String
        Dim status As String

        ' The resource text is wrapped in a StringReader so TextFieldParser can consume it line by
        ' line like a file.
        systemsList = My.Resources.Systems

        Dim stringreader0 As New IO.StringReader(systemsList)
        Dim counter As Integer = 0
        ' Light green is the default text colour for every row; disabled rows override it for
        ' column 0 below.
        SystemsGridView.ForeColor = Color.LightGreen

        Using parser As New Microsoft.VisualBasic.FileIO.TextFieldParser(stringreader0)
            ' A Do ... Loop Until body runs at least once, so the first record is read before
            ' EndOfData is tested; the loop ends either on the sentinel line or when the resource
            ' runs out.
            Do
                ' read settings from super config file -  each system found proceed with data entry
                systemName = parser.ReadLine()
                ' The sentinel ends reading before a row is added, so no empty row appears for it,
                ' and anything after it in the resource is ignored.
                If systemName = "***Stop***" Then Exit Do
                SystemsGridView.Rows.Add() 'starts a new empty row to the DataGridView1
                SystemsGridView.Rows(counter).Cells(0).Value = systemName

                emuText = parser.ReadLine()
                SystemsGridView.Rows(counter).Cells(2).Value = emuText
                frontEndText = parser.ReadLine()
                SystemsGridView.Rows(counter).Cells(3).Value = frontEndText
                ' The fourth line of a record is joined to the front-end text with a space, so "A"
                ' followed by "B" gives "A B" in column 3; loadsettings later replaces this whole
                ' cell with the saved front-end line.
                SystemsGridView.Rows(counter).Cells(3).Value = SystemsGridView.Rows(counter).Cells(3).Value + " " + parser.ReadLine 'name of system
                status = parser.ReadLine()
                SystemsGridView.Rows(counter).Cells(4).Value = status

                ' Disabled rows get a read-only games-path cell and grey name text. Only the exact
                ' text "disabled" triggers this, so any other status leaves the row editable and
                ' green.
                If SystemsGridView.Rows(counter).Cells(4).Value = "disabled" Then
                    SystemsGridView.Rows(counter).Cells(1).ReadOnly = True
                    SystemsGridView.Rows(counter).Cells(0).Style.ForeColor = Color.DarkGray
                End If
                counter = counter + 1
            Loop Until parser.EndOfData
        End Using
    End Function
    ''' <summary>
    ''' Refills effectList with a leading "none" entry followed by the .png file names in the
    ''' artwork folder, so a saved index of 0 means no effect and 1 onward picks a file. When the
    ''' path box is empty or the folder does not exist, it returns before clearing, leaving any
    ''' earlier list contents in place.
    ''' </summary>
    Function loadartwork()
        If artworkPath.Text = "" Then
            Return Nothing
        End If
        Dim dir As System.IO.DirectoryInfo = New System.IO.DirectoryInfo(artworkPath.Text)
        If Not dir.Exists Then
            Return Nothing
        End If
        ' Only the top folder is searched. A stored index maps to a particular file only while the
        ' folder's png files and the order GetFiles lists them in stay the same.
        Dim files As System.IO.FileInfo() = dir.GetFiles("*.png")
        Dim file As System.IO.FileInfo

        effectList.Items.Clear()
        ' Adding "none" first fixes it at index 0, ahead of every file name.
        effectList.Items.Add("none")
        For Each file In files
            effectList.Items.Add(file.Name)
        Next
    End Function
    ''' <summary>
    ''' Reads the saved settings file in a fixed order, one value per line, and writes each value
    ''' into its control. Nothing in the file names a value, so every read, including the ones
    ''' discarded into settingValue, must stay in step with the order the file was written in. If
    ''' the folder or file is missing it returns at once, leaving controls and enabled states as
    ''' they were. Saved systems are only applied to rows loadSystems has already created.
    ''' </summary>
    Function loadsettings()
        Dim path As String = "C:\ProgramData\Talmenia Arcade\Arcade.set"
        Dim version As String
        Dim settingValue As String

        If System.IO.Directory.Exists("C:\ProgramData\Talmenia Arcade") = False Then
            Return Nothing
        End If
        If System.IO.File.Exists(path) = False Then
            Return Nothing
        End If

        ' The reader stays open through every section and is closed near the end, after the last
        ' read.
        Dim objReader As New System.IO.StreamReader(path)

        ' The first line is the format version; it decides below whether the extended path list
        ' and the later advanced video values are present.
        version = objReader.ReadLine 'ARCADE CONFIGURATION VERSION
        ' ParentMame holds the emulator base folder, used to build default paths for older files
        ' and the default bgfx path.
        ParentMame = objReader.ReadLine
        mamePathTxt.Text = objReader.ReadLine 'mame folder
        ' PathofMame keeps the emulator folder string as read, independent of later edits to the
        ' text box.
        PathofMame = mamePathTxt.Text
        romPathTXT.Text = objReader.ReadLine 'ROM DIRECTORY
        mameiniTxt.Text = objReader.ReadLine  'INI DIRECTORY
        cheatPathTxt.Text = objReader.ReadLine
        cfgPathTxt.Text = objReader.ReadLine
        nvramPathTxt.Text = objReader.ReadLine
        savestatePathTxt.Text = objReader.ReadLine
        snapshotPathTxt.Text = objReader.ReadLine
        diffPathTxt.Text = objReader.ReadLine
        biosPathTxt.Text = objReader.ReadLine
        artworkPath.Text = objReader.ReadLine
        hashPath.Text = objReader.ReadLine
        ' Versions are compared as strings, character by character, so "7.2" and "7.10" take this
        ' branch while "7.0" does not. Files at or above this version store nine more paths; older
        ' files have none, so those lines must not be read.
        If version >= "7.1" Then
            pluginsPathTxt.Text = objReader.ReadLine
            languagePathTxt.Text = objReader.ReadLine
            samplesPathTxt.Text = objReader.ReadLine
            ctrlrPathTxt.Text = objReader.ReadLine
            loosePathTxt.Text = objReader.ReadLine
            crosshairPathTxt.Text = objReader.ReadLine
            fontPathTxt.Text = objReader.ReadLine
            commentsPathTxt.Text = objReader.ReadLine
            inputPathTxt.Text = objReader.ReadLine
        Else
            ' For older files each path is derived from the base folder: with ParentMame set to
            ' D:\emu, the plugins box becomes D:\emu\plugins.
            pluginsPathTxt.Text = ParentMame + "\plugins"
            languagePathTxt.Text = ParentMame + "\language"
            samplesPathTxt.Text = ParentMame + "\samples"
            ctrlrPathTxt.Text = ParentMame + "\ctrlr"
            loosePathTxt.Text = ParentMame + "\software"
            crosshairPathTxt.Text = ParentMame + "\crosshair"
            fontPathTxt.Text = ParentMame + "\font"
            commentsPathTxt.Text = ParentMame + "\comments"
            inputPathTxt.Text = ParentMame + "\inp"
        End If

        ' The artwork path was set a few lines up, so the effect list is filled here, before the
        ' saved effect index is applied to it further down.
        Call loadartwork()
        ' For evaluates its upper bound once, so the count line is read a single time. The bound
        ' is inclusive, so a stored value of 3 reads four records of five lines each, 20 lines in
        ' all. A missing count line at end of file converts to 0 and still reads one record.
        For y As Integer = 0 To System.Convert.ToInt32(objReader.ReadLine) 'numsystems
            Dim systemName As String
            Dim gamePath As String
            Dim emuText As String
            Dim gameStatus As String
            Dim frontEND As String
            systemName = objReader.ReadLine 'system/core
            gamePath = objReader.ReadLine 'games path
            emuText = objReader.ReadLine 'emulator
            frontEND = objReader.ReadLine 'frontend
            gameStatus = objReader.ReadLine 'enabled/disabled
            ' Each saved record is matched by name against every grid row; records with no
            ' matching row are still read in full and then dropped, which keeps the reader in
            ' position.
            For p As Integer = 0 To (SystemsGridView.RowCount - 1)
                If SystemsGridView.Rows(p).Cells(0).Value = systemName Then
                    SystemsGridView.Rows(p).Cells(0).Value = systemName
                    SystemsGridView.Rows(p).Cells(1).Value = gamePath
                    SystemsGridView.Rows(p).Cells(2).Value = emuText
                    SystemsGridView.Rows(p).Cells(3).Value = frontEND
                    ' A row already marked enabled keeps that status, so the saved file can switch
                    ' a disabled system to enabled but never the reverse.
                    If SystemsGridView.Rows(p).Cells(4).Value = "enabled" Then 'dont overwrite
                    Else
                        SystemsGridView.Rows(p).Cells(4).Value = gameStatus
                    End If
                End If
            Next
        Next

        ' Every on/off option below follows the same rule: only the exact text "1" checks the box,
        ' and any other text, including an empty or missing line, clears it.
        settingValue = objReader.ReadLine 'autoframeskip
        If settingValue = "1" Then
            autoframeskipOpt.Checked = True
        Else
            autoframeskipOpt.Checked = False
        End If

        ' Frameskip, speed, processor count and similar numeric options are shown as the raw text
        ' read, with no range check.
        frameskipVal.Text = objReader.ReadLine 'frameskip

        settingValue = objReader.ReadLine 'throttle
        If settingValue = "1" Then
            throttleOpt.Checked = True
        Else
            throttleOpt.Checked = False
        End If
        speedVal.Text = objReader.ReadLine 'speed
        ' This line is consumed without being used so the reads that follow stay aligned.
        settingValue = objReader.ReadLine
        numprocVal.Text = objReader.ReadLine 'numProc
        settingValue = objReader.ReadLine 'rotate
        If settingValue = "1" Then
            rotateOpt.Checked = True
        Else
            rotateOpt.Checked = False
        End If
        settingValue = objReader.ReadLine 'switchres
        If settingValue = "1" Then
            resSwitchOpt.Checked = True
        Else
            resSwitchOpt.Checked = False
        End If
        settingValue = objReader.ReadLine 'window Mode
        If settingValue = "1" Then
            windowModeOpt.Checked = True
        Else
            windowModeOpt.Checked = False
        End If
        settingValue = objReader.ReadLine 'maximize
        If settingValue = "1" Then
            maxWindowOpt.Checked = True
        Else
            maxWindowOpt.Checked = False
        End If
        settingValue = objReader.ReadLine 'keepaspect
        If settingValue = "1" Then
            aspectOpt.Checked = True
        Else
            aspectOpt.Checked = False
        End If
        settingValue = objReader.ReadLine 'synced refresh
        If settingValue = "1" Then
            waitSyncOpt.Checked = True
        Else
            waitSyncOpt.Checked = False
        End If
        settingValue = objReader.ReadLine 'waitvsync
        If settingValue = "1" Then
            syncRefreshOpt.Checked = True
        Else
            syncRefreshOpt.Checked = False
        End If

        ' The stored number is used directly as the list position, so it has to lie within the
        ' list's item range.
        numScreensVal.SelectedIndex = System.Convert.ToInt32(objReader.ReadLine) 'numscreens -

        ' The line before the video index is skipped; only the index itself is applied.
        settingValue = objReader.ReadLine
        videoType.SelectedIndex = System.Convert.ToInt32(objReader.ReadLine) 'video

        ' Two lines are read here and only the second, the filter flag, is used.
        settingValue = objReader.ReadLine
        settingValue = objReader.ReadLine 'flters
        If settingValue = "1" Then
            filterOpt.Checked = True
        Else
            filterOpt.Checked = False
        End If

        prescaleVal.Text = objReader.ReadLine 'pre scale
        priorityVal.SelectedIndex = System.Convert.ToInt32(objReader.ReadLine) 'priority
        settingValue = objReader.ReadLine
        settingValue = objReader.ReadLine 'trippleBuffer
        If settingValue = "1" Then
            trippleBufferOpt.Checked = True
        Else
            trippleBufferOpt.Checked = False
        End If

        ' This index refers to the list loadartwork just built: 0 is "none", and higher values are
        ' png files in listed order.
        effectList.SelectedIndex = System.Convert.ToInt32(objReader.ReadLine) 'effect

        settingValue = objReader.ReadLine
        BrightnessSlider.Value = System.Convert.ToInt32(objReader.ReadLine) 'bright

        ' Slider values are stored as integers in tenths; dividing by 10 gives a Double converted
        ' to text, so a stored 15 shows as 1.5 in the current culture's number format.
        brightnessValue.Text = BrightnessSlider.Value / 10

        ContrastSlider.Value = System.Convert.ToInt32(objReader.ReadLine) 'contrast

        contrastValue.Text = ContrastSlider.Value / 10

        GammaSlider.Value = System.Convert.ToInt32(objReader.ReadLine) 'gamma

        gammaValue.Text = GammaSlider.Value / 10

        PauseBrightnessSlider.Value = System.Convert.ToInt32(objReader.ReadLine) 'pausebirgtness

        ' Pause brightness uses hundredths instead, so a stored 65 shows as 0.65.
        pausebrightnessValue.Text = PauseBrightnessSlider.Value / 100

        audioOutputVal.SelectedIndex = System.Convert.ToInt32(objReader.ReadLine) 'audio output

        samplerateVal.SelectedIndex = System.Convert.ToInt32(objReader.ReadLine) 'sample rate

        settingValue = objReader.ReadLine  'samples

        audiolatencyVal.Text = objReader.ReadLine 'latency
        settingValue = objReader.ReadLine 'syncin
        If settingValue = "1" Then
            cheatOpt.Checked = True
        Else
            cheatOpt.Checked = False
        End If

        settingValue = objReader.ReadLine 'observe input
        If settingValue = "1" Then
            quitOpt.Checked = True
        Else
            quitOpt.Checked = False
        End If

        settingValue = objReader.ReadLine 'mouse
        If settingValue = "1" Then
            mouseCursorOpt.Checked = True
        Else
            mouseCursorOpt.Checked = False
        End If

        settingValue = objReader.ReadLine 'lightgunmouse
        If settingValue = "1" Then
            mouseInputOpt.Checked = True
        Else
            mouseInputOpt.Checked = False
        End If
        settingValue = objReader.ReadLine 'joystick

        If settingValue = "1" Then
            joystickOpt.Checked = True
        Else
            joystickOpt.Checked = False
        End If

        settingValue = objReader.ReadLine 'coinok
        If settingValue = "1" Then
            coinlockoutOpt.Checked = True
        Else
            coinlockoutOpt.Checked = False
        End If

        settingValue = objReader.ReadLine 'multi keyboard
        If settingValue = "1" Then
            multikeyboardOpt.Checked = True
        Else
            multikeyboardOpt.Checked = False
        End If

        settingValue = objReader.ReadLine 'multi mouse
        If settingValue = "1" Then
            multimouseOpt.Checked = True
        Else
            multimouseOpt.Checked = False
        End If

        JoystickDeadZoneSlider.Value = CInt(objReader.ReadLine) 'joystick dead zone

        ' Dead zone is shown in tenths, so 5 shows 0.5, while saturation below uses hundredths, so
        ' 85 shows 0.85.
        JoystickDeadzoneValue.Text = JoystickDeadZoneSlider.Value / 10

        JoystickSaturationSlider.Value = CInt(objReader.ReadLine) 'joystick saturation

        joysticksaturationValue.Text = JoystickSaturationSlider.Value / 100

        ' This line does double duty. The exact text "3dScreen 0" marks a file with no advanced
        ' video section, so none of the following block is read and the bgfx path falls back to
        ' the base folder; any other text is taken as the uneven-stretch flag, and the full
        ' section follows.
        settingValue = objReader.ReadLine 'natural
        If settingValue = "3dScreen 0" Then 'switch for advanced video tab dont do anything to 3d
            'just skip reading
            BGFXPath.Text = ParentMame & "\bgfx"
        Else
            If settingValue = "1" Then 'uneven stretch
                unevenStretchOpt.Checked = True
            Else
                unevenStretchOpt.Checked = False
            End If

            settingValue = objReader.ReadLine 'uneven Stretch X
            If settingValue = "1" Then
                unevenStretchXOpt.Checked = True
            Else
                unevenStretchXOpt.Checked = False
            End If

            BGFXPath.Text = objReader.ReadLine
            ' The BGFX list and chain list positions are applied as indexes; the lines between and
            ' after them are read and discarded to keep alignment.
            BGFXList.SelectedIndex = System.Convert.ToInt32(objReader.ReadLine)
            settingValue = objReader.ReadLine
            settingValue = objReader.ReadLine
            BGFXChainsList.SelectedIndex = System.Convert.ToInt32(objReader.ReadLine)
            settingValue = objReader.ReadLine
            BGFXShadow.Text = objReader.ReadLine

            ' Within the advanced section, a version below 7.1 stops after the shadow mask line.
            ' The remaining video, network, input device and GLSL values are only read from newer
            ' files; otherwise their controls keep their current state.
            If version >= "7.1" Then 'bgfx LUT was implimented in 7.1
                BGFXLUT.Text = objReader.ReadLine

                settingValue = objReader.ReadLine 'refresh speed
                If settingValue = "1" Then
                    refreshSpeedOpt.Checked = True
                Else
                    refreshSpeedOpt.Checked = False
                End If

                settingValue = objReader.ReadLine 'uneven stretch Y
                If settingValue = "1" Then
                    unevenStretchYOpt.Checked = True
                Else
                    unevenStretchYOpt.Checked = False
                End If

                settingValue = objReader.ReadLine 'auto stretch xy
                If settingValue = "1" Then
                    autostretchXYOpt.Checked = True
                Else
                    autostretchXYOpt.Checked = False
                End If

                settingValue = objReader.ReadLine 'low latency
                If settingValue = "1" Then
                    lowLatencyOpt.Checked = True
                Else
                    lowLatencyOpt.Checked = False
                End If

                settingValue = objReader.ReadLine 'integer scaleing
                If settingValue = "1" Then
                    integerOverscanOpt.Checked = True
                Else
                    integerOverscanOpt.Checked = False
                End If

                settingValue = objReader.ReadLine 'rotate right
                If settingValue = "1" Then
                    rotateRightOpt.Checked = True
                Else
                    rotateRightOpt.Checked = False
                End If

                settingValue = objReader.ReadLine 'rotate left
                If settingValue = "1" Then
                    rotateLeftOpt.Checked = True
                Else
                    rotateLeftOpt.Checked = False
                End If

                settingValue = objReader.ReadLine 'auto rotate right
                If settingValue = "1" Then
                    autoRotateRightOpt.Checked = True
                Else
                    autoRotateRightOpt.Checked = False
                End If

                settingValue = objReader.ReadLine 'auto rotate left
                If settingValue = "1" Then
                    autoRotateLeftOpt.Checked = True
                Else
                    autoRotateLeftOpt.Checked = False
                End If

                settingValue = objReader.ReadLine 'flipX
                If settingValue = "1" Then
                    FlipXOpt.Checked = True
                Else
                    FlipXOpt.Checked = False
                End If

                settingValue = objReader.ReadLine 'FlipY
                If settingValue = "1" Then
                    FlipYOpt.Checked = True
                Else
                    FlipYOpt.Checked = False
                End If

                settingValue = objReader.ReadLine 'centerH
                If settingValue = "1" Then
                    centerHorzOpt.Checked = True
                Else
                    centerHorzOpt.Checked = False
                End If

                settingValue = objReader.ReadLine 'centerV 
                If settingValue = "1" Then
                    centerVertOpt.Checked = True
                Else
                    centerVertOpt.Checked = False
                End If

                ' These values are copied as raw text, so whatever the file holds appears in each
                ' box exactly as written.
                intScaleXValue.Text = objReader.ReadLine 'intScale X
                intScaleYValue.Text = objReader.ReadLine 'intScale Y
                beamMinWidthValue.Text = objReader.ReadLine 'integer
                beamMaxWidthValue.Text = objReader.ReadLine
                beamIntWeightVal.Text = objReader.ReadLine
                FlickerValue.Text = objReader.ReadLine
                portAudioAPIVal.Text = objReader.ReadLine
                portAudioDeviceVal.Text = objReader.ReadLine
                portAudioLatency.Text = objReader.ReadLine
                volumedBTxt.Text = objReader.ReadLine
                ' The volume is stored twice, once as text for the box and once as an integer for
                ' the volumedBVAL control, and each is read from its own line.
                volumedBVAL.Value = System.Convert.ToInt32(objReader.ReadLine)

                settingValue = objReader.ReadLine 'artwork Crop
                If settingValue = "1" Then
                    ArtWorkCropOpt.Checked = True
                Else
                    ArtWorkCropOpt.Checked = False
                End If

                settingValue = objReader.ReadLine 'plugins
                If settingValue = "1" Then
                    PluginsOpt.Checked = True
                Else
                    PluginsOpt.Checked = False
                End If

                settingValue = objReader.ReadLine 'comframesync
                If settingValue = "1" Then
                    CommFrameSyncOpt.Checked = True
                Else
                    CommFrameSyncOpt.Checked = False
                End If

                settingValue = objReader.ReadLine 'http server shared options
                If settingValue = "1" Then
                    httpserverOpt.Checked = True
                Else
                    httpserverOpt.Checked = False
                End If

                settingValue = objReader.ReadLine 'skip systeminfo
                If settingValue = "1" Then
                    skipSystemInfoOpt.Checked = True
                Else
                    skipSystemInfoOpt.Checked = False
                End If

                settingValue = objReader.ReadLine 'saveNVRAM
                If settingValue = "1" Then
                    nvramSaveOpt.Checked = True
                Else
                    nvramSaveOpt.Checked = False
                End If

                ' Network host and port values, the HTTP port and root, and the language name are
                ' plain text lines in this order.
                localHostTxt.Text = objReader.ReadLine 'local host
                localPortTxt.Text = objReader.ReadLine 'local port
                remoteHostTxt.Text = objReader.ReadLine
                remotePortTxt.Text = objReader.ReadLine
                httpPortTxt.Text = objReader.ReadLine
                httpRootTxt.Text = objReader.ReadLine
                languageTxt.Text = objReader.ReadLine

                settingValue = objReader.ReadLine 'lightgun
                If settingValue = "1" Then
                    lightgunOpt.Checked = True
                Else
                    lightgunOpt.Checked = False
                End If

                settingValue = objReader.ReadLine 'joystickcont
                If settingValue = "1" Then
                    joystickContOpt.Checked = True
                Else
                    joystickContOpt.Checked = False
                End If

                ' Each device list position is followed by a line that is skipped, so the file
                ' holds eight index-and-skip pairs here, ending with the mouse pair.
                paddleDeviceList.SelectedIndex = System.Convert.ToInt32(objReader.ReadLine) 'paddle
                settingValue = objReader.ReadLine
                adstickDeviceList.SelectedIndex = System.Convert.ToInt32(objReader.ReadLine) 'adstick
                settingValue = objReader.ReadLine
                pedaldeviceList.SelectedIndex = System.Convert.ToInt32(objReader.ReadLine) 'pedal
                settingValue = objReader.ReadLine
                dialdeviceList.SelectedIndex = System.Convert.ToInt32(objReader.ReadLine) 'dial
                settingValue = objReader.ReadLine
                trackballdeviceList.SelectedIndex = System.Convert.ToInt32(objReader.ReadLine) 'trackball
                settingValue = objReader.ReadLine
                lightgundeviceList.SelectedIndex = System.Convert.ToInt32(objReader.ReadLine) 'lightgun
                settingValue = objReader.ReadLine
                positionaldeviceList.SelectedIndex = System.Convert.ToInt32(objReader.ReadLine) 'positional
                settingValue = objReader.ReadLine
                mousedeviceList.SelectedIndex = System.Convert.ToInt32(objReader.ReadLine) 'mouse
                settingValue = objReader.ReadLine

                settingValue = objReader.ReadLine 'bilinear fliter
                If settingValue = "1" Then
                    bilinearFliterOpt.Checked = True
                Else
                    bilinearFliterOpt.Checked = False
                End If

                settingValue = objReader.ReadLine 'gl force power
                If settingValue = "1" Then
                    forcepowerOpt.Checked = True
                Else
                    forcepowerOpt.Checked = False
                End If

                settingValue = objReader.ReadLine 'gl NO TEXTURE RECTANAGLE 
                If settingValue = "1" Then
                    notextureRectOpt.Checked = True
                Else
                    notextureRectOpt.Checked = False
                End If

                settingValue = objReader.ReadLine 'gl VBO 
                If settingValue = "1" Then
                    vboOpt.Checked = True
                Else
                    vboOpt.Checked = False
                End If

                settingValue = objReader.ReadLine 'gl PBO 
                If settingValue = "1" Then
                    pboOpt.Checked = True
                Else
                    pboOpt.Checked = False
                End If
                settingValue = objReader.ReadLine 'gl GLSL 
                If settingValue = "1" Then
                    GLSLOpt.Checked = True
                Else
                    GLSLOpt.Checked = False
                End If
                settingValue = objReader.ReadLine 'gl GLSL FILTER 
                If settingValue = "1" Then
                    GLSLFilterOpt.Checked = True
                Else
                    GLSLFilterOpt.Checked = False
                End If

                ' After the prescale value come ten MAME shader paths, then ten screen shader
                ' paths, twenty lines in all.
                glslPrescaleVal.Text = objReader.ReadLine 'prscale
                glslMAME0.Text = objReader.ReadLine 'glsl path 0-9
                glslMAME1.Text = objReader.ReadLine
                glslMAME2.Text = objReader.ReadLine
                glslMAME3.Text = objReader.ReadLine
                glslMAME4.Text = objReader.ReadLine
                glslMAME5.Text = objReader.ReadLine
                glslMAME6.Text = objReader.ReadLine
                glslMAME7.Text = objReader.ReadLine
                glslMAME8.Text = objReader.ReadLine
                glslMAME9.Text = objReader.ReadLine
                glslScreen0.Text = objReader.ReadLine
                glslScreen1.Text = objReader.ReadLine
                glslScreen2.Text = objReader.ReadLine
                glslScreen3.Text = objReader.ReadLine
                glslScreen4.Text = objReader.ReadLine
                glslScreen5.Text = objReader.ReadLine
                glslScreen6.Text = objReader.ReadLine
                glslScreen7.Text = objReader.ReadLine
                glslScreen8.Text = objReader.ReadLine
                glslScreen9.Text = objReader.ReadLine
            End If


        End If
        ' One trailing line after the last section is consumed and ignored before the file is
        ' closed.
        settingValue = objReader.ReadLine
        objReader.Close()
        objReader = Nothing
        ' Reaching this point means the whole file was read without an exception; the early
        ' returns for a missing folder or file skip all of these lines and leave the buttons as
        ' they were.
        Button2.Enabled = True 'global enable file options after loading a settings file
        Button3.Enabled = True
        Button4.Enabled = True
        Button5.Enabled = True
        Button6.Enabled = True
        Button7.Enabled = True
        Button8.Enabled = True
        Button9.Enabled = True
        Button10.Enabled = True
        Button11.Enabled = True
        Button13.Enabled = True
        BGFXButton.Enabled = True
        PluginsBtn.Enabled = True
        languageBtn.Enabled = True
        samplesBtn.Enabled = True
        ctrlrBtn.Enabled = True
        looseBtn.Enabled = True
        crosshairBtn.Enabled = True
        fontBtn.Enabled = True
        commentsBtn.Enabled = True
        inputBtn.Enabled = True

        ' The path boxes are enabled together with the buttons. BGFXPath and the nine newer path
        ' boxes are included even for older files, where they hold the derived defaults.
        romPathTXT.Enabled = True 'enables all options once settings loaded.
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
    End Function
End Class

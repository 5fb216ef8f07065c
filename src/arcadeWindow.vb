' Lists games in a grid and starts an external emulator for the selected one. At load, setup reads
' a preferences file and a settings file under ProgramData, fills the grid with arcade titles
' looked up in an embedded name list, then adds a header row and the files of each enabled system
' folder. Rows are tied to launch data by position: machineName, romName, CommandForSystem and
' PathToConsoleRom are indexed by grid row. Any code that adds or removes a row must add or remove
' one entry in each list that kind of row uses. launchMAME builds a command line from the selected
' row plus the option string usersettings, which loadsettings assembles, then shows anything the
' process writes to standard error. Closing the settings dialog clears the grid and repeats the
' load.
Imports System.IO
Imports System.Environment
Imports System.ComponentModel
Imports System.Math
Imports System.Net

Public Class arcadeWindow
    ' Include fonts
    Private AppDataFolder As String = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), My.Application.Info.AssemblyName)
    ''' <summary>
    ''' The font file that checkFont writes from resources and then loads into pfc.
    ''' </summary>
    Private FontFilePath As String = System.IO.Path.Combine(AppDataFolder, "Arcade Classic.ttf")
    ''' <summary>
    ''' Holds the font loaded from disk. Fonts built from it are given to the grid and the label,
    ''' and arcadeWindow_FormClosing disposes it.
    ''' </summary>
    Dim pfc As New Drawing.Text.PrivateFontCollection

    '   System
    '   ========
    '   System_ROMS
    '   Command
    Dim SystemName As New ArrayList
    ''' <summary>
    ''' SystemName, SystemRomPath, SystemCompany, SystemCommand and SystemEnabled are appended in
    ''' lockstep by loadsettings, so one index picks the same system slot in each. console_loader
    ''' passes that slot index to loadConsoles, which uses it to read SystemCommand.
    ''' </summary>
    Dim SystemRomPath As New ArrayList
    ''' <summary>
    ''' Indexed by grid row, not by system slot. Arcade rows and header rows hold "null"; console
    ''' rows hold the folder the file was found in, and launchMAME joins the cell text to it.
    ''' </summary>
    Dim PathToConsoleRom As New ArrayList
    Dim SystemCompany As New ArrayList
    Dim SystemCommand As New ArrayList
    ''' <summary>
    ''' Indexed by grid row like PathToConsoleRom. Console rows hold the command text of their
    ''' system, which launchMAME puts first in the arguments and compares against fixed strings to
    ''' pick the argument layout.
    ''' </summary>
    Dim CommandForSystem As New ArrayList
    ''' <summary>
    ''' Only the exact text "enabled" makes console_loader load a slot. Placeholder and arcade slots
    ''' hold "null", so they are always skipped.
    ''' </summary>
    Dim SystemEnabled As New ArrayList
    ''' <summary>
    ''' loadConsoles sets this to the folder of one particular system. launchMAME uses it to find
    ''' the card file it adds for the "pce -cdrom" command.
    ''' </summary>
    Dim T16Path As String

    ''' <summary>
    ''' Downloads a text file holding one version number and compares it with this assembly's
    ''' Major.Minor. UpdateWin opens modally only when the remote number is larger. Any failure
    ''' (network, bad response) ends in a message box, and nothing else changes.
    ''' </summary>
    Function UpdateCheck()
        Dim verCheck As String
        Try
            Dim linkpath As String = "http://updates.example/versions/win/app_vrs.txt"
            Dim client As New WebClient()
            Dim reader As New StreamReader(client.OpenRead(linkpath))
            ' Str puts a leading space before a non-negative number, which is why each part is
            ' trimmed. Major 7 and Minor 1 give "7.1".
            Dim version As String = Str(My.Application.Info.Version.Major).Trim & "." & Str(My.Application.Info.Version.Minor).Trim
            verCheck = reader.ReadToEnd()
            ' Val reads the leading numeric part of each string. A local "7.1" against a remote
            ' "7.2" compares 7.1 < 7.2 and opens the dialog. Remote text that does not start with
            ' a number gives 0, so no dialog opens.
            If Val(version) < Val(verCheck) Then
                UpdateWin.ShowDialog()
            End If
            reader.Close()
        Catch ex As Exception
            MsgBox("Unable to check for updates." & Environment.NewLine & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Walks every system slot in order and calls loadConsoles for each enabled slot that is not
    ''' arcade padding, passing the slot's folder, name and index. Rows are appended after the rows
    ''' already in the grid; nothing is cleared here.
    ''' </summary>
    Function console_loader()
        If SystemName.Count <> -1 Then
            For counter = 0 To (SystemName.Count - 1)
                ' With two arcade rows, slots 0 and 1 are "Arcade" and slot 2 is a "null"
                ' placeholder, so the first system loaded is slot 3.
                If SystemName.Item(counter) <> "Arcade" AndAlso SystemEnabled.Item(counter) = "enabled" Then
                    loadConsoles(SystemRomPath.Item(counter), SystemName.Item(counter), counter)
                End If
            Next counter
        End If
    End Function

    ''' <summary>
    ''' Runs once from the Load event, and the order matters. Fonts are set before rows are added.
    ''' Preferences are read before settings, because LoadArcade decides whether loadsettings lists
    ''' arcade games and LoadSystems decides whether console folders are listed afterwards.
    ''' </summary>
    Function setup()
        Dim filetocheck As String = "C:\ProgramData\Talmenia Arcade\Arcade.set"
        ' When the ProgramData folder or the settings file is missing, the settings dialog opens
        ' first so that loadsettings can find a file. If no file exists after the dialog closes,
        ' loadsettings returns without loading anything.
        If Not IO.Directory.Exists("C:\ProgramData\Talmenia Arcade") Or IO.File.Exists(filetocheck) = False Then
            MsgBox("The Paths need to be set in Settings window before you can continue.")
            settingsWindow.ShowDialog()
            settingsWindow.Dispose()
        End If
        ' Default for the sound flag. loadPrefs replaces it only when the preferences file exists.
        useSoundFx = True
        checkFont()
        ' Creates the folders loadPrefs looks in. loadPrefs keeps the defaults when it finds no
        ' preferences file.
        createPrefs()
        loadPrefs()
        If useSoundFx = True Then
            ' Background play lets loading go on while the start sound plays.
            My.Computer.Audio.Play(My.Resources.coin, AudioPlayMode.Background)
        End If
        loadsettings()
        ' Console folders are listed only when an arcade ROM path is set and the preferences allow
        ' systems.
        If PathToRom <> "" Then
            If LoadSystems = True Then
                console_loader()
                loadOtherDevices()
            End If
        End If

    End Function

    Function doesnotwork_loadOtherDevices()
    End Function

    Function loadOtherDevices()


    End Function

    ''' <summary>
    ''' Lists every file in consolerompath as a grid row for system sys_name, preceded by one header
    ''' row. Each file row first gets its entries in CommandForSystem, PathToConsoleRom and
    ''' machineName. If its extension fails the check for this system, the row and those three
    ''' entries are then removed together. A missing folder shows a message and adds nothing. ind is
    ''' the system slot whose command is copied to each row.
    ''' </summary>
    Function loadConsoles(ByVal consolerompath As String, ByVal sys_name As String, ByVal ind As Integer)

        Dim sys_path As New DirectoryInfo(consolerompath)
        Dim lastsys As String

        If sys_path.Exists = False Then
            Dim msgphrase As String = "Can't find path for " & sys_name & Environment.NewLine & consolerompath
            MsgBox(msgphrase)

            Return Nothing
        End If

        Dim roms() As FileInfo = sys_path.GetFiles
        ' Hidden as soon as the folder exists, even if it holds no files.
        NoGamesLabel.Visible = False
        For Each rom As FileInfo In roms

            ' lastsys starts as Nothing and is set to sys_name at the end of each pass, so the
            ' header is added only before the first file: at most one header per call. It stays
            ' even if every file is filtered out later. The header's "null" entries keep the
            ' grid-row lists aligned, and launchMAME treats "null" as not launchable.
            If lastsys <> sys_name Then
                Gamelist_Grid.Rows.Add()
                Gamelist_Grid.Rows(Gamelist_Grid.RowCount - 1).Cells(0).Value = "***** " & sys_name & " *****"
                Gamelist_Grid.Rows(Gamelist_Grid.RowCount - 1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                machineName.Add("null")
                CommandForSystem.Add("null")
                PathToConsoleRom.Add("null")
            End If
            Dim gn As String = rom.Name
            ' Remembers this folder for launchMAME, which looks for the card file here.
            If sys_name = "TurboGrafx 16" Then
                T16Path = consolerompath
            End If
            ' For this system the row shows the file name up to its first dot, so "abc.zip"
            ' becomes "abc". launchMAME passes that bare name and puts the folder on -rompath
            ' instead of building a file path.
            If sys_name = "NEO-GEO AES" Then
                Dim fi() As String = Split(rom.Name, ".", 2)
                gn = fi(0)
                Gamelist_Grid.Rows.Add()
                Gamelist_Grid.Rows(Gamelist_Grid.RowCount - 1).Cells(0).Value = gn
                ' This style is set on the whole grid, so it centres every cell. The header row
                ' keeps its left alignment because a row style overrides the grid default.
                Gamelist_Grid.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            Else

                Gamelist_Grid.Rows.Add()
                Gamelist_Grid.Rows(Gamelist_Grid.RowCount - 1).Cells(0).Value = gn
                Gamelist_Grid.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            End If

            ' Copied by slot index, so every row of this system launches with the same command
            ' text.
            CommandForSystem.Add(SystemCommand.Item(ind))
            PathToConsoleRom.Add(consolerompath)
            lastsys = sys_name
            ' At this point the new row has one entry in each grid-row list. The filters below
            ' remove the last grid row and the last entry of each list together, which keeps row N
            ' matched to entry N.
            machineName.Add(sys_name)
            ' Takes the last four characters: "game.nes" gives ".nes". Only four-character
            ' extensions can match. A name shorter than four characters is taken whole.
            Dim romCheckExtentions As String = (Strings.Right(gn, 4))

            ' Allow-list: only names ending ".fds" or ".zip" keep their row.
            If sys_name = "Famicom Disk System" Then
                If romCheckExtentions = ".fds" Or romCheckExtentions = ".zip" Then
                Else
                    Gamelist_Grid.Rows.RemoveAt(Gamelist_Grid.RowCount() - 1)
                    CommandForSystem.RemoveAt(CommandForSystem.Count() - 1)
                    PathToConsoleRom.RemoveAt(PathToConsoleRom.Count() - 1)
                    machineName.RemoveAt(machineName.Count() - 1)
                End If
            End If

            ' Allow-list for two system names: only ".nes" and ".zip" files keep their row.
            If sys_name = "Nintendo Entertainment System" Or sys_name = "Nintendo Entertainment System (PAL)" Then
                If romCheckExtentions = ".nes" Or romCheckExtentions = ".zip" Then
                Else
                    Gamelist_Grid.Rows.RemoveAt(Gamelist_Grid.RowCount() - 1)
                    CommandForSystem.RemoveAt(CommandForSystem.Count() - 1)
                    PathToConsoleRom.RemoveAt(PathToConsoleRom.Count() - 1)
                    machineName.RemoveAt(machineName.Count() - 1)
                End If
            End If
            ' Deny-list, the opposite of the checks above: the listed extensions are removed and
            ' every other file stays.
            If sys_name = "TurboGrafx 16" Then
                If romCheckExtentions = ".cue" Or romCheckExtentions = ".iso" Or romCheckExtentions = ".cdr" Or romCheckExtentions = ".chd" Or romCheckExtentions = ".gdi" Or romCheckExtentions = ".bin" Or romCheckExtentions = ".nfo" Then
                    Gamelist_Grid.Rows.RemoveAt(Gamelist_Grid.RowCount() - 1)
                    CommandForSystem.RemoveAt(CommandForSystem.Count() - 1)
                    PathToConsoleRom.RemoveAt(PathToConsoleRom.Count() - 1)
                    machineName.RemoveAt(machineName.Count() - 1)
                End If
            End If
            ' Deny-list: ".bin", ".zip" and ".nfo" rows are removed and everything else is kept.
            If sys_name = "TurboGrafx 16 CD" Then
                If romCheckExtentions = ".bin" Or romCheckExtentions = ".zip" Or romCheckExtentions = ".nfo" Then
                    Gamelist_Grid.Rows.RemoveAt(Gamelist_Grid.RowCount() - 1)
                    CommandForSystem.RemoveAt(CommandForSystem.Count() - 1)
                    PathToConsoleRom.RemoveAt(PathToConsoleRom.Count() - 1)
                    machineName.RemoveAt(machineName.Count() - 1)
                End If
            End If
            If sys_name = "CD-i" Then
                If romCheckExtentions = ".bin" Or romCheckExtentions = ".zip" Or romCheckExtentions = ".nfo" Then
                End If
            End If
            ' Allow-list of disc-image extensions for two system names. "game.cue" keeps its row
            ' and "game.bin" loses it.
            If sys_name = "NEO-GEO CDZ" Or sys_name = "NEO-GEO CDZ (Japan)" Then
                If romCheckExtentions = ".chd" Or romCheckExtentions = ".cue" Or romCheckExtentions = ".toc" Or romCheckExtentions = ".nrg" Or romCheckExtentions = ".gdi" Or romCheckExtentions = ".iso" Or romCheckExtentions = ".cdr" Then
                Else
                    Gamelist_Grid.Rows.RemoveAt(Gamelist_Grid.RowCount() - 1)
                    CommandForSystem.RemoveAt(CommandForSystem.Count() - 1)
                    PathToConsoleRom.RemoveAt(PathToConsoleRom.Count() - 1)
                    machineName.RemoveAt(machineName.Count() - 1)
                End If
            End If
            ' The same disc-image allow-list, applied to four system names.
            If sys_name = "Playstation" Or sys_name = "Playstation (Japan)" Or sys_name = "Playstation (PAL)" Or sys_name = "Playstation (Asia)" Then
                If romCheckExtentions = ".chd" Or romCheckExtentions = ".cue" Or romCheckExtentions = ".toc" Or romCheckExtentions = ".nrg" Or romCheckExtentions = ".gdi" Or romCheckExtentions = ".iso" Or romCheckExtentions = ".cdr" Then
                Else
                    Gamelist_Grid.Rows.RemoveAt(Gamelist_Grid.RowCount() - 1)
                    CommandForSystem.RemoveAt(CommandForSystem.Count() - 1)
                    PathToConsoleRom.RemoveAt(PathToConsoleRom.Count() - 1)
                    machineName.RemoveAt(machineName.Count() - 1)
                End If
            End If


        Next


    End Function


    Function saveBackgrounds()

        Dim savePath As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Talmenia Arcade\Skins"
        If IO.Directory.Exists(savePath) Then
            If IO.File.Exists(Path.Combine(savePath, "Arcade_Skin_002.png")) Then
                Return Nothing
            Else
                Dim imgpath2 As String = Path.Combine(savePath, "Arcade_Skin_003.png")
                Dim imgpath3 As String = Path.Combine(savePath, "Arcade_Skin_004.png")
                Dim imgpath4 As String = Path.Combine(savePath, "Arcade_Skin_005.png")
                Dim imgpath5 As String = Path.Combine(savePath, "Arcade_Skin_006.png")
                Dim imgpath6 As String = Path.Combine(savePath, "Arcade_Skin_007.png")
                Dim imgpath7 As String = Path.Combine(savePath, "Arcade_Skin_008.png")
                Dim imgpath8 As String = Path.Combine(savePath, "Arcade_Skin_009.png")
                Dim imgpath9 As String = Path.Combine(savePath, "Arcade_Skin_010.png")
                Dim imgpath10 As String = Path.Combine(savePath, "Arcade_Skin_011.png")
            End If

        End If


    End Function


    ''' <summary>
    ''' Reads the preferences file line by line: version, sound, arcade, systems, scrollbar, an
    ''' unread line, skin, update check. A missing folder or file leaves every current value as it
    ''' is. Each flag is on only when its line is exactly "1", so a line missing at the end of the
    ''' file (ReadLine gives Nothing) counts as off. The update line works the other way.
    ''' </summary>
    Function loadPrefs()
        Dim filetocheck As String = "C:\ProgramData\Talmenia Arcade\Arcade.prefs"
        If Not IO.Directory.Exists("C:\ProgramData\Talmenia Arcade") Then
            Return Nothing
        Else
            If Not IO.File.Exists(filetocheck) Then
                Return Nothing
            Else
                Dim reader As IO.StreamReader = New IO.StreamReader(filetocheck)
                Dim Line As String
                ' The version line is read only to move past it; it is never compared.
                Line = reader.ReadLine() 'version

                Dim prefVal = reader.ReadLine()
                If prefVal = "1" Then
                    useSoundFx = True
                Else
                    useSoundFx = False
                End If

                prefVal = reader.ReadLine()
                If prefVal = "1" Then
                    LoadArcade = True
                Else
                    LoadArcade = False
                End If

                prefVal = reader.ReadLine()
                If prefVal = "1" Then
                    LoadSystems = True
                Else
                    LoadSystems = False
                End If

                prefVal = reader.ReadLine()
                If prefVal = "1" Then
                    ' "1" shows a vertical scrollbar on the grid; anything else hides both
                    ' scrollbars.
                    Gamelist_Grid.ScrollBars = ScrollBars.Vertical
                Else
                    Gamelist_Grid.ScrollBars = ScrollBars.None
                End If

                ' This line is read only to reach the skin line that follows.
                prefVal = reader.ReadLine()

                prefVal = reader.ReadLine()
                ' "default" uses the built-in skin, as does a skin file deleted or renamed since.
                ' Any other value is taken as a file name in the user's Skins folder.
                Dim skinFile As String = Path.Combine("C:\Users\" & System.Windows.Forms.SystemInformation.UserName & "\Documents\Talmenia Arcade\Skins", prefVal)
                If prefVal = "default" OrElse Not File.Exists(skinFile) Then
                    BackgroundImage = My.Resources.Arcade_Skin
                Else
                    ' Image.FromFile keeps the skin file locked while the image is in use.
                    BackgroundImage = Image.FromFile(skinFile)
                End If

                prefVal = reader.ReadLine()
                ' Only an exact "0" turns update checks off, so a missing line leaves them on.
                If prefVal = "0" Then
                    CheckForUpdates = False
                Else
                    CheckForUpdates = True
                End If

                reader.Close()
            End If
        End If
    End Function

    ''' <summary>
    ''' Makes sure the Skins folder under the user's Documents and the ProgramData folder exist. It
    ''' returns as soon as the Skins folder is found, so the ProgramData folder is created only on a
    ''' run that also created the Skins folder. It does not write a preferences file.
    ''' </summary>
    Function createPrefs()
        ' Create skins folder
        Dim savePath As String = "C:\Users\" & System.Windows.Forms.SystemInformation.UserName & "\Documents\Talmenia Arcade\Skins"
        If IO.Directory.Exists(savePath) Then
            Return Nothing
        Else
            IO.Directory.CreateDirectory(savePath)
        End If
        Dim filetocheck As String = "C:\ProgramData\Talmenia Arcade\Arcade.prefs"
        Dim dirn As String = "C:\ProgramData\Talmenia Arcade"

        If Not IO.Directory.Exists(dirn) Then
            ' loadPrefs and loadsettings both check this folder before reading their files.
            IO.Directory.CreateDirectory(dirn)
        End If
        If IO.File.Exists(filetocheck) Then
            Return Nothing
        Else

        End If
    End Function
    ''' <summary>
    ''' Launches the selected row. Arcade rows use romName for the file; console rows use the cell
    ''' text, the system command and the row's folder. Header rows, and rows whose category is
    ''' switched off in preferences, only play a sound. The call blocks until the emulator's error
    ''' stream closes.
    ''' </summary>
    Function launchMAME()

        Dim tempRomname As String
        ' Runs when there is no emulator path or no selected row.
        If PathTOMAME = "" Or IsNothing(Gamelist_Grid.CurrentRow) Then
            MsgBox("NO GAME SELECTED")
        Else
            ' machineName is read at the current row index. Arcade rows are the first rows of the
            ' grid because loadROMS clears it before adding them.
            If LoadArcade = True And machineName.Item(Gamelist_Grid.CurrentCell.RowIndex) = "Arcade" Then

                If useSoundFx Then
                    ' WaitToComplete blocks until the sound ends, so it finishes before the
                    ' emulator starts.
                    My.Computer.Audio.Play(My.Resources.PowerUp, AudioPlayMode.WaitToComplete)
                End If
                Dim p As New Process()

                ' With PathToRom "D:\r", a romName of "abc.zip" and PathToBIOS "D:\b", the
                ' arguments are " D:\r\abc.zip -rompath D:\r;D:\b\ " followed by usersettings.
                ' romName matches the row index because it gets an entry only for each arcade row
                ' actually added.
                Dim ps As New ProcessStartInfo(PathTOMAME, " " & PathToRom & "\" &
                    romName.Item(Gamelist_Grid.CurrentCell.RowIndex) & " -rompath " & PathToRom & ";" &
                    PathToBIOS & "\ " & usersettings)
                ' Shell execution must be off for the standard streams to be redirected.
                ps.UseShellExecute = False
                ps.ErrorDialog = False
                ps.RedirectStandardError = True
                ps.RedirectStandardInput = True
                ps.RedirectStandardOutput = False

                p.StartInfo = ps
                p.Start()
                Dim logsleft As String
                ' ReadToEnd blocks the UI thread until the process closes its error stream,
                ' normally when it exits, so the window does not respond while a game runs.
                Using outputReader As StreamReader = p.StandardError
                    logsleft = outputReader.ReadToEnd()
                End Using

                ' An empty read gives "", which equals vbNullString in VB comparisons. Any text at
                ' all, even a warning, produces the message.
                If logsleft <> vbNullString Then
                    MsgBox("MAME reported an error. " & Environment.NewLine & logsleft)
                End If
            ElseIf LoadSystems = True And machineName.Item(Gamelist_Grid.CurrentCell.RowIndex) <> "null" And machineName.Item(Gamelist_Grid.CurrentCell.RowIndex) <> "Arcade" Then

                If useSoundFx Then
                    My.Computer.Audio.Play(My.Resources.PowerUp, AudioPlayMode.WaitToComplete)
                End If
                ' For console rows the cell holds the file name, or the bare name for the dotless
                ' system; Trim removes any surrounding spaces.
                tempRomname = Gamelist_Grid.CurrentCell.Value
                tempRomname = tempRomname.Trim
                Dim p As New Process()

                Dim ps As New ProcessStartInfo()

                ps.FileName = PathTOMAME

                ' An exact match on the stored command text. The disc file is passed in quotes,
                ' and "-cart" adds CDSuperSystemCard.zip from the folder saved in T16Path.
                If CommandForSystem.Item(Gamelist_Grid.CurrentCell.RowIndex) = "pce -cdrom" Then
                    ps.Arguments = " " & CommandForSystem.Item(Gamelist_Grid.CurrentCell.RowIndex) & " " & Chr(34) & PathToConsoleRom.Item(Gamelist_Grid.CurrentCell.RowIndex) & "\" & tempRomname & Chr(34) & " -cart " & Chr(34) & T16Path & "\CDSuperSystemCard.zip" & Chr(34) & " -rompath " & PathToBIOS & "\ " & usersettings
                ElseIf CommandForSystem.Item(Gamelist_Grid.CurrentCell.RowIndex) = "aes -cart" Then
                    ' The bare name is passed without a path. The row's folder and the BIOS folder
                    ' share one quoted -rompath value so the emulator can find the game by name.
                    Dim tempName As String = Gamelist_Grid.CurrentCell.Value
                    tempName = tempName.Trim
                    ps.Arguments = " " & CommandForSystem.Item(Gamelist_Grid.CurrentCell.RowIndex) & " " & Chr(34) & tempName & Chr(34) & " -rompath " & Chr(34) & PathToConsoleRom.Item(Gamelist_Grid.CurrentCell.RowIndex) & "\" & ";" & PathToBIOS & "\ " & Chr(34) & usersettings
                Else
                    ' General layout. For command "sys -cart", folder "D:\c", cell "g.bin" and
                    ' BIOS "D:\b", the arguments are ` sys -cart "D:\c\g.bin" -rompath D:\b\ `
                    ' followed by usersettings.
                    ps.Arguments = " " & CommandForSystem.Item(Gamelist_Grid.CurrentCell.RowIndex) & " " & Chr(34) & PathToConsoleRom.Item(Gamelist_Grid.CurrentCell.RowIndex) & "\" & tempRomname & Chr(34) & " -rompath " & PathToBIOS & "\ " & usersettings
                End If
                ps.UseShellExecute = False
                ps.ErrorDialog = False
                ps.RedirectStandardError = True
                ps.RedirectStandardInput = True
                ps.RedirectStandardOutput = False

                p.StartInfo = ps
                p.Start()

                Dim logsleft As String
                Using outputReader As StreamReader = p.StandardError
                    logsleft = outputReader.ReadToEnd()
                End Using

                If logsleft <> vbNullString Then
                    MsgBox("MAME reported an error. " & Environment.NewLine & logsleft)
                End If
            Else
                ' Play sound when clicking a console system title
                ' It is not a game in the Arcade category.
                My.Computer.Audio.Play(My.Resources.bump, AudioPlayMode.Background)
            End If


        End If
    End Function


    ''' <summary>
    ''' Rebuilds all launch data from the settings file, which is read strictly by position: every
    ''' ReadLine consumes the next line, so inserting or removing a field moves every field after
    ''' it. The file gives the emulator path, ROM and BIOS folders, the system records, and dozens
    ''' of options that become usersettings. Without the folder or the file it returns and changes
    ''' nothing.
    ''' </summary>
    Function loadsettings()
        Dim filetocheck As String = "C:\ProgramData\Talmenia Arcade\Arcade.set"
        If Not IO.Directory.Exists("C:\ProgramData\Talmenia Arcade") Or Not IO.File.Exists(filetocheck) Then
            Return Nothing
        Else
            SystemName.Clear()
            SystemRomPath.Clear()
            SystemCommand.Clear()
            SystemCommand.Clear()
            SystemEnabled.Clear()

            ' These lists follow the grid rows, which are rebuilt below (loadROMS) or by the
            ' caller, so they start empty again.
            CommandForSystem.Clear()
            PathToConsoleRom.Clear()
            romName.Clear()
            machineName.Clear()

            Dim valuesfromsettings As String
            ' Each option below is appended with a leading space, so the finished string can
            ' follow any argument directly.
            usersettings = ""
            Dim reader As IO.StreamReader = New IO.StreamReader(filetocheck)
            'Load the settings from file, Declair other nassesarly vars
            Dim Line As String
            Dim lastSystemIndex, index2, index3 As Integer
            line = reader.ReadLine()
            ' Compared as text, not as numbers. An older file only prompts the user; reading goes
            ' on.
            If line < "7.1" Then
                MsgBox("Settings needs to be updated." + vbCrLf + "Make any changes you want and/or click save.")
            End If

            ' The second line is read only to move past it.
            Line = reader.ReadLine()
            ' Graphics and Video Settings

            PathTOMAME = reader.ReadLine()          ' "Y:\games\mame\mame.exe" 
            ' An empty value here means no arcade folder; it is tested after the path lines.
            PathToRom = reader.ReadLine()           ' "PathToRom": "Y:\games\mame\roms"
            ' The fifth line is read only to move past it.
            line = reader.ReadLine()

            ' "RefreshSpeed": "0",
            ' "Cheatpath": "Y:\games\mame\cheat",
            usersettings = usersettings & " -cheatpath  " & reader.ReadLine()

            ' "configDir": "Y:\games\mame\cfg",
            usersettings = usersettings & " -cfg_directory " & reader.ReadLine()
            ' "NVRAMdir": "Y:\games\mame\nvram",
            usersettings = usersettings & " -nvram_directory " & reader.ReadLine()

            ' "SaveStateDir": "Y:\games\mame\sta",
            usersettings = usersettings & " -state_directory  " & reader.ReadLine()

            ' "SnapshotDir": "Y:\games\mame\snap",
            usersettings = usersettings & " -snapshot_directory " & reader.ReadLine()

            ' "DiffDir": "Y:\games\mame\diff",
            usersettings = usersettings & " -diff_directory " & reader.ReadLine()

            ' PathToBIOS = "Y:\games\mame\bios"
            PathToBIOS = reader.ReadLine()

            ' "ArtPath": "Y:\games\mame\artwork",
            usersettings = usersettings & " -artpath " & reader.ReadLine()

            ' "HashPath": "Y:\games\mame\hash"
            usersettings = usersettings & " -hashpath " & reader.ReadLine()

            ' A text comparison. When it passes, nine more path lines are read, so the layout of
            ' the rest of the file depends on this test.
            If version >= "7.1" Then
                ' "PluginsPath": "Y:\games\mame\plugins",
                usersettings = usersettings & " -pluginspath " & reader.ReadLine()
                '  "LanguagePath":"Y:\games\mame\language",
                usersettings = usersettings & " -languagepath " & reader.ReadLine()
                '  "SamplesPath":" Y:\games\mame\samples",
                usersettings = usersettings & " -samplepath " & reader.ReadLine()
                '  "ConrolluerPath": "Y:\games\mame\ctrlr",
                usersettings = usersettings & " -ctrlrpath " & reader.ReadLine()
                '  "SoftwarePath": "Y:\games\mame\software",
                usersettings = usersettings & " -swpath " & reader.ReadLine()
                '  "CrosshairPath": "Y:\games\mame\crosshair"
                usersettings = usersettings & " -crosshairpath " & reader.ReadLine()
                ' "FontPath": "Y:\games\mame\font",
                usersettings = usersettings & " -fontpath " & reader.ReadLine()
                '  "CommentDir": "Y:\games\mame\comments",
                usersettings = usersettings & " -comment_directory " & reader.ReadLine()
                '  "InpDir": "Y:\games\mame\inp"

                usersettings = usersettings & " -input_directory " & reader.ReadLine()

            End If

            ' With no arcade path the grid is disabled. When LoadArcade is off, arcade listing is
            ' skipped and romName stays empty.
            If PathToRom = "" Then
                NoGamesLabel.Visible = True
                Gamelist_Grid.Enabled = False
            Else
                If LoadArcade Then
                    loadROMS()
                End If

            End If

            ' The number of system records minus one. A missing line converts to 0, which still
            ' reads one record.
            lastSystemIndex = Convert.ToInt32(reader.ReadLine())

            ' Runs once per arcade row that loadROMS added.
            For index2 = 1 To romName.Count
                ' Create default ARCADE
                SystemName.Add("Arcade")
                ' These padding entries give arcade rows 0 to n-1 their "null" entries, so console
                ' rows appended later get entries at their own row numbers.
                SystemRomPath.Add("null")
                SystemCompany.Add("null")
                SystemCommand.Add("null")
                SystemEnabled.Add("null")
                CommandForSystem.Add("null")
                PathToConsoleRom.Add("null")

            Next index2

            ' The loop runs from 0 to lastSystemIndex, so it reads lastSystemIndex + 1 records of
            ' five lines each: 3 gives 4 records and 20 lines.
            For index3 = 0 To lastSystemIndex
                ' Each record is five lines: name, ROM folder, company, command, enabled flag.
                Dim recordName As String = reader.ReadLine
                Dim recordRomPath As String = reader.ReadLine
                Dim recordCompany As String = reader.ReadLine
                Dim recordCommand As String = reader.ReadLine
                Dim recordEnabled As String = reader.ReadLine

                ' A record with an empty folder line adds nothing, but its five lines have already
                ' been read, so the position stays correct.
                If recordRomPath = vbNullString Then


                Else
                    ' Each kept record takes two slots: a "null" placeholder, then the record.
                    ' With two arcade rows, slots 0–1 are "Arcade", 2 is a placeholder, 3 the
                    ' first record, 4 a placeholder, 5 the second record.
                    SystemName.Add("null")
                    SystemRomPath.Add("null")
                    SystemCompany.Add("null")
                    SystemCommand.Add("null")
                    SystemEnabled.Add("null")

                    SystemName.Add(recordName)
                    SystemRomPath.Add(recordRomPath)

                    SystemCompany.Add(recordCompany)
                    SystemCommand.Add(recordCommand)
                    SystemEnabled.Add(recordEnabled)

                End If

            Next index3

            ' "AutoFrameskip": "0",
            Line = reader.ReadLine()
            ' From here on, toggles follow one pattern: exactly "1" adds the option and anything
            ' else adds its "no" form.
            If Line = "1" Then
                usersettings = usersettings & " -autoframeskip "
            Else
                usersettings = usersettings & " -noautoframeskip "
            End If

            ' "Frameskip": "0",
            usersettings = usersettings & " -frameskip " & reader.ReadLine()

            ' "SleepThrottle": "0",
            Line = reader.ReadLine()
            If Line = "1" Then
                usersettings = usersettings & " -throttle "
            Else
                usersettings = usersettings & "  -nothrottle "
            End If

            ' "Speed": "1",
            usersettings = usersettings & " -speed  " & reader.ReadLine()

            ' "AllowYMzToggle": "0",
            line = reader.ReadLine()

            ' "SMP": "0",
            usersettings = usersettings & " -numprocessors " & reader.ReadLine()

            ' "RotateScreens": "1",
            Line = reader.ReadLine()

            ' "1" adds -rotate; any other value adds -norotate.
            If Line = "1" Then
                usersettings = usersettings & " -rotate "
            Else
                usersettings = usersettings & " -norotate "
            End If


            ' "CreateSwitchres": "1",
            If reader.ReadLine = "1" Then
                usersettings = usersettings & " -switchres "
            Else
                usersettings = usersettings & " -noswitchres "
            End If

            ' "Windowsmode": "0",
            If reader.ReadLine = "1" Then
                usersettings = usersettings & " -window "
            Else
                usersettings = usersettings & "  -nowindow "
            End If

            ' "KeepWindowmodeMaximized": "0",
            If reader.ReadLine = "1" Then
                usersettings = usersettings & " -maximize "
            Else
                usersettings = usersettings & " -nomaximize "
            End If

            ' "KeepWindowmodeAR": "1",
            If reader.ReadLine = "1" Then
                usersettings = usersettings & " -keepaspect  "
            Else
                usersettings = usersettings & "  -nokeepaspect "
            End If

            ' "WaitVSync": "0",
            If reader.ReadLine = "1" Then
                usersettings = usersettings & " -waitvsync "
            Else
                usersettings = usersettings & " -nowaitvsync"
            End If

            ' This line has no label of its own; "1" adds -syncrefresh.
            If reader.ReadLine = "1" Then
                usersettings = usersettings & " -syncrefresh "
            Else
                usersettings = usersettings & " -nosyncrefresh "
            End If


            ' "numscreens": "1",
            line = reader.ReadLine()
            ' The line read just before is only a label; this line holds the value.
            usersettings = usersettings & " -numscreens " & reader.ReadLine()

            ' "Video_Mode": "bgfx",
            line = reader.ReadLine()
            ' As above: a label line, then the video value.
            usersettings = usersettings & " -video " & reader.ReadLine()

            ' "TextureFilter": "1",
            If reader.ReadLine = "1" Then
                usersettings = usersettings & " -filter  "
            Else
                usersettings = usersettings & "  -nofilter  "
            End If

            ' "PrescalingFactor": "1",
            usersettings = usersettings & " -prescale " & reader.ReadLine()

            ' "Priority": "1",
            line = reader.ReadLine()
            usersettings = usersettings & " -priority " & reader.ReadLine()

            ' "UseTripleBuffering": "0",
            If reader.ReadLine = "1" Then
                usersettings = usersettings & " -triplebuffer  "
            Else
                usersettings = usersettings & " -notriplebuffer  "
            End If

            ' "ArtWork": "1",
            line = reader.ReadLine()

            ' "CurrentArtEffect": "none.png",
            Dim currentArtEffect As String = reader.ReadLine()
            ' Only the exact text "none" is passed through. Any other value loses everything from
            ' its first dot, so "abc.png" becomes "abc".
            If currentArtEffect = "none" Then
                usersettings = usersettings & " -effect none "
            Else
                valuesfromsettings = Split(currentArtEffect, ".", 2)(0)
                usersettings = usersettings & " -effect" & " " & valuesfromsettings
            End If

            ' "Brightness": "0.5",
            index3 = Convert.ToInt32(reader.ReadLine())
            ' Stored in tenths and formatted with one decimal: "5" gives 0.5. A missing line
            ' converts to 0 and gives "0.0"; text that is not a number throws out of this method.
            usersettings = usersettings & " -brightness " & Format((index3 / 10), "0.0")

            ' "Contrast": "0.5",
            index3 = Convert.ToInt32(reader.ReadLine())
            usersettings = usersettings & " -contrast " & Format((index3 / 10), "0.0")

            ' "Gamma": "0.4",
            index3 = Convert.ToInt32(reader.ReadLine())
            usersettings = usersettings & " -gamma " & Format((index3 / 10), "0.0")

            ' "Pause_brightness": "0.19",
            index3 = Convert.ToInt32(reader.ReadLine())
            ' Stored in hundredths with no fixed format: "19" gives 0.19 and "20" gives 0.2.
            usersettings = usersettings & " -pause_brightness " & (index3 / 100).ToString()

            ' "EnableSound": "1",
            line = reader.ReadLine()
            ' "HighQualitySound": "1",
            line = reader.ReadLine()
            ' "Samplingrate": "44100",
            usersettings = usersettings & " -samplerate " & reader.ReadLine()

            ' "AudioLatency": "3",
            usersettings = usersettings & " -audio_latency  " & reader.ReadLine()

            ' "ExecuteCheatEngine": "0",
            Line = reader.ReadLine()
            If Line = "1" Then
                usersettings = usersettings & " -cheat "
            Else
                usersettings = usersettings & " -nocheat "
            End If
            ' "ShowQuitGamePrompt": "0",
            If reader.ReadLine = "1" Then
                usersettings = usersettings & " -confirm_quit "
            Else
                usersettings = usersettings & " -noconfirm_quit "
            End If

            ' "Alwaysshowmousecursor": "0",
            If reader.ReadLine = "1" Then
                usersettings = usersettings & " -ui_mouse "
            Else
                usersettings = usersettings & " -noui_mouse "
            End If

            ' "EnableMouse": "0",
            If reader.ReadLine = "1" Then
                usersettings = usersettings & " -mouse  "
            Else
                usersettings = usersettings & " -nomouse "
            End If

            ' "EnableJoystick": "1",
            If reader.ReadLine = "1" Then
                usersettings = usersettings & " -joystick  "
            Else
                usersettings = usersettings & " -nojoystick "
            End If

            ' "EnableCoin_Lockout": "0",
            If reader.ReadLine = "1" Then
                usersettings = usersettings & " -coin_lockout "
            Else
                usersettings = usersettings & " -nocoinlock "
            End If

            ' "SiplitUsedKeyboards": "0",
            If reader.ReadLine = "1" Then
                usersettings = usersettings & "  -multikeyboard "
            Else
                usersettings = usersettings & "  -nomultikeyboard "
            End If

            ' "SiplitUsedMice": "0",
            If reader.ReadLine = "1" Then
                usersettings = usersettings & " -multimouse "
            Else
                usersettings = usersettings & " -nomultimouse "

            End If

            ' "EnableJoystickDeadZone": "01",
            index3 = Convert.ToInt32(reader.ReadLine())
            ' Dead zone is stored in tenths ("3" gives 0.3); saturation below is stored in
            ' hundredths ("85" gives 0.85).
            usersettings = usersettings & " -joystick_deadzone " & (index3 / 10).ToString()

            ' "EnableJoystickSaturation": "01",
            index3 = Convert.ToInt32(reader.ReadLine())
            usersettings = usersettings & " -joystick_saturation " & (index3 / 100).ToString()

            ' "Win3DScreen": "0",
            line = reader.ReadLine()
            ' When this line is exactly "3dScreen 0", every remaining field is skipped and reading
            ' stops here. Any other value is itself the uneven-stretch flag.
            If line <> "3dScreen 0" Then


                If line = "1" Then
                    usersettings = usersettings & " -unevenstretch "
                Else
                    usersettings = usersettings & " -nounevenstretch  "
                End If


                'WINDOWS ONLY SETTINGS

                line = reader.ReadLine()

                If line = "1" Then
                    usersettings = usersettings & " -unevenstretchx "
                Else
                    usersettings = usersettings & " -nounevenstretchx "
                End If

                ' Path, then a label line, then the backend value.
                usersettings = usersettings & " -bgfx_path " & reader.ReadLine()
                line = reader.ReadLine()
                usersettings = usersettings & " -bgfx_backend " & reader.ReadLine()

                line = reader.ReadLine()
                ' Only "0" adds an option here; any other value adds nothing.
                If line = "0" Then
                    usersettings = usersettings & " -nobgfx_debug "
                End If

                line = reader.ReadLine()

                usersettings = usersettings & " -bgfx_screen_chains " & reader.ReadLine()
                usersettings = usersettings & " -bgfx_shadow_mask " & reader.ReadLine()

                ' A second block that is read only for version "7.1" or later as text.
                If (version >= "7.1") Then
                    line = reader.ReadLine()
                    ' "none" leaves out the lookup-table option; any other value is passed as it
                    ' is.
                    If (line <> "none") Then
                        usersettings = usersettings & " -bgfx_lut " & line
                    End If

                    If reader.ReadLine = "1" Then
                        usersettings = usersettings & " -refreshspeed "
                    Else
                        usersettings = usersettings & " -norefreshspeed"
                    End If

                    If reader.ReadLine = "1" Then
                        usersettings += " -unevenstretchy "
                    Else
                        usersettings += " -nounevenstretchy "
                    End If


                    If reader.ReadLine = "1" Then
                        usersettings += " -autostretchxy "
                    Else
                        usersettings += " -noautostretchxy "
                    End If


                    If reader.ReadLine = "1" Then
                        usersettings += " -lowlatency "
                    Else
                        usersettings += " -nolowlatency "
                    End If
                    If reader.ReadLine = "1" Then
                        usersettings += " -intoverscan "
                    Else
                        usersettings += " -nointoverscan "
                    End If
                    If reader.ReadLine = "1" Then
                        usersettings += " -ror "
                    Else
                        usersettings += " -noror "
                    End If
                    If reader.ReadLine = "1" Then
                        usersettings += " -rol "
                    Else
                        usersettings += " -norol "
                    End If
                    If reader.ReadLine = "1" Then
                        usersettings += " -autoror "
                    Else
                        usersettings += " -noautoror "
                    End If
                    If reader.ReadLine = "1" Then
                        usersettings += " -autorol "
                    Else
                        usersettings += " -noautorol "
                    End If
                    If reader.ReadLine = "1" Then
                        usersettings += " -flipx "
                    Else
                        usersettings += " -noflipx "
                    End If
                    If reader.ReadLine = "1" Then
                        usersettings += " -flipy "
                    Else
                        usersettings += " -noflipy "
                    End If

                    ' Two lines are read only to move past them before the two integer-scale
                    ' values.
                    line = reader.ReadLine()


                    line = reader.ReadLine()
                    usersettings = usersettings & " -intscalex " & reader.ReadLine()
                    usersettings = usersettings & " -intscaley " & reader.ReadLine()


                    ' These values are appended exactly as read, with no check.
                    usersettings = usersettings & " -beam_width_min " & reader.ReadLine()
                    usersettings = usersettings & " -beam_width_max " & reader.ReadLine()
                    usersettings = usersettings & " -beam_intensity_weight " & reader.ReadLine()
                    usersettings = usersettings & " -flicker " & reader.ReadLine()

                    usersettings = usersettings & " -pa_api " & reader.ReadLine()
                    usersettings = usersettings & " -pa_device " & reader.ReadLine()
                    usersettings = usersettings & " -pa_latency " & reader.ReadLine()
                    usersettings = usersettings & " -volume " & reader.ReadLine()


                    '##########################
                    ' UI settings
                    '##########################
                    line = reader.ReadLine()

                    If reader.ReadLine = "1" Then
                        usersettings += " -artwork_crop "
                    Else
                        usersettings += " -noartwork_crop "
                    End If

                    If reader.ReadLine = "1" Then
                        usersettings += " -plugins "
                    Else
                        usersettings += " -noplugins "
                    End If

                    If reader.ReadLine = "1" Then
                        usersettings += " -comm_framesync "
                    Else
                        usersettings += " -nocomm_framesync "
                    End If

                    If reader.ReadLine = "1" Then
                        usersettings += " -http "
                    Else
                        usersettings += " -nohttp "
                    End If

                    If reader.ReadLine = "1" Then
                        usersettings += " -skip_gameinfo "
                    Else
                        usersettings += " -noskip_gameinfo "
                    End If

                    If reader.ReadLine = "1" Then
                        usersettings += " -nvram_save "
                    Else
                        usersettings += " -nonvram_save "
                    End If

                    ' Host, port, HTTP and language values are appended exactly as read.
                    usersettings = usersettings & " -comm_localhost " & reader.ReadLine()
                    usersettings = usersettings & " -comm_localport " & reader.ReadLine()
                    usersettings = usersettings & " -comm_remotehost " & reader.ReadLine()
                    usersettings = usersettings & " -comm_remoteport " & reader.ReadLine()
                    usersettings = usersettings & " -http_port " & reader.ReadLine()
                    usersettings = usersettings & " -http_root " & reader.ReadLine()
                    usersettings = usersettings & " -language " & reader.ReadLine()

                    If reader.ReadLine = "1" Then
                        usersettings += " -lightgun "
                    Else
                        usersettings += " -nolightgun "
                    End If
                    If reader.ReadLine = "1" Then
                        usersettings += " -joystick_contradictory "
                    Else
                        usersettings += " -nojoystick_contradictory "
                    End If

                    line = reader.ReadLine()
                    ' Each input device takes two lines: a label line that is read and dropped,
                    ' then the device value.
                    usersettings = usersettings & " -paddle_device " & reader.ReadLine()
                    line = reader.ReadLine()
                    usersettings = usersettings & " -adstick_device " & reader.ReadLine()
                    line = reader.ReadLine()
                    usersettings = usersettings & " -pedal_device " & reader.ReadLine()
                    line = reader.ReadLine()
                    usersettings = usersettings & " -dial_device " & reader.ReadLine()
                    line = reader.ReadLine()
                    usersettings = usersettings & " -trackball_device " & reader.ReadLine()
                    line = reader.ReadLine()
                    usersettings = usersettings & " -lightgun_device " & reader.ReadLine()
                    line = reader.ReadLine()
                    usersettings = usersettings & " -positional_device " & reader.ReadLine()
                    line = reader.ReadLine()
                    usersettings = usersettings & " -mouse_device " & reader.ReadLine()

                    ' OPENGL SETTINGS
                    If reader.ReadLine = "1" Then
                        usersettings = usersettings & " -filter "
                    Else
                        usersettings = usersettings & " -nofilter "
                    End If
                    If reader.ReadLine = "1" Then
                        usersettings = usersettings & " -gl_forcepow2texture "
                    Else
                        usersettings = usersettings & " -nogl_forcepow2texture "
                    End If
                    If reader.ReadLine = "1" Then
                        usersettings = usersettings & " -gl_notexturerect "
                    Else
                        usersettings = usersettings & " -nogl_notexturerect "
                    End If
                    If reader.ReadLine = "1" Then
                        usersettings = usersettings & " -gl_vbo "
                    Else
                        usersettings = usersettings & " -nogl_vbo "
                    End If
                    If reader.ReadLine = "1" Then
                        usersettings = usersettings & " -gl_pbo "
                    Else
                        usersettings = usersettings & " -nogl_pbo"
                    End If

                    If reader.ReadLine = "1" Then
                        usersettings = usersettings & " -gl_glsl "
                    Else
                        usersettings = usersettings & " -nogl_glsl "
                    End If
                    ' Unlike the toggles around it, this option always gets a number: 1 for "1",
                    ' and 0 for anything else.
                    If reader.ReadLine = "1" Then
                        usersettings = usersettings & " -gl_glsl_filter 1 "
                    Else
                        usersettings = usersettings & " -gl_glsl_filter 0 "
                    End If
                    usersettings = usersettings & " -prescale " & reader.ReadLine()

                    ' Ten mame shader slots and then ten screen shader slots follow, one line
                    ' each, in slot order.
                    usersettings = usersettings & " -glsl_shader_mame0 " & reader.ReadLine()
                    usersettings = usersettings & " -glsl_shader_mame1 " & reader.ReadLine()
                    usersettings = usersettings & " -glsl_shader_mame2 " & reader.ReadLine()
                    usersettings = usersettings & " -glsl_shader_mame3 " & reader.ReadLine()
                    usersettings = usersettings & " -glsl_shader_mame4 " & reader.ReadLine()
                    usersettings = usersettings & " -glsl_shader_mame5 " & reader.ReadLine()
                    usersettings = usersettings & " -glsl_shader_mame6 " & reader.ReadLine()
                    usersettings = usersettings & " -glsl_shader_mame7 " & reader.ReadLine()
                    usersettings = usersettings & " -glsl_shader_mame8 " & reader.ReadLine()
                    usersettings = usersettings & " -glsl_shader_mame9 " & reader.ReadLine()

                    usersettings = usersettings & " -glsl_shader_screen0 " & reader.ReadLine()
                    usersettings = usersettings & " -glsl_shader_screen1 " & reader.ReadLine()
                    usersettings = usersettings & " -glsl_shader_screen2 " & reader.ReadLine()
                    usersettings = usersettings & " -glsl_shader_screen3 " & reader.ReadLine()
                    usersettings = usersettings & " -glsl_shader_screen4 " & reader.ReadLine()
                    usersettings = usersettings & " -glsl_shader_screen5 " & reader.ReadLine()
                    usersettings = usersettings & " -glsl_shader_screen6 " & reader.ReadLine()
                    usersettings = usersettings & " -glsl_shader_screen7 " & reader.ReadLine()
                    usersettings = usersettings & " -glsl_shader_screen8 " & reader.ReadLine()
                    usersettings = usersettings & " -glsl_shader_screen9 " & reader.ReadLine()
                End If
            End If

            reader.Close()
            reader = Nothing

        End If


    End Function
    ''' <summary>
    ''' Lists the files in PathToRom and gives each one a row only when loadGamebase finds its short
    ''' name in the embedded list. Sets noMAMERoms so that settingsBtn_OnMouseUp knows whether the
    ''' folder was found.
    ''' </summary>
    Function loadROMS()
        Dim objDirInfo As New DirectoryInfo(PathToRom)
        Dim rom As FileInfo
        If objDirInfo.Exists = False Then
            MsgBox("Unable To find path For MAME games." + Environment.NewLine + PathToRom)
            noMAMERoms = True
            NoGamesLabel.Visible = True
            Return Nothing
        Else
            noMAMERoms = False
        End If
        Dim roms() As FileInfo = objDirInfo.GetFiles
        ' Clearing here makes arcade rows the first rows; console rows are appended after them
        ' later.
        Gamelist_Grid.Rows.Clear()
        For Each rom In roms
            ' A file named exactly "dir.txt" is skipped.
            If rom.Name = "dir.txt" Then
            Else
                NoGamesLabel.Visible = False
                Gamelist_Grid.Enabled = True
                ' Splits at the first dot only: "abc.zip" gives "abc", and "a.b.zip" gives "a".
                Dim temp() As String = Split(rom.Name, ".", 2)
                Dim rowsBefore As Integer = Gamelist_Grid.RowCount
                ' The grid row comes from loadGamebase, matched on the file name before its first
                ' dot. A file gets its romName and machineName entries only when it got a row.
                loadGamebase(temp(0))
                If Gamelist_Grid.RowCount > rowsBefore Then
                    romName.Add(rom.Name)
                    machineName.Add("Arcade")
                End If
            End If

        Next
        ' rom still holds the last file the loop visited. It is Nothing when the folder had no
        ' files, and dir.txt when that was the only one.
        If rom Is Nothing OrElse (roms.Length = 1 And rom.Name = "dir.txt") Then
            NoGamesLabel.Visible = True
            Gamelist_Grid.Enabled = False
        End If
    End Function


    ''' <summary>
    ''' Looks up name in the embedded game list. Each list line is split on spaces: the first token
    ''' is the short name, the rest is the title. Only the first exact, case-sensitive match adds a
    ''' grid row. No match adds nothing, and the caller uses that to decide whether to record the
    ''' file. Each call rescans the list from its first line.
    ''' </summary>
    Function loadGamebase(ByRef name As String)
        Dim tmpbuffer() As String
        Dim strm As String = My.Resources.gamelistfull
        Dim s_stream As New StringReader(strm)

        Using parser As New FileIO.TextFieldParser(s_stream)
            Do
                ' Splitting on single spaces turns runs of spaces into empty tokens; the join
                ' below skips those.
                tmpbuffer = Split(parser.ReadLine, " ")

                Dim index2 As Integer ' Current buffer index being filled
                Dim strGameName As String = ""

                If name = tmpbuffer(0) Then
                    For index2 = 1 To UBound(tmpbuffer)
                        ' Every kept token gets one leading space, so the title starts with a
                        ' space: tokens "abc", "Some", "", "Title" give " Some Title".
                        If tmpbuffer(index2) <> "" Then strGameName = strGameName & " " & tmpbuffer(index2)
                    Next index2
                    ' Removes every double-quote character from the title.
                    strGameName = strGameName.Replace(Chr(34), "")
                    Gamelist_Grid.Rows.Add()
                    Gamelist_Grid.Rows(Gamelist_Grid.RowCount - 1).Cells(0).Value = strGameName
                    Gamelist_Grid.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    Exit Do
                End If
            Loop While parser.EndOfData = False
        End Using

    End Function
    ''' <summary>
    ''' Makes sure the hidden AppData folder and the font file exist, loads the file into pfc, and
    ''' gives its first family at size 14 to the grid and the no-games label.
    ''' </summary>
    Function checkFont()
        If Not Directory.Exists(AppDataFolder) Then
            Directory.CreateDirectory(AppDataFolder)
            File.SetAttributes(AppDataFolder, IO.FileAttributes.Hidden) ' Folder hidden

        End If

        ' Copy font to folder if it is not already there
        If Not File.Exists(FontFilePath) Then
            ' Written only when missing; an existing file is kept as it is.
            File.WriteAllBytes(FontFilePath, My.Resources.Arcade_Classic)
            File.SetAttributes(FontFilePath, IO.FileAttributes.Hidden) ' Font is hidden

        End If

        pfc.AddFontFile(FontFilePath)
        Gamelist_Grid.Font = New Drawing.Font(pfc.Families(0), 14, FontStyle.Regular)
        NoGamesLabel.Font = New Drawing.Font(pfc.Families(0), 14, FontStyle.Regular)


    End Function
    ''' <summary>
    ''' Shows the pressed-up image, then opens preferences modally. Disposing the window lets the
    ''' next open start with a fresh default instance.
    ''' </summary>
    Private Sub prefBtn_OnMouseUp(sender As Object, e As EventArgs) Handles prefBtn.MouseUp
        prefBtn.Image = My.Resources.RED_UP
        prefsWindow.ShowDialog()
        prefsWindow.Dispose()
    End Sub

    ''' <summary>
    ''' Shows the pressed image until MouseUp puts the normal one back.
    ''' </summary>
    Private Sub prefBtn_OnMouseDown(sender As Object, e As EventArgs) Handles prefBtn.MouseDown
        prefBtn.Image = My.Resources.RED_DOWN
    End Sub

    ''' <summary>
    ''' After the settings dialog closes, clears the grid, rereads the settings (which relists
    ''' arcade games when LoadArcade is on), then appends console rows when systems are enabled.
    ''' </summary>
    Private Sub settingsBtn_OnMouseUp(sender As Object, e As EventArgs) Handles settingsBtn.MouseUp
        settingsBtn.Image = My.Resources.BLUE_UP
        settingsWindow.ShowDialog()
        settingsWindow.Dispose()
        ' console_loader appends rather than replaces, so without this clear console rows would be
        ' listed twice when arcade listing is off.
        Gamelist_Grid.Rows.Clear()
        loadsettings()
        ' With no ROM path nothing more is loaded.
        If PathToRom = "" Then

        Else
            Gamelist_Grid.Refresh()
            If LoadSystems Then
                console_loader()
                If noMAMERoms = False Then
                    loadOtherDevices()
                End If
            End If
        End If

    End Sub

    Private Sub settingsBtn_OnMouseDown(sender As Object, e As EventArgs) Handles settingsBtn.MouseDown
        settingsBtn.Image = My.Resources.BLUE_DOWN
    End Sub

    Private Sub playBtn_OnMouseUp(sender As Object, e As EventArgs) Handles playBtn.MouseUp
        playBtn.Image = My.Resources.GREEN_UP
    End Sub

    Private Sub playBtn_OnMouseDown(sender As Object, e As EventArgs) Handles playBtn.MouseDown
        playBtn.Image = My.Resources.GREEN_DOWN
    End Sub

    Private Sub arcadeWindow_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' pfc is released when the window closes; the fonts made from it are not used after that.
        pfc.Dispose()
    End Sub


    ''' <summary>
    ''' Shown fires after Load, so CheckForUpdates has already been set from the preferences and the
    ''' update dialog opens over the visible window.
    ''' </summary>
    Private Sub arcadeWindow_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        If CheckForUpdates = True Then
            UpdateCheck()
        End If
    End Sub

    ''' <summary>
    ''' Everything is loaded before the window first appears.
    ''' </summary>
    Private Sub arcadeWindow_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        setup()
    End Sub

    Private Sub playBtn_Click(sender As Object, e As EventArgs) Handles playBtn.Click
        ' With no selected row nothing happens.
        If IsNothing(Gamelist_Grid.CurrentRow) Then

        Else
            launchMAME()
        End If
    End Sub

    Private Sub ExitToolStripMenuItem6_Click_1(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem6.Click
        Application.Exit()
    End Sub

    Private Sub AboutToolStripMenuItem7_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem7.Click
        aboutWindow.Show()
    End Sub

    Private Sub view_help_Click(sender As Object, e As EventArgs) Handles view_help.Click
        helpWin.ShowDialog()
    End Sub

    ''' <summary>
    ''' Beeps on any click inside the grid, including on header rows.
    ''' </summary>
    Private Sub GameList_Row_Click(sender As Object, e As MouseEventArgs) Handles Gamelist_Grid.Click
        If useSoundFx = True Then
            My.Computer.Audio.Play(My.Resources.Beep_time, AudioPlayMode.Background)
        End If
    End Sub

    Private Sub Gamelist_Grid_KeyDown(sender As Object, e As KeyEventArgs) Handles Gamelist_Grid.KeyDown
        If useSoundFx = True Then
            My.Computer.Audio.Play(My.Resources.Beep_time, AudioPlayMode.Background)
        End If
        ' Enter launches the selected row, just as the play button does.
        If e.KeyCode = Keys.Enter Then
            launchMAME()
        End If
    End Sub

    Private Sub Gamelist_Grid_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles Gamelist_Grid.MouseDoubleClick
        If useSoundFx = True Then
            ' Header rows do not beep; launchMAME then plays its own sound for them.
            If machineName.Item(Gamelist_Grid.CurrentCell.RowIndex) <> "null" Then
                My.Computer.Audio.Play(My.Resources.Beep_time, AudioPlayMode.Background)
            End If
        End If
        launchMAME()
    End Sub

    ''' <summary>
    ''' The timer stops itself, so each start gives one tick, which empties searchText.
    ''' </summary>
    Private Sub searchTimer_Tick(sender As Object, e As EventArgs) Handles searchTimer.Tick
        searchTimer.Stop()
        searchText = ""
    End Sub
End Class

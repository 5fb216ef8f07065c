Imports System.IO
Imports WindowsApplication1.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Shared set-up for the tests: a scratch directory as the current directory (the program keeps
''' its files under Windows-style names there), files written through the program's own forms, and
''' a timer that closes the dialogs a job opens.
''' </summary>
Module Helpers

    Public ReadOnly TestDir As String = Path.GetDirectoryName(New Uri(GetType(Helpers).Assembly.CodeBase).LocalPath)
    Public Const SettingsDir As String = "C:\ProgramData\Talmenia Arcade"
    Public Const SettingsFile As String = "C:\ProgramData\Talmenia Arcade\Arcade.set"
    Public Const PrefsFile As String = "C:\ProgramData\Talmenia Arcade\Arcade.prefs"

    ''' <summary>Starts a test in a fresh scratch directory with the shared values reset.</summary>
    Function Scratch() As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), "arcade-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Environment.CurrentDirectory = dir
        PathofMame = "" : ParentMame = "" : PathTOMAME = "" : PathToRom = "" : PathToBIOS = ""
        usersettings = "" : romName.Clear() : machineName.Clear()
        useSoundFx = True : LoadArcade = True : LoadSystems = True : CheckForUpdates = True
        ' My.Application.Info reads the entry assembly, which here is the test host: point it at the
        ' program, as when the program runs.
        GetType(ApplicationServices.ApplicationBase).GetField("m_AssemblyInfo", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).
            SetValue(MyProject.Application, New ApplicationServices.AssemblyInfo(GetType(arcadeWindow).Assembly))
        Return dir
    End Function

    Function MakeFolder(name As String, ParamArray files As String()) As String
        Dim dir As String = Path.Combine(Environment.CurrentDirectory, name)
        Directory.CreateDirectory(dir)
        For Each f In files
            File.WriteAllText(Path.Combine(dir, f), "x")
        Next
        Return dir
    End Function

    ''' <summary>
    ''' Writes Arcade.set the way a user does: the Settings window opened, the MAME program and the
    ''' folders filled in, each given system's games folder set, then Save.
    ''' </summary>
    Sub SaveSettings(romFolder As String, ParamArray systemFolders As String())
        SaveSettings(Nothing, romFolder, systemFolders)
    End Sub

    Sub SaveSettings(change As Action(Of settingsWindow), romFolder As String, ParamArray systemFolders As String())
        Dim w As New settingsWindow()
        w.Show()
        w.mamePathTxt.Text = Path.Combine(TestDir, "mame.exe")
        PathofMame = TestDir
        ParentMame = TestDir
        w.romPathTXT.Text = romFolder
        w.biosPathTxt.Text = "bios"
        For i = 0 To systemFolders.Length - 1 Step 2
            SystemRow(w, systemFolders(i)).Cells(1).Value = systemFolders(i + 1)
        Next
        If change IsNot Nothing Then change(w)
        w.save_btn.PerformClick()
    End Sub

    Function SystemRow(w As settingsWindow, name As String) As DataGridViewRow
        For Each row As DataGridViewRow In w.SystemsGridView.Rows
            If row.Cells(0).Value = name Then Return row
        Next
        Throw New ArgumentException(name)
    End Function

    Sub WritePrefs(sound As String, arcade As String, systems As String, scroll As String, skinIndex As String, skin As String, update As String)
        Directory.CreateDirectory(SettingsDir)
        File.WriteAllLines(PrefsFile, {"7.1.0.0", sound, arcade, systems, scroll, skinIndex, skin, update})
    End Sub

    ''' <summary>The main window as the program opens it: the default instance, shown.</summary>
    Function ShowMain() As arcadeWindow
        Dim w As arcadeWindow = MyProject.Forms.arcadeWindow
        w.Show()
        System.Windows.Forms.Application.DoEvents()
        Return w
    End Function

    ''' <summary>
    ''' Keeps Arcade.set up to the line that stands offset lines before the first line holding
    ''' marker, and puts replacement in that place.
    ''' </summary>
    Sub CutSettingsAt(marker As String, offset As Integer, replacement As String)
        Dim lines As New List(Of String)(File.ReadAllLines(SettingsFile))
        Dim at As Integer = lines.IndexOf(marker) - offset
        File.WriteAllLines(SettingsFile, lines.Take(at).Concat({replacement}))
    End Sub

    Function SkinFile(name As String) As String
        Return Path.Combine("C:\Users\" & SystemInformation.UserName & "\Documents\Talmenia Arcade\Skins", name)
    End Function

    ''' <summary>A user's click on a control (under Mono, setting Checked raises no CheckStateChanged).</summary>
    Sub Click(control As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
    End Sub

    Sub Pump(milliseconds As Integer)
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        While DateTime.Now < until
            System.Windows.Forms.Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    Function GridTexts(w As arcadeWindow) As List(Of String)
        Dim texts As New List(Of String)
        For Each row As DataGridViewRow In w.Gamelist_Grid.Rows
            texts.Add(CStr(row.Cells(0).Value))
        Next
        Return texts
    End Function

    Function ReadMameLog() As String
        Return If(File.Exists("mame.log"), File.ReadAllText("mame.log"), "")
    End Function

    ''' <summary>
    ''' Runs action while a timer closes every dialog that opens over the windows already open (or
    ''' hands it to answer), and returns what each dialog showed: its title, then its texts.
    ''' </summary>
    Function CloseDialogs(action As Action, Optional answer As Action(Of Form) = Nothing) As List(Of String)
        Dim before As New List(Of Form)(System.Windows.Forms.Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible))
        Dim seen As New List(Of String)
        Dim timer As New Timer With {.Interval = 300}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In System.Windows.Forms.Application.OpenForms.Cast(Of Form)().ToList()
                    If Not before.Contains(f) AndAlso f.Visible AndAlso f.Modal Then
                        before.Add(f)
                        seen.Add(f.GetType().Name & ": " & f.Text & " " & DialogText(f))
                        If answer Is Nothing Then f.Close() Else answer(f)
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return seen
    End Function

    ''' <summary>The texts a window shows: its labels', or the message a message box was given.</summary>
    ''' <summary>Answers a file dialog as a user does: types the file name and presses Open.</summary>
    Function ChooseFile(fileName As String) As Action(Of Form)
        Return Sub(f)
                   Dim controls = AllControls(f)
                   controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle <> ComboBoxStyle.DropDownList).Text = fileName
                   controls.OfType(Of Button)().First(Function(b) b.Text = "Open").PerformClick()
               End Sub
    End Function

    Function AllControls(parent As Control) As List(Of Control)
        Dim found As New List(Of Control)
        For Each c As Control In parent.Controls
            found.Add(c)
            found.AddRange(AllControls(c))
        Next
        Return found
    End Function

    Function DialogText(f As Form) As String
        Dim text As String = ""
        For Each field In f.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            If field.FieldType Is GetType(String) Then text &= " " & CStr(field.GetValue(f))
        Next
        For Each c As Control In f.Controls
            text &= " " & c.Text
        Next
        Return text
    End Function

End Module

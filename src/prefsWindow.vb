' Preferences form that loads, previews and saves the arcade options in a line-per-setting file
' under ProgramData. On load it fills the skin list from the user's Documents skin folder, then
' reads the lines back in the order savePrefs writes them. Each control change takes effect at
' once on the shared globals or on arcadeWindow; Save writes them to the file, and Close only
' reverts a previewed skin.
Imports System.IO
Public Class prefsWindow

    Dim currentSkin As String

    ''' <summary>
    ''' Writes one line per setting in this order: version, sound, arcade, systems, vertical scroll,
    ''' skin index, skin name, update check; prefsWindow_Load relies on this same order.
    ''' </summary>
    Public Function savePrefs()

        Dim prefsPath As String = "C:\ProgramData\Talmenia Arcade\Arcade.prefs"
        Dim prefsDir As String = "C:\ProgramData\Talmenia Arcade"

        If Not Directory.Exists(prefsDir) Then
            Directory.CreateDirectory(prefsDir)
        End If

        If IO.File.Exists(prefsPath) Then
            'do nothing
        End If

        ' False overwrites any earlier file, so each save is a full rewrite.
        Dim file As New System.IO.StreamWriter(prefsPath, False)


        file.WriteLine(My.Application.Info.Version.ToString)

        If soundfxOpt.Checked = True Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If

        If loadArcade_CB.Checked = True Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If

        If loadSystems_CB.Checked = True Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If

        If verticalScroll_CB.Checked = True Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If

        ' Both index and name are saved; loading selects the list entry and applies the skin by
        ' name.
        file.WriteLine(skinList.SelectedIndex.ToString)

        file.WriteLine(skinList.Text)

        If UpdateCheckBox.Checked = True Then
            file.WriteLine("1")
        Else
            file.WriteLine("0")
        End If

        file.Close()

    End Function

    ''' <summary>
    ''' "default" is always added first, so it sits at index 0 even when the skins folder is missing
    ''' and the function returns early.
    ''' </summary>
    Public Function loadskins()

        Dim di As New IO.DirectoryInfo("C:\Users\" + SystemInformation.UserName + "\Documents\Talmenia Arcade\Skins")
        skinList.Items.Clear()
        skinList.Items.Add("default")

        If Not di.Exists Then
            Return (Nothing)
        End If

        Dim files As IO.FileInfo()
        files = di.GetFiles()

        ' Only the files that load as pictures are offered.
        For Each File In files
            Try
                ' Decoding the file is the test that it is an image, and disposing it at once
                ' releases the file. Image.FromFile raises OutOfMemoryException for files it
                ' cannot decode, so those are skipped.
                Image.FromFile(File.FullName).Dispose()
                skinList.Items.Add(File.Name)
            Catch ex As OutOfMemoryException
            End Try
        Next


    End Function

    Private Sub prefsWindow_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim prefsPath As String = "C:\ProgramData\Talmenia Arcade\Arcade.prefs"
        Dim prefsDir As String = "C:\ProgramData\Talmenia Arcade"
        Dim row As String

        currentSkin = "default"
        loadskins()
        ' Items.Clear left no selection, so this is a change and raises
        ' skinList_SelectedIndexChanged, which shows the built-in skin until the saved one is
        ' read.
        skinList.SelectedIndex = 0
        If Directory.Exists(prefsDir) Then
            If File.Exists(prefsPath) Then
                Dim file As New System.IO.StreamReader(prefsPath)
                ' The first line holds the saved version and is not used here.
                row = file.ReadLine()

                row = file.ReadLine
                ' A missing line reads as Nothing, which never equals "1", so a short file leaves
                ' these options unchecked; changing soundfxOpt here also updates useSoundFx
                ' through its handler.
                If row = "1" Then
                    soundfxOpt.Checked = True
                Else
                    soundfxOpt.Checked = False
                End If

                row = file.ReadLine
                If row = "1" Then
                    loadArcade_CB.Checked = True
                Else
                    loadArcade_CB.Checked = False
                End If

                row = file.ReadLine
                If row = "1" Then
                    loadSystems_CB.Checked = True
                Else
                    loadSystems_CB.Checked = False
                End If

                row = file.ReadLine
                If row = "1" Then
                    verticalScroll_CB.Checked = True
                Else
                    verticalScroll_CB.Checked = False
                End If

                ' The saved index is passed over: the entry is chosen by the saved name, and a skin
                ' deleted or renamed since falls back to "default".
                row = file.ReadLine()
                row = file.ReadLine()
                If Not skinList.Items.Contains(row) Then row = "default"
                ' This raises skinList_SelectedIndexChanged, which already loads the image; the
                ' branch below sets it again from the same name.
                skinList.SelectedIndex = skinList.Items.IndexOf(row)
                If row = "default" Then
                    arcadeWindow.BackgroundImage = My.Resources.Arcade_Skin
                Else
                    arcadeWindow.BackgroundImage = Bitmap.FromFile(Path.Combine("C:\Users\" + SystemInformation.UserName + "\Documents\Talmenia Arcade\Skins", row))
                End If
                ' currentSkin keeps the loaded skin so closebtn can undo a preview.
                currentSkin = row


                row = file.ReadLine()
                ' Only an explicit "0" turns update checks off; a missing line keeps them on.
                If row = "0" Then
                    UpdateCheckBox.Checked = False
                    CheckForUpdates = False
                Else
                    UpdateCheckBox.Checked = True
                    CheckForUpdates = True
                End If

                file.Close()
            Else
                'do nothing
            End If
        End If

    End Sub

    Private Sub closebtn_Click(sender As Object, e As EventArgs) Handles closebtn.Click

        ' Example: the loaded skin is a.png and the user previews b.png; closing restores a.png.
        ' Other options changed in this window stay applied to the globals.
        If currentSkin <> skinList.SelectedItem Then
            If currentSkin = "default" Then
                arcadeWindow.BackgroundImage = My.Resources.Arcade_Skin
            Else
                arcadeWindow.BackgroundImage = Bitmap.FromFile(Path.Combine("C:\Users\" + SystemInformation.UserName + "\Documents\Talmenia Arcade\Skins", currentSkin))
            End If
        End If

        Me.Close()

    End Sub

    Private Sub savebtn_Click(sender As Object, e As EventArgs) Handles savebtn.Click

        ' The skin shown on arcadeWindow was already applied by the preview, so only the file
        ' needs writing.
        savePrefs()

        Me.Close()
    End Sub

    Private Sub soundfxOpt_CheckedChanged(sender As Object, e As EventArgs) Handles soundfxOpt.CheckedChanged

        If soundfxOpt.Checked = True Then
            useSoundFx = True
        Else
            useSoundFx = False
        End If

    End Sub

    Private Sub label1_Click(sender As Object, e As EventArgs) Handles label1.Click

    End Sub

    Private Sub skinList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles skinList.SelectedIndexChanged

        ' Each selection is previewed at once on arcadeWindow, loaded from the Skins folder by
        ' file name.
        If skinList.Text = "default" Then
            arcadeWindow.BackgroundImage = My.Resources.Arcade_Skin
        Else
            arcadeWindow.BackgroundImage = Bitmap.FromFile(Path.Combine("C:\Users\" + SystemInformation.UserName + "\Documents\Talmenia Arcade\Skins", skinList.Text))
        End If

    End Sub

    Private Sub verticalScroll_CB_CheckStateChanged(sender As Object, e As EventArgs) Handles verticalScroll_CB.CheckStateChanged

        If verticalScroll_CB.Checked = True Then
            ' Takes effect on the grid immediately, before any save.
            arcadeWindow.Gamelist_Grid.ScrollBars = ScrollBars.Vertical
        Else
            arcadeWindow.Gamelist_Grid.ScrollBars = ScrollBars.None
        End If

    End Sub

    Private Sub UpdateCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles UpdateCheckBox.CheckedChanged

        If UpdateCheckBox.Checked = True Then
            ' The global changes right away, so it holds even if the window is closed without
            ' saving.
            CheckForUpdates = True
        Else
            CheckForUpdates = False
        End If

    End Sub
End Class

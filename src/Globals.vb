''' <summary>
''' Holds application-wide state: MAME paths, two lists of names, option flags that start enabled, a
''' sound flag and the version string.
''' </summary>
Module Globals

    Public PathofMame, ParentMame As String
    Public PathTOMAME, PathToRom, PathToBIOS, usersettings, searchText As String
    Public romName As New ArrayList
    Public machineName As New ArrayList
    Public useSoundFx, noMAMERoms As Boolean
    Public LoadArcade As Boolean = True
    Public LoadSystems As Boolean = True
    Public CheckForUpdates As Boolean = True
    Public version As String = "7.1"

End Module

' Stands in for the MAME emulator, which this machine does not have: each start appends one line
' to mame.log in the current directory with the arguments as they arrived, then exits 0.
Module Program

    Function Main(args As String()) As Integer
        System.IO.File.AppendAllText("mame.log", String.Join(" ", args) & Environment.NewLine)
        Return 0
    End Function

End Module

Module Module1

    ''' <summary>
    ''' The shared As clause makes both names String.
    ''' </summary>
    Public PathofMame, ParentMame As String

End Module

''' <summary>
''' Exposes one program-wide string array with fourteen slots, indexed 0 through 13.
''' </summary>
Public Module Part_NumberModule
    Public PartNumber(13) As String
End Module

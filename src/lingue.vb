' Holds module-wide string arrays and the LANGUAGE code, which must be set before Comandi runs,
' because Comandi picks which routine to call from that code.
Partial Module lingue
    ''' <summary>
    ''' Upper bound 1000 gives 1001 elements, indices 0 to 1000.
    ''' </summary>
    Public LL(1000) As String
    Public Scrt(1000) As String
    Public Stam(1000) As String
    Public sp_lang(3)
    Public LANGUAGE As String
    Public NT_USED
    Public Sub Comandi()
        ' A code matching none of these five cases calls no routine.
        Select Case LANGUAGE
            Case "UK"
                Inglese()
            Case "I"
                Italiano()
            Case "D"
                Tedesco()
            Case "F"
                Francese()
            Case "E"
                Spagnolo()
        End Select
    End Sub


End Module

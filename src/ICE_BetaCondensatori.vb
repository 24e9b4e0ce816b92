''' <summary>
''' Holds fixed per-model constants: BetaCond returns a number for an integer code, and WaterCond
''' writes a named model's coefficients into shared variables, so WaterCond must run before code
''' that reads those variables.
''' </summary>
Module ICE_BetaCondensatori

    ''' <summary>
    ''' With no Case Else and no declared return type, the result is an Object, and codes outside 1
    ''' to 17 return Nothing; codes 5 and 6 both give 924.
    ''' </summary>
    Function BetaCond(ICE As Integer, Optional F_60 As Boolean = False)
        Select Case ICE
            Case 1
                BetaCond = (150)
            Case 2
                BetaCond = (265)
            Case 3
                BetaCond = (469)
            Case 4
                BetaCond = (606)
            Case 5
                BetaCond = (924)
            Case 6
                BetaCond = (924)
            Case 7
                BetaCond = (1204)
            Case 8
                BetaCond = (1382)
            Case 9
                BetaCond = (1596)
            Case 10
                BetaCond = (2388)
            Case 11
                BetaCond = (2608)
            Case 12
                BetaCond = (3136)
            Case 13
                BetaCond = (4776)
            Case 14
                BetaCond = (5216)
            Case 15
                BetaCond = (6272)
            Case 16
                BetaCond = (9478)
            Case 17
                BetaCond = (10758)
        End Select
    End Function

    ''' <summary>
    ''' Only the variables under the matching case are written, so an unmatched name changes nothing
    ''' and values from an earlier call remain.
    ''' </summary>
    Sub WaterCond(TipoCond As String)
        Select Case TipoCond
            ' The CR cases set CondA to CondD and SSCOND, leaving alfae, C0, deltapicond and espdp
            ' as they were.
            Case "ONDA CR 66"
                CondA = 2767.566
                CondB = 0.4431
                CondC = 3.7753
                CondD = 1.9529
                SSCOND = 1.01
            Case "ONDA CR 90"
                CondA = 3192.4919999999997
                CondB = 0.5013
                CondC = 1.7135
                CondD = 1.9518
                SSCOND = 1.53
            Case "ONDA CR 135"
                CondA = 4329.756
                CondB = 0.4463
                CondC = 0.7741
                CondD = 1.9531
                SSCOND = 2.26
            ' The CT cases set alfae, C0, deltapicond, espdp and SSCOND, leaving CondA to CondD
            ' unchanged.
            Case "ONDA CT 52"
                alfae = 11500
                C0 = 5
                SSCOND = 1.071
                deltapicond = 0.806
                espdp = 1.85
            Case "ONDA CT 63"
                alfae = 11000
                C0 = 6
                SSCOND = 1.2855
                deltapicond = 0.556
                espdp = 1.86
            Case "ONDA CT 104"
                alfae = 11000
                C0 = 10
                SSCOND = 2.142
                deltapicond = 0.204
                espdp = 1.854
            Case "ONDA CT 146"
                alfae = 11000
                C0 = 14
                SSCOND = 3
                deltapicond = 0.112
                espdp = 1.849
        End Select
    End Sub


End Module

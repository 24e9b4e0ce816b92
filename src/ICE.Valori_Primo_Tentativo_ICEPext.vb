' Computes first-guess values for suction pressure, delivery pressure and water flow. It picks one
' of eight built-in data tables using indice (29, 39, 46 or 57) and whether TAMB is below 39. It
' then interpolates linearly on TINGC between two adjacent table rows. Finally it scales all three
' results by factors that depend on TINGC minus TOUTC. TAMB, TINGC and TOUTC are read from module
' state and must be set before the call. Nothing is returned: the results are left in
' Pressione_aspiraz_compress_bara, Pressione_mand_compress_bara and Portata_acqua_l_h for later
' code to read.
Partial Module ICE
    ''' <summary>
    ''' indice is untyped and is matched against the table keys 29, 39, 46 and 57 in both TAMB
    ''' branches, and against the range 29 To 57 in the final correction.
    ''' </summary>
    Public Sub Valori_Primo_Tentativo_ICEPext(ByVal indice)
        ' Only slots 1 to 8 are filled. Slot k of appP, appQ and appG is the value at the
        ' temperature stored in appTING(k).
        Dim appP(9) As Double, appQ(9) As Double, appG(9) As Double, appTING(9) As Double
        ' appX1 and appX2 are Doubles that are later used as array indices for the two rows
        ' bracketing TINGC. a holds TINGC minus TOUTC.
        Dim appX1 As Double, appX2 As Double, a As Double

        'Imposta valori per tamb al di sotto di 39°C
        If TAMB < 39 Then
            ' Each case fills eight rows for one key, in the same row order as appTING, so row 1
            ' is the 30 degree point and row 8 is the -5 degree point.
            Select Case indice
                Case 29
                    appP(1) = 8.97
                    appQ(1) = 19.74
                    appG(1) = 6763

                    appP(2) = 7.86
                    appQ(2) = 18.72
                    appG(2) = 5857.6

                    appP(3) = 6.808
                    appQ(3) = 17.705
                    appG(3) = 4874.1

                    appP(4) = 5.858
                    appQ(4) = 16.744
                    appG(4) = 4416.1

                    appP(5) = 4.997
                    appQ(5) = 15.925
                    appG(5) = 3752.3

                    appP(6) = 4.237
                    appQ(6) = 15.18
                    appG(6) = 3151.33

                    appP(7) = 3.542
                    appQ(7) = 14.518
                    appG(7) = 2644.826

                    appP(8) = 2.94
                    appQ(8) = 13.99
                    appG(8) = 2229.53

                Case 39
                    appP(1) = 8.93
                    appQ(1) = 19.21
                    appG(1) = 9398.1

                    appP(2) = 7.83
                    appQ(2) = 18.12
                    appG(2) = 8025.9

                    appP(3) = 6.8
                    appQ(3) = 17.171
                    appG(3) = 6519.6

                    appP(4) = 5.854
                    appQ(4) = 16.313
                    appG(4) = 6045

                    appP(5) = 4.994
                    appQ(5) = 15.525
                    appG(5) = 5131.3

                    appP(6) = 4.23
                    appQ(6) = 14.83
                    appG(6) = 4290.6

                    appP(7) = 3.536
                    appQ(7) = 14.191
                    appG(7) = 3625.7

                    appP(8) = 2.94
                    appQ(8) = 13.67
                    appG(8) = 2944.81

                Case 46
                    appP(1) = 9.1
                    appQ(1) = 19.45
                    appG(1) = 11377.4

                    appP(2) = 7.9
                    appQ(2) = 17.05
                    appG(2) = 10793.4

                    appP(3) = 6.869
                    appQ(3) = 16.236
                    appG(3) = 8627.1

                    appP(4) = 5.894
                    appQ(4) = 15.467
                    appG(4) = 7418.81

                    appP(5) = 5.02
                    appQ(5) = 14.788
                    appG(5) = 6521.8

                    appP(6) = 4.239
                    appQ(6) = 14.84
                    appG(6) = 5118.66

                    appP(7) = 3.548
                    appQ(7) = 14.425
                    appG(7) = 4370.96

                    appP(8) = 2.946
                    appQ(8) = 13.78
                    appG(8) = 3616.56

                Case 57
                    appP(1) = 8.93
                    appQ(1) = 20.09
                    appG(1) = 13466.3

                    appP(2) = 7.81
                    appQ(2) = 18.98
                    appG(2) = 11359.1

                    appP(3) = 6.778
                    appQ(3) = 17.964
                    appG(3) = 9702.1

                    appP(4) = 5.832
                    appQ(4) = 16.953
                    appG(4) = 8590.192

                    appP(5) = 4.976
                    appQ(5) = 16.092
                    appG(5) = 7342.054

                    appP(6) = 4.22
                    appQ(6) = 15.31
                    appG(6) = 6605.4

                    appP(7) = 3.532
                    appQ(7) = 14.615
                    appG(7) = 5260.5

                    appP(8) = 2.932
                    appQ(8) = 14.04
                    appG(8) = 4317.2


            End Select
        Else 'IMPOSTA I VALORI PER TAMB AL DI SOPRA DI 39°C
            ' The Else branch also covers TAMB equal to exactly 39. Its tables use the same keys
            ' and row layout as the branch above, so the interpolation below works the same way
            ' whichever branch ran.
            Select Case indice
                Case 29
                    appP(1) = 8
                    appQ(1) = 26
                    appG(1) = 7000

                    appP(2) = 8
                    appQ(2) = 25
                    appG(2) = 6000

                    appP(3) = 7
                    appQ(3) = 24
                    appG(3) = 5000

                    appP(4) = 6
                    appQ(4) = 23
                    appG(4) = 4000

                    appP(5) = 5.026
                    appQ(5) = 22.54
                    appG(5) = 3147

                    appP(6) = 4.23
                    appQ(6) = 21.69
                    appG(6) = 2636

                    appP(7) = 3.555
                    appQ(7) = 20.97
                    appG(7) = 2188

                    appP(8) = 2.949
                    appQ(8) = 20.37
                    appG(8) = 1182


                Case 39
                    appP(1) = 9
                    appQ(1) = 26
                    appG(1) = 8300

                    appP(2) = 8
                    appQ(2) = 25
                    appG(2) = 7300

                    appP(3) = 7
                    appQ(3) = 24
                    appG(3) = 6300

                    appP(4) = 6
                    appQ(4) = 23
                    appG(4) = 5300

                    appP(5) = 5.023
                    appQ(5) = 21.99
                    appG(5) = 4278

                    appP(6) = 4.237
                    appQ(6) = 21.2
                    appG(6) = 3572

                    appP(7) = 3.552
                    appQ(7) = 20.5
                    appG(7) = 2939

                    appP(8) = 2.947
                    appQ(8) = 19.91
                    appG(8) = 2389


                Case 46
                    appP(1) = 9
                    appQ(1) = 26
                    appG(1) = 9100

                    appP(2) = 8
                    appQ(2) = 25
                    appG(2) = 8100

                    appP(3) = 7
                    appQ(3) = 24
                    appG(3) = 7100

                    appP(4) = 6
                    appQ(4) = 23
                    appG(4) = 6100

                    appP(5) = 5.045
                    appQ(5) = 22.13
                    appG(5) = 5152

                    appP(6) = 4.256
                    appQ(6) = 21.34
                    appG(6) = 4303

                    appP(7) = 3.561
                    appQ(7) = 20.68
                    appG(7) = 3561

                    appP(8) = 2.953
                    appQ(8) = 20.16
                    appG(8) = 2942
                Case 57
                    appP(1) = 9
                    appQ(1) = 25
                    appG(1) = 10000

                    appP(2) = 7
                    appQ(2) = 25
                    appG(2) = 9000

                    appP(3) = 7
                    appQ(3) = 24
                    appG(3) = 8000

                    appP(4) = 6
                    appQ(4) = 23
                    appG(4) = 7000

                    appP(5) = 5.017
                    appQ(5) = 22.77
                    appG(5) = 6115.8

                    appP(6) = 4.231
                    appQ(6) = 21.88
                    appG(6) = 5126

                    appP(7) = 3.543
                    appQ(7) = 21.11
                    appG(7) = 4246

                    appP(8) = 2.943
                    appQ(8) = 20.46
                    appG(8) = 3624

            End Select
        End If

        'Impostazione valori dei dati
        appTING(1) = 30
        ' Row temperatures step down by 5 per row. A higher index therefore means a colder point,
        ' and that is why appX1 is always the larger index of each bracket below.
        appTING(2) = 25
        appTING(3) = 20
        appTING(4) = 15
        appTING(5) = 10
        appTING(6) = 5
        appTING(7) = 0
        appTING(8) = -5


        ' Select Case takes the first case that matches, so a shared boundary goes to the earlier
        ' case. With TINGC = 5 the rows chosen are 7 and 6, and the interpolation returns row 6
        ' exactly.
        Select Case TINGC
            Case -10 To -5 'TINGC is between -10 and -5°C
                appX1 = 8
                appX2 = 7

            ' This case uses the same rows as the case above. Values from -10 to -5 therefore
            ' extend the line through the 0 and -5 rows past the end of the table.
            Case -5 To 0 'TINGC is between -5 and 0°C
                appX1 = 8
                appX2 = 7

            Case 0 To 5 'TINGC is between 0 and 5°C
                appX1 = 7
                appX2 = 6

            Case 5 To 10 'TINGC is between 5 and 10°C
                appX1 = 6
                appX2 = 5

            Case 10 To 15 'TINGC is between 10 and 15
                appX1 = 5
                appX2 = 4

            Case 15 To 20 'TINGC is between 15 and 20
                appX1 = 4
                appX2 = 3

            Case 20 To 25 'TINGC is between 20 and 25
                appX1 = 3
                appX2 = 2

            Case 25 To 30 'TINGC is between 25 and 30
                appX1 = 2
                ' Between 25 and 30 the bracket is rows 2 and 1, the warmest pair in the table.
                appX2 = 1

        End Select

        'Calculate the intermediate value for each variable
        Pressione_aspiraz_compress_bara = appP(appX2) + (appP(appX1) - appP(appX2)) / (appTING(appX1) - appTING(appX2)) * (TINGC - appTING(appX2))

        ' Like the suction pressure above, this is a straight-line interpolation. It starts from
        ' row appX2, then adds the slope between the two rows times the distance of TINGC from
        ' appTING(appX2). Example with indice 29, TAMB below 39 and TINGC = 12: rows 5 and 4 are
        ' chosen, so 16.744 + (15.925 - 16.744) / (10 - 15) * (12 - 15) = 16.744 - 0.4914 =
        ' 16.2526.
        Pressione_mand_compress_bara = appQ(appX2) + (appQ(appX1) - appQ(appX2)) / (appTING(appX1) - appTING(appX2)) * (TINGC - appTING(appX2))

        ' Water flow uses the same bracket and formula. For the same example: 4416.1 + (3752.3 -
        ' 4416.1) / (-5) * (-3) = 4416.1 - 398.28 = 4017.82.
        Portata_acqua_l_h = appG(appX2) + (appG(appX1) - appG(appX2)) / (appTING(appX1) - appTING(appX2)) * (TINGC - appTING(appX2))

        ' a is the temperature drop from TINGC to TOUTC. It selects the correction curve and is
        ' the variable in each polynomial factor below.
        a = CDbl(TINGC - TOUTC)

        'Correct the values depending on the difference between TINGC and TOUTC
        Select Case indice
            ' The range 29 To 57 includes all four table keys, so the correction runs whenever a
            ' table was chosen.
            Case 29 To 57
                ' This is the branch for a drop below 5. Each result is multiplied in place by its
                ' own factor. Example with a = 3: suction is scaled by 1.1585 - 0.0957 = 1.0628,
                ' and flow by -1.6146 + 7.2072 - 11.5737 + 7.7449 = 1.7638.
                If (a < 5) Then
                    Pressione_aspiraz_compress_bara = Pressione_aspiraz_compress_bara * (1.1585 - 0.0319 * a)
                    Pressione_mand_compress_bara = Pressione_mand_compress_bara * (1.0814 - 0.0161 * a)
                    Portata_acqua_l_h = Portata_acqua_l_h * (-0.0598 * (a ^ 3) + 0.8008 * (a ^ 2) - 3.8579 * a + 7.7449)
                End If

                ' The two conditions cannot both hold, so exactly one set of factors is applied,
                ' and only once. At a = 5 the factors come to about 0.993 for suction, 1.002 for
                ' delivery and 1.004 for flow.
                If (a >= 5) Then
                    Pressione_aspiraz_compress_bara = Pressione_aspiraz_compress_bara * (1.15286 - 0.032 * a)
                    Pressione_mand_compress_bara = Pressione_mand_compress_bara * (1.0608 - 0.0118 * a)
                    Portata_acqua_l_h = Portata_acqua_l_h * (-0.0018 * (a ^ 3) + 0.056 * (a ^ 2) - 0.6313 * a + 2.985)
                End If
        End Select
    End Sub

End Module

Imports System.Math
Imports PdfSharp
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf
Imports System.Data.OleDb

Partial Module ICE
    ''' <summary>
    ''' Fills the tables for one compressor size, interpolates them at Variabili_Pubbliche.TINGC,
    ''' then scales the results by fits of TINGC - TOUTC. Nothing is returned; each call overwrites
    ''' the suction pressure, discharge pressure and water flow in Variabili_Pubbliche. If indice is
    ''' not one of the listed sizes, the tables stay at zero and all three results come out as 0.
    ''' </summary>
    Public Sub Valori_Primo_Tentativo_ICE(ByVal indice)
        ' The arrays have bounds 0 to 9, but only rows 1 to 8 are filled. Row n of each table
        ' belongs with Temp_aspirazione_ICE(n).
        Dim pressione_aspirazione_ICE(9) As Double
        ' The tables are local, so each call starts from fresh zeros and nothing from an earlier
        ' call with a different size carries over into the lookup.
        Dim pressione_mandata_ICE(9) As Double
        ' In every size below, flow falls strictly from row 1 (30 degrees) to row 8 (-5 degrees),
        ' so the interpolated flow drops as TINGC drops. Row 1 flow also rises with each larger
        ' size listed, from 600 for size 3 to 82464 for size 360.
        Dim Portata_ICE(9) As Double
        ' The temperature column is filled after the size Select and does not depend on indice.
        ' The interpolation divisor is therefore the same for every size, including sizes that
        ' leave the other three tables at zero.
        Dim Temp_aspirazione_ICE(9) As Double
        ' bc_alto and bc_basso hold row numbers as Double and are used directly as array indices.
        ' They stay 0 when no temperature band below matches.
        Dim bc, bc_alto, bc_basso As Double

        ' Every case must fill rows 1 to 8 in the same order as the temperatures, from 30 down to
        ' -5. The row pairs chosen below depend on that order, so rows must not be reordered or
        ' skipped.
        Select Case indice 'indice sta per RPM comprssore

            ' The results are written to Pressione_aspiraz_compress_bara,
            ' Pressione_mand_compress_bara and Portata_acqua_l_h. The two pressure columns are
            ' therefore read as bar absolute and the flow column as l/h.
            Case Is = 3 '3 cC 760rpm *****************************************************************************
                ' Row 1 is reached only through the Is >= 25 band, where rows 1 and 2 set the
                ' line. Above 30 nothing stops that line from being extended: size 3 at TINGC 35
                ' gives 9.5 + (7.35 - 9.5) / (25 - 30) * (35 - 30) = 11.65 bar.
                pressione_aspirazione_ICE(1) = 9.5
                pressione_mandata_ICE(1) = 18.9
                ' The 25-to-30 step in this flow column (446 to 600) is much larger than the
                ' 20-to-25 step (433 to 446), so the slope changes sharply at 25. The same
                ' extension gives size 3 a flow of 600 + 154 = 754 l/h at TINGC 35.
                Portata_ICE(1) = 600

                pressione_aspirazione_ICE(2) = 7.35
                pressione_mandata_ICE(2) = 16.71
                Portata_ICE(2) = 446


                ' Size 3 suction drops only 0.23 bar from row 2 to row 3, against 2.15 bar from
                ' row 1 to row 2. TINGC in the 20 To 25 band therefore moves suction far less than
                ' TINGC above 25.
                pressione_aspirazione_ICE(3) = 7.12
                pressione_mandata_ICE(3) = 16.55
                Portata_ICE(3) = 433


                pressione_aspirazione_ICE(4) = 6.12
                pressione_mandata_ICE(4) = 15.65
                Portata_ICE(4) = 364

                pressione_aspirazione_ICE(5) = 5.2
                pressione_mandata_ICE(5) = 14.91
                Portata_ICE(5) = 308

                pressione_aspirazione_ICE(6) = 4.34
                pressione_mandata_ICE(6) = 14.37
                Portata_ICE(6) = 275

                pressione_aspirazione_ICE(7) = 3.53
                ' Rows 6 and 7 of the size 3 discharge column are both 14.37, so any TINGC from 0
                ' to 5 gives exactly 14.37 before the Delta_Tin correction.
                pressione_mandata_ICE(7) = 14.37
                Portata_ICE(7) = 263

                ' Rows 7 and 8 also serve every TINGC below -5, through the Is <= -5 case. Size 3
                ' at TINGC -10 gives 3.53 + (2.46 - 3.53) / (-5 - 0) * (-10 - 0) = 1.39 bar
                ' suction, and no lower limit is applied to the result.
                pressione_aspirazione_ICE(8) = 2.46
                pressione_mandata_ICE(8) = 14.15
                Portata_ICE(8) = 260

            Case Is = 5 '5cC 950rpm ****************************************************************************************
                ' Size 5 at TINGC 27.5 takes the Is >= 25 band, rows 2 and 1: 9.77 + (8.46 - 9.77)
                ' / (25 - 30) * (27.5 - 30) = 9.115 bar, the midpoint of the two rows.
                pressione_aspirazione_ICE(1) = 9.77
                pressione_mandata_ICE(1) = 23.7
                Portata_ICE(1) = 1132


                pressione_aspirazione_ICE(2) = 8.46
                pressione_mandata_ICE(2) = 22.06
                Portata_ICE(2) = 999

                pressione_aspirazione_ICE(3) = 7.25
                pressione_mandata_ICE(3) = 20.6
                Portata_ICE(3) = 884


                pressione_aspirazione_ICE(4) = 6.21
                pressione_mandata_ICE(4) = 19.14
                Portata_ICE(4) = 762

                pressione_aspirazione_ICE(5) = 5.28
                pressione_mandata_ICE(5) = 17.74
                Portata_ICE(5) = 639

                pressione_aspirazione_ICE(6) = 4.43
                pressione_mandata_ICE(6) = 16.31
                Portata_ICE(6) = 534

                pressione_aspirazione_ICE(7) = 3.67
                pressione_mandata_ICE(7) = 14.67
                Portata_ICE(7) = 428

                pressione_aspirazione_ICE(8) = 3.03
                pressione_mandata_ICE(8) = 13.37
                ' For size 5 the flow falls by 119 l/h between rows 7 and 8, so TINGC -10 extends
                ' to 428 + (309 - 428) / (-5) * (-10) = 190 l/h.
                Portata_ICE(8) = 309


            Case Is = 7 '7cC 1160rpm *************************************************************************************************
                pressione_aspirazione_ICE(1) = 9.96
                pressione_mandata_ICE(1) = 20.4
                Portata_ICE(1) = 1556


                pressione_aspirazione_ICE(2) = 8.62
                pressione_mandata_ICE(2) = 19.22
                Portata_ICE(2) = 1382

                pressione_aspirazione_ICE(3) = 7.42
                pressione_mandata_ICE(3) = 18.13
                Portata_ICE(3) = 1209


                pressione_aspirazione_ICE(4) = 6.34
                pressione_mandata_ICE(4) = 17.06
                Portata_ICE(4) = 1046

                pressione_aspirazione_ICE(5) = 5.4
                pressione_mandata_ICE(5) = 16.09
                Portata_ICE(5) = 883

                ' Size 7 at TINGC 2.5 takes the 0 To 5 band, rows 7 and 6: 4.54 + (3.77 - 4.54) /
                ' (0 - 5) * (2.5 - 5) = 4.155 bar, the midpoint of 4.54 and 3.77.
                pressione_aspirazione_ICE(6) = 4.54
                pressione_mandata_ICE(6) = 15.15
                Portata_ICE(6) = 755

                pressione_aspirazione_ICE(7) = 3.77
                pressione_mandata_ICE(7) = 14.04
                Portata_ICE(7) = 636

                pressione_aspirazione_ICE(8) = 3.11
                pressione_mandata_ICE(8) = 13.17
                Portata_ICE(8) = 510

            Case Is = 10 '10cC 1850rpm ****************************************************************************************
                pressione_aspirazione_ICE(1) = 9.56
                pressione_mandata_ICE(1) = 21.75
                Portata_ICE(1) = 2103


                pressione_aspirazione_ICE(2) = 8.25
                pressione_mandata_ICE(2) = 20.48
                Portata_ICE(2) = 1880

                pressione_aspirazione_ICE(3) = 7.08
                pressione_mandata_ICE(3) = 19.17
                Portata_ICE(3) = 1647


                pressione_aspirazione_ICE(4) = 6.05
                pressione_mandata_ICE(4) = 17.88
                Portata_ICE(4) = 1413

                pressione_aspirazione_ICE(5) = 5.16
                pressione_mandata_ICE(5) = 16.65
                ' Size 10 at TINGC 7 takes the 5 To 10 band, rows 6 and 5: 1183 + (978 - 1183) /
                ' (5 - 10) * (7 - 10) = 1060 l/h.
                Portata_ICE(5) = 1183

                pressione_aspirazione_ICE(6) = 4.35
                pressione_mandata_ICE(6) = 15.36
                Portata_ICE(6) = 978

                pressione_aspirazione_ICE(7) = 3.61
                pressione_mandata_ICE(7) = 13.76
                Portata_ICE(7) = 775

                pressione_aspirazione_ICE(8) = 3
                pressione_mandata_ICE(8) = 12.62
                Portata_ICE(8) = 548

            Case Is = 15 '15cC 2556rpm **********************************************************************************************
                pressione_aspirazione_ICE(1) = 8.81
                pressione_mandata_ICE(1) = 21.83
                Portata_ICE(1) = 3262


                pressione_aspirazione_ICE(2) = 7.58
                pressione_mandata_ICE(2) = 20.29
                Portata_ICE(2) = 2880

                pressione_aspirazione_ICE(3) = 6.54
                pressione_mandata_ICE(3) = 18.85
                Portata_ICE(3) = 2460


                pressione_aspirazione_ICE(4) = 5.61
                ' Size 15 at TINGC 18 takes the 15 To 20 band, rows 4 and 3: 18.85 + (17.52 -
                ' 18.85) / (15 - 20) * (18 - 20) = 18.318 bar discharge.
                pressione_mandata_ICE(4) = 17.52
                Portata_ICE(4) = 2080

                pressione_aspirazione_ICE(5) = 4.78
                pressione_mandata_ICE(5) = 16.31
                Portata_ICE(5) = 1715

                pressione_aspirazione_ICE(6) = 3.99
                pressione_mandata_ICE(6) = 15.15
                Portata_ICE(6) = 1412

                pressione_aspirazione_ICE(7) = 3.61
                pressione_mandata_ICE(7) = 13.76
                Portata_ICE(7) = 1155

                pressione_aspirazione_ICE(8) = 2.88
                pressione_mandata_ICE(8) = 12.81
                Portata_ICE(8) = 918

            Case Is = 22 '22cC 2907rpm *****************************************************************************************
                pressione_aspirazione_ICE(1) = 8.82
                pressione_mandata_ICE(1) = 22.04
                Portata_ICE(1) = 4850


                pressione_aspirazione_ICE(2) = 7.6
                pressione_mandata_ICE(2) = 20.62
                ' Size 22 at TINGC 22 takes the 20 To 25 band, rows 3 and 2: 4300 + (3750 - 4300)
                ' / (20 - 25) * (22 - 25) = 3970 l/h.
                Portata_ICE(2) = 4300

                pressione_aspirazione_ICE(3) = 6.52
                pressione_mandata_ICE(3) = 19.27
                Portata_ICE(3) = 3750


                pressione_aspirazione_ICE(4) = 5.57
                pressione_mandata_ICE(4) = 18.05
                Portata_ICE(4) = 3230

                pressione_aspirazione_ICE(5) = 4.73
                pressione_mandata_ICE(5) = 17
                Portata_ICE(5) = 2740

                pressione_aspirazione_ICE(6) = 3.9
                pressione_mandata_ICE(6) = 16
                Portata_ICE(6) = 2353

                pressione_aspirazione_ICE(7) = 3.17
                pressione_mandata_ICE(7) = 14.48
                Portata_ICE(7) = 1988

                pressione_aspirazione_ICE(8) = 2.51
                pressione_mandata_ICE(8) = 13.47
                Portata_ICE(8) = 1678

            Case Is = 29 '29cC 3607rpm ****************************************************************************
                pressione_aspirazione_ICE(1) = 9.25
                pressione_mandata_ICE(1) = 23.03
                Portata_ICE(1) = 6315


                pressione_aspirazione_ICE(2) = 8
                pressione_mandata_ICE(2) = 21.38
                Portata_ICE(2) = 5570

                ' At TINGC exactly 20 the 15 To 20 band matches first and returns row 3 unchanged.
                ' Size 29 therefore enters the correction with 6.85 bar, 19.85 bar and 4835 l/h.
                pressione_aspirazione_ICE(3) = 6.85
                pressione_mandata_ICE(3) = 19.85
                Portata_ICE(3) = 4835


                pressione_aspirazione_ICE(4) = 5.86
                pressione_mandata_ICE(4) = 18.51
                Portata_ICE(4) = 4154

                pressione_aspirazione_ICE(5) = 4.98
                pressione_mandata_ICE(5) = 17.34
                Portata_ICE(5) = 3535

                pressione_aspirazione_ICE(6) = 4.12
                pressione_mandata_ICE(6) = 16.33
                Portata_ICE(6) = 3095

                pressione_aspirazione_ICE(7) = 3.34
                pressione_mandata_ICE(7) = 14.87
                Portata_ICE(7) = 2734

                pressione_aspirazione_ICE(8) = 2.61
                pressione_mandata_ICE(8) = 13.99
                Portata_ICE(8) = 2490

            Case Is = 39 '39cC 4300rpm ********************************************************************************************
                ' Unlike flow, row 1 suction pressure does not grow with size. It ranges from 8.05
                ' for size 360 to 9.96 for size 7, so neighbouring sizes can give quite different
                ' suction results.
                pressione_aspirazione_ICE(1) = 8.8
                pressione_mandata_ICE(1) = 22.7
                Portata_ICE(1) = 8700


                pressione_aspirazione_ICE(2) = 7.57
                pressione_mandata_ICE(2) = 21
                Portata_ICE(2) = 7600

                pressione_aspirazione_ICE(3) = 6.48
                pressione_mandata_ICE(3) = 19.5
                Portata_ICE(3) = 6565


                pressione_aspirazione_ICE(4) = 5.53
                pressione_mandata_ICE(4) = 18.19
                Portata_ICE(4) = 5615

                pressione_aspirazione_ICE(5) = 4.69
                pressione_mandata_ICE(5) = 17.05
                Portata_ICE(5) = 4755

                pressione_aspirazione_ICE(6) = 3.86
                pressione_mandata_ICE(6) = 16.08
                Portata_ICE(6) = 4147

                pressione_aspirazione_ICE(7) = 3.08
                pressione_mandata_ICE(7) = 14.55
                Portata_ICE(7) = 3668

                pressione_aspirazione_ICE(8) = 2.36
                pressione_mandata_ICE(8) = 13.67
                Portata_ICE(8) = 3389

            Case Is = 46 '46cC 5063rpm *************************************************************************************************************
                ' Size 46 is matched later by the 15 To 57 range, so it gets that group's
                ' correction fits and not those used for sizes 76 and up.
                pressione_aspirazione_ICE(1) = 8.77
                pressione_mandata_ICE(1) = 24.23
                Portata_ICE(1) = 10190


                pressione_aspirazione_ICE(2) = 7.54
                pressione_mandata_ICE(2) = 22.33
                Portata_ICE(2) = 8960

                pressione_aspirazione_ICE(3) = 6.45
                pressione_mandata_ICE(3) = 20.61
                Portata_ICE(3) = 7770


                pressione_aspirazione_ICE(4) = 5.5
                pressione_mandata_ICE(4) = 19.12
                Portata_ICE(4) = 6675

                pressione_aspirazione_ICE(5) = 4.66
                pressione_mandata_ICE(5) = 17.85
                Portata_ICE(5) = 5682

                pressione_aspirazione_ICE(6) = 3.82
                pressione_mandata_ICE(6) = 16.75
                Portata_ICE(6) = 5007

                pressione_aspirazione_ICE(7) = 3.03
                pressione_mandata_ICE(7) = 15.08
                Portata_ICE(7) = 4518

                pressione_aspirazione_ICE(8) = 2.28
                pressione_mandata_ICE(8) = 14.17
                Portata_ICE(8) = 4339

            Case Is = 57 '57cC 6220 rpm **************************************************************************************************************
                pressione_aspirazione_ICE(1) = 8.85
                pressione_mandata_ICE(1) = 22.72
                Portata_ICE(1) = 12800


                pressione_aspirazione_ICE(2) = 7.61
                pressione_mandata_ICE(2) = 21.07
                Portata_ICE(2) = 11220

                pressione_aspirazione_ICE(3) = 6.51
                pressione_mandata_ICE(3) = 19.58
                Portata_ICE(3) = 9710


                pressione_aspirazione_ICE(4) = 5.55
                pressione_mandata_ICE(4) = 18.27
                Portata_ICE(4) = 8300

                pressione_aspirazione_ICE(5) = 4.71
                pressione_mandata_ICE(5) = 17.12
                Portata_ICE(5) = 7015

                pressione_aspirazione_ICE(6) = 3.87
                pressione_mandata_ICE(6) = 16.1
                Portata_ICE(6) = 6075

                pressione_aspirazione_ICE(7) = 3.14
                pressione_mandata_ICE(7) = 14.85
                Portata_ICE(7) = 5261

                pressione_aspirazione_ICE(8) = 2.46
                pressione_mandata_ICE(8) = 13.96
                Portata_ICE(8) = 4600

            Case Is = 76 '76cC 7330 rpm ****************************************************************************************************
                pressione_aspirazione_ICE(1) = 8.81
                pressione_mandata_ICE(1) = 22.64
                Portata_ICE(1) = 17300


                pressione_aspirazione_ICE(2) = 7.58
                pressione_mandata_ICE(2) = 21
                Portata_ICE(2) = 15130

                pressione_aspirazione_ICE(3) = 6.49
                pressione_mandata_ICE(3) = 19.46
                Portata_ICE(3) = 13060


                pressione_aspirazione_ICE(4) = 5.54
                pressione_mandata_ICE(4) = 18.15
                Portata_ICE(4) = 11200

                pressione_aspirazione_ICE(5) = 4.7
                pressione_mandata_ICE(5) = 17
                Portata_ICE(5) = 9460

                pressione_aspirazione_ICE(6) = 3.86
                pressione_mandata_ICE(6) = 16.03
                Portata_ICE(6) = 8248

                pressione_aspirazione_ICE(7) = 3.1
                pressione_mandata_ICE(7) = 14.57
                Portata_ICE(7) = 7290

                pressione_aspirazione_ICE(8) = 2.37
                pressione_mandata_ICE(8) = 13.65
                Portata_ICE(8) = 6747

            Case Is = 90 '90cC 8760 rpm ******************************************************************************************************
                pressione_aspirazione_ICE(1) = 8.76
                pressione_mandata_ICE(1) = 23.59
                Portata_ICE(1) = 20400


                pressione_aspirazione_ICE(2) = 7.54
                pressione_mandata_ICE(2) = 21.78
                Portata_ICE(2) = 17900

                pressione_aspirazione_ICE(3) = 6.45
                pressione_mandata_ICE(3) = 20.14
                Portata_ICE(3) = 15500


                pressione_aspirazione_ICE(4) = 5.51
                pressione_mandata_ICE(4) = 18.73
                Portata_ICE(4) = 13300

                ' At TINGC exactly 10 the 5 To 10 band matches first and returns row 5. Size 90
                ' therefore enters the correction with 4.66 bar, 17.53 bar and 11320 l/h.
                pressione_aspirazione_ICE(5) = 4.66
                pressione_mandata_ICE(5) = 17.53
                Portata_ICE(5) = 11320

                pressione_aspirazione_ICE(6) = 3.82
                pressione_mandata_ICE(6) = 16.48
                Portata_ICE(6) = 9930

                pressione_aspirazione_ICE(7) = 3.05
                pressione_mandata_ICE(7) = 15.01
                Portata_ICE(7) = 8936

                pressione_aspirazione_ICE(8) = 2.29
                pressione_mandata_ICE(8) = 14.16
                Portata_ICE(8) = 8550

            Case Is = 116 '116cC 11100 rpm *****************************************************************************************************************
                pressione_aspirazione_ICE(1) = 8.86
                pressione_mandata_ICE(1) = 23.79
                Portata_ICE(1) = 26071


                pressione_aspirazione_ICE(2) = 7.6
                pressione_mandata_ICE(2) = 21.98
                Portata_ICE(2) = 22910

                pressione_aspirazione_ICE(3) = 6.49
                pressione_mandata_ICE(3) = 20.35
                Portata_ICE(3) = 19864


                pressione_aspirazione_ICE(4) = 5.53
                pressione_mandata_ICE(4) = 18.91
                Portata_ICE(4) = 17025

                pressione_aspirazione_ICE(5) = 4.68
                pressione_mandata_ICE(5) = 17.65
                Portata_ICE(5) = 14400

                pressione_aspirazione_ICE(6) = 3.85
                pressione_mandata_ICE(6) = 16.56
                Portata_ICE(6) = 12512

                pressione_aspirazione_ICE(7) = 3.1
                pressione_mandata_ICE(7) = 15.04
                Portata_ICE(7) = 10937

                pressione_aspirazione_ICE(8) = 2.43
                pressione_mandata_ICE(8) = 14.04
                Portata_ICE(8) = 9579

            Case Is = 150 '150cC 14100 rpm *********************************************************************************************************************************
                pressione_aspirazione_ICE(1) = 8.85
                pressione_mandata_ICE(1) = 23.31
                Portata_ICE(1) = 33854


                pressione_aspirazione_ICE(2) = 7.61
                pressione_mandata_ICE(2) = 21.55
                Portata_ICE(2) = 29650

                pressione_aspirazione_ICE(3) = 6.52
                pressione_mandata_ICE(3) = 19.96
                Portata_ICE(3) = 25655


                pressione_aspirazione_ICE(4) = 5.56
                pressione_mandata_ICE(4) = 18.57
                Portata_ICE(4) = 21975

                pressione_aspirazione_ICE(5) = 4.72
                pressione_mandata_ICE(5) = 17.38
                Portata_ICE(5) = 18636

                pressione_aspirazione_ICE(6) = 3.87
                pressione_mandata_ICE(6) = 16.32
                Portata_ICE(6) = 16265

                pressione_aspirazione_ICE(7) = 3.11
                pressione_mandata_ICE(7) = 14.91
                Portata_ICE(7) = 14457

                pressione_aspirazione_ICE(8) = 2.38
                pressione_mandata_ICE(8) = 13.99
                Portata_ICE(8) = 13232

            Case Is = 183 '183cC 17200 rpm **************************************************************************************************************************
                pressione_aspirazione_ICE(1) = 8.74
                pressione_mandata_ICE(1) = 22.87
                Portata_ICE(1) = 41460


                pressione_aspirazione_ICE(2) = 7.52
                pressione_mandata_ICE(2) = 21.14
                Portata_ICE(2) = 36263

                pressione_aspirazione_ICE(3) = 6.44
                pressione_mandata_ICE(3) = 19.6
                Portata_ICE(3) = 31340


                pressione_aspirazione_ICE(4) = 5.49
                pressione_mandata_ICE(4) = 18.27
                Portata_ICE(4) = 26830

                pressione_aspirazione_ICE(5) = 4.66
                pressione_mandata_ICE(5) = 17.14
                Portata_ICE(5) = 22783

                pressione_aspirazione_ICE(6) = 3.82
                pressione_mandata_ICE(6) = 16.16
                Portata_ICE(6) = 20026

                pressione_aspirazione_ICE(7) = 3.04
                pressione_mandata_ICE(7) = 14.86
                Portata_ICE(7) = 17976

                ' The size 183 flow step between rows 7 and 8 (17976 to 17111) is far smaller than
                ' the step between rows 1 and 2 (41460 to 36263). The slope used below 0 degrees
                ' is about a sixth of the slope used above 25.
                pressione_aspirazione_ICE(8) = 2.27
                pressione_mandata_ICE(8) = 14.05
                Portata_ICE(8) = 17111

            Case Is = 230 '230cC 21600 rpm ***************************************************************************************************************************
                pressione_aspirazione_ICE(1) = 8.91
                pressione_mandata_ICE(1) = 23.08
                Portata_ICE(1) = 51620


                pressione_aspirazione_ICE(2) = 7.63
                pressione_mandata_ICE(2) = 21.38
                Portata_ICE(2) = 45300

                pressione_aspirazione_ICE(3) = 6.51
                pressione_mandata_ICE(3) = 19.84
                Portata_ICE(3) = 39200


                pressione_aspirazione_ICE(4) = 5.55
                pressione_mandata_ICE(4) = 18.49
                Portata_ICE(4) = 33560

                pressione_aspirazione_ICE(5) = 4.71
                pressione_mandata_ICE(5) = 17.31
                Portata_ICE(5) = 28360

                pressione_aspirazione_ICE(6) = 3.88
                pressione_mandata_ICE(6) = 16.29
                Portata_ICE(6) = 24622

                pressione_aspirazione_ICE(7) = 3.14
                pressione_mandata_ICE(7) = 14.88
                Portata_ICE(7) = 21191

                pressione_aspirazione_ICE(8) = 2.44
                pressione_mandata_ICE(8) = 13.96
                Portata_ICE(8) = 18748

            Case Is = 310 '310cC 29200 rpm *************************************************************************************************************************
                pressione_aspirazione_ICE(1) = 9.04
                pressione_mandata_ICE(1) = 26.82
                Portata_ICE(1) = 68550


                pressione_aspirazione_ICE(2) = 7.67
                pressione_mandata_ICE(2) = 24.61
                Portata_ICE(2) = 61100

                pressione_aspirazione_ICE(3) = 6.48
                pressione_mandata_ICE(3) = 22.57
                Portata_ICE(3) = 53500


                pressione_aspirazione_ICE(4) = 5.48
                pressione_mandata_ICE(4) = 20.62
                Portata_ICE(4) = 46250

                pressione_aspirazione_ICE(5) = 4.64
                pressione_mandata_ICE(5) = 19.06
                Portata_ICE(5) = 39310

                pressione_aspirazione_ICE(6) = 3.89
                pressione_mandata_ICE(6) = 17.73
                Portata_ICE(6) = 34320

                pressione_aspirazione_ICE(7) = 3.23
                pressione_mandata_ICE(7) = 16.57
                Portata_ICE(7) = 30310

                pressione_aspirazione_ICE(8) = 2.7
                pressione_mandata_ICE(8) = 15.73
                Portata_ICE(8) = 26785

            Case Is = 360 '360cC 31000 rpm ************************************************************************************
                ' At TINGC exactly 30 the Is >= 25 band measures from row 1 with a zero offset.
                ' Size 360 therefore enters the correction with 8.05 bar, 23.95 bar and 82464 l/h.
                pressione_aspirazione_ICE(1) = 8.05
                pressione_mandata_ICE(1) = 23.95
                Portata_ICE(1) = 82464


                pressione_aspirazione_ICE(2) = 6.78
                pressione_mandata_ICE(2) = 21.93
                Portata_ICE(2) = 72460

                pressione_aspirazione_ICE(3) = 5.77
                pressione_mandata_ICE(3) = 20.1
                Portata_ICE(3) = 62080


                pressione_aspirazione_ICE(4) = 4.89
                pressione_mandata_ICE(4) = 18.71
                Portata_ICE(4) = 52968

                pressione_aspirazione_ICE(5) = 4.13
                pressione_mandata_ICE(5) = 17.44
                Portata_ICE(5) = 44669

                pressione_aspirazione_ICE(6) = 3.47
                pressione_mandata_ICE(6) = 16.29
                Portata_ICE(6) = 38505

                pressione_aspirazione_ICE(7) = 2.88
                pressione_mandata_ICE(7) = 14.99
                Portata_ICE(7) = 34328

                pressione_aspirazione_ICE(8) = 2.34
                pressione_mandata_ICE(8) = 14.04
                Portata_ICE(8) = 31023

        End Select
        '**********************************************************************************************
        'Valori condensazione

        Temp_aspirazione_ICE(1) = 30
        ' Each row is 5 degrees below the one before, so every adjacent pair spans -5 degrees. The
        ' interpolation divides by that span.
        Temp_aspirazione_ICE(2) = 25
        ' Rows 3 and 4 (20 and 15 degrees) form the pair for the 15 To 20 band. Each band from -5
        ' To 0 up to 20 To 25 uses the two rows whose temperatures are its ends.
        Temp_aspirazione_ICE(3) = 20
        Temp_aspirazione_ICE(4) = 15
        Temp_aspirazione_ICE(5) = 10
        Temp_aspirazione_ICE(6) = 5
        ' Row 7 (0 degrees) is shared by three bands: it is bc_basso for Is <= -5 and for -5 To 0,
        ' and bc_alto for 0 To 5. TINGC 0 returns row 7's value through the -5 To 0 case.
        Temp_aspirazione_ICE(7) = 0
        ' Row 8 (-5 degrees) is the coldest tabulated point. Every TINGC below it extends the line
        ' through rows 7 and 8 rather than stopping at row 8's value.
        Temp_aspirazione_ICE(8) = -5


        '*********************************************************************************************************
        'Interpolazione lineare sulla condensazione scelta
        Select Case Variabili_Pubbliche.TINGC

            ' The band ends overlap, and VB takes the first Case that matches. For example, 10
            ' falls in "5 To 10" and uses rows 6 and 5. The interpolation still returns row 5's
            ' value exactly, so boundary values give the tabulated figure either way.
            Case Is <= -5
                ' At exactly -5 this case matches first and gives row 7 plus one full step toward
                ' row 8, which is row 8's own value. For size 3 suction that is 3.53 + (-1.07) /
                ' (-5) * (-5) = 2.46.
                bc_alto = 8
                bc_basso = 7

            ' VB Case ranges include both ends, so once the case above has taken -5 this band
            ' covers -5 < TINGC <= 0. Example: size 5 at -2 gives 3.67 + (3.03 - 3.67) / (-5) *
            ' (-2) = 3.414 bar.
            Case -5 To 0
                bc_alto = 8
                bc_basso = 7

            ' This band takes 0 < TINGC <= 5, since 0 itself was caught by the band above. The
            ' reference row is row 6 at 5 degrees, so the offset TINGC - 5 lies between -5 and 0.
            Case 0 To 5

                bc_alto = 7
                bc_basso = 6

            ' This band takes 5 < TINGC <= 10. Here and in each band up to 20 To 25, bc_basso is
            ' the warmer row, so the offset TINGC - Temp(bc_basso) is zero or negative and the
            ' result moves from that row toward bc_alto.
            Case 5 To 10
                bc_alto = 6
                bc_basso = 5

            ' This band takes 10 < TINGC <= 15, which covers the size 3 example at 12. A TINGC of
            ' 15 returns row 4 exactly.
            Case 10 To 15
                bc_alto = 5
                bc_basso = 4

            ' This band takes 15 < TINGC <= 20, using rows 4 and 3 at 15 and 20 degrees.
            Case 15 To 20
                bc_alto = 4
                bc_basso = 3

            ' This band takes 20 < TINGC <= 25. TINGC 25 is handled here and returns row 2; it
            ' never reaches the Is >= 25 case below.
            Case 20 To 25
                bc_alto = 3
                bc_basso = 2

            ' This case takes only TINGC above 25. Rows 2 and 1 set the line for 25 to 30 and for
            ' anything hotter. Above 30 the offset TINGC - 30 turns positive and the line is
            ' extended, as in the size 3 example at 35.
            Case Is >= 25
                bc_alto = 2
                bc_basso = 1

        End Select
        ' This is straight-line interpolation between the two chosen rows; bc_alto is the row with
        ' the lower temperature. Example: size 3 at TINGC 12 uses rows 4 (15 degrees) and 5 (10
        ' degrees), giving 6.12 + (5.2 - 6.12) / (10 - 15) * (12 - 15) = 5.568.
        Variabili_Pubbliche.Pressione_aspiraz_compress_bara = pressione_aspirazione_ICE(bc_basso) + (pressione_aspirazione_ICE(bc_alto) - pressione_aspirazione_ICE(bc_basso)) / (Temp_aspirazione_ICE(bc_alto) - Temp_aspirazione_ICE(bc_basso)) * (Variabili_Pubbliche.TINGC - Temp_aspirazione_ICE(bc_basso))
        ' Uses the same rows and slope form as the suction line. Size 3 at 12 gives 15.65 + (14.91
        ' - 15.65) / (-5) * (-3) = 15.206.
        Variabili_Pubbliche.Pressione_mand_compress_bara = pressione_mandata_ICE(bc_basso) + (pressione_mandata_ICE(bc_alto) - pressione_mandata_ICE(bc_basso)) / (Temp_aspirazione_ICE(bc_alto) - Temp_aspirazione_ICE(bc_basso)) * (Variabili_Pubbliche.TINGC - Temp_aspirazione_ICE(bc_basso))
        ' Flow follows the same rule. Size 3 at 12 gives 364 + (308 - 364) / (-5) * (-3) = 330.4
        ' l/h.
        Variabili_Pubbliche.Portata_acqua_l_h = Portata_ICE(bc_basso) + (Portata_ICE(bc_alto) - Portata_ICE(bc_basso)) / (Temp_aspirazione_ICE(bc_alto) - Temp_aspirazione_ICE(bc_basso)) * (Variabili_Pubbliche.TINGC - Temp_aspirazione_ICE(bc_basso))
        '***********************************************************************************************
        Dim Delta_Tin As Double
        ' Delta_Tin only selects and feeds the correction fits. TOUTC is not read anywhere else in
        ' this method.
        Delta_Tin = Variabili_Pubbliche.TINGC - Variabili_Pubbliche.TOUTC

        'Correzione della pressione di aspirazione in funzione del Tin gc-Tout gc
        Select Case indice
            ' The corrections multiply the interpolated globals in place. They must run after the
            ' interpolation above, and only once per call; running them again would compound the
            ' factors.
            Case 3 To 10 '3,5,7,10 blocco alto carico
                ' Each group has one fit below 5 and another above 5. At exactly 5 neither If
                ' runs, and the interpolated values pass through unchanged.
                If Delta_Tin < 5 Then
                    ' Example: at Delta_Tin 3 the suction factor is 1.1342 - 0.0269 * 3 = 1.0535.
                    Variabili_Pubbliche.Pressione_aspiraz_compress_bara = Variabili_Pubbliche.Pressione_aspiraz_compress_bara * (1.1342 - 0.0269 * Delta_Tin)
                    ' Example: at Delta_Tin 3 the discharge factor is 1.0588 - 0.0118 * 3 =
                    ' 1.0234.
                    Variabili_Pubbliche.Pressione_mand_compress_bara = Variabili_Pubbliche.Pressione_mand_compress_bara * (1.0588 - 0.0118 * Delta_Tin)
                    ' Example: at Delta_Tin 3 the flow factor is -0.0873 * 27 + 1.0884 * 9 -
                    ' 4.7847 * 3 + 8.6186 = 1.703, so flow rises by about 70%. A negative
                    ' Delta_Tin (outlet warmer than inlet) also takes this branch, with no lower
                    ' limit applied.
                    Variabili_Pubbliche.Portata_acqua_l_h = Variabili_Pubbliche.Portata_acqua_l_h * (-0.0873 * Math.Pow(Delta_Tin, 3) + 1.0884 * Math.Pow(Delta_Tin, 2) - 4.7847 * Delta_Tin + 8.6186)
                End If
                ' The two Ifs test opposite sides of 5, so at most one set of factors runs.
                ' Carrying the size 3, TINGC 12 example on with TOUTC 9 (Delta_Tin 3), the block
                ' above gives 5.568 * 1.0535 ≈ 5.866 bar, 15.206 * 1.0234 ≈ 15.562 bar and 330.4 *
                ' 1.703 ≈ 562.7 l/h, and this block is skipped.
                If Delta_Tin > 5 Then
                    ' Example: at Delta_Tin 8 the suction factor is 1.1274 - 0.0254 * 8 = 0.9242.
                    Variabili_Pubbliche.Pressione_aspiraz_compress_bara = Variabili_Pubbliche.Pressione_aspiraz_compress_bara * (1.1274 - 0.0254 * Delta_Tin)
                    ' Example: at Delta_Tin 8 the discharge factor is 1.0578 - 0.012 * 8 = 0.9618.
                    ' Near 5 the fits on each side stay close to 1 (suction 0.9997 below and
                    ' 1.0004 above; flow 0.9926 below and 1.006 above). Skipping the correction at
                    ' exactly 5 therefore changes the results by under 1%.
                    Variabili_Pubbliche.Pressione_mand_compress_bara = Variabili_Pubbliche.Pressione_mand_compress_bara * (1.0578 - 0.012 * Delta_Tin)
                    ' Example: at Delta_Tin 8 the flow factor is -0.0017 * 512 + 0.055 * 64 -
                    ' 0.6308 * 8 + 2.9975 = 0.6007.
                    Variabili_Pubbliche.Portata_acqua_l_h = Variabili_Pubbliche.Portata_acqua_l_h * (-0.0017 * Math.Pow(Delta_Tin, 3) + 0.055 * Math.Pow(Delta_Tin, 2) - 0.6308 * Delta_Tin + 2.9975)
                End If
            ' Same form as the 3-10 group; only the coefficients differ. At Delta_Tin 5 the fits
            ' below 5 give a suction factor of 0.999 and a flow factor of 1.0004.
            Case 15 To 57 '15,22,29,39,46,57 blocco medio carico
                ' This group is chosen by range, and the four ranges hold distinct listed sizes. A
                ' value between listed sizes, such as 20, would also match here, but its tables
                ' are all zero, so the products stay 0.
                If Delta_Tin < 5 Then
                    ' Example: at Delta_Tin 3 the suction factor is 1.1585 - 0.0319 * 3 = 1.0628.
                    Variabili_Pubbliche.Pressione_aspiraz_compress_bara = Variabili_Pubbliche.Pressione_aspiraz_compress_bara * (1.1585 - 0.0319 * Delta_Tin)
                    ' Example: at Delta_Tin 3 the discharge factor is 1.0814 - 0.0161 * 3 =
                    ' 1.0331.
                    Variabili_Pubbliche.Pressione_mand_compress_bara = Variabili_Pubbliche.Pressione_mand_compress_bara * (1.0814 - 0.0161 * Delta_Tin)
                    ' Example: at Delta_Tin 3 the flow factor is -0.0598 * 27 + 0.8008 * 9 -
                    ' 3.8579 * 3 + 7.7449 = 1.7033.
                    Variabili_Pubbliche.Portata_acqua_l_h = Variabili_Pubbliche.Portata_acqua_l_h * (-0.0598 * Math.Pow(Delta_Tin, 3) + 0.8008 * Math.Pow(Delta_Tin, 2) - 3.8579 * Delta_Tin + 7.7449)
                End If
                ' As in the other groups, this test and the one above are independent Ifs whose
                ' conditions exclude each other, so no global is scaled twice in one call.
                If Delta_Tin > 5 Then
                    ' Size 29 at TINGC 20 with Delta_Tin 8 gives 6.85 * (1.1302 - 0.0266 * 8) =
                    ' 6.85 * 0.9174 ≈ 6.284 bar suction.
                    Variabili_Pubbliche.Pressione_aspiraz_compress_bara = Variabili_Pubbliche.Pressione_aspiraz_compress_bara * (1.1302 - 0.0266 * Delta_Tin)
                    ' At Delta_Tin 8 the size 29 example gives 19.85 * (1.0608 - 0.0118 * 8) =
                    ' 19.85 * 0.9664 ≈ 19.183 bar.
                    Variabili_Pubbliche.Pressione_mand_compress_bara = Variabili_Pubbliche.Pressione_mand_compress_bara * (1.0608 - 0.0118 * Delta_Tin)
                    ' At Delta_Tin 8 the flow factor is -0.0018 * 512 + 0.056 * 64 - 0.6313 * 8 +
                    ' 2.985 = 0.597, so size 29 at TINGC 20 drops from 4835 to about 2886 l/h. The
                    ' cubic is applied for any Delta_Tin above 5, with no upper limit.
                    Variabili_Pubbliche.Portata_acqua_l_h = Variabili_Pubbliche.Portata_acqua_l_h * (-0.0018 * Math.Pow(Delta_Tin, 3) + 0.056 * Math.Pow(Delta_Tin, 2) - 0.6313 * Delta_Tin + 2.985)
                End If
            ' Same form as the 3-10 group, with coefficients for sizes 76 to 230.
            Case 76 To 230 '76,90,116,150,183,230 basso carico
                ' Size 90 at TINGC 10 with Delta_Tin 3 runs this block: 4.66 * 1.0648 ≈ 4.962 bar
                ' suction, 17.53 * 1.0313 ≈ 18.079 bar discharge and 11320 * 1.6864 ≈ 19090 l/h.
                If Delta_Tin < 5 Then
                    ' Example: at Delta_Tin 3 the suction factor is 1.1641 - 0.0331 * 3 = 1.0648.
                    Variabili_Pubbliche.Pressione_aspiraz_compress_bara = Variabili_Pubbliche.Pressione_aspiraz_compress_bara * (1.1641 - 0.0331 * Delta_Tin)
                    ' Example: at Delta_Tin 3 the discharge factor is 1.0817 - 0.0168 * 3 =
                    ' 1.0313.
                    Variabili_Pubbliche.Pressione_mand_compress_bara = Variabili_Pubbliche.Pressione_mand_compress_bara * (1.0817 - 0.0168 * Delta_Tin)
                    ' Example: at Delta_Tin 3 the flow factor is -0.0472 * 27 + 0.6641 * 9 -
                    ' 3.3793 * 3 + 7.1978 = 1.6864.
                    Variabili_Pubbliche.Portata_acqua_l_h = Variabili_Pubbliche.Portata_acqua_l_h * (-0.0472 * Math.Pow(Delta_Tin, 3) + 0.6641 * Math.Pow(Delta_Tin, 2) - 3.3793 * Delta_Tin + 7.1978)
                End If

                If Delta_Tin > 5 Then
                    ' Example: at Delta_Tin 8 the suction factor is 1.133 - 0.0271 * 8 = 0.9162.
                    Variabili_Pubbliche.Pressione_aspiraz_compress_bara = Variabili_Pubbliche.Pressione_aspiraz_compress_bara * (1.133 - 0.0271 * Delta_Tin)
                    ' Example: at Delta_Tin 8 the discharge factor is 1.0608 - 0.0122 * 8 =
                    ' 0.9632.
                    Variabili_Pubbliche.Pressione_mand_compress_bara = Variabili_Pubbliche.Pressione_mand_compress_bara * (1.0608 - 0.0122 * Delta_Tin)
                    ' Example: at Delta_Tin 8 the flow factor is -0.0018 * 512 + 0.0551 * 64 -
                    ' 0.6318 * 8 + 3.001 = 0.5514. That is slightly below the 0.597 the 15 To 57
                    ' fit gives at the same Delta_Tin.
                    Variabili_Pubbliche.Portata_acqua_l_h = Variabili_Pubbliche.Portata_acqua_l_h * (-0.0018 * Math.Pow(Delta_Tin, 3) + 0.0551 * Math.Pow(Delta_Tin, 2) - 0.6318 * Delta_Tin + 3.001)
                End If

            ' Same form as the other groups, though the linear fits above 5 list the constant
            ' last. At Delta_Tin 5 the suction factors are 1.0 and 0.9995, and the flow factors
            ' are 0.9865 and 0.9983.
            Case 310 To 360 '310,360 blocco estremo carico
                ' Among the listed sizes, only 310 and 360 fall in this range. Any indice above
                ' 360, or between the four ranges, matches no group and gets no correction, on top
                ' of its zero tables.
                If Delta_Tin < 5 Then
                    ' Example: at Delta_Tin 3 the suction factor is 1.098 - 0.0196 * 3 = 1.0392,
                    ' smaller than the 1.0535 the 3 To 10 group gives at the same Delta_Tin.
                    Variabili_Pubbliche.Pressione_aspiraz_compress_bara = Variabili_Pubbliche.Pressione_aspiraz_compress_bara * (1.098 - 0.0196 * Delta_Tin)
                    ' Example: at Delta_Tin 3 the discharge factor is 1.0443 - 0.0088 * 3 =
                    ' 1.0179.
                    Variabili_Pubbliche.Pressione_mand_compress_bara = Variabili_Pubbliche.Pressione_mand_compress_bara * (1.0443 - 0.0088 * Delta_Tin)
                    ' Example: at Delta_Tin 3 the flow factor is -0.1321 * 27 + 1.5639 * 9 -
                    ' 6.3609 * 3 + 10.206 = 1.6338.
                    Variabili_Pubbliche.Portata_acqua_l_h = Variabili_Pubbliche.Portata_acqua_l_h * (-0.1321 * Math.Pow(Delta_Tin, 3) + 1.5639 * Math.Pow(Delta_Tin, 2) - 6.3609 * Delta_Tin + 10.206)
                End If
                ' Size 360 at TINGC 30 with Delta_Tin 8 runs this block: 8.05 * 0.938 ≈ 7.551 bar
                ' suction, 23.95 * 0.9696 ≈ 23.222 bar discharge and 82464 * 0.5834 ≈ 48109 l/h.
                If Delta_Tin > 5 Then
                    ' Example: at Delta_Tin 8 the suction factor is -0.0205 * 8 + 1.102 = 0.938.
                    Variabili_Pubbliche.Pressione_aspiraz_compress_bara = Variabili_Pubbliche.Pressione_aspiraz_compress_bara * (-0.0205 * Delta_Tin + 1.102)
                    ' Example: at Delta_Tin 8 the discharge factor is -0.0104 * 8 + 1.0528 =
                    ' 0.9696.
                    Variabili_Pubbliche.Pressione_mand_compress_bara = Variabili_Pubbliche.Pressione_mand_compress_bara * (-0.0104 * Delta_Tin + 1.0528)
                    ' Example: at Delta_Tin 8 the flow factor is -0.0016 * 512 + 0.0497 * 64 -
                    ' 0.578 * 8 + 2.8458 = 0.5834.
                    Variabili_Pubbliche.Portata_acqua_l_h = Variabili_Pubbliche.Portata_acqua_l_h * (-0.0016 * Math.Pow(Delta_Tin, 3) + 0.0497 * Math.Pow(Delta_Tin, 2) - 0.578 * Delta_Tin + 2.8458)
                End If

        End Select

    End Sub
End Module

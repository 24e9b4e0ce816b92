' Runs an automatic chiller selection from the form's inputs and the shared arrays. It validates
' the inputs twice, first with AUTOMATICO at 0 and then at 1, and any failure jumps to the exit.
' It then walks up to IterMax candidates, computing each one that is selected and matched, and
' stores results through auto_select. Entries of DF_fin within 0.5 of zero are ranked into
' ind(1..4). Finally it sets the pressure unit, trims the grid to two columns, and calls
' OrdinaChiller and GeneraOutputCHILLERNuovo in that order.
Imports System.Math
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Imports PdfSharp
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf
Imports System.Drawing.Printing

Partial Public Class frmPrincipale
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Bounds the candidate loop and the reset of DF, DF_fin and NAM, so those arrays must accept
    ''' indices 1 to 34.
    ''' </summary>
    Private Const IterMax As Integer = 34

    Private Sub SceltaAutomatica()

        ' Commits the masked edit boxes before ConvertiDatiInput reads the input values.
        MaskedBox_LostFocus()
        MemorizzaMaskEdBox()

        UASP = 999
        Flow = 0
        select_p = 1
        Dati_Input_Corretti = True
        ConvertiDatiInput()

        GammaChiller = ""

        ' The same limits are checked with AUTOMATICO at 0 and then at 1; failing either run goes
        ' to fine.
        AUTOMATICO = 0

        If ControlloInput(Me, TINGC_Max_local, 5, 50, 10, 3, 50, -0.2, TOUTC_Max_local, 0, 45, 5, 48, 15, 58, 35, 10) = False Then GoTo fine

        AUTOMATICO = 1

        If ControlloInput(Me, TINGC_Max_local, 5, 50, 10, 3, 50, -0.2, TOUTC_Max_local, 0, 45, 5, 48, 15, 58, 35, 10) = False Then GoTo fine
        If Dati_Input_Corretti = False Then GoTo fine

        Dim i
        Dim i1, i2, i3 As Integer
        Dim IG As Double
        Dim g, j, ind23 As Integer
        Dim do_iter As Boolean
        Dim errore As Double
        Dim MD As Double
        Dim r As Double

        Dim valoreouttest, ret As Integer
        Dim ch As CHILLER
        Dim Funz, valoreoutput, ModelloPresente
        Dim ErroreNella As Boolean
        Dim NomeModello As String
        NomeModello = ""

        Nalt = 0
        ' A start value of 100 is far outside the 0.5 tolerance, so entries that are never filled
        ' cannot be ranked.
        For g = 1 To IterMax
            DF(g) = 100
            DF_fin(g) = 100
            NAM(g) = 0
        Next

        Iterazione = 0
        Do While True

            Iterazione = Iterazione + 1
            If Iterazione > IterMax Then Exit Do
            ' Candidates with a zero in ModelliSelezionati are skipped, and so are those for which
            ' the CORRESPONDENCE lookup leaves MYCHILLER.indice at 0.
            If ModelliSelezionati(Iterazione) = 0 Then GoTo step3
            'cerchiamo la corrispondenza per la f 1 nell'array
            auto_select("CORRISPONDENZA", Iterazione, indice)

            If MYCHILLER.indice = 0 Then
                GoTo step3
            End If

            valoreouttest = 0
            valoreoutput = Nothing
            Funz = Nothing
            flowr = Nothing
            ch = MYCHILLER
            ' Both ranges run the same check and call. A result that did not converge clears
            ' valoreouttest. Iterations 33 and 34 match neither case, so they keep 0 and are
            ' skipped.
            Select Case Iterazione
                Case 1 To 20
                    If ControlloInput(Me, TINGC_Max_local, 5, 50, 10, 3, 16.3155, 50, TOUTC_Max_local, 0, 45, 5, 5, 15, 58, 35, 10) = True Then
                        ICE(ch.indice)
                        valoreouttest = 1
                    End If
                    If ConvergenzaRaggiunta = False Then
                        valoreouttest = 0
                    End If


                Case 21 To 32
                    If ControlloInput(Me, TINGC_Max_local, 5, 50, 10, 3, 16.3155, 50, TOUTC_Max_local, 0, 45, 5, 5, 15, 58, 35, 10) = True Then
                        ICE(ch.indice)
                        valoreouttest = 1
                    End If

                    If ConvergenzaRaggiunta = False Then
                        valoreouttest = 0
                    End If
            End Select
            ch = Nothing

            If valoreouttest = 0 Then GoTo step3
            ' Candidates already flagged in NAM are not stored again.
            If NAM(Iterazione) = 1 Then GoTo step3

            If Resa_frig_compress_kW <> 0 Then
                ' Both terms are rounded to 0.1 through CLng(x*10)/10. Example: a capacity of
                ' 12.34 becomes 12.3 and a power of 12.0 stays 12.0, so DF = (12.3-12.0)/12.0 =
                ' 0.025. A zero capacity flags NAM instead.
                DF(Iterazione) = (CLng(Resa_frig_compress_kW * 10) / 10 - CLng(Potenza_Immessa * 10) / 10) / (CLng(Potenza_Immessa * 10) / 10)
            Else
                NAM(Iterazione) = 1
                GoTo step3
            End If

            ' Both branches make the same MEMO call, so the value of Nalt does not change what is
            ' stored.
            If Nalt = 0 Or Nalt = 1 Or Nalt = 2 Then
                auto_select("MEMO", Iterazione, indice)
            Else : auto_select("MEMO", Iterazione, indice)
            End If

step3:
        Loop

        ' A pos and range of 100 act as "empty" markers, and an ind of 0 means no candidate fills
        ' that slot.
        For j = 1 To 3
            pos(j) = 100
            ind(j) = 0
            ind1(j) = 0
            segno(j) = 0
            range(j) = 100
        Next
        ind(4) = 0
        errore = 0.5

        If Nalt >= 1 Then

            ErroreNella = False
            ' If no DF_fin value lies within the tolerance, ranking is skipped and ind stays all
            ' zero for the output step.
            For g = 1 To Nalt
                If Abs(DF_fin(g)) <= errore Then
                    ErroreNella = True
                End If
            Next g

            If ErroreNella = False Then
                GoTo step4
            End If


            ' Three passes fill slots 1 to 3 with the in-tolerance entries that have the smallest
            ' absolute DF_fin, and each pass skips earlier picks. The strict < keeps the lower
            ' index on ties. Example: DF_fin = 0.3, -0.1, 0.6, 0.2 gives ind = 2, 4, 1, and entry
            ' 3 (0.6) is excluded. Slots that stay unfilled keep pos 100 and segno 0.
            For g = 1 To Nalt
                Debug.Print(CStr(DF_fin(g)))
                If Abs(DF_fin(g)) <= errore Then
                    If Abs(DF_fin(g)) < Abs(pos(1)) Then
                        pos(1) = DF_fin(g)
                        ind(1) = g
                        If DF_fin(g) >= 0 Then
                            segno(1) = 1
                        Else
                            segno(1) = -1
                        End If
                    End If
                End If
            Next

            For g = 1 To Nalt
                If g <> ind(1) And Abs(DF_fin(g)) <= errore Then
                    If Abs(DF_fin(g)) < Abs(pos(2)) Then
                        pos(2) = DF_fin(g)
                        ind(2) = g
                        If DF_fin(g) >= 0 Then
                            segno(2) = 1
                        Else
                            segno(2) = -1
                        End If
                    End If
                End If
            Next

            For g = 1 To Nalt
                If g <> ind(1) And g <> ind(2) And Abs(DF_fin(g)) <= errore Then
                    If Abs(DF_fin(g)) < Abs(pos(3)) Then
                        pos(3) = DF_fin(g)
                        ind(3) = g
                        If DF_fin(g) >= 0 Then
                            segno(3) = 1
                        Else
                            segno(3) = -1
                        End If
                    End If
                End If
            Next

            ' Orders the three slots by signed pos, lowest first, into ind1. With the example
            ' above, pos = -0.1, 0.2, 0.3 gives ind1 = 1, 2, 3.
            For g = 1 To 3
                If pos(g) < range(1) Then
                    range(1) = pos(g)
                    ind1(1) = g
                    r = Alfa(ind(g), 16)
                    If segno(g) = 1 Then
                    Else
                    End If
                End If
            Next

            For g = 1 To 3
                If g <> ind1(1) Then
                    If pos(g) < range(2) Then
                        range(2) = pos(g)
                        ind1(2) = g
                        r = Alfa(ind(g), 16)
                        If segno(g) = 1 Then
                        Else
                        End If
                    End If
                End If
            Next

            For g = 1 To 3
                If g <> ind1(1) And g <> ind1(2) Then
                    If pos(g) < range(3) Then
                        range(3) = pos(g)
                        ind1(3) = g
                        r = Alfa(ind(g), 16)
                        If segno(g) = 1 Then
                        Else
                        End If
                    End If
                End If
            Next

            IG = 100
            ' When all three picks are negative, the code looks among the remaining entries for
            ' the smallest non-negative DF_fin and stores its index in ind(4), with IG tracking
            ' the best value.
            If segno(1) = -1 And segno(2) = -1 And segno(3) = -1 Then
                For i = 1 To Nalt
                    If i <> ind(1) And i <> ind(2) And i <> ind(3) Then
                        If DF_fin(i) >= 0 And DF_fin(i) < IG Then
                            IG = DF_fin(i)
                            ind(4) = i
                            r = Alfa(ind(g), 16)
                            If segno(g) = 1 Then
                            Else
                            End If
                        End If
                    End If
                Next
            End If

            ' Chooses the pressure-drop unit label from preseserc. Codes 0 to 2 share kPa.
            If preseserc = 0 Or preseserc = 1 Or preseserc = 2 Then
                Udeltapi = "kPa"
            End If
            If preseserc = 3 Then
                Udeltapi = "psig"
            End If
            If preseserc = 4 Then
                Udeltapi = "mmHg"
            End If

            GoTo step5
        End If

step4:
step5:

        Dim il_1, il_2, il_3, il_4 As Integer
        il_1 = ind(1)
        il_2 = ind(2)
        il_3 = ind(3)
        il_4 = ind(4)

        For j = 4 To 2 Step -1
        Next j

        'Controlliamo che ci siano le colonne aggiuntive
        'Poi le cancelliamo
        If ChillerGridOutput.Columns.Count > 2 Then
            For ind23 = ChillerGridOutput.Columns.Count - 1 To 2 Step -1
                ChillerGridOutput.Columns.RemoveAt(ind23)
            Next ind23
        End If


        ' Sorting runs before output generation.
        OrdinaChiller()
        GeneraOutputCHILLERNuovo()

fine:
        ' Every exit path, including a failed validation, passes through here and restores
        ' AUTOMATICO to 1 while the automatic-selection frame is visible.
        If FrameSceltaAutomatica.Visible = True Then
            AUTOMATICO = 1
        End If

    End Sub


End Class

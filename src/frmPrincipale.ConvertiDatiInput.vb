' Prepares form inputs for the chiller calculation and then runs it. ConvertiDatiInput copies
' temperatures, the fouling factor and relative humidity into form fields and the shared
' FunzioniPerAlgoritmi module, so it must run before the calculation reads them. ICE sets
' manual-mode values, resets variables, picks pressure limits, calls CalcolaChiller and passes
' output on only after convergence.
Imports PdfSharp.Pdf
Imports PdfSharp.Drawing
Imports System.Math

Partial Public Class frmPrincipale
    Inherits System.Windows.Forms.Form

#Region "Variabili private e pubbliche"

#End Region

    ''' <summary>
    '''     conversione dei dati in SI (TIP: Prima di iniziare il calcolo)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ConvertiDatiInput()

        ' For either unit, TING and TOUT are copied into TINGC and TOUTC unchanged; any other unit
        ' string skips this whole block.
        Select Case UnitàTemperatura
            Case "°C"
                TINGC = TING
                TOUTC = TOUT
                TAMB = TAMB
                TAMB_minima = TAMB_minima
                'inserito per gestire le temperature all'interno dell'algoritmo
                If OptCondensazioneAcqua.Checked = True Then
                    FunzioniPerAlgoritmi.TAC = FunzioniPerAlgoritmi.TAC
                    FunzioniPerAlgoritmi.TCC = FunzioniPerAlgoritmi.TC
                End If
            Case "°F"
                TINGC = TING
                TOUTC = TOUT
                TAMB = TAMB
                TAMB_minima = TAMB_minima
                'inserito per gestire le temperature all'interno dell'algoritmo
                If OptCondensazioneAcqua.Checked = True Then
                    FunzioniPerAlgoritmi.TAC = FunzioniPerAlgoritmi.TAC
                    FunzioniPerAlgoritmi.TCC = FunzioniPerAlgoritmi.TC
                End If
        End Select

        If OptCondensazioneAcqua.Checked = True Then
            ' With no selection (index -1), fouling and FFC keep their previous values; index 1
            ' gives FFC = FF × 0.2048 (FF 2 → 0.4096), and index 2 gives FF / 0.86 (FF 0.86 → 1).
            Select Case Combo1_7.SelectedIndex
                Case 0
                    FunzioniPerAlgoritmi.fouling = 0
                    FFC = FF
                Case 1
                    FunzioniPerAlgoritmi.fouling = 1
                    FFC = FF * 0.2048
                Case 2
                    FunzioniPerAlgoritmi.fouling = 2
                    FFC = FF / (0.86)
            End Select
        End If

        FunzioniPerAlgoritmi.UR = UMREL
    End Sub

    Private Sub ICE(ByVal indice)


        GammaChiller = MYCHILLER.Gamma

        ' Outside automatic mode, the input is marked valid and UASP and Flow get fixed values
        ' before the reset and calculation below.
        If FunzioniPerAlgoritmi.AUTOMATICO = 1 Then
        Else
            FunzioniPerAlgoritmi.UASP = 999
            FunzioniPerAlgoritmi.Flow = 0
            Dati_Input_Corretti = True

            select_p = 1

        End If

        AzzeraVariabili()

        ' Only indices 3, 5, 7 and 10 have their own evaporating limit; any other index, such as
        ' 4, falls back to 6.5.
        Select Case indice
            Case 3
                PevapLimite = 7.167
            Case 5
                PevapLimite = 7.321
            Case 7
                PevapLimite = 7.44
            Case 10
                PevapLimite = 7.14
            Case Else
                PevapLimite = 6.5
        End Select
        PcondLimite = 28 'bar pressioni condensazione al limite di funzionamento

        CalcolaChiller(opt60Hz.Checked)

        'controllo sulla corrispondenza della convergenza
        If MYCHILLER.Gamma = "ICEP" Or MYCHILLER.Gamma = "ICEPW" Then
            ConvergenzaRaggiunta = True
        Else
            If ConvergenzaRaggiunta = True Then
                Passaggio_variabili_output()
            Else
                Exit Sub
            End If
        End If

    End Sub


End Class

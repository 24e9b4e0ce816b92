' Event handlers and helpers of the main form that gather chiller selection inputs and run the
' calculation. The unit, condensation-type and selection-mode radio handlers keep shared flags
' (UnitaCorrente, AIR, CENTRIFUGAL, AUTOMATICO) in step with the UI and refresh the input mask and
' model list. Model choices from cmbChiller or the range radio buttons fill Gamma, Modello and
' indice on MYCHILLER. cmdGO_Click drives a run in a fixed order: validate the boxes, lock the
' options, call UnitaMisura, store inputs in °C with MemorizzaMaskEdBox, then call
' ConvertiDatiInput and LimitiInput.ControlloInput. After that, a manual run checks the model's
' database limits and calls ICE, while an automatic run calls SceltaAutomatica.
Imports System.Data.OleDb
Imports System.Math
Imports System.Data.SqlClient
Imports System.Net.Mail
Imports System.Windows.Forms
Imports System.Drawing
Imports PdfSharp
Imports PdfSharp.Pdf
Imports PdfSharp.Fonts
Imports System.Security.Cryptography
Imports System.Deployment.Application

Partial Public Class frmPrincipale
    Inherits System.Windows.Forms.Form

#Region "CONTROLLI FORM"

    ''' <summary>
    ''' Both buttons are handled here, so one switch raises two events; the UnitaCorrente guard lets
    ''' the boxes convert only once per switch.
    ''' </summary>
    Private Sub optCentigradi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCentigradi.CheckedChanged, optFarenheit.CheckedChanged

        If optCentigradi.Checked = True And UnitaCorrente <> "C" Then
            'CONVERTO TUTTO DA F A C
            UnitaCorrente = "C"

            UnitàTemperatura = "°C"

            ' These are the six temperature boxes: inlet water, outlet water, ambient, minimum
            ' ambient, cooling water and condensation. MaskEdBox_14 and MaskEdBox_9 are not
            ' temperatures and are left as typed.
            MaskEdBox_3.Text = UM.Converti_F_C(MaskEdBox_3.Text)
            MaskEdBox_6.Text = UM.Converti_F_C(MaskEdBox_6.Text)
            MaskEdBox_12.Text = UM.Converti_F_C(MaskEdBox_12.Text)
            MaskEdBox_13.Text = UM.Converti_F_C(MaskEdBox_13.Text)
            MaskEdBox_4.Text = UM.Converti_F_C(MaskEdBox_4.Text)
            MaskEdBox_8.Text = UM.Converti_F_C(MaskEdBox_8.Text)

        ElseIf optFarenheit.Checked = True And UnitaCorrente <> "F" Then
            'CONVERTO TUTTO DA C A F
            UnitaCorrente = "F"

            UnitàTemperatura = "°F"

            MaskEdBox_3.Text = UM.Converti_C_F(MaskEdBox_3.Text)
            MaskEdBox_6.Text = UM.Converti_C_F(MaskEdBox_6.Text)
            MaskEdBox_12.Text = UM.Converti_C_F(MaskEdBox_12.Text)
            MaskEdBox_13.Text = UM.Converti_C_F(MaskEdBox_13.Text)
            MaskEdBox_4.Text = UM.Converti_C_F(MaskEdBox_4.Text)
            MaskEdBox_8.Text = UM.Converti_C_F(MaskEdBox_8.Text)

        End If

        ' The labels are rewritten on every event, even when no conversion ran.
        lblTemperature_0.Text = UnitàTemperatura
        lblTemperature_1.Text = UnitàTemperatura
        lblTemperature_2.Text = UnitàTemperatura
        lblTemperature_3.Text = UnitàTemperatura
        lblTemperature_4.Text = UnitàTemperatura
        lblTemperature_5.Text = UnitàTemperatura
    End Sub

    ''' <summary>
    ''' The sender's Tag picks the flag pair: 0 gives AIR=1 and CENTRIFUGAL=0, 1 gives AIR=1 and
    ''' CENTRIFUGAL=1, and 2 gives AIR=0.
    ''' </summary>
    Private Sub optVentilatoriAssiali_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optVentilatoriCentrifughi.CheckedChanged, optVentilatoriAssiali.CheckedChanged, OptCondensazioneAcqua.CheckedChanged

        Dim Ventilatore As RadioButton = sender

        Select Case Ventilatore.Tag

            Case 0
                ' RAFF is assigned before the early exit, so it is refreshed even when the flags
                ' already match and the rebuild below is skipped.
                RAFF = LL(800)
                If AIR = 1 And CENTRIFUGAL = 0 Then Exit Sub
                AIR = 1
                CENTRIFUGAL = 0

            Case 1
                RAFF = LL(800)
                If AIR = 1 And CENTRIFUGAL = 1 Then Exit Sub
                AIR = 1
                CENTRIFUGAL = 1

            Case 2
                RAFF = LL(801)
                ' With water condensation only AIR matters, so CENTRIFUGAL is not compared.
                If AIR = 0 Then Exit Sub
                AIR = 0
                CENTRIFUGAL = 0

        End Select

        'VERIFICO LE SELEZIONI CORRENTI PER PORTARLE INTERE
        VerificaSelezioniCorrenti()


        'AGGIORNO FORM PER VEDERE CHE LE SELEZIONI SONO INTERE
        AggiornaControlliTipoScelta()

        CreaMascheraInput()
        CreaStringaConfigurazione()

        AggiornaModelli()

    End Sub

    ''' <summary>
    ''' Tag 0 sets AUTOMATICO=0 and shows the model combo and the range buttons. Tag 1 hides them,
    ''' because an automatic run picks the model itself.
    ''' </summary>
    Private Sub optSelezioneManuale_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSelezioneAutomatica.CheckedChanged, optSelezioneManuale.CheckedChanged

        Dim TipoSelezione As RadioButton = sender

        Select Case TipoSelezione.Tag

            Case 0
                If AUTOMATICO = 0 Then Exit Sub
                AUTOMATICO = 0

                cmbChiller.Visible = True
                lblModel.Visible = True

                RB_Icep.Visible = True
                RB_Ice.Visible = True
                RB_PCW.Visible = True
                RB_HLS.Visible = True

            Case 1
                If AUTOMATICO = 1 Then Exit Sub
                AUTOMATICO = 1

                cmbChiller.Visible = False

                lblModel.Visible = False

                RB_Icep.Visible = False
                RB_Ice.Visible = False
                RB_PCW.Visible = False
                RB_HLS.Visible = False


        End Select

        ''VERIFICO LE SELEZIONI CORRENTI PER PORTARLE INTERE
        VerificaSelezioniCorrenti()
        ' The configuration string is built before the mask here, which is the reverse of the fan
        ' handler.
        CreaStringaConfigurazione()
        CreaMascheraInput()
        AggiornaModelli()


    End Sub

#End Region

#Region "PROGRAMMA CALCOLO"
    'PARTE CORE
    Private Sub cmbChiller_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbChiller.SelectedIndexChanged

        ' SelectedItem is Nothing while the combo is empty or being refilled.
        If cmbChiller.SelectedItem Is Nothing Then Exit Sub

        ' The item is read late-bound by field name. If any field is missing or fails to convert,
        ' the empty Catch keeps whatever was assigned up to that point.
        Dim obj = cmbChiller.SelectedItem

        Try

            GammaChiller = obj.Item("TipoCalcolo")
            MYCHILLER.Gamma = GammaChiller

            Modello = obj.Item("Modello")
            MYCHILLER.Modello = Modello

            indice = obj.Item("indice")
            MYCHILLER.indice = indice

            ' This is reached only after the range, model and index have been read, so cmdGO's
            ' model check passes only for a usable item.
            ModelloSelezionato = True

            ' The ID is kept on both Funzioni.IDModello and MYCHILLER.ID.
            Funzioni.IDModello = obj.Item("ID")
            MYCHILLER.ID = Funzioni.IDModello

            ' The minimum ambient and outlet-water limits of the chosen item are copied onto
            ' MYCHILLER.
            MYCHILLER.T_amb_minima = obj.item("tAmbMin")
            MYCHILLER.T_WOut_minima = obj.item("tWaterMin")

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Only the button being checked updates the model: the range is fixed to "HLS", the model
    ''' comes from the button's Text and the index from its Tag.
    ''' </summary>
    Private Sub opt_HLS_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim OPZ As RadioButton = sender

        If OPZ.Checked Then

            GammaChiller = "HLS"
            MYCHILLER.Gamma = GammaChiller

            Modello = OPZ.Text
            MYCHILLER.Modello = Modello

            indice = OPZ.Tag
            MYCHILLER.indice = OPZ.Tag

            ' Inside this branch Checked is True, so this always sets ModelloSelezionato to True.
            ModelloSelezionato = OPZ.Checked

        End If

    End Sub

    Private Sub opt_ICE_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim OPZ As RadioButton = sender

        If OPZ.Checked Then

            GammaChiller = "ICE"
            MYCHILLER.Gamma = GammaChiller

            Modello = OPZ.Text
            MYCHILLER.Modello = Modello

            indice = OPZ.Tag
            MYCHILLER.indice = OPZ.Tag

            ModelloSelezionato = OPZ.Checked

        End If

    End Sub

    Private Sub opt_ICEP_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim OPZ As RadioButton = sender

        ' AzzeraChiller runs before the Checked test, so MYCHILLER is reset on both the checking
        ' and unchecking events, unlike in the HLS and ICE handlers.
        MYCHILLER.AzzeraChiller()


        If OPZ.Checked Then

            GammaChiller = "ICEP"
            MYCHILLER.Gamma = GammaChiller

            Modello = OPZ.Text
            MYCHILLER.Modello = Modello

            indice = OPZ.Tag
            MYCHILLER.indice = OPZ.Tag

            ModelloSelezionato = OPZ.Checked

        End If

    End Sub

    ''' <summary>
    ''' Returns True only when every required box holds a number. Otherwise it focuses the offending
    ''' box, shows a message, and Exit Function returns the default False. Boxes 3, 6, 12 and 13 are
    ''' always required, 14 only for centrifugal fans, and 4, 8 and 9 only for water condensation.
    ''' </summary>
    Private Function ControllaMaskedBox() As Boolean

        Dim esito As Boolean = False

        'TEMPERATURA ACQUA INGRESSO

        'VERIFICO CHE SIANO NUMERI
        If Not IsNumeric(MaskEdBox_3.Text) Then
            MaskEdBox_3.Focus()
            MessageBox.Show("Insert inlet water temperature")
            Exit Function
        End If

        'TEMPERATURA USCITA 
        If Not IsNumeric(MaskEdBox_6.Text) Then
            MaskEdBox_6.Focus()
            MessageBox.Show("Insert output water temperature")
            Exit Function
        End If

        'VERIFICO CHE SIANO NUMERI
        If Not IsNumeric(MaskEdBox_12.Text) Then
            MessageBox.Show("Insert ambient temperature")
            MaskEdBox_12.Focus()
            Exit Function
        End If

        If Not IsNumeric(MaskEdBox_13.Text) Then
            MessageBox.Show("Insert minimum ambient temperature")
            MaskEdBox_13.Focus()
            Exit Function
        End If

        If optVentilatoriCentrifughi.Checked Then

            'VERIFICO PREVALENZA 
            If Not IsNumeric(MaskEdBox_14.Text) Then
                MessageBox.Show("Insert a value")
                MaskEdBox_14.Focus()
                Exit Function
            End If
        End If

        If OptCondensazioneAcqua.Checked Then

            'VERIFICO TEMPERATURA ACQUA CONDENSATORE 
            If Not IsNumeric(MaskEdBox_4.Text) Then
                MessageBox.Show("Insert cooling water temperature")
                MaskEdBox_4.Focus()
                Exit Function
            End If

            'VERIFICO TEMPERATURA CONDENSAZIONE NUMERICA
            If Not IsNumeric(MaskEdBox_8.Text) Then
                MessageBox.Show("Insert condensation temperature")
                MaskEdBox_8.Focus()
                Exit Function
            End If

            If Not IsNumeric(MaskEdBox_9.Text) Then
                MessageBox.Show("Insert fouling factor")
                MaskEdBox_9.Focus()
                ControlloOK = False
                Exit Function
            End If

        End If


        Return True

    End Function

#End Region


#Region "Blocca_Sblocca"

    ''' <summary>
    ''' Passing False locks the fluid, frequency, selection-mode, fan and unit options, so stored
    ''' results cannot be mixed with a changed configuration.
    ''' </summary>
    Private Sub sblocca_selezioni(ByVal valore As Boolean)
        rb_Water.Enabled = valore
        RB_Oil.Enabled = valore
        opt50Hz.Enabled = valore
        opt60Hz.Enabled = valore
        optSelezioneManuale.Enabled = valore
        optSelezioneAutomatica.Enabled = valore
        optVentilatoriAssiali.Enabled = valore
        optVentilatoriCentrifughi.Enabled = valore
        OptCondensazioneAcqua.Enabled = valore
        frameFrequenza.Enabled = valore
        frameTemperatura.Enabled = valore
        frameTipoCondensazione.Enabled = valore

    End Sub

#End Region

#Region "BOTTONI TOOLBAR"

    Private Sub cmdGO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGO.Click

        'AZZERO LA SELEZIONE PRECEDENTE
        MyListOfChiller.Clear()

        Dim button As Button = CType(sender, Button)

        If optSelezioneManuale.Checked Then
            ' The single-line If runs both the message and Exit Sub only when no model is chosen
            ' or the combo shows the "(none)" entry.
            If ModelloSelezionato = False Or (cmbChiller.Text = "(none)") Then MessageBox.Show("Please, select a model") : Exit Sub
        End If

        'VERIFICO SE I DATI INSERITI SONO NUMERICI
        If Not ControllaMaskedBox() Then Exit Sub

        'BLOCCO I CONTROLLI PER NON FAR CAMBIARE LA SELEZIONE
        sblocca_selezioni(False)

        ' MemorizzaMaskEdBox must run before ConvertiDatiInput, because the conversion works on
        ' the °C values it stores.
        UnitaMisura()

        'MEMORIZZO LE MASCHERE
        MemorizzaMaskEdBox()

        'CONVERTO I DATI DI INPUT
        ConvertiDatiInput()

        'Questo controllo serve a verificare che i dati di input siano corretti
        If Not LimitiInput.ControlloInput(Me, TINGC_Max_local, 5, 50, 10, 3, 16.3155, -0.2, TOUTC_Max_local, 0, 45, 5, 48, 15, 58, 35, 10) Then Exit Sub

        ' Every later early exit restores the default cursor before leaving.
        Me.Cursor = Cursors.WaitCursor

        PrimoIngresso = False

        NuovaSelezione = True

        If optSelezioneManuale.Checked Then
            TrovaSelezioneAttuale()
        End If

        'CONTROLLO CORRETTEZZA INPUT IN MODO MANUALE!!!!!
        If optSelezioneManuale.Checked Then

            ' Both values are in °C here, because MemorizzaMaskEdBox stored them that way.
            ' Example: 14 °F is stored as -10; a model with tAmbMin -5 gives -5 > -10 with -10 >=
            ' -20, so the warning shows "23 °F" and the run stops. Minimums below -20 skip this
            ' check.
            Dim appo_TAmb_Min As Double = TAMB_minima
            Dim AppoTAmb As Double = TAMB

            ' If GetDataByID returns no row, First throws, the empty Catch swallows it, and the
            ' calculation runs without the limit checks.
            Using TblChillerDB As New ChillerDataSetTableAdapters.tblPage1_chillerTableAdapter
                Try

                    Dim riga = TblChillerDB.GetDataByID(IDModello).First()
                    Dim TAmbMin As Double
                    Dim tWaterOutMin As Double

                    ' The limit columns are chosen by condensation type, and the axial columns are
                    ' the fallback.
                    If optVentilatoriAssiali.Checked Then
                        TAmbMin = riga.tAmbMin_A
                        tWaterOutMin = riga.tWaterOutMin_A
                    ElseIf optVentilatoriCentrifughi.Checked Then
                        TAmbMin = riga.tAmbMin_C
                        tWaterOutMin = riga.tWaterOutMin_C
                    ElseIf OptCondensazioneAcqua.Checked Then
                        TAmbMin = riga.tAmbMin_W
                        tWaterOutMin = riga.tWaterOutMin_W
                    Else
                        TAmbMin = riga.tAmbMin_A
                        tWaterOutMin = riga.tWaterOutMin_A
                    End If


                    If TAmbMin > appo_TAmb_Min And appo_TAmb_Min >= -20 Then
                        MessageBox.Show("Minimum ambient temperature too low for this model. Minimum allowed ambient temperature is " & IIf(optFarenheit.Checked, UM.Converti_C_F(TAmbMin) & " °F", TAmbMin & " °C"), "Warning", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Me.Cursor = Cursors.Default
                        Exit Sub
                    End If

                    ' Example: a model minimum of 5 with a requested outlet of 4 stops the run. An
                    ' outlet of exactly 5 passes.
                    If tWaterOutMin > TOUT Then
                        MessageBox.Show("Water outlet temperature too low for this model. Minimum allowed water outlet temperature is " & IIf(optFarenheit.Checked, UM.Converti_C_F(tWaterOutMin) & " °F", tWaterOutMin & " °C"), "Warning", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Me.Cursor = Cursors.Default
                        Exit Sub
                    End If
                Catch ex As Exception
                End Try
            End Using

            ' ConvergenzaRaggiunta is read right after ICE. Without convergence nothing is stored
            ' and neither counter moves.
            ICE(indice)

            If ConvergenzaRaggiunta Then

                'CONVERTO I DATI DI OUTPUT
                RiconvertiDatiOutput()

                'MEMORIZZO IL CHILLER SELEZIONATO
                MemorizzaChiller(Selezione_Attuale)

                ' Only the first converged selection creates the output sheet. Later ones add
                ' their output under Selezione_Attuale, which then advances to the next slot.
                Selezioni_Attive = Selezioni_Attive + 1

                If Selezioni_Attive = 1 Then 'MODIFICATO
                    CreaSchedaOutput_1(False)
                End If

                'Genero le cose che devo analizzare dopo l'ottenimento dei risuultati
                GeneraOutputCHILLER(Selezione_Attuale)

                Selezione_Attuale = Selezione_Attuale + 1

            End If

        Else

            ' The output sheet is created with True before the automatic search runs.
            CreaSchedaOutput_1(True)

            SceltaAutomatica()

        End If

        ' The results tab is shown on both paths, even when a manual run did not converge.
        SSTab1.SelectedTab = SSTab1.TabPages.Item(1)

        pnlComandi.Visible = True

        nota()

        Me.Cursor = Cursors.Default

    End Sub

#End Region

#Region "MEMORIZZA MASCHERE"

    Private Sub MemorizzaMaskEdBox()

        ' c refers to the same object as MYCHILLER, so setting c to Nothing at the end only drops
        ' this reference.
        Dim c As CHILLER = MYCHILLER

        'memorizzo sempre in °C
        TING = CDbl(MaskEdBox_3.Text.Replace(".", ","))
        If optFarenheit.Checked Then
            TING = UM.Converti_F_C(TING)
        End If
        c.TempIngressoAcqua = TING

        TOUT = CDbl(MaskEdBox_6.Text.Replace(".", ","))
        If optFarenheit.Checked Then
            TOUT = UM.Converti_F_C(TOUT)
        End If
        c.TempUscitaAcqua = TOUT

        TAMB = CDbl(MaskEdBox_12.Text.Replace(".", ","))
        If optFarenheit.Checked Then
            TAMB = UM.Converti_F_C(TAMB)
        End If
        c.TemperaturaAmbiente = TAMB

        TAMB_minima = CDbl(MaskEdBox_13.Text.Replace(".", ","))
        If optFarenheit.Checked Then
            TAMB_minima = UM.Converti_F_C(TAMB_minima)
        End If
        c.TemperaturaAmbienteMin = TAMB_minima

        If optVentilatoriCentrifughi.Checked Then
            ' The head value is stored as typed, with no unit conversion.
            PREV_CENTRIFUGHI_PASCAL = MaskEdBox_14.Text.Replace(".", ",")
            c.PrevalenzaVentilatoreCentrifugo = PREV_CENTRIFUGHI_PASCAL
        End If

        If OptCondensazioneAcqua.Checked Then
            TAC = MaskEdBox_4.Text.Replace(".", ",")
            If optFarenheit.Checked Then
                TAC = UM.Converti_F_C(TAC)
            End If
            c.TempAcquaIngressoCondensatore = TAC

            TC = MaskEdBox_8.Text.Replace(".", ",")
            If optFarenheit.Checked Then
                TC = UM.Converti_F_C(TC)
            End If
            c.TempCondensazione = TC

            ' The fouling factor is stored as typed, since it is not a temperature.
            FF = MaskEdBox_9.Text.Replace(".", ",")
            c.FoulingFactor = FF
        End If

        'FLOWRATE
        If optSelezioneAutomatica.Checked Then
            portata = MaskEdBox_11.Text.Replace(".", ",")

            If Inserita = "Portata" Then
                flowr = portata
            Else
                flowr = portata
            End If

            If Inserita = "Portata" Then
                Flowr_m3h = portata
            Else
                Flowr_m3h = portata
            End If
        Else
            portata = MaskEdBox_0.Text.Replace(".", ",")

            ' An empty manual flowrate becomes 0. Example: "12" gives flowr 12000 and Flowr_m3h
            ' 12.
            If portata = "" Then portata = "0"
            flowr = CDbl(portata) * 1000
            Flowr_m3h = CDbl(portata)
        End If

        ' Portata_Immessa and Potenza_Immessa hold the user's values only in automatic mode; in
        ' manual mode they are "0".
        If optSelezioneAutomatica.Checked Then
            Portata_Immessa = flowr
        Else
            Portata_Immessa = "0"
        End If

        'POWER
        If optSelezioneAutomatica.Checked Then
            Potenza = MaskEdBox_1.Text

            If Inserita = "Potenza" Then
                Power = Potenza
            Else
                Power = Potenza
            End If

        Else
            ' In manual mode Power takes whatever Potenza already held, because MaskEdBox_1 is not
            ' read.
            Power = Potenza
        End If

        If optSelezioneAutomatica.Checked Then
            Potenza_Immessa = Power
        Else
            Potenza_Immessa = "0"
        End If

        ' Water condensation sets only the fluid, so TipoDiVentilatore keeps its previous value on
        ' MYCHILLER.
        If optVentilatoriAssiali.Checked Then
            c.TipoDiVentilatore = "AXIAL"
            c.FluidoRaffreddamentoAlCondensatore = "AIR"
        End If

        If optVentilatoriCentrifughi.Checked Then
            c.TipoDiVentilatore = "CENTRIFUGAL"
            c.FluidoRaffreddamentoAlCondensatore = "AIR"
        End If

        If OptCondensazioneAcqua.Checked Then
            c.FluidoRaffreddamentoAlCondensatore = "WATER"
        End If

        If opt50Hz.Checked Then
            c.Frequenza = "50Hz"
        Else
            c.Frequenza = "60Hz"
        End If

        If optSelezioneAutomatica.Checked Then
            MYCHILLER.TipoSelezione = "AUTOMATIC"
        End If

        If optSelezioneManuale.Checked Then
            MYCHILLER.TipoSelezione = "MANUAL"
        End If

        c = Nothing

        ' WriteCfg is called only after every value above has been stored.
        WriteCfg()

    End Sub
#End Region

End Class

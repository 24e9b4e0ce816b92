' Sets up the chiller selection screen at start-up and keeps its option buttons, model list and
' default inputs consistent with one another. Load fills the data tables and defaults, then runs
' CreaMascheraInput, AggiornaControlliTipoScelta and AggiornaModelli, and ends with
' VerificaSelezioniCorrenti. VerificaSelezioniCorrenti turns the cooling, frequency and fan
' choices into a four-character code, enables the family buttons that fit it and filters the model
' combo. The shared flags AIR, CENTRIFUGAL, AUTOMATICO, HERTZ50 and HERTZ60 link these steps. The
' family and frequency handlers rerun the same steps whenever those choices change.
Imports PdfSharp
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf


Partial Public Class frmPrincipale
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared without a type, so every element is an Object, and each array has 13 slots (0 to
    ''' 12).
    ''' </summary>
    Dim PA(12), PR(12), CA(12) 'vettori che servono per memorizzare i dati della pompa !
    Dim ind(4), ind1(4), pos(4), segno(4), range(4)
    ''' <summary>
    ''' A 35 by 43 grid of Object values (indices 0..34 and 0..42).
    ''' </summary>
    Dim Alfa(34, 42)
    Dim NAM(34), DF(34), DF_fin(34)
    Dim ModelloSelezionato As Boolean = False
    Dim Dati_Input_Corretti As Boolean = False
    ''' <summary>
    ''' Upper limits that VerificaSelezioniCorrenti sets back to 30 every time the selection
    ''' changes.
    ''' </summary>
    Dim TINGC_Max_local As Double = 30
    Dim TOUTC_Max_local As Double = 30
    Dim UnitaCorrente As String = "C"
    ''' <summary>
    ''' Footnote texts, each starting with its marker letter (a to h) in parentheses.
    ''' </summary>
    Dim nota_CPT As String = "(*a) Close control option is not available "
    Dim nota_CPT_lat10 As String = "(*c) Low ambient temperature -10°C; Close control option is not available "
    Dim nota_CPT_lat20 As String = "(*e) Low ambient temperature -20°C option; Close control option is not available "
    Dim nota_Lat10 As String = " (*b) Low ambient temperature -10°C option"
    Dim nota_Lat20 As String = " (*d) Low ambient temperature -20°C option"
    Dim nota_LW As String = " (*h) Low water temperature option; Close control option is not available"
    Dim nota_Lat10LW As String = " (*f) Low ambient temperature -10°C option and low water temperature option; Close control option is not available"
    Dim nota_Lat20LW As String = " (*g) Low ambient temperature -20°C option and low water temperature option; Close control option is not available"

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Disposes the table that Load stores in Funzioni.TableICEP, so it is released when the form
    ''' closes.
    ''' </summary>
    Private Sub frmPrincipale_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'chiudo il DataAdapter delle frigorie ----------------------->
        Funzioni.TableICEP.Dispose()
    End Sub

    ''' <summary>
    ''' The order matters: the data tables must be filled before the defaults are set, and the flags
    ''' must be set before the mask, option and model routines that read them;
    ''' VerificaSelezioniCorrenti runs last and has the final say over the default values.
    ''' </summary>
    Private Sub frmPrincipale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        CurrentImage = "ICEP"
        Me.Tbl_TipoOlioTableAdapter.Fill(Me.ChillerDataSet.tbl_TipoOlio)
        ' Index 2 needs the combo to hold at least three items, so this only works after the oil
        ' type table has been filled above.
        cmbOil.SelectedIndex = 2 'set as default EG&G
        cmbOil.Visible = False
        lblOIL.Visible = False
        LblOilInletTemp.Visible = False
        lblOilOutletTemp.Visible = False
        lblOilFlowAutomatico.Visible = False
        ' Always True here, because LblOilInletTemp was hidden two lines above.
        lblWaterFlowAutomatico.Visible = Not LblOilInletTemp.Visible
        Funzioni.FattoreConversioneTipoOlio = 1
        'carica i fattori di conversione tra gli olii
        Funzioni.TableFattoriConversione = Me.Tbl_FattoriConverisoneOlioTableAdapter.GetData
        'riempe di dati la table contenente lelwinuni
        Me.TblPage1_chillerTableAdapter.FillBy(Me.ChillerDataSet.tblPage1_chiller, "ICEPW")
        'predispone una table d'appoggio utile per la scelta dei modelli nella voce di menu modelliIMMESSI
        Funzioni.TableICEP = Me.TblPage1_chillerTableAdapter.GetData

        ' Creates the five CHILLER objects in slots 0 to 4, so later code finds no empty slot.
        For i = 0 To 4
            CHILLER_SELEZIONATO(i) = New CHILLER
        Next
        Me.Text = lingue.LL(218) + " - " + Software2

        Traduci_form()
        SSTab1.SelectTab(0)
        PrimoIngresso = True
        Selezioni_Attive = 0
        PrimoClick = True
        Selezione_Attuale = 0
        ' Chr(178) and Chr(179) give the superscript two and three in the usual Windows-1252 code
        ' page, so these items read m²h°C/kcal, ft²h°F/Btu and m²°C/Watt.
        Combo1_7.Items.Add(" m" & Chr(178) & "h°C/kcal") 'combo1(7)
        Combo1_7.Items.Add(" ft" & Chr(178) & "h°F/Btu")
        Combo1_7.Items.Add(" m" & Chr(178) & "°C/Watt")
        Combo1_7.SelectedIndex = 0
        ' With optCentigradi checked below, VerificaSelezioniCorrenti at the end of Load writes
        ' the same Celsius values again; MaskEdBox_9 then ends up as "0,0001" with a comma instead
        ' of this dot.
        MaskEdBox_3.Text = "20" 'mask1(3) 'Leaving evaporator temperature
        MaskEdBox_6.Text = "15" 'mask1(6)
        MaskEdBox_12.Text = "25" 'Ambient temperature
        MaskEdBox_13.Text = "25"
        MaskEdBox_14.Text = "100"
        MaskEdBox_4.Text = "20" ' mask1(4) 'Leaving condenser temperature
        MaskEdBox_8.Text = "35" ' mask1(8) 'Entering water temperature
        MaskEdBox_9.Text = "0.0001"
        UnitàTemperatura = "°C"
        lblTemperature_0.Text = UnitàTemperatura
        lblTemperature_1.Text = UnitàTemperatura
        lblTemperature_2.Text = UnitàTemperatura
        lblTemperature_3.Text = UnitàTemperatura
        lblTemperature_4.Text = UnitàTemperatura
        lblTemperature_5.Text = UnitàTemperatura
        ' When these assignments change a button's state they raise its CheckedChanged handler;
        ' for opt50Hz that sets HERTZ50 = 1 before CreaMascheraInput reads it.
        optSelezioneManuale.Checked = True
        opt50Hz.Checked = True
        optCentigradi.Checked = True
        SPECIAL = False
        ' AUTOMATICO must be 0 before CreaMascheraInput, AggiornaControlliTipoScelta and
        ' AggiornaModelli run, because all three branch on it.
        AUTOMATICO = 0
        CreaMascheraInput()
        AggiornaControlliTipoScelta()
        AggiornaModelli()
        CONTROLLO_T = 0
        First = 1
        If R407 = 1 Then FREON = "R407C" 'setta la finestra sulla sigla della miscela di "freon"
        Portata_Immessa = "0"
        Potenza_Immessa = "0"
        MaskEdBox_11.Text = "0"
        MaskEdBox_1.Text = "0"
        Text2.Text = " m" & Chr(179) & "/h "

        'controlla gli oggetti attivi in base alle selezioni effettuate
        VerificaSelezioniCorrenti()
    End Sub
    '-------------------------------------------------------------------------------------------------
    Private Sub VerificaSelezioniCorrenti()
        ' Built one digit at a time: cooling (0 water button, 1 otherwise), frequency (0 for 50
        ' Hz, 1 for 60 Hz), a fixed 0, then fan type (0 axial, 1 centrifugal, 2 water condensing).
        ' For example, water, 50 Hz and centrifugal fans give "0001".
        Dim SelRaffreddamento As String = ""
        Dim strFamiglia As String = ""
        'combinazione corrente
        If rb_Water.Checked Then SelRaffreddamento = "0" Else SelRaffreddamento = "1"
        If opt50Hz.Checked Then SelRaffreddamento += "0" Else SelRaffreddamento += "1"
        SelRaffreddamento += "0" 'manca la selezione della tensione.....per ora non modificabile
        ' If none of the three fan options is checked, the code keeps only three characters and
        ' falls into Case Else below.
        If optVentilatoriAssiali.Checked Then
            SelRaffreddamento += "0"
        ElseIf optVentilatoriCentrifughi.Checked Then
            SelRaffreddamento += "1"
        ElseIf OptCondensazioneAcqua.Checked Then
            SelRaffreddamento += "2"
        End If
        Dim indice_prima_selezione As Integer = -1
        Panel1.Enabled = True
        Dim selezioneAttuale As String = ""
        'Seleziona la famiglia da utilizzare

        If Me.RB_Icep.Checked Then strFamiglia = "ICEPW"
        If Me.RB_Ice.Checked Then strFamiglia = "ICE"
        If Me.RB_PCW.Checked Then strFamiglia = "PCW"
        If Me.RB_HLS.Checked Then strFamiglia = "HLS"

        ' These two options are enabled only for ICE or ICEPW at 50 Hz. The If below then enables
        ' them for every family in automatic mode at 50 Hz.
        Me.OptCondensazioneAcqua.Enabled = (strFamiglia = "ICE" Or strFamiglia = "ICEPW") And Me.opt50Hz.Checked
        Me.optVentilatoriCentrifughi.Enabled = (strFamiglia = "ICE" Or strFamiglia = "ICEPW") And Me.opt50Hz.Checked
        If optSelezioneAutomatica.Checked And Me.opt50Hz.Checked Then
            Me.OptCondensazioneAcqua.Enabled = True
            Me.optVentilatoriCentrifughi.Enabled = True
        ElseIf Me.opt60Hz.Checked Then
            optVentilatoriAssiali.Checked = True
        End If
        ' Each known code enables the families allowed for it and builds a row filter on the
        ' matching flag column plus the family. For example, "0100" with ICEPW gives "A_60hz=true
        ' AND Famiglia='ICEPW'".
        Select Case SelRaffreddamento
            Case "0000" 'Acqua / 50 Hz  / VA
                Me.RB_Icep.Enabled = True
                Me.RB_Ice.Enabled = True
                Me.RB_HLS.Enabled = True
                Me.RB_PCW.Enabled = False
                selezioneAttuale = "A_50hz=true AND Famiglia='" & strFamiglia & "'"
            Case "0001" 'Acqua / 50 Hz  / VC
                Me.RB_Icep.Enabled = True
                Me.RB_Ice.Enabled = True
                Me.RB_HLS.Enabled = False
                Me.RB_PCW.Enabled = False
                selezioneAttuale = "C_50hz=true AND Famiglia='" & strFamiglia & "'"
            Case "0002" 'Acqua / 50 Hz  / VC 'Special
                Me.RB_Icep.Enabled = True
                Me.RB_Ice.Enabled = True
                Me.RB_HLS.Enabled = False
                Me.RB_PCW.Enabled = False
                selezioneAttuale = "W_50hz=true AND Famiglia='" & strFamiglia & "'"
            Case "0100" 'Acqua / 60 Hz  / VA
                Me.RB_Icep.Enabled = True
                Me.RB_Ice.Enabled = False
                Me.RB_HLS.Enabled = False
                Me.RB_PCW.Enabled = True
                selezioneAttuale = "A_60hz=true AND Famiglia='" & strFamiglia & "'"
            Case Else
                ' Matches only rows whose ID is below zero.
                selezioneAttuale = "ID<0"
        End Select
        '=============================================
        'filtra la lista secondo le esigenze

        Dim AdapterChillerTemp As New HYPERCHILL_40.ChillerDataSetTableAdapters.tblPage1_chillerTableAdapter
        ' A new adapter loads the whole chiller table each time, and Select applies the filter
        ' built above to it.
        Dim chillerRow As ChillerDataSet.tblPage1_chillerRow() = CType(AdapterChillerTemp.GetData.Select(selezioneAttuale), ChillerDataSet.tblPage1_chillerRow())
        ' The filtered rows are bound first, then the selection is cleared and "(none)" is shown,
        ' so no model is chosen until the user picks one.
        With Me.cmbChiller
            .DataSource = chillerRow
            .SelectedIndex = -1
            .Text = "(none)"
            .DisplayMember = "Modello"
            .ValueMember = "ID"
        End With
        TINGC_Max_local = 30
        TOUTC_Max_local = 30

        'setta la label della temperatura destra in basso da °C a °F in modo che sia visibile
        'all'utente che la sta dando in input!!!!
        LblOilInletTemp.Visible = False
        '=============================================
        frameTemperatura.Enabled = True
        frameTipoCondensazione.Enabled = True
        frameFrequenza.Enabled = True
        ' Every change of selection rewrites these inputs with the defaults. The Fahrenheit values
        ' are the Celsius ones converted: 20°C is 20×9/5+32 = 68°F, and likewise 15 to 59, 25 to
        ' 77 and 35 to 95.
        If optCentigradi.Checked Then
            MaskEdBox_3.Text = "20"
            MaskEdBox_6.Text = "15"
            MaskEdBox_12.Text = "25"
            MaskEdBox_13.Text = "25"
            MaskEdBox_14.Text = "100"
            MaskEdBox_4.Text = "20"
            MaskEdBox_8.Text = "35"
            MaskEdBox_9.Text = "0,0001"
        Else
            MaskEdBox_3.Text = "68"
            MaskEdBox_6.Text = "59"
            MaskEdBox_12.Text = "77"
            MaskEdBox_13.Text = "77"
            MaskEdBox_14.Text = "100"
            MaskEdBox_4.Text = "68"
            MaskEdBox_8.Text = "95"
            MaskEdBox_9.Text = "0,000488"
        End If
        ' The water frame is shown only for the "0002" code (water condensing at 50 Hz).
        frameAcqua.Visible = SelRaffreddamento = "0002"
        ' All of these follow LblOilInletTemp.Visible, which was set False above, so the oil
        ' controls are hidden and the water labels are shown.
        cmbOil.Visible = LblOilInletTemp.Visible
        lblOIL.Visible = LblOilInletTemp.Visible
        lblOilOutletTemp.Visible = LblOilInletTemp.Visible
        lblWaterInletTemperature.Visible = Not LblOilInletTemp.Visible
        lblWaterOutletTemperature.Visible = Not LblOilInletTemp.Visible
        lblOilFlowAutomatico.Visible = LblOilInletTemp.Visible
        lblWaterFlowAutomatico.Visible = Not LblOilInletTemp.Visible
        'INIBISCONO I RADIO BUTTON RELATIVI ALLA FAMIGLIA ICE, ICEP E HLS 
        If Me.RB_Icep.Checked And Me.RB_Icep.Enabled = False Then Me.RB_Ice.Checked = True
        If Me.RB_Ice.Checked And Me.RB_Ice.Enabled = False Then Me.RB_Icep.Checked = True
        If Me.RB_HLS.Checked And Me.RB_HLS.Enabled = False Then Me.RB_Icep.Checked = True
        If Me.RB_PCW.Checked And Me.RB_PCW.Enabled = False Then Me.RB_Icep.Checked = True
    End Sub

    ''' <summary>
    ''' Shared by all four family buttons, so one switch raises it twice: once for the button being
    ''' unchecked and once for the one being checked.
    ''' </summary>
    Private Sub RB_Icep_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Icep.CheckedChanged, RB_HLS.CheckedChanged, RB_Ice.CheckedChanged, RB_PCW.CheckedChanged
        Dim RadioSelezionato As RadioButton = CType(sender, RadioButton)

        Dim serie As String = ""
        ' Starts with all three options enabled and lets each family disable some.
        ' VerificaSelezioniCorrenti, called at the end, sets centrifugal and water condensing
        ' again, so its rule decides their final state.
        Me.optVentilatoriAssiali.Enabled = True
        Me.optVentilatoriCentrifughi.Enabled = True
        Me.OptCondensazioneAcqua.Enabled = True
        ' Branches on the button's Text, so a button whose text is none of these four changes no
        ' image and leaves all three options enabled.
        Select Case RadioSelezionato.Text
            Case "ICEP"
                Me.PictureBox2.Image = My.Resources.ICEP
                Me.PictureBox2.Image.Tag = "ICEP"
                CurrentImage = "ICEP"

                Me.OptCondensazioneAcqua.Enabled = False
            Case "ICE"
                Me.PictureBox2.Image = My.Resources.ICE
                Me.PictureBox2.Image.Tag = "ICE"
                CurrentImage = "ICE"

            Case "HLS"
                Me.PictureBox2.Image = My.Resources.HLS
                Me.PictureBox2.Image.Tag = "HLS"
                CurrentImage = "HLS"

                Me.optVentilatoriCentrifughi.Enabled = False
                Me.OptCondensazioneAcqua.Enabled = False
            Case "PCW"
                Me.PictureBox2.Image = My.Resources.PCW
                Me.PictureBox2.Image.Tag = "PCW"
                CurrentImage = "PCW"

                Me.optVentilatoriCentrifughi.Enabled = False
                Me.OptCondensazioneAcqua.Enabled = False
        End Select

        VerificaSelezioniCorrenti()
    End Sub

    ''' <summary>
    ''' Loads the translation rows for this form and brand. Each row's text comes from the column
    ''' named by MyLingua, with "||" turned into a line break.
    ''' </summary>
    Public Sub Traduci_form()

        Dim dt As DataTable
        dt = Tbl_linguaTableAdapter.GetDataByForm(Me.Name, MyBrand)
        If Not dt Is Nothing Then
            For Each myRow As DataRow In dt.Rows
                Try
                    Dim nome As String = myRow.Item("NomeControllo")

                    ' Searches child controls at every depth. When no control has that name, the
                    ' empty result makes the index (0) throw, and the Catch then looks for the
                    ' name among the context menu items.
                    Dim MyControls As Object = Me.Controls.Find(myRow.Item("NomeControllo"), True)
                    Dim NomeControllo As String = MyControls(0).Name
                    MyControls(0).text = myRow(MyLingua).ToString.Replace("||", vbCrLf)
                Catch ex As Exception
                    Try
                        For Each oggetto As Object In ContextMenuStrip1.Items
                            If oggetto.name = myRow.Item("NomeControllo") Then
                                oggetto.text = myRow.Item(MyLingua)
                            End If
                        Next
                    Catch ex1 As Exception
                    End Try
                End Try
                ' The rows named Column1 and Column2 set the headers of the first two grid
                ' columns. Errors are ignored, so a missing column leaves its header unchanged.
                If myRow.Item("NomeControllo") = "Column1" Then
                    Try
                        Me.ChillerGridOutput.Columns.Item(0).HeaderText = CStr(myRow.Item(MyLingua))
                    Catch ex As Exception
                    End Try
                End If
                If myRow.Item("NomeControllo") = "Column2" Then
                    Try
                        Me.ChillerGridOutput.Columns.Item(1).HeaderText = CStr(myRow.Item(MyLingua))
                    Catch ex As Exception

                    End Try
                End If
            Next
        End If
        dt.Dispose()
    End Sub

    ''' <summary>
    ''' Shows or hides the input panels from AIR, CENTRIFUGAL and AUTOMATICO. It first sets the air
    ''' layout, then applies one of four air cases, or one of two water cases when AIR is not 1.
    ''' </summary>
    Private Sub CreaMascheraInput()
        'GESTIONE DELL'ACQUA NELLE MASCHERE *************************************************************
        '=======================================================================================
        'AAAAAAIRRRRRRRR
        frameAria.Visible = True
        lblAmbientTemperature.Visible = True
        MaskEdBox_12.Visible = True
        lblTemperature_2.Visible = True

        lblWaterFlow.Visible = False
        MaskEdBox_0.Visible = False

        Text2.Visible = False

        cmdSceltaA.Visible = False
        cmdSceltaB.Visible = False
        cmdSceltaC.Visible = False
        ' In the air branch, values of CENTRIFUGAL or AUTOMATICO other than 0 and 1 match none of
        ' the four cases, leaving the layout set above.
        If AIR = 1 Then
            If CENTRIFUGAL = 0 And AUTOMATICO = 0 Then
                optVentilatoriAssiali.Checked = True

                optSelezioneManuale.Checked = True

                FrameSceltaAutomatica.Visible = False
                frameAcqua.Visible = False
                frameCentrifughi.Visible = False
            End If

            If CENTRIFUGAL = 0 And AUTOMATICO = 1 Then
                optVentilatoriAssiali.Checked = True

                optSelezioneAutomatica.Checked = True

                FrameSceltaAutomatica.Visible = True

                lblWaterFlow.Visible = False
                MaskEdBox_0.Visible = False

                Text2.Visible = False

                cmdSceltaA.Visible = False
                cmdSceltaB.Visible = False
                cmdSceltaC.Visible = False
                frameAcqua.Visible = False
                frameCentrifughi.Visible = False
            End If
            'AAAAAIRRRRR CENTRIFUGHI
            If CENTRIFUGAL = 1 And AUTOMATICO = 0 Then
                optVentilatoriCentrifughi.Checked = True
                optSelezioneManuale.Checked = True


                FrameSceltaAutomatica.Visible = False

                frameAcqua.Visible = False
                frameCentrifughi.Visible = True
            End If
            'centrifughi e automatico
            If CENTRIFUGAL = 1 And AUTOMATICO = 1 Then
                optVentilatoriCentrifughi.Checked = True

                optSelezioneAutomatica.Checked = True

                FrameSceltaAutomatica.Visible = True

                lblWaterFlow.Visible = False
                MaskEdBox_0.Visible = False

                Text2.Visible = False

                cmdSceltaA.Visible = False
                cmdSceltaB.Visible = False
                cmdSceltaC.Visible = False

                frameAcqua.Visible = False
                frameCentrifughi.Visible = True
            End If

        Else
            'AAAACQUA
            '================================================================================================================
            If AUTOMATICO = 0 Then
                OptCondensazioneAcqua.Checked = True

                optSelezioneManuale.Checked = True


                FrameSceltaAutomatica.Visible = False

                frameAcqua.Visible = True

                frameCentrifughi.Visible = False

                lblAmbientTemperature.Visible = False
                MaskEdBox_12.Visible = False
                lblTemperature_2.Visible = False
            Else

                OptCondensazioneAcqua.Checked = True

                optSelezioneAutomatica.Checked = True

                FrameSceltaAutomatica.Visible = True

                lblWaterFlow.Visible = False
                MaskEdBox_0.Visible = False

                Text2.Visible = False

                cmdSceltaA.Visible = False
                cmdSceltaB.Visible = False
                cmdSceltaC.Visible = False

                frameAcqua.Visible = True
                frameCentrifughi.Visible = False

                lblAmbientTemperature.Visible = False
                MaskEdBox_12.Visible = False
            End If
        End If

        ' When reached from opt50Hz_CheckedChanged, the flags already match the buttons, so these
        ' assignments change nothing and do not raise that handler again.
        If HERTZ50 = 1 Then opt50Hz.Checked = True
        If HERTZ60 = 1 Then opt60Hz.Checked = True
    End Sub

    ''' <summary>
    ''' Turns the flags into button states. When AIR = 0 the water option is checked last, so it
    ''' wins even if CENTRIFUGAL = 1.
    ''' </summary>
    Private Sub AggiornaControlliTipoScelta()
        If AIR = 1 And CENTRIFUGAL = 0 Then optVentilatoriAssiali.Checked = True
        If CENTRIFUGAL = 1 Then optVentilatoriCentrifughi.Checked = True
        If AIR = 0 Then OptCondensazioneAcqua.Checked = True
        If AUTOMATICO = 0 Then optSelezioneManuale.Checked = True Else optSelezioneAutomatica.Checked = True
        '-----------------------------------------------------------------------
        DatoMemorizzato = True
    End Sub

    Private Sub AggiornaModelli()
        Dim i As Integer
        ' Runs first, before StringaConfigurazione is matched below.
        CreaStringaConfigurazione()

        '====vuol dire che sta visualizzando la prima maschera di inserimento dello SPECIAL!!!!

        If (HERTZ50 = 1 Or SPECIAL) And AUTOMATICO = 0 Then
            If SPECIAL Then
                optVentilatoriCentrifughi.Enabled = True
                OptCondensazioneAcqua.Enabled = True
                opt50Hz.Enabled = False
            End If
        End If
        '--------------------------------------------------------------
        'inizializza a zero il vettore dei modelli selezionati
        For i = 1 To 30
            ModelliSelezionati(i) = 0
        Next

        ' In manual mode the list stays all zeros. In automatic mode each chosen slot holds its
        ' own index: "CA50" fills slots 7 to 18 with 7..18 and leaves the rest 0.
        If AUTOMATICO <> 0 Then
            Select Case StringaConfigurazione
                'modello da inserire se configurazione acqua   50 hz
                Case "AA50", "AASP"
                    'Mettiamo in modelllselezionati  solo quelli che corrispondono

                    For i = 1 To 30
                        ModelliSelezionati(i) = i
                    Next

                Case "CA50", "CASP"
                    For i = 7 To 18
                        ModelliSelezionati(i) = i
                    Next

                Case "WA50", "WASP"
                    For i = 9 To 18
                        ModelliSelezionati(i) = i
                    Next

                Case "AA60"
                    For i = 0 To 18
                        ModelliSelezionati(i) = i
                    Next
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Handles both buttons, so one switch runs it twice. Both runs read opt50Hz.Checked and set
    ''' the same flags. Each run also resets the inputs to their defaults through
    ''' VerificaSelezioniCorrenti.
    ''' </summary>
    Private Sub opt50Hz_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opt60Hz.CheckedChanged, opt50Hz.CheckedChanged
        If Me.opt50Hz.Checked Then
            HERTZ50 = 1
            HERTZ60 = 0
        Else
            HERTZ50 = 0
            HERTZ60 = 1
        End If
        ' The flags are set first because CreaMascheraInput and AggiornaModelli read HERTZ50 and
        ' HERTZ60.
        VerificaSelezioniCorrenti()
        AggiornaControlliTipoScelta()
        CreaMascheraInput()
        AggiornaModelli()
    End Sub
End Class

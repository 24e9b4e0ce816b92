' Gathers helpers that work on the shared module state. They save and load settings in text files
' under the per-user application-data folder, format numbers to a requested count of significant
' digits, enable or disable control groups on frmPrincipale, clear MYCHILLER, and compose
' StringaConfigurazione from the AIR, CENTRIFUGAL, AUTOMATICO, HERTZ50, HERTZ60 and SPECIAL flags.
' Because optionNew.cfg is written and read line by line, WriteConfiguration and ReadConfiguration
' must keep the same order.
Imports System.IO

Module Varie
    Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As Long, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Long) As Long
    ''' <summary>
    ''' The path is resolved once when the module initialises, and both option files sit directly in
    ''' this folder.
    ''' </summary>
    Public Percorso As String = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData.ToString
    Const SW_SHOWNORMAL = 1

    ''' <summary>
    ''' Under On Error Resume Next a missing file or a failing read is skipped, so MyLingua and
    ''' Agreement then keep their current values.
    ''' </summary>
    Sub ReadConfiguration()
        On Error Resume Next
        Dim Strm As StreamReader
        If My.Computer.FileSystem.DirectoryExists(Percorso) Then
            ' The False argument turns off byte-order-mark detection, so the text is decoded as
            ' UTF-8.
            Strm = New StreamReader(Percorso & "\optionNew.cfg", False)
            MyLingua = Strm.ReadLine
            Agreement = Strm.ReadLine
            Strm.Close()
        End If
    End Sub
    Sub WriteConfiguration()
        On Error Resume Next
        Dim Strm As StreamWriter
        ' Creating the folder first lets the following check pass on a first run.
        If My.Computer.FileSystem.DirectoryExists(Percorso) = False Then My.Computer.FileSystem.CreateDirectory(Percorso)
        If My.Computer.FileSystem.DirectoryExists(Percorso) Then
            Strm = New StreamWriter(Percorso & "\optionNew.cfg", False)
            Strm.WriteLine(MyLingua)
            Strm.WriteLine(Agreement)
            Strm.Close()
        End If
    End Sub

    ''' <summary>
    ''' Writes nine settings to option.cfg, one per line; this routine has no error handler, so an
    ''' I/O failure here reaches the caller.
    ''' </summary>
    Sub WriteCfg()
        Dim Strm As StreamWriter
        If My.Computer.FileSystem.DirectoryExists(Percorso) = False Then My.Computer.FileSystem.CreateDirectory(Percorso)
        If My.Computer.FileSystem.DirectoryExists(Percorso) Then
            Strm = New StreamWriter(Percorso & "\option.cfg", False)

            Strm.WriteLine(LANGUAGE)
            Strm.WriteLine(FunzioniPerAlgoritmi.CLIENTE)
            Strm.WriteLine(RIFERIMENTO)
            Strm.WriteLine(FunzioniPerAlgoritmi.giorno)
            Strm.WriteLine(FunzioniPerAlgoritmi.HERTZ60)
            Strm.WriteLine(AIR)
            Strm.WriteLine(CENTRIFUGAL)
            Strm.WriteLine(AUTOMATICO)
            Strm.WriteLine(TIPOPOMPA)
            Strm.Close()

        End If
    End Sub
    Function Formatta(dato As Object, Optional ByVal NumCifreSignificative As Integer = 0, Optional ByVal MaxDecimali As Integer = 5) As String
        Dim I As Integer
        Dim intL1 As Integer
        Dim intL2 As Integer
        Formatta = ""
        If NumCifreSignificative <> 0 Then
            Formatta = "0"
            ' Counts the digits of the integer part, where an integer part of 0 counts as zero
            ' digits, so values below 1 take all their places from the decimal loop.
            If Int(Math.Abs(dato)) = 0 Then intL1 = 0 Else intL1 = Len(Trim(Str(Int(Math.Abs(dato)))))
            If NumCifreSignificative > intL1 Then
                For I = 1 To MaxDecimali - 1
                    If Int(Math.Abs(dato * 10 ^ I)) = 0 Then intL2 = 0 Else intL2 = Len(Trim(Str(Int(Math.Abs(dato * 10 ^ I)))))
                    If intL2 < NumCifreSignificative Then Formatta = Formatta & "0"
                Next
                Formatta = "0." & Formatta
                ' If the value rounds to zero at this precision, the pattern falls back to "0", so
                ' the output is "0" rather than a run of zero decimals.
                If Format(dato, Formatta) = 0 Then Formatta = "0"
            End If
        End If
        ' With NumCifreSignificative at 0 the pattern stays empty and Format uses its general
        ' form; when the integer part already has enough digits, as with 3 digits for 1234.4, the
        ' pattern stays "0" and the result is "1234".
        Formatta = Format(dato, Formatta)
    End Function
    Sub DebugPrintRisultati()
    End Sub
    Sub DisabilitaInput()
    End Sub
    Sub VerificaColonneLibere()

    End Sub
    ''' <summary>
    ''' Takes the output grid's last column index, so an empty grid gives -1.
    ''' </summary>
    Sub TrovaSelezioneAttuale()
        With frmPrincipale.ChillerGridOutput
            Selezione_Attuale = .ColumnCount - 1

        End With
    End Sub
    Function valore(ByVal testo As String) As Double

    End Function
    ''' <summary>
    ''' Keeps frameSelezione enabled while locking frequency, temperature and Combo1_7;
    ''' frameTipoCondensazione is left untouched here, although SbloccaSelezioni re-enables it.
    ''' </summary>
    Sub BloccaSelezioni()
        With frmPrincipale


            .frameSelezione.Enabled = True

            .frameFrequenza.Enabled = False

            .frameTemperatura.Enabled = False

            .Combo1_7.Enabled = False
        End With

    End Sub

    ''' <summary>
    ''' Text members become empty strings, indice becomes 0, and the rest become Nothing, which is
    ''' the default of their type.
    ''' </summary>
    Sub AzzeraChiller()
        With MYCHILLER
            .AlimentazioneElettrica = ""
            .Altezza = Nothing
            .AttacchiAcqua = ""
            .CaloreDissipatoAlCondensatore_kW = Nothing
            .CapacitàSerbatoio = Nothing
            .ClasseProtezioneElettrica = ""
            .FluidoRaffreddamentoAlCondensatore = ""
            .Gamma = ""

            .indice = 0
            .Larghezza = Nothing
            .LivelloPressioneAcustica = Nothing

            .Modello = ""

            .NumeroCircuiti = Nothing
            .NumeroCompressori = Nothing
            .PercentualeDiGlicole = Nothing
            .PerditeDiCaricoAcqua = Nothing
            .PerditeDiCaricoAlCondensatore = Nothing
            .Peso = Nothing
            .PortataAcqua_m3_h = Nothing
            .PortataAcquaAlCondensatore_m3_h = Nothing
            .PortataRichiesta = Nothing
            .PotenzaAssorbitaCompressore_kW = Nothing
            .Pressione_aspirazione_compressore_bara = Nothing
            .Pressione_mandata_compressore_bara = Nothing
            .PressioneDiProgetto = Nothing
            .PrevalenzaPompa = ""
            .Profondità = Nothing
            .ResaFrigorifera_kW = Nothing
            .ResaFrigoriferaRichiesta = Nothing
            .TempAcquaUscitaCondensatore = Nothing
            .TemperaturaAmbiente = Nothing
            .TemperaturaAmbienteMin = Nothing
            .TempIngressoAcqua = Nothing
            .TempUscitaAcqua = Nothing
            .TipoDiPompa = ""
            .TipoDiVentilatore = ""
            .TipoRefrigerante = ""
            .PrevalenzaVentilatoreCentrifugo = Nothing
        End With
    End Sub
    Sub SbloccaSelezioni()

        With frmPrincipale
            .frameTipoCondensazione.Enabled = True
            .frameSelezione.Enabled = True
            .frameFrequenza.Enabled = True
            .frameTemperatura.Enabled = True
            .Combo1_7.Enabled = True
        End With


    End Sub
    Sub CreaSchedaOutput()

    End Sub
    Function ModelloSelezionato()
        ModelloSelezionato = False
    End Function
    Sub AggiornaModelli()
        CreaStringaConfigurazione()
        With frmPrincipale
        End With

    End Sub

    ''' <summary>
    ''' Each group uses independent tests; for example, AIR 0, AUTOMATICO 0, HERTZ60 1 and SPECIAL
    ''' False give "WM60".
    ''' </summary>
    Sub CreaStringaConfigurazione()
        StringaConfigurazione = ""

        If AIR = 1 And CENTRIFUGAL = 0 Then StringaConfigurazione = "A"
        If AIR = 1 And CENTRIFUGAL = 1 Then StringaConfigurazione = "C"
        If AIR = 0 Then StringaConfigurazione = "W"

        If AUTOMATICO = 0 Then StringaConfigurazione = StringaConfigurazione & "M"
        If AUTOMATICO = 1 Then StringaConfigurazione = StringaConfigurazione & "A"

        If HERTZ50 = 1 Then StringaConfigurazione = StringaConfigurazione & "50"
        If HERTZ60 = 1 And SPECIAL = False Then StringaConfigurazione = StringaConfigurazione & "60"
        If SPECIAL = True Then StringaConfigurazione = StringaConfigurazione & "SP"
    End Sub
End Module

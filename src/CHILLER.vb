''' <summary>
''' Holds one chiller's selection data: model identity, chilled-water and condenser performance,
''' refrigerant and fan details, dimensions, the values that were requested, and how far the unit
''' deviates from the requested power. New and AzzeraChiller put every member into the same blank
''' state, UgualeA copies every member from another chiller object one assignment at a time, and
''' CompareTo orders instances by scartoPotenzaAssoluto alone. Sorting a list of these therefore
''' puts the smallest absolute power deviation first.
''' </summary>
Public Class CHILLER
    Implements IComparable(Of CHILLER)
    ''' <summary>
    ''' This is the only member declared as a plain field rather than a property, but it is still
    ''' reset by New and AzzeraChiller and copied by UgualeA like the others.
    ''' </summary>
    Public selezionato As Boolean
    Public Property ID As Integer
    Public Property Modello As String
    Public Property Gamma As String
    Public Property TipoSelezione As String
    ''' <summary>
    ''' Typed Object, so it can hold a value of any type and starts as a boxed Integer 0. Callers
    ''' must convert it before doing numeric work with it.
    ''' </summary>
    Public Property indice As Object = 0
    Public Property Frequenza As String
    Public Property ResaFrigorifera_kW As Double
    Public Property PortataAcqua_m3_h As Double
    Public Property TempIngressoAcqua As Double
    Public Property TempUscitaAcqua As Double
    Public Property TempCondensazione As Double
    Public Property FoulingFactor As Double
    Public Property PerditeDiCaricoAcqua As Double
    Public Property Pressione_aspirazione_compressore_bara As Double
    Public Property Pressione_mandata_compressore_bara As Double
    Public Property CaloreDissipatoAlCondensatore_kW As Double
    Public Property PotenzaAssorbitaCompressore_kW As Double
    ''' <summary>
    ''' The type is nullable, but both New and AzzeraChiller assign 0. HasValue is therefore True
    ''' after construction or reset, and Nothing appears only if a caller assigns it or UgualeA
    ''' copies it from a source that holds Nothing.
    ''' </summary>
    Public Property PercentualeDiGlicole As Double?
    Public Property PortataAcquaAlCondensatore_m3_h As Double
    Public Property PerditeDiCaricoAlCondensatore As Double
    Public Property TempAcquaIngressoCondensatore As Double
    Public Property TempAcquaUscitaCondensatore As Double
    Public Property TipoRefrigerante As String
    Public Property FluidoRaffreddamentoAlCondensatore As String
    Public Property TipoDiVentilatore As String
    ''' <summary>
    ''' These four counts are typed Object like indice, and they default to a boxed Integer 0. Any
    ''' value type can be stored in them, so readers should convert them explicitly.
    ''' </summary>
    Public Property NumeroCompressori As Object = 0
    Public Property NumeroCircuiti As Object = 0
    Public Property NumeroDiVentilatori As Object = 0
    Public Property LivelloPressioneAcustica As Object = 0
    Public Property AlimentazioneElettrica As String
    Public Property TipoDiPompa As String
    Public Property PrevalenzaPompa As String
    Public Property AttacchiAcqua As String
    Public Property Altezza As Double
    Public Property Larghezza As Double
    Public Property Profondità As Double
    Public Property Peso As Double
    Public Property ClasseProtezioneElettrica As String
    Public Property CapacitàSerbatoio As Double
    Public Property PressioneDiProgetto As Double
    Public Property TemperaturaAmbiente As Double
    Public Property TemperaturaAmbienteMin As Double
    Public Property ResaFrigoriferaRichiesta As Double
    Public Property PortataVentilatoreCentrifugo As Double
    Public Property PrevalenzaVentilatoreCentrifugo As Double
    Public Property PortataRichiesta As Double
    Public Property PotenzaRichiesta As Double
    ''' <summary>
    ''' CompareTo sorts on this value; 0 is the default until a selection sets it.
    ''' </summary>
    Public Property scartoPotenzaAssoluto As Double
    ''' <summary>
    ''' CompareTo ignores this property; only scartoPotenzaAssoluto decides the order.
    ''' </summary>
    Public Property scartoPotenza As Double
    Public Property T_amb_minima As Double
    Public Property T_WOut_minima As Double
    ''' <summary>
    ''' Doubles start at 0 and Strings start as "" rather than Nothing. Any new property must be set
    ''' here, in AzzeraChiller and in UgualeA, or resets and copies will skip it.
    ''' </summary>
    Public Sub New()

        ID = 0
        selezionato = False
        Modello = ""
        Gamma = ""
        TipoSelezione = ""
        indice = 0
        Frequenza = ""
        ResaFrigorifera_kW = 0
        PortataAcqua_m3_h = 0
        TempIngressoAcqua = 0
        TempUscitaAcqua = 0
        TempCondensazione = 0
        FoulingFactor = 0
        PerditeDiCaricoAcqua = 0
        Pressione_aspirazione_compressore_bara = 0
        Pressione_mandata_compressore_bara = 0
        CaloreDissipatoAlCondensatore_kW = 0
        PotenzaAssorbitaCompressore_kW = 0
        ' Assigning 0 rather than Nothing means an unset glycol percentage reads as 0 %, not as
        ' missing.
        PercentualeDiGlicole = 0
        PortataAcquaAlCondensatore_m3_h = 0
        PerditeDiCaricoAlCondensatore = 0
        TempAcquaIngressoCondensatore = 0
        TempAcquaUscitaCondensatore = 0
        TipoRefrigerante = ""
        FluidoRaffreddamentoAlCondensatore = ""
        TipoDiVentilatore = ""
        NumeroCompressori = 0
        NumeroCircuiti = 0
        NumeroDiVentilatori = 0
        LivelloPressioneAcustica = 0
        AlimentazioneElettrica = ""
        TipoDiPompa = ""
        PrevalenzaPompa = ""
        AttacchiAcqua = ""

        Altezza = 0
        Larghezza = 0
        Profondità = 0
        Peso = 0
        ClasseProtezioneElettrica = ""
        CapacitàSerbatoio = 0
        PressioneDiProgetto = 0
        TemperaturaAmbiente = 0
        TemperaturaAmbienteMin = 0
        ResaFrigoriferaRichiesta = 0
        PortataVentilatoreCentrifugo = 0
        PrevalenzaVentilatoreCentrifugo = 0
        PortataRichiesta = 0
        PotenzaRichiesta = 0

        scartoPotenzaAssoluto = 0
        scartoPotenza = 0
        T_amb_minima = 0
        T_WOut_minima = 0

    End Sub
    ''' <summary>
    ''' Assigns exactly the same values as New, in the same order, so a reset instance cannot be
    ''' told apart from a newly constructed one. This lets a caller reuse an existing object. Keep
    ''' it in step with New whenever a member is added.
    ''' </summary>
    Public Sub AzzeraChiller()

        ID = 0
        selezionato = False
        Modello = ""
        Gamma = ""
        TipoSelezione = ""
        indice = 0
        Frequenza = ""
        ResaFrigorifera_kW = 0
        PortataAcqua_m3_h = 0
        TempIngressoAcqua = 0
        TempUscitaAcqua = 0
        TempCondensazione = 0
        FoulingFactor = 0
        PerditeDiCaricoAcqua = 0
        Pressione_aspirazione_compressore_bara = 0
        Pressione_mandata_compressore_bara = 0
        CaloreDissipatoAlCondensatore_kW = 0
        PotenzaAssorbitaCompressore_kW = 0
        PercentualeDiGlicole = 0
        PortataAcquaAlCondensatore_m3_h = 0
        PerditeDiCaricoAlCondensatore = 0
        TempAcquaIngressoCondensatore = 0
        TempAcquaUscitaCondensatore = 0
        TipoRefrigerante = ""
        FluidoRaffreddamentoAlCondensatore = ""
        TipoDiVentilatore = ""
        NumeroCompressori = 0
        NumeroCircuiti = 0
        NumeroDiVentilatori = 0
        LivelloPressioneAcustica = 0
        AlimentazioneElettrica = ""
        TipoDiPompa = ""
        PrevalenzaPompa = ""
        AttacchiAcqua = ""

        Altezza = 0
        Larghezza = 0
        Profondità = 0
        Peso = 0
        ClasseProtezioneElettrica = ""
        CapacitàSerbatoio = 0
        PressioneDiProgetto = 0
        TemperaturaAmbiente = 0
        TemperaturaAmbienteMin = 0
        ResaFrigoriferaRichiesta = 0
        PortataVentilatoreCentrifugo = 0
        PrevalenzaVentilatoreCentrifugo = 0
        PortataRichiesta = 0
        PotenzaRichiesta = 0

        scartoPotenzaAssoluto = 0
        scartoPotenza = 0
        T_amb_minima = 0
        T_WOut_minima = 0

    End Sub
    ''' <summary>
    ''' Copies every member of myChil onto this instance; myChil itself is only read, never changed.
    ''' If myChil is Nothing, reading .ID throws a NullReferenceException before any member has been
    ''' assigned. A member missing from this list keeps its previous value in the copy.
    ''' </summary>
    Public Sub UgualeA(ByVal myChil As HYPERCHILL_40.CHILLER)

        With myChil

            ID = .ID
            selezionato = .selezionato
            Modello = .Modello
            Gamma = .Gamma
            TipoSelezione = .TipoSelezione
            indice = .indice
            Frequenza = .Frequenza
            ResaFrigorifera_kW = .ResaFrigorifera_kW
            PortataAcqua_m3_h = .PortataAcqua_m3_h
            TempIngressoAcqua = .TempIngressoAcqua
            TempUscitaAcqua = .TempUscitaAcqua
            TempCondensazione = .TempCondensazione
            FoulingFactor = .FoulingFactor
            PerditeDiCaricoAcqua = .PerditeDiCaricoAcqua
            Pressione_aspirazione_compressore_bara = .Pressione_aspirazione_compressore_bara
            Pressione_mandata_compressore_bara = .Pressione_mandata_compressore_bara
            CaloreDissipatoAlCondensatore_kW = .CaloreDissipatoAlCondensatore_kW
            PotenzaAssorbitaCompressore_kW = .PotenzaAssorbitaCompressore_kW
            ' Copying a nullable into a nullable keeps a Nothing source as Nothing, unlike the 0
            ' that New and AzzeraChiller use.
            PercentualeDiGlicole = .PercentualeDiGlicole

            PortataAcquaAlCondensatore_m3_h = .PortataAcquaAlCondensatore_m3_h
            PerditeDiCaricoAlCondensatore = .PerditeDiCaricoAlCondensatore
            TempAcquaIngressoCondensatore = .TempAcquaIngressoCondensatore
            TempAcquaUscitaCondensatore = .TempAcquaUscitaCondensatore

            TipoRefrigerante = .TipoRefrigerante
            FluidoRaffreddamentoAlCondensatore = .FluidoRaffreddamentoAlCondensatore
            TipoDiVentilatore = .TipoDiVentilatore
            NumeroCompressori = .NumeroCompressori
            NumeroCircuiti = .NumeroCircuiti
            NumeroDiVentilatori = .NumeroDiVentilatori
            LivelloPressioneAcustica = .LivelloPressioneAcustica
            AlimentazioneElettrica = .AlimentazioneElettrica
            TipoDiPompa = .TipoDiPompa
            PrevalenzaPompa = .PrevalenzaPompa
            AttacchiAcqua = .AttacchiAcqua

            Altezza = .Altezza
            Larghezza = .Larghezza
            Profondità = .Profondità
            Peso = .Peso
            ClasseProtezioneElettrica = .ClasseProtezioneElettrica
            CapacitàSerbatoio = .CapacitàSerbatoio
            PressioneDiProgetto = .PressioneDiProgetto
            TemperaturaAmbiente = .TemperaturaAmbiente
            TemperaturaAmbienteMin = .TemperaturaAmbienteMin

            ResaFrigoriferaRichiesta = .ResaFrigoriferaRichiesta
            PortataVentilatoreCentrifugo = .PortataVentilatoreCentrifugo
            PrevalenzaVentilatoreCentrifugo = .PrevalenzaVentilatoreCentrifugo
            PortataRichiesta = .PortataRichiesta
            PotenzaRichiesta = .PotenzaRichiesta

            scartoPotenzaAssoluto = .scartoPotenzaAssoluto
            scartoPotenza = .scartoPotenza
            T_amb_minima = .T_amb_minima
            T_WOut_minima = .T_WOut_minima

        End With

        ' myChil is passed ByVal, so this clears only the local copy of the reference. The
        ' caller's variable and the source object are left as they were.
        myChil = Nothing

    End Sub
    ''' <summary>
    ''' io starts at 0, so the If branch always runs and the result is simply Double.CompareTo on
    ''' the two absolute deviations. For example, 1.5 against 3.2 gives a negative value, so the
    ''' first chiller sorts ahead. Equal deviations return 0, and List.Sort does not keep the
    ''' original order of such ties. Under Double.CompareTo, NaN counts as smaller than every
    ''' number, so a NaN deviation sorts first. If other is Nothing, reading its property throws.
    ''' </summary>
    Public Function CompareTo(ByVal other As CHILLER) As Integer Implements IComparable(Of CHILLER).CompareTo

        Dim io As Integer

        If io = 0 Then
            io = Me.scartoPotenzaAssoluto.CompareTo(other.scartoPotenzaAssoluto)
        End If
        ' Only the sign of the result matters to sorting callers; its exact value carries no
        ' meaning.
        Return io

    End Function

End Class

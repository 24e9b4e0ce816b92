Public Class ManualeTests
    Inherits ProvaForm

    ' Each family is rated by its own path: ICEPW from its row, ICE, HLS and PCW by iteration,
    ' water condensing with the condenser water.
    <Theory>
    <InlineData("ICEPW", "A", "ICEP 010 - W", False)>
    <InlineData("ICE", "C", "ICE 057", False)>
    <InlineData("ICE", "W", "ICE 090", False)>
    <InlineData("HLS", "A", "HLS 076", False)>
    <InlineData("PCW", "A", "PCW080", True)>
    Public Sub GoValutaIlModelloScelto(ByVal famiglia As String, ByVal condensazione As String, ByVal modello As String, ByVal hz60 As Boolean)
        Dim p = ApriPrincipale()
        Scegli(p, Radio(p, famiglia), Radio(p, condensazione), modello, hz60)
        Go(p)

        Assert.Equal(3, p.ChillerGridOutput.ColumnCount)
        Assert.Equal(modello, p.ChillerGridOutput.Columns(2).HeaderText)
        Dim resa = CDbl(Cella(p, 0)), potenza = CDbl(Cella(p, 1)), portata = CDbl(Cella(p, 2))
        Assert.InRange(potenza, resa / 8, resa / 2)
        ' 5 K across the evaporator: kW * 0.86 / 5 = m3/h of water.
        Assert.InRange(portata, resa * 0.86 / 5 * 0.9, resa * 0.86 / 5 * 1.1)
    End Sub

    <Fact>
    Public Sub TreGoDannoTreColonneEAltreTemperatureAltriValori()
        Dim p = ApriPrincipale()
        Scegli(p, p.RB_Ice, p.optVentilatoriAssiali, "ICE 029")
        Go(p)
        p.MaskEdBox_3.Text = "12"
        p.MaskEdBox_6.Text = "7"
        Go(p)
        Scegli(p, p.RB_Icep, p.optVentilatoriAssiali, "ICEP 005 - W")
        Go(p)

        Assert.Equal({"ICE 029", "ICE 029", "ICEP 005 - W"}, Intestazioni(p))
        Assert.Equal("7,0", Cella(p, 7, 3))
        Assert.True(CDbl(Cella(p, 0, 3)) < CDbl(Cella(p, 0, 2)))
    End Sub

    ' The first guess of the suction pressure falls with the inlet water temperature, below 5 °C too.
    <Fact>
    Public Sub LaPressioneDiPrimoTentativoScendeConLaTemperatura()
        Dim pressioni As New List(Of Double)
        For Each t In {2, 0, -2}
            TINGC = t
            TOUTC = t - 5
            Valori_Primo_Tentativo_ICE(15)
            pressioni.Add(Pressione_aspiraz_compress_bara)
        Next
        Assert.Equal(pressioni.OrderByDescending(Function(x) x), pressioni)
    End Sub

    <Fact>
    Public Sub InFahrenheitLeCaselleELaValutazioneSonoConvertite()
        Dim p = ApriPrincipale()
        Scegli(p, p.RB_Ice, p.optVentilatoriAssiali, "ICE 046")
        Go(p)
        Dim resaKw = CDbl(Cella(p, 0))
        p.optFarenheit.Checked = True
        Assert.Equal(68.0, CDbl(p.MaskEdBox_3.Text))
        Assert.Equal(59.0, CDbl(p.MaskEdBox_6.Text))
        Go(p)

        Assert.Equal("59,0", Cella(p, 7, 3))
        Assert.Equal(resaKw * Conv_Btu, CDbl(Cella(p, 0, 3)), 0)
    End Sub

    ' The checks GO makes before it rates: a model, numbers in the boxes, the input limits
    ' (LimitiInput.ControlloInput) and the model's own limits.
    <Theory>
    <InlineData("(none)", "MaskEdBox_3", "20", "Please, select a model")>
    <InlineData("ICE 029", "MaskEdBox_3", "", "Insert inlet water temperature")>
    <InlineData("ICE 029", "MaskEdBox_13", "x", "Insert minimum ambient temperature")>
    <InlineData("ICE 029", "MaskEdBox_3", "40", "")>
    <InlineData("ICEP 005 - W", "MaskEdBox_13", "-15", "Minimum ambient temperature too low for this model")>
    Public Sub GoControllaGliIngressi(ByVal modello As String, ByVal casella As String, ByVal valore As String, ByVal messaggio As String)
        Dim p = ApriPrincipale()
        Scegli(p, If(modello.StartsWith("ICEP"), p.RB_Icep, p.RB_Ice), p.optVentilatoriAssiali, modello)
        p.Controls.Find(casella, True)(0).Text = valore
        Go(p)
        Assert.Contains(If(messaggio = "", LL(71), messaggio), Risposte.Testi.First)
        Assert.Equal(2, p.ChillerGridOutput.ColumnCount)
        ' A box to fill in leaves the unit, mode and condensing choices free.
        If messaggio.StartsWith("Insert") Then Assert.True(p.optSelezioneAutomatica.Enabled)
    End Sub
End Class

''' <summary>
''' Checks the automatic chiller selection of the main form. Each test prepares the form with
''' Automatico, runs Go, then reads the output grid through Intestazioni and Cella, or the rated
''' candidates through Famiglie. Automatico raises the load box's Leave handler itself, so values
''' derived from the load are filled in before Go. Famiglie reads the shared MyListOfChiller and is
''' called only after Go.
''' </summary>
Public Class AutomaticoTests
    Inherits ProvaForm

    Private Function Automatico(ByVal carico As String, Optional ByVal condensazione As String = "A", Optional ByVal hz60 As Boolean = False) As HYPERCHILL_40.frmPrincipale
        Dim p = ApriPrincipale()
        p.optSelezioneAutomatica.Checked = True
        If hz60 Then p.opt60Hz.Checked = True
        Radio(p, condensazione).Checked = True
        p.MaskEdBox_1.Text = carico
        ' Leaving the box, as a person does on the way to GO.
        Evento(p, "MaskEdBox_1_Leave", p.MaskEdBox_1, EventArgs.Empty)
        Return p
    End Function

    Private Function Scarti(ByVal p As HYPERCHILL_40.frmPrincipale) As List(Of Double)
        ' Reads row 0 of columns 2 to ColumnCount - 1 as the relative deviation from the load of
        ' 20 the tests use: a cell of 22 gives 0,1 and one of 15 gives -0,25.
        Return Enumerable.Range(2, p.ChillerGridOutput.ColumnCount - 2).Select(Function(c) CDbl(Cella(p, 0, c)) / 20 - 1).ToList
    End Function

    <Fact>
    Public Sub GoElencaIModelliVicinoAlCaricoOrdinatiPerScarto()
        Dim p = Automatico("20")
        Go(p)

        Assert.Equal(3, Intestazioni(p).Count)
        Dim scarto = Scarti(p)
        Assert.All(scarto, Sub(s) Assert.InRange(s, -0.5, 0.5))
        ' Sorting by absolute deviation must leave the list unchanged, so the model closest to the
        ' load comes first.
        Assert.Equal(scarto.OrderBy(Function(s) Math.Abs(s)), scarto)
        Assert.Equal("20,0", Cella(p, 4))
    End Sub

    <Fact>
    Public Sub OrdinaPerModelloEMostraQuantiNeChiede()
        Dim p = Automatico("20")
        p.chb_OrdinaModello.Checked = True
        p.txtChillerInOutput.Text = "2"
        Go(p)

        Dim modelli = Intestazioni(p)
        Assert.Equal(2, modelli.Count)
        Assert.Equal(modelli.OrderBy(Function(m) m), modelli)
    End Sub

    ' The families of the candidates the program rated, from their rows.
    Private Function Famiglie() As List(Of String)
        Dim modelli As New ChillerDataSetTableAdapters.tblPage1_chillerTableAdapter
        ' Takes the family from the first row of each candidate ID, drops duplicates and sorts the
        ' rest, so the result can be compared with the space-joined families in the theory data.
        Return MyListOfChiller.Select(Function(c) modelli.GetDataByID(c.ID)(0).Famiglia).Distinct.OrderBy(Function(f) f).ToList
    End Function

    <Theory>
    <InlineData("A", False, "HLS ICE ICEPW")>
    <InlineData("C", False, "ICE")>
    <InlineData("W", False, "ICE")>
    <InlineData("A", True, "ICEPW PCW")>
    Public Sub OgniCondensazioneEFrequenzaHaIlSuoiModelli(ByVal condensazione As String, ByVal hz60 As Boolean, ByVal famiglie As String)
        Dim p = Automatico("60", condensazione, hz60)
        Go(p)
        Assert.Equal(famiglie, String.Join(" ", Famiglie))
        Assert.Equal(3, Intestazioni(p).Count)
    End Sub

    <Fact>
    Public Sub ConCondensazioneAdAcquaLaPortataAlCondensatoreEInM3h()
        Dim p = Automatico("20", "W")
        p.txtChillerInOutput.Text = "1"
        Go(p)
        ' The 28 kW unit rejects about 33 kW over 6,8 K, as the manual rating gives.
        Assert.Equal("28,0", Cella(p, 0))
        ' Worked: 33 kW over 6,8 K is about 1,16 kg/s of water at 4,19 kJ/(kg·K), or about 4,17
        ' m³/h, which is within 0,1 of 4,2.
        Assert.Equal(4.2, CDbl(Cella(p, 20)), 0.1)
    End Sub

    <Fact>
    Public Sub IlLimiteDelModelloScartaChiNonRegge()
        Dim p = Automatico("20")
        p.MaskEdBox_13.Text = "-15"
        Go(p)
        ' The ICEPW rows allow -10 °C at the least, the ICE and HLS rows -20 °C.
        Assert.Equal("HLS ICE", String.Join(" ", Famiglie))
        Assert.Equal(3, Intestazioni(p).Count)
    End Sub

    <Fact>
    Public Sub SeNessunModelloRestaLoDice()
        ' Water-condensed models allow 5 °C of minimum ambient at the least.
        Dim p = Automatico("20", "W")
        p.MaskEdBox_13.Text = "0"
        Go(p)
        ' Single also fails the test unless Risposte.Testi holds exactly one text.
        Assert.Contains(LL(62), Risposte.Testi.Single)
        Assert.Empty(Intestazioni(p))
    End Sub

    <Fact>
    Public Sub PotenzaEPortataSiRicavanoLUnaDallAltra()
        Dim p = Automatico("20")
        Dim portata = CDbl(p.MaskEdBox_11.Text)
        Assert.InRange(portata, 3.2, 3.7)

        p.MaskEdBox_11.Text = (portata * 2).ToString
        Evento(p, "MaskEdBox_11_Leave", p.MaskEdBox_11, EventArgs.Empty)
        ' Doubling the flow must double the load. The third argument is a precision of 0 decimals,
        ' so 39,6 rounds to 40 and passes, while 40,6 does not.
        Assert.Equal(40.0, CDbl(p.MaskEdBox_1.Text), 0)
    End Sub
End Class

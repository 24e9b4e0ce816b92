Imports System.IO

Public Class ConfiguratoreTests
    Inherits ProvaForm

    ' Rates the model and clicks its P/N cell; the configurator is handed to the check.
    Private Sub Configura(ByVal famiglia As String, ByVal modello As String, ByVal verifica As Action(Of HYPERCHILL_40.Frm_PartNumber), Optional ByVal hz60 As Boolean = False, Optional ByVal uscita As String = "15", Optional ByVal condensazione As String = "A")
        ' MaskEdBox_3 gets the outlet value plus 5 and MaskEdBox_6 gets the value itself: the
        ' default "15" gives 20 and 15, and "0" gives 5 and 0.
        Dim p = ApriPrincipale()
        Scegli(p, Radio(p, famiglia), Radio(p, condensazione), modello, hz60)
        p.MaskEdBox_3.Text = CDbl(uscita) + 5
        p.MaskEdBox_6.Text = uscita
        Go(p)
        Dim visto As Boolean
        ' The check is set before the click so that it runs while the configurator is open; visto
        ' proves it was called at all.
        Risposte.Dentro = Sub(f)
                              visto = True
                              verifica(f)
                          End Sub
        ' The constructor takes the column first, so this is column 2, row 30.
        Evento(p, "ChillerGridOutput_CellClick", p.ChillerGridOutput, New DataGridViewCellEventArgs(2, 30))
        ' If the click leaves an exception in Risposte.Errore, it is rethrown here so the test
        ' fails with it.
        If Risposte.Errore IsNot Nothing Then Throw Risposte.Errore
        Assert.True(visto)
        Assert.True(p.Visible)
    End Sub

    ''' <summary>
    ''' Finds the visible radio in TableLayoutOption3 whose valore or valore1 tag equals the code;
    ''' Single throws when no radio or more than one matches.
    ''' </summary>
    Private Function Opzione(ByVal f As HYPERCHILL_40.Frm_PartNumber, ByVal codice As String) As RadioButton
        Return f.Controls.Find("TableLayoutOption3", True)(0).Controls.OfType(Of RadioButton).
            Single(Function(r) r.Visible AndAlso (r.Tag("valore").ToString = codice OrElse r.Tag("valore1").ToString = codice))
    End Function

    <Fact>
    Public Sub LaCellaPNApreIlConfiguratoreConIDefault()
        Configura("ICEPW", "ICEP 010 - W", Sub(f)
                                                Assert.Equal("ICEP 010 - W", f.Modello)
                                                Assert.Equal("P/N: ICEP010-WA45P3TE00000", f.lblPartNumber.Text)
                                            End Sub)
    End Sub

    <Fact>
    Public Sub UnAltraOpzioneCambiaIlSuoPostoEDaLaSuaPrevalenza()
        Configura("ICEPW", "ICEP 010 - W", Sub(f)
                                                ' Choosing P5 replaces P3 in the part number, and
                                                ' the selected head becomes the model row's
                                                ' PrevalenzaDisponibile5; choosing 00 gives "No
                                                ' Pump".
                                                Opzione(f, "P5").Checked = True
                                                Assert.Equal("P/N: ICEP010-WA45P5TE00000", f.lblPartNumber.Text)
                                                Dim riga = New ChillerDataSetTableAdapters.tblPage1_chillerTableAdapter().GetDataByID(f.id)(0)
                                                Assert.Equal(riga.PrevalenzaDisponibile5, f.prevalenzaPompaSelezionata)
                                                Opzione(f, "00").Checked = True
                                                Assert.Equal("No Pump", f.prevalenzaPompaSelezionata)
                                            End Sub)
    End Sub

    ' The rules the part number rests on: the 50/60 Hz options, the condensing type, glycol at
    ' 0 °C outlet water and below.
    <Theory>
    <InlineData("ICE", "ICE 090", False, "15", "A", "P/N: ICE090A451P30STSSN")>
    <InlineData("PCW", "PCW110", True, "15", "A", "P/N: PCW110A461P30STSSN")>
    <InlineData("ICE", "ICE 090", False, "15", "W", "P/N: ICE090W451P30STSSN")>
    <InlineData("ICEPW", "ICEP 010 - W", False, "0", "A", "P/N: ICEP010-WA45P3TE0BG00")>
    Public Sub LeRegoleDelleOpzioni(ByVal famiglia As String, ByVal modello As String, ByVal hz60 As Boolean, ByVal uscita As String, ByVal condensazione As String, ByVal atteso As String)
        ' Read against each other, the expected numbers show three rules: 45 becomes 46 with 60
        ' Hz, A becomes W with the W condensing type, and an outlet of 0 puts BG near the end of
        ' the ICEPW number.
        Configura(famiglia, modello, Sub(f) Assert.Equal(atteso, f.lblPartNumber.Text), hz60, uscita, condensazione)
    End Sub

    <Fact>
    Public Sub SottoI5GradiIlBypassGasCaldoEBloccato()
        Configura("ICEPW", "ICEP 010 - W", Sub(f)
                                                ' With an outlet of 4, below the 5 degrees in the
                                                ' test name, the bypass radio is found by its
                                                ' id_ROpzione tag and must be disabled.
                                                Dim bypass = f.Controls.Find("TableLayoutOption5", True)(0).Controls.OfType(Of RadioButton).
                                                    Single(Function(r) r.Visible AndAlso r.Tag("id_ROpzione") = 19)
                                                Assert.False(bypass.Enabled)
                                            End Sub, uscita:="4")
    End Sub

    <Fact>
    Public Sub StampaEsportaEChiudi()
        Dim file = Path.Combine(Path.GetTempPath, "configurazione.xlsx")
        ' Both outputs are deleted first, so the existence checks at the end can only pass on
        ' files written by this run.
        IO.File.Delete(file)
        IO.File.Delete("SeldelioLanrotec_Hyperchill_Configurator.pdf")
        Configura("ICE", "ICE 090", Sub(f)
                                        ' A sheet that cannot be saved is reported.
                                        Directory.CreateDirectory("SeldelioLanrotec_Hyperchill_Configurator.pdf")
                                        f.cmdStampa.PerformClick()
                                        Directory.Delete("SeldelioLanrotec_Hyperchill_Configurator.pdf")
                                        Assert.Contains(Risposte.Testi, Function(t) t.Contains("Configurator.pdf"))
                                        f.cmdStampa.PerformClick()
                                        ' A file that cannot be written is reported.
                                        Risposte.Salva = "/proc/configurazione.xlsx"
                                        f.btnExport.PerformClick()
                                        Assert.Contains(Risposte.Testi, Function(t) t.Contains(Risposte.Salva))
                                        Risposte.Salva = file
                                        f.btnExport.PerformClick()
                                        f.cmdChiudi.PerformClick()
                                        Assert.False(f.Visible)
                                    End Sub)
        Assert.True(IO.File.Exists("SeldelioLanrotec_Hyperchill_Configurator.pdf"))
        Dim foglio = IO.File.ReadAllText(file)
        Assert.Contains("ICE090A451P30STSSN", foglio)
    End Sub
End Class

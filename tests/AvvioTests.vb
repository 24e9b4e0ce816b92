Imports System.IO

Public Class AvvioTests
    Inherits ProvaForm

    ''' <summary>
    ''' Reads the translation rows of a form for MyBrand and returns the given language column of
    ''' the first row whose NomeControllo is controllo; if no row matches, the (0) index throws.
    ''' </summary>
    Private Function Lingua(ByVal form As String, ByVal controllo As String, ByVal colonna As String) As String
        Dim righe = New ChillerDataSetTableAdapters.tbl_linguaTableAdapter().GetDataByForm(form, MyBrand)
        Return righe.Select("NomeControllo = '" & controllo & "'")(0)(colonna)
    End Function

    <Fact>
    Public Sub PrimoAvvioChiedeLAccordoEAccettarloAbilitaEntra()
        ' With no optionNew.cfg and Agreement cleared, this is a first start: it must open exactly
        ' one frmEULA and keep Entra disabled until the agreement is accepted.
        File.Delete(Percorso & "\optionNew.cfg")
        Agreement = False
        Dim main = Moduli.frmMain
        main.Show()
        Dim eula = Application.OpenForms.OfType(Of HYPERCHILL_40.frmEULA).Single
        Assert.False(main.cmdEntra.Enabled)

        eula.cmdAccetta.PerformClick()
        Assert.True(main.cmdEntra.Enabled)
        main.Close()

        ' Agreement is cleared again, so the accepted state must come back from what acceptance
        ' stored, and no EULA may appear.
        Agreement = False
        Moduli.frmMain.Show()
        Assert.Empty(Application.OpenForms.OfType(Of HYPERCHILL_40.frmEULA))
        Assert.True(Moduli.frmMain.cmdEntra.Enabled)
        Moduli.frmMain.Close()
    End Sub

    <Fact>
    Public Sub RifiutareLAccordoLasciaEntraDisabilitato()
        File.Delete(Percorso & "\optionNew.cfg")
        Agreement = False
        Dim main = Moduli.frmMain
        main.Show()
        Application.OpenForms.OfType(Of HYPERCHILL_40.frmEULA).Single.cmdRifiuta.PerformClick()
        Assert.False(main.cmdEntra.Enabled)
        Assert.False(File.Exists(Percorso & "\optionNew.cfg"))
        main.Close()
    End Sub

    <Fact>
    Public Sub UnaBandieraTraduceIlFormERestaAlProssimoAvvio()
        Dim main = ApriMain("IT")
        ' The sender is cmdGermania even though the handler is cmdItalia_Click, and the DE text is
        ' expected, so the language comes from the sender.
        Evento(main, "cmdItalia_Click", main.cmdGermania, EventArgs.Empty)
        Assert.Equal(Lingua("frmMain", "cmdEntra", "DE"), main.cmdEntra.Text)
        main.Close()

        ' Setting MyLingua back to IT checks that the next start restores DE on its own.
        MyLingua = "IT"
        Moduli.frmMain.Show()
        Assert.Equal("DE", MyLingua)
        Assert.Equal(Lingua("frmMain", "cmdEntra", "DE"), Moduli.frmMain.cmdEntra.Text)
        Moduli.frmMain.Close()
    End Sub

    <Fact>
    Public Sub EntraApreFrmPrincipaleEChiudeFrmMain()
        Dim main = ApriMain()
        main.cmdEntra.PerformClick()
        Dim principale = Moduli.frmPrincipale
        Assert.True(principale.Visible)
        Assert.True(main.IsDisposed)
        Assert.Equal(3, principale.cmbOil.Items.Count)
        Assert.True(principale.cmbChiller.Items.Count > 0)
        principale.Close()
    End Sub
End Class

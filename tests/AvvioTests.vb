Imports System.IO

Public Class AvvioTests
    Inherits ProvaForm

    Private Function Lingua(ByVal form As String, ByVal controllo As String, ByVal colonna As String) As String
        Dim righe = New ChillerDataSetTableAdapters.tbl_linguaTableAdapter().GetDataByForm(form, MyBrand)
        Return righe.Select("NomeControllo = '" & controllo & "'")(0)(colonna)
    End Function

    <Fact>
    Public Sub PrimoAvvioChiedeLAccordoEAccettarloAbilitaEntra()
        File.Delete(Percorso & "\optionNew.cfg")
        Agreement = False
        Dim main = Moduli.frmMain
        main.Show()
        Dim eula = Application.OpenForms.OfType(Of HYPERCHILL_40.frmEULA).Single
        Assert.False(main.cmdEntra.Enabled)

        eula.cmdAccetta.PerformClick()
        Assert.True(main.cmdEntra.Enabled)
        main.Close()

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

End Class

Imports System.IO

Public Class GrigliaTests
    Inherits ProvaForm

    <Fact>
    Public Sub SpuntaTutteETogliTutte()
        ' TreColonne rates three ICEP models, giving model columns 2, 3 and 4. Spunte reads the
        ' row-25 tick of each of those columns. Clearing the ticks first means the select button
        ' is seen turning every tick from False to True.
        Dim p = TreColonne()
        Evento(p, "btnDeseleziona_Click", p.btnDeseleziona, EventArgs.Empty)
        Assert.Equal("False,False,False", Spunte(p))
        Evento(p, "btnSeleziona_Click", p.btnSeleziona, EventArgs.Empty)
        Assert.Equal("True,True,True", Spunte(p))
    End Sub

    ' Delete removes the columns whose row-25 box is not ticked, and says so when there are none.
    <Fact>
    Public Sub CancellaLeColonneNonSpuntate()
        Dim p = TreColonne()
        Evento(p, "btnCancella_Click", p.btnCancella, EventArgs.Empty)
        ' TreColonne leaves all three columns ticked, so nothing is deleted. Single also checks
        ' that exactly one message box was answered.
        Assert.Equal("No items unselected", Risposte.Testi.Single)
        Assert.Equal({"ICEP 002 - W", "ICEP 003 - W", "ICEP 005 - W"}, Intestazioni(p))

        ' Column 3 is the second model column ("ICEP 003 - W"), so only that column should go on
        ' the next delete.
        p.ChillerGridOutput.Rows(25).Cells(3).Value = False
        Evento(p, "btnCancella_Click", p.btnCancella, EventArgs.Empty)
        Assert.Equal({"ICEP 002 - W", "ICEP 005 - W"}, Intestazioni(p))
    End Sub

    <Fact>
    Public Sub CancellaTutteDopoConferma()
        Dim p = TreColonne()
        ' The confirmation box is answered with its first button by Risposte. Afterwards no model
        ' column is left.
        Evento(p, "ToolStripMenuItem5_Click", p.ToolStripMenuItem5, EventArgs.Empty)
        Assert.Equal("delete all items?", Risposte.Testi.Single)
        Assert.Empty(Intestazioni(p))
    End Sub

    <Fact>
    Public Sub CopiaLaGrigliaNegliAppunti()
        Dim p = TreColonne()
        Evento(p, "ToolStripMenuItem3_Click", p.ToolStripMenuItem3, EventArgs.Empty)
        ' The copied text begins with row 0's five cells, the two label columns and three models,
        ' separated by tabs.
        Assert.StartsWith(String.Join(vbTab, Enumerable.Range(0, 5).Select(Function(c) Cella(p, 0, c))), Clipboard.GetText)
    End Sub

    <Fact>
    Public Sub EsportaIlTesto()
        Dim p = TreColonne()
        ' Salva is the name typed into the save dialog. Deleting the file first means the read
        ' below sees this export and not one left by an earlier run.
        Risposte.Salva = Path.Combine(Path.GetTempPath, "griglia.txt")
        File.Delete(Risposte.Salva)
        Evento(p, "TestoToolStripMenuItem_Click", p.TestoToolStripMenuItem, EventArgs.Empty)

        Dim righe = File.ReadAllLines(Risposte.Salva)
        ' The export writes one line per grid row, and each cell is followed by "; ", including
        ' the last one.
        Assert.Equal(p.ChillerGridOutput.RowCount, righe.Length)
        Assert.Equal(String.Join("; ", Enumerable.Range(0, 5).Select(Function(c) Cella(p, 0, c))) & "; ", righe(0))
    End Sub

    <Fact>
    Public Sub ClearSvuotaESblocca()
        Dim p = TreColonne()
        Evento(p, "cmdClear_Click", p.cmdClear, EventArgs.Empty)
        ' Clear leaves only the two label columns.
        Assert.Equal(2, p.ChillerGridOutput.ColumnCount)
        Assert.True(p.optSelezioneAutomatica.Enabled)

        ' A GO after clearing starts the column list again from a single model.
        Scegli(p, p.RB_Ice, p.optVentilatoriAssiali, "ICE 039")
        Go(p)
        Assert.Equal({"ICE 039"}, Intestazioni(p))
    End Sub

    <Fact>
    Public Sub TornaAllInizioERientra()
        Dim p = TreColonne()
        ' Clicking the picture closes frmPrincipale and shows frmMain again.
        Evento(p, "PictureBox1_Click", p.PictureBox1, EventArgs.Empty)
        Assert.True(p.IsDisposed)
        Assert.True(Moduli.frmMain.Visible)

        Moduli.frmMain.cmdEntra.PerformClick()
        ' The form is read again after the click. The old instance is disposed, so the default
        ' form gives a new one with no earlier columns.
        Dim nuovo = Moduli.frmPrincipale
        Scegli(nuovo, nuovo.RB_Icep, nuovo.optVentilatoriAssiali, "ICEP 007 - W")
        Go(nuovo)
        Assert.Equal({"ICEP 007 - W"}, Intestazioni(nuovo))
    End Sub
End Class

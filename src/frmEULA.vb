''' <summary>
''' The agreement frmMain shows until it is accepted. Accepting is stored in optionNew.cfg, so the
''' next start does not ask again, and enables frmMain's Enter; declining leaves Enter as it was.
''' </summary>
Public Class frmEULA

    Private Sub cmdAccetta_Click(sender As Object, e As EventArgs) Handles cmdAccetta.Click
        Agreement = True
        WriteConfiguration()
        frmMain.cmdEntra.Enabled = Agreement
        Me.Close()
    End Sub

    Private Sub cmdRifiuta_Click(sender As Object, e As EventArgs) Handles cmdRifiuta.Click
        Me.Close()
    End Sub
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEULA
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtAgreement = New System.Windows.Forms.TextBox()
        Me.cmdAccetta = New System.Windows.Forms.Button()
        Me.cmdRifiuta = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txtAgreement
        '
        Me.txtAgreement.Location = New System.Drawing.Point(12, 12)
        Me.txtAgreement.Multiline = True
        Me.txtAgreement.Name = "txtAgreement"
        Me.txtAgreement.ReadOnly = True
        Me.txtAgreement.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAgreement.Size = New System.Drawing.Size(452, 200)
        Me.txtAgreement.TabIndex = 0
        Me.txtAgreement.Text = "This program gives chiller selections, ratings and part numbers as guidance only." & vbCrLf & vbCrLf & _
            "The results are calculated from the data shipped with the program and may differ from a unit's real performance. Check every selection with the manufacturer before you order." & vbCrLf & vbCrLf & _
            "Press Accept to agree to these terms and use the program, or Decline to leave it."
        '
        'cmdAccetta
        '
        Me.cmdAccetta.Location = New System.Drawing.Point(282, 224)
        Me.cmdAccetta.Name = "cmdAccetta"
        Me.cmdAccetta.Size = New System.Drawing.Size(88, 27)
        Me.cmdAccetta.TabIndex = 1
        Me.cmdAccetta.Text = "Accept"
        '
        'cmdRifiuta
        '
        Me.cmdRifiuta.Location = New System.Drawing.Point(376, 224)
        Me.cmdRifiuta.Name = "cmdRifiuta"
        Me.cmdRifiuta.Size = New System.Drawing.Size(88, 27)
        Me.cmdRifiuta.TabIndex = 2
        Me.cmdRifiuta.Text = "Decline"
        '
        'frmEULA
        '
        Me.ClientSize = New System.Drawing.Size(476, 263)
        Me.Controls.Add(Me.txtAgreement)
        Me.Controls.Add(Me.cmdAccetta)
        Me.Controls.Add(Me.cmdRifiuta)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmEULA"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Agreement"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtAgreement As System.Windows.Forms.TextBox
    Friend WithEvents cmdAccetta As System.Windows.Forms.Button
    Friend WithEvents cmdRifiuta As System.Windows.Forms.Button
End Class

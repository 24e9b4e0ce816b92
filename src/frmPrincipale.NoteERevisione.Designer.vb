Partial Class frmPrincipale
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtChillerInOutput As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblNota1 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblOilFlowAutomatico As System.Windows.Forms.Label
    Friend WithEvents LblRevision As System.Windows.Forms.Label
    Friend WithEvents chb_OrdinaModello As System.Windows.Forms.CheckBox
    Friend WithEvents lblOrdinaPerModello As System.Windows.Forms.Label

End Class

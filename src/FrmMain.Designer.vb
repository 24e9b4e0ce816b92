<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.cmdEntra = New System.Windows.Forms.Button()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.lblsoftware = New System.Windows.Forms.Label()
        Me.LblProductSelection = New System.Windows.Forms.Label()
        Me.LblCopyRight = New System.Windows.Forms.Label()
        Me.LblSite = New System.Windows.Forms.Label()
        Me.LblRevision = New System.Windows.Forms.Label()
        Me.LblDemo = New System.Windows.Forms.Label()
        Me.ChillerDataSet = New HYPERCHILL_40.ChillerDataSet()
        Me.Tbl_linguaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tbl_linguaTableAdapter = New HYPERCHILL_40.ChillerDataSetTableAdapters.tbl_linguaTableAdapter()
        Me.TableAdapterManager = New HYPERCHILL_40.ChillerDataSetTableAdapters.TableAdapterManager()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.cmdSpagna = New System.Windows.Forms.Button()
        Me.cmdFrancia = New System.Windows.Forms.Button()
        Me.cmdGermania = New System.Windows.Forms.Button()
        Me.cmdItalia = New System.Windows.Forms.Button()
        Me.CmdGranBretagna = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.ChillerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbl_linguaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdEntra
        '
        Me.cmdEntra.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdEntra.Location = New System.Drawing.Point(91, 175)
        Me.cmdEntra.Name = "cmdEntra"
        Me.cmdEntra.Size = New System.Drawing.Size(133, 27)
        Me.cmdEntra.TabIndex = 2
        Me.cmdEntra.Text = "Entra"
        Me.cmdEntra.UseVisualStyleBackColor = True
        '
        'cmdExit
        '
        Me.cmdExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdExit.Location = New System.Drawing.Point(91, 208)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(133, 27)
        Me.cmdExit.TabIndex = 3
        Me.cmdExit.Text = "Esci"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'lblsoftware
        '
        Me.lblsoftware.AutoSize = True
        Me.lblsoftware.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsoftware.Location = New System.Drawing.Point(64, 60)
        Me.lblsoftware.Name = "lblsoftware"
        Me.lblsoftware.Size = New System.Drawing.Size(127, 32)
        Me.lblsoftware.TabIndex = 7
        Me.lblsoftware.Text = "software"
        '
        'LblProductSelection
        '
        Me.LblProductSelection.AutoSize = True
        Me.LblProductSelection.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblProductSelection.Location = New System.Drawing.Point(66, 94)
        Me.LblProductSelection.Name = "LblProductSelection"
        Me.LblProductSelection.Size = New System.Drawing.Size(187, 24)
        Me.LblProductSelection.TabIndex = 18
        Me.LblProductSelection.Text = "Product selection"
        '
        'LblCopyRight
        '
        Me.LblCopyRight.AutoSize = True
        Me.LblCopyRight.BackColor = System.Drawing.Color.Transparent
        Me.LblCopyRight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCopyRight.Location = New System.Drawing.Point(127, 303)
        Me.LblCopyRight.Name = "LblCopyRight"
        Me.LblCopyRight.Size = New System.Drawing.Size(281, 14)
        Me.LblCopyRight.TabIndex = 19
        Me.LblCopyRight.Text = "Copyright © 2019, Seldelio Fennotor Manufacturing Limited."
        '
        'LblSite
        '
        Me.LblSite.AutoSize = True
        Me.LblSite.BackColor = System.Drawing.Color.Transparent
        Me.LblSite.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSite.Location = New System.Drawing.Point(475, 303)
        Me.LblSite.Name = "LblSite"
        Me.LblSite.Size = New System.Drawing.Size(92, 14)
        Me.LblSite.TabIndex = 20
        Me.LblSite.Text = "www.seldelio.com"
        '
        'LblRevision
        '
        Me.LblRevision.AutoSize = True
        Me.LblRevision.BackColor = System.Drawing.Color.Transparent
        Me.LblRevision.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRevision.Location = New System.Drawing.Point(12, 303)
        Me.LblRevision.Name = "LblRevision"
        Me.LblRevision.Size = New System.Drawing.Size(69, 14)
        Me.LblRevision.TabIndex = 21
        Me.LblRevision.Text = "Revision: 3.5"
        '
        'LblDemo
        '
        Me.LblDemo.AutoSize = True
        Me.LblDemo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDemo.Location = New System.Drawing.Point(67, 122)
        Me.LblDemo.Name = "LblDemo"
        Me.LblDemo.Size = New System.Drawing.Size(108, 18)
        Me.LblDemo.TabIndex = 23
        Me.LblDemo.Text = "Demo Version"
        Me.LblDemo.Visible = False
        '
        'ChillerDataSet
        '
        Me.ChillerDataSet.DataSetName = "ChillerDataSet"
        Me.ChillerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Tbl_linguaBindingSource
        '
        Me.Tbl_linguaBindingSource.DataMember = "tbl_lingua"
        Me.Tbl_linguaBindingSource.DataSource = Me.ChillerDataSet
        '
        'Tbl_linguaTableAdapter
        '
        Me.Tbl_linguaTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tbl_caratteristiche_olioTableAdapter = Nothing
        Me.TableAdapterManager.tbl_FattoriConverisoneOlioTableAdapter = Nothing
        Me.TableAdapterManager.tbl_linguaTableAdapter = Me.Tbl_linguaTableAdapter
        Me.TableAdapterManager.tbl_PerditeOlioTableAdapter = Nothing
        Me.TableAdapterManager.tbl_puntiOlioTableAdapter = Nothing
        Me.TableAdapterManager.tbl_TipoOlioTableAdapter = Nothing
        Me.TableAdapterManager.tblPage1_chillerTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = HYPERCHILL_40.ChillerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.HYPERCHILL_40.My.Resources.Resources.logo_seldelio3
        Me.PictureBox1.Location = New System.Drawing.Point(6, 10)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(155, 40)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 17
        Me.PictureBox1.TabStop = False
        '
        'cmdSpagna
        '
        Me.cmdSpagna.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdSpagna.FlatAppearance.BorderSize = 0
        Me.cmdSpagna.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSpagna.Image = Global.HYPERCHILL_40.My.Resources.Resources.spain30x20
        Me.cmdSpagna.Location = New System.Drawing.Point(535, 94)
        Me.cmdSpagna.Name = "cmdSpagna"
        Me.cmdSpagna.Size = New System.Drawing.Size(32, 23)
        Me.cmdSpagna.TabIndex = 16
        Me.cmdSpagna.Tag = "ES"
        Me.cmdSpagna.UseVisualStyleBackColor = True
        '
        'cmdFrancia
        '
        Me.cmdFrancia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdFrancia.FlatAppearance.BorderSize = 0
        Me.cmdFrancia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdFrancia.Image = Global.HYPERCHILL_40.My.Resources.Resources.france30x20
        Me.cmdFrancia.Location = New System.Drawing.Point(535, 69)
        Me.cmdFrancia.Name = "cmdFrancia"
        Me.cmdFrancia.Size = New System.Drawing.Size(32, 23)
        Me.cmdFrancia.TabIndex = 15
        Me.cmdFrancia.Tag = "FR"
        Me.cmdFrancia.UseVisualStyleBackColor = True
        '
        'cmdGermania
        '
        Me.cmdGermania.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdGermania.FlatAppearance.BorderSize = 0
        Me.cmdGermania.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdGermania.Image = Global.HYPERCHILL_40.My.Resources.Resources.GermanFlag_30x15
        Me.cmdGermania.Location = New System.Drawing.Point(535, 46)
        Me.cmdGermania.Name = "cmdGermania"
        Me.cmdGermania.Size = New System.Drawing.Size(32, 23)
        Me.cmdGermania.TabIndex = 14
        Me.cmdGermania.Tag = "DE"
        Me.cmdGermania.UseVisualStyleBackColor = True
        '
        'cmdItalia
        '
        Me.cmdItalia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdItalia.FlatAppearance.BorderSize = 0
        Me.cmdItalia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdItalia.Image = Global.HYPERCHILL_40.My.Resources.Resources.italian_italy_flag_130_p_56x34
        Me.cmdItalia.Location = New System.Drawing.Point(535, 4)
        Me.cmdItalia.Margin = New System.Windows.Forms.Padding(1)
        Me.cmdItalia.Name = "cmdItalia"
        Me.cmdItalia.Size = New System.Drawing.Size(32, 23)
        Me.cmdItalia.TabIndex = 1
        Me.cmdItalia.Tag = "IT"
        Me.cmdItalia.UseVisualStyleBackColor = True
        '
        'CmdGranBretagna
        '
        Me.CmdGranBretagna.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CmdGranBretagna.FlatAppearance.BorderSize = 0
        Me.CmdGranBretagna.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdGranBretagna.Image = Global.HYPERCHILL_40.My.Resources.Resources.englandflag_30x16
        Me.CmdGranBretagna.Location = New System.Drawing.Point(535, 25)
        Me.CmdGranBretagna.Margin = New System.Windows.Forms.Padding(1)
        Me.CmdGranBretagna.Name = "CmdGranBretagna"
        Me.CmdGranBretagna.Size = New System.Drawing.Size(32, 23)
        Me.CmdGranBretagna.TabIndex = 0
        Me.CmdGranBretagna.Tag = "EN"
        Me.CmdGranBretagna.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.HYPERCHILL_40.My.Resources.Resources.ICEP
        Me.PictureBox2.Location = New System.Drawing.Point(251, 98)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(278, 182)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 22
        Me.PictureBox2.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(507, 286)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 14)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "Agreement"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(576, 327)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblDemo)
        Me.Controls.Add(Me.LblCopyRight)
        Me.Controls.Add(Me.LblSite)
        Me.Controls.Add(Me.LblRevision)
        Me.Controls.Add(Me.LblProductSelection)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.cmdSpagna)
        Me.Controls.Add(Me.cmdFrancia)
        Me.Controls.Add(Me.cmdGermania)
        Me.Controls.Add(Me.lblsoftware)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdEntra)
        Me.Controls.Add(Me.cmdItalia)
        Me.Controls.Add(Me.CmdGranBretagna)
        Me.Controls.Add(Me.PictureBox2)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmMain"
        CType(Me.ChillerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbl_linguaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout

End Sub
    Friend WithEvents CmdGranBretagna As Windows.Forms.Button
 
    Friend WithEvents cmdItalia As Windows.Forms.Button
    Friend WithEvents cmdEntra As Windows.Forms.Button
    Friend WithEvents cmdExit As Windows.Forms.Button
    Friend WithEvents lblsoftware As System.Windows.Forms.Label
    Friend WithEvents cmdGermania As System.Windows.Forms.Button
    Friend WithEvents cmdFrancia As System.Windows.Forms.Button
    Friend WithEvents cmdSpagna As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LblProductSelection As System.Windows.Forms.Label
    Friend WithEvents LblCopyRight As System.Windows.Forms.Label
    Friend WithEvents LblSite As System.Windows.Forms.Label
    Friend WithEvents LblRevision As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents LblDemo As Windows.Forms.Label
    Friend WithEvents ChillerDataSet As ChillerDataSet
    Friend WithEvents Tbl_linguaBindingSource As BindingSource
    Friend WithEvents Tbl_linguaTableAdapter As ChillerDataSetTableAdapters.tbl_linguaTableAdapter
    Friend WithEvents TableAdapterManager As ChillerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Label1 As Windows.Forms.Label
End Class

Partial Class frmPrincipale
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  Non modificarla 
    'mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrincipale))
        Me.SSTab1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.LblRevision = New System.Windows.Forms.Label()
        Me.lblSelectModel = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblOIL = New System.Windows.Forms.Label()
        Me.cmbOil = New System.Windows.Forms.ComboBox()
        Me.TblTipoOlioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ChillerDataSet = New HYPERCHILL_40.ChillerDataSet()
        Me.lblModel = New System.Windows.Forms.Label()
        Me.RB_PCW = New System.Windows.Forms.RadioButton()
        Me.RB_HLS = New System.Windows.Forms.RadioButton()
        Me.cmbChiller = New System.Windows.Forms.ComboBox()
        Me.TblPage1chillerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RB_Icep = New System.Windows.Forms.RadioButton()
        Me.RB_Ice = New System.Windows.Forms.RadioButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.lblCondenser1 = New System.Windows.Forms.Label()
        Me.frameAria = New System.Windows.Forms.Panel()
        Me.FrameSceltaAutomatica = New System.Windows.Forms.Panel()
        Me.chb_OrdinaModello = New System.Windows.Forms.CheckBox()
        Me.lblOrdinaPerModello = New System.Windows.Forms.Label()
        Me.lblOilFlowAutomatico = New System.Windows.Forms.Label()
        Me.txtChillerInOutput = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MaskEdBox_11 = New System.Windows.Forms.TextBox()
        Me.lblWaterFlowAutomatico = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MaskEdBox_1 = New System.Windows.Forms.TextBox()
        Me.lblPower = New System.Windows.Forms.Label()
        Me.lblOilOutletTemp = New System.Windows.Forms.Label()
        Me.LblOilInletTemp = New System.Windows.Forms.Label()
        Me.frameAcqua = New System.Windows.Forms.Panel()
        Me.lblCoeffCondenser = New System.Windows.Forms.Label()
        Me.MaskEdBox_9 = New System.Windows.Forms.TextBox()
        Me.lblTemperature_4 = New System.Windows.Forms.Label()
        Me.Combo1_7 = New System.Windows.Forms.ComboBox()
        Me.MaskEdBox_4 = New System.Windows.Forms.TextBox()
        Me.lblCondInletWater = New System.Windows.Forms.Label()
        Me.lblTemperature_5 = New System.Windows.Forms.Label()
        Me.MaskEdBox_8 = New System.Windows.Forms.TextBox()
        Me.lblCondensingTemperature = New System.Windows.Forms.Label()
        Me.frameCentrifughi = New System.Windows.Forms.Panel()
        Me.MaskEdBox_14 = New System.Windows.Forms.TextBox()
        Me.lblPrevCentrifugalFan = New System.Windows.Forms.Label()
        Me.lblTemperature_1 = New System.Windows.Forms.Label()
        Me.MaskEdBox_6 = New System.Windows.Forms.TextBox()
        Me.lblWaterOutletTemperature = New System.Windows.Forms.Label()
        Me.lblTemperature_0 = New System.Windows.Forms.Label()
        Me.MaskEdBox_3 = New System.Windows.Forms.TextBox()
        Me.lblWaterInletTemperature = New System.Windows.Forms.Label()
        Me.lblTemperature_3 = New System.Windows.Forms.Label()
        Me.MaskEdBox_13 = New System.Windows.Forms.TextBox()
        Me.lblMinimumAmbientTemperature = New System.Windows.Forms.Label()
        Me.cmdSceltaC = New System.Windows.Forms.Button()
        Me.cmdSceltaB = New System.Windows.Forms.Button()
        Me.cmdSceltaA = New System.Windows.Forms.Button()
        Me.Text2 = New System.Windows.Forms.TextBox()
        Me.MaskEdBox_0 = New System.Windows.Forms.TextBox()
        Me.lblWaterFlow = New System.Windows.Forms.Label()
        Me.lblTemperature_2 = New System.Windows.Forms.Label()
        Me.MaskEdBox_12 = New System.Windows.Forms.TextBox()
        Me.lblAmbientTemperature = New System.Windows.Forms.Label()
        Me.frameTipoCondensazione = New System.Windows.Forms.Panel()
        Me.OptCondensazioneAcqua = New System.Windows.Forms.RadioButton()
        Me.optVentilatoriAssiali = New System.Windows.Forms.RadioButton()
        Me.optVentilatoriCentrifughi = New System.Windows.Forms.RadioButton()
        Me.frameTemperatura = New System.Windows.Forms.Panel()
        Me.optFarenheit = New System.Windows.Forms.RadioButton()
        Me.optCentigradi = New System.Windows.Forms.RadioButton()
        Me.frameFrequenza = New System.Windows.Forms.Panel()
        Me.opt60Hz = New System.Windows.Forms.RadioButton()
        Me.opt50Hz = New System.Windows.Forms.RadioButton()
        Me.lblFrequency = New System.Windows.Forms.Label()
        Me.lblTemperature = New System.Windows.Forms.Label()
        Me.lblselectionMode = New System.Windows.Forms.Label()
        Me.frameSelezione = New System.Windows.Forms.Panel()
        Me.optSelezioneAutomatica = New System.Windows.Forms.RadioButton()
        Me.optSelezioneManuale = New System.Windows.Forms.RadioButton()
        Me.lblChillerTipo = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RB_Oil = New System.Windows.Forms.RadioButton()
        Me.rb_Water = New System.Windows.Forms.RadioButton()
        Me.cmdClear = New System.Windows.Forms.Button()
        Me.cmdGO = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.ChillerGridOutput = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PDFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblNota1 = New System.Windows.Forms.Label()
        Me.btnDoc = New System.Windows.Forms.Button()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.btnXLS = New System.Windows.Forms.Button()
        Me.btnPdf = New System.Windows.Forms.Button()
        Me.btnSeleziona = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.btnDeseleziona = New System.Windows.Forms.Button()
        Me.btnCancella = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.pnlComandi = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TblPage1_chillerTableAdapter = New HYPERCHILL_40.ChillerDataSetTableAdapters.tblPage1_chillerTableAdapter()
        Me.Tbl_linguaTableAdapter = New HYPERCHILL_40.ChillerDataSetTableAdapters.tbl_linguaTableAdapter()
        Me.Tbl_FattoriConverisoneOlioTableAdapter = New HYPERCHILL_40.ChillerDataSetTableAdapters.tbl_FattoriConverisoneOlioTableAdapter()
        Me.TableAdapterManager = New HYPERCHILL_40.ChillerDataSetTableAdapters.TableAdapterManager()
        Me.Tbl_TipoOlioTableAdapter = New HYPERCHILL_40.ChillerDataSetTableAdapters.tbl_TipoOlioTableAdapter()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.SSTab1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.TblTipoOlioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChillerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblPage1chillerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frameAria.SuspendLayout()
        Me.FrameSceltaAutomatica.SuspendLayout()
        Me.frameAcqua.SuspendLayout()
        Me.frameCentrifughi.SuspendLayout()
        Me.frameTipoCondensazione.SuspendLayout()
        Me.frameTemperatura.SuspendLayout()
        Me.frameFrequenza.SuspendLayout()
        Me.frameSelezione.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.ChillerGridOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.pnlComandi.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SSTab1
        '
        Me.SSTab1.Controls.Add(Me.TabPage1)
        Me.SSTab1.Controls.Add(Me.TabPage2)
        Me.SSTab1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SSTab1.Location = New System.Drawing.Point(0, 0)
        Me.SSTab1.Name = "SSTab1"
        Me.SSTab1.SelectedIndex = 0
        Me.SSTab1.Size = New System.Drawing.Size(957, 575)
        Me.SSTab1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.LblRevision)
        Me.TabPage1.Controls.Add(Me.lblSelectModel)
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.PictureBox2)
        Me.TabPage1.Controls.Add(Me.lblCondenser1)
        Me.TabPage1.Controls.Add(Me.frameAria)
        Me.TabPage1.Controls.Add(Me.frameTipoCondensazione)
        Me.TabPage1.Controls.Add(Me.frameTemperatura)
        Me.TabPage1.Controls.Add(Me.frameFrequenza)
        Me.TabPage1.Controls.Add(Me.lblFrequency)
        Me.TabPage1.Controls.Add(Me.lblTemperature)
        Me.TabPage1.Controls.Add(Me.lblselectionMode)
        Me.TabPage1.Controls.Add(Me.frameSelezione)
        Me.TabPage1.Controls.Add(Me.lblChillerTipo)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Controls.Add(Me.cmdClear)
        Me.TabPage1.Controls.Add(Me.cmdGO)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(949, 547)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'LblRevision
        '
        Me.LblRevision.AutoSize = True
        Me.LblRevision.BackColor = System.Drawing.Color.Transparent
        Me.LblRevision.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRevision.Location = New System.Drawing.Point(8, 529)
        Me.LblRevision.Name = "LblRevision"
        Me.LblRevision.Size = New System.Drawing.Size(69, 14)
        Me.LblRevision.TabIndex = 45
        Me.LblRevision.Text = "Revision: 3.5"
        '
        'lblSelectModel
        '
        Me.lblSelectModel.AutoSize = True
        Me.lblSelectModel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelectModel.Location = New System.Drawing.Point(6, 154)
        Me.lblSelectModel.Name = "lblSelectModel"
        Me.lblSelectModel.Size = New System.Drawing.Size(162, 16)
        Me.lblSelectModel.TabIndex = 44
        Me.lblSelectModel.Text = "Select Family and Mode"
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = My.Resources.Resources.sfondochillerlungo
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Controls.Add(Me.lblOIL)
        Me.Panel2.Controls.Add(Me.cmbOil)
        Me.Panel2.Controls.Add(Me.lblModel)
        Me.Panel2.Controls.Add(Me.RB_PCW)
        Me.Panel2.Controls.Add(Me.RB_HLS)
        Me.Panel2.Controls.Add(Me.cmbChiller)
        Me.Panel2.Controls.Add(Me.RB_Icep)
        Me.Panel2.Controls.Add(Me.RB_Ice)
        Me.Panel2.Location = New System.Drawing.Point(9, 173)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(918, 47)
        Me.Panel2.TabIndex = 43
        '
        'lblOIL
        '
        Me.lblOIL.AutoSize = True
        Me.lblOIL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOIL.Location = New System.Drawing.Point(624, 16)
        Me.lblOIL.Name = "lblOIL"
        Me.lblOIL.Size = New System.Drawing.Size(22, 15)
        Me.lblOIL.TabIndex = 46
        Me.lblOIL.Text = "Oil"
        '
        'cmbOil
        '
        Me.cmbOil.DataSource = Me.TblTipoOlioBindingSource
        Me.cmbOil.DisplayMember = "tipoOlio"
        Me.cmbOil.FormattingEnabled = True
        Me.cmbOil.Location = New System.Drawing.Point(652, 13)
        Me.cmbOil.Name = "cmbOil"
        Me.cmbOil.Size = New System.Drawing.Size(125, 23)
        Me.cmbOil.TabIndex = 19
        Me.cmbOil.ValueMember = "ID"
        '
        'TblTipoOlioBindingSource
        '
        Me.TblTipoOlioBindingSource.DataMember = "tbl_TipoOlio"
        Me.TblTipoOlioBindingSource.DataSource = Me.ChillerDataSet
        '
        'ChillerDataSet
        '
        Me.ChillerDataSet.DataSetName = "ChillerDataSet"
        Me.ChillerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblModel
        '
        Me.lblModel.AutoSize = True
        Me.lblModel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblModel.Location = New System.Drawing.Point(368, 16)
        Me.lblModel.Name = "lblModel"
        Me.lblModel.Size = New System.Drawing.Size(40, 15)
        Me.lblModel.TabIndex = 44
        Me.lblModel.Text = "Model"
        '
        'RB_PCW
        '
        Me.RB_PCW.AutoSize = True
        Me.RB_PCW.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RB_PCW.Location = New System.Drawing.Point(280, 14)
        Me.RB_PCW.Name = "RB_PCW"
        Me.RB_PCW.Size = New System.Drawing.Size(53, 19)
        Me.RB_PCW.TabIndex = 17
        Me.RB_PCW.Tag = "2"
        Me.RB_PCW.Text = "PCW"
        Me.RB_PCW.UseVisualStyleBackColor = True
        '
        'RB_HLS
        '
        Me.RB_HLS.AutoSize = True
        Me.RB_HLS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB_HLS.Location = New System.Drawing.Point(198, 14)
        Me.RB_HLS.Name = "RB_HLS"
        Me.RB_HLS.Size = New System.Drawing.Size(49, 19)
        Me.RB_HLS.TabIndex = 16
        Me.RB_HLS.Tag = "2"
        Me.RB_HLS.Text = "HLS"
        Me.RB_HLS.UseVisualStyleBackColor = True
        '
        'cmbChiller
        '
        Me.cmbChiller.DataSource = Me.TblPage1chillerBindingSource
        Me.cmbChiller.DisplayMember = "Modello"
        Me.cmbChiller.FormattingEnabled = True
        Me.cmbChiller.Location = New System.Drawing.Point(429, 13)
        Me.cmbChiller.Name = "cmbChiller"
        Me.cmbChiller.Size = New System.Drawing.Size(175, 23)
        Me.cmbChiller.TabIndex = 18
        Me.cmbChiller.ValueMember = "ID"
        '
        'TblPage1chillerBindingSource
        '
        Me.TblPage1chillerBindingSource.DataMember = "tblPage1_chiller"
        Me.TblPage1chillerBindingSource.DataSource = Me.ChillerDataSet
        '
        'RB_Icep
        '
        Me.RB_Icep.AutoSize = True
        Me.RB_Icep.Checked = True
        Me.RB_Icep.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB_Icep.Location = New System.Drawing.Point(22, 14)
        Me.RB_Icep.Name = "RB_Icep"
        Me.RB_Icep.Size = New System.Drawing.Size(53, 19)
        Me.RB_Icep.TabIndex = 14
        Me.RB_Icep.TabStop = True
        Me.RB_Icep.Tag = "0"
        Me.RB_Icep.Text = "ICEP"
        Me.RB_Icep.UseVisualStyleBackColor = True
        '
        'RB_Ice
        '
        Me.RB_Ice.AutoSize = True
        Me.RB_Ice.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB_Ice.Location = New System.Drawing.Point(112, 14)
        Me.RB_Ice.Name = "RB_Ice"
        Me.RB_Ice.Size = New System.Drawing.Size(45, 19)
        Me.RB_Ice.TabIndex = 15
        Me.RB_Ice.Tag = "1"
        Me.RB_Ice.Text = "ICE"
        Me.RB_Ice.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 232)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(73, 16)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "Data Input"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.ICEP
        Me.PictureBox2.Location = New System.Drawing.Point(592, 275)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(335, 203)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 41
        Me.PictureBox2.TabStop = False
        '
        'lblCondenser1
        '
        Me.lblCondenser1.AutoSize = True
        Me.lblCondenser1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondenser1.Location = New System.Drawing.Point(641, 8)
        Me.lblCondenser1.Name = "lblCondenser1"
        Me.lblCondenser1.Size = New System.Drawing.Size(140, 16)
        Me.lblCondenser1.TabIndex = 23
        Me.lblCondenser1.Text = "Water/Air Condenser"
        '
        'frameAria
        '
        Me.frameAria.BackgroundImage = My.Resources.Resources.sfondo_chiller_31
        Me.frameAria.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.frameAria.Controls.Add(Me.FrameSceltaAutomatica)
        Me.frameAria.Controls.Add(Me.lblOilOutletTemp)
        Me.frameAria.Controls.Add(Me.LblOilInletTemp)
        Me.frameAria.Controls.Add(Me.frameAcqua)
        Me.frameAria.Controls.Add(Me.frameCentrifughi)
        Me.frameAria.Controls.Add(Me.lblTemperature_1)
        Me.frameAria.Controls.Add(Me.MaskEdBox_6)
        Me.frameAria.Controls.Add(Me.lblWaterOutletTemperature)
        Me.frameAria.Controls.Add(Me.lblTemperature_0)
        Me.frameAria.Controls.Add(Me.MaskEdBox_3)
        Me.frameAria.Controls.Add(Me.lblWaterInletTemperature)
        Me.frameAria.Controls.Add(Me.lblTemperature_3)
        Me.frameAria.Controls.Add(Me.MaskEdBox_13)
        Me.frameAria.Controls.Add(Me.lblMinimumAmbientTemperature)
        Me.frameAria.Controls.Add(Me.cmdSceltaC)
        Me.frameAria.Controls.Add(Me.cmdSceltaB)
        Me.frameAria.Controls.Add(Me.cmdSceltaA)
        Me.frameAria.Controls.Add(Me.Text2)
        Me.frameAria.Controls.Add(Me.MaskEdBox_0)
        Me.frameAria.Controls.Add(Me.lblWaterFlow)
        Me.frameAria.Controls.Add(Me.lblTemperature_2)
        Me.frameAria.Controls.Add(Me.MaskEdBox_12)
        Me.frameAria.Controls.Add(Me.lblAmbientTemperature)
        Me.frameAria.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frameAria.Location = New System.Drawing.Point(9, 251)
        Me.frameAria.Name = "frameAria"
        Me.frameAria.Size = New System.Drawing.Size(577, 275)
        Me.frameAria.TabIndex = 6
        '
        'FrameSceltaAutomatica
        '
        Me.FrameSceltaAutomatica.BackColor = System.Drawing.Color.SkyBlue
        Me.FrameSceltaAutomatica.Controls.Add(Me.chb_OrdinaModello)
        Me.FrameSceltaAutomatica.Controls.Add(Me.lblOrdinaPerModello)
        Me.FrameSceltaAutomatica.Controls.Add(Me.lblOilFlowAutomatico)
        Me.FrameSceltaAutomatica.Controls.Add(Me.txtChillerInOutput)
        Me.FrameSceltaAutomatica.Controls.Add(Me.Label4)
        Me.FrameSceltaAutomatica.Controls.Add(Me.Label2)
        Me.FrameSceltaAutomatica.Controls.Add(Me.MaskEdBox_11)
        Me.FrameSceltaAutomatica.Controls.Add(Me.lblWaterFlowAutomatico)
        Me.FrameSceltaAutomatica.Controls.Add(Me.Label3)
        Me.FrameSceltaAutomatica.Controls.Add(Me.MaskEdBox_1)
        Me.FrameSceltaAutomatica.Controls.Add(Me.lblPower)
        Me.FrameSceltaAutomatica.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FrameSceltaAutomatica.Location = New System.Drawing.Point(338, 35)
        Me.FrameSceltaAutomatica.Name = "FrameSceltaAutomatica"
        Me.FrameSceltaAutomatica.Size = New System.Drawing.Size(231, 124)
        Me.FrameSceltaAutomatica.TabIndex = 9
        '
        'chb_OrdinaModello
        '
        Me.chb_OrdinaModello.AutoSize = True
        Me.chb_OrdinaModello.Location = New System.Drawing.Point(172, 99)
        Me.chb_OrdinaModello.Name = "chb_OrdinaModello"
        Me.chb_OrdinaModello.Size = New System.Drawing.Size(15, 14)
        Me.chb_OrdinaModello.TabIndex = 35
        Me.chb_OrdinaModello.UseVisualStyleBackColor = True
        '
        'lblOrdinaPerModello
        '
        Me.lblOrdinaPerModello.AutoSize = True
        Me.lblOrdinaPerModello.Location = New System.Drawing.Point(8, 98)
        Me.lblOrdinaPerModello.Name = "lblOrdinaPerModello"
        Me.lblOrdinaPerModello.Size = New System.Drawing.Size(113, 15)
        Me.lblOrdinaPerModello.TabIndex = IterMax
        Me.lblOrdinaPerModello.Text = "Ordina per modello"
        '
        'lblOilFlowAutomatico
        '
        Me.lblOilFlowAutomatico.AutoSize = True
        Me.lblOilFlowAutomatico.Location = New System.Drawing.Point(8, 11)
        Me.lblOilFlowAutomatico.Name = "lblOilFlowAutomatico"
        Me.lblOilFlowAutomatico.Size = New System.Drawing.Size(69, 15)
        Me.lblOilFlowAutomatico.TabIndex = 33
        Me.lblOilFlowAutomatico.Text = "Portata olio"
        '
        'txtChillerInOutput
        '
        Me.txtChillerInOutput.Location = New System.Drawing.Point(151, 67)
        Me.txtChillerInOutput.Name = "txtChillerInOutput"
        Me.txtChillerInOutput.Size = New System.Drawing.Size(36, 21)
        Me.txtChillerInOutput.TabIndex = 32
        Me.txtChillerInOutput.Text = "3"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 71)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(93, 15)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Chiller in output"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(191, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 15)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "kW"
        '
        'MaskEdBox_11
        '
        Me.MaskEdBox_11.Location = New System.Drawing.Point(126, 8)
        Me.MaskEdBox_11.Name = "MaskEdBox_11"
        Me.MaskEdBox_11.Size = New System.Drawing.Size(61, 21)
        Me.MaskEdBox_11.TabIndex = 30
        '
        'lblWaterFlowAutomatico
        '
        Me.lblWaterFlowAutomatico.AutoSize = True
        Me.lblWaterFlowAutomatico.Location = New System.Drawing.Point(8, 12)
        Me.lblWaterFlowAutomatico.Name = "lblWaterFlowAutomatico"
        Me.lblWaterFlowAutomatico.Size = New System.Drawing.Size(83, 15)
        Me.lblWaterFlowAutomatico.TabIndex = 3
        Me.lblWaterFlowAutomatico.Text = "Portata acqua"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(191, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "m3/h"
        '
        'MaskEdBox_1
        '
        Me.MaskEdBox_1.Location = New System.Drawing.Point(126, 38)
        Me.MaskEdBox_1.Name = "MaskEdBox_1"
        Me.MaskEdBox_1.Size = New System.Drawing.Size(61, 21)
        Me.MaskEdBox_1.TabIndex = 31
        '
        'lblPower
        '
        Me.lblPower.AutoSize = True
        Me.lblPower.Location = New System.Drawing.Point(8, 42)
        Me.lblPower.Name = "lblPower"
        Me.lblPower.Size = New System.Drawing.Size(51, 15)
        Me.lblPower.TabIndex = 0
        Me.lblPower.Text = "Potenza"
        '
        'lblOilOutletTemp
        '
        Me.lblOilOutletTemp.AutoSize = True
        Me.lblOilOutletTemp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOilOutletTemp.Location = New System.Drawing.Point(8, 71)
        Me.lblOilOutletTemp.Name = "lblOilOutletTemp"
        Me.lblOilOutletTemp.Size = New System.Drawing.Size(149, 15)
        Me.lblOilOutletTemp.TabIndex = 19
        Me.lblOilOutletTemp.Text = "Temperatura olio in uscita"
        '
        'LblOilInletTemp
        '
        Me.LblOilInletTemp.AutoSize = True
        Me.LblOilInletTemp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblOilInletTemp.Location = New System.Drawing.Point(9, 41)
        Me.LblOilInletTemp.Name = "LblOilInletTemp"
        Me.LblOilInletTemp.Size = New System.Drawing.Size(167, 15)
        Me.LblOilInletTemp.TabIndex = 18
        Me.LblOilInletTemp.Text = "Temperatura Olio in ingresso"
        '
        'frameAcqua
        '
        Me.frameAcqua.Controls.Add(Me.lblCoeffCondenser)
        Me.frameAcqua.Controls.Add(Me.MaskEdBox_9)
        Me.frameAcqua.Controls.Add(Me.lblTemperature_4)
        Me.frameAcqua.Controls.Add(Me.Combo1_7)
        Me.frameAcqua.Controls.Add(Me.MaskEdBox_4)
        Me.frameAcqua.Controls.Add(Me.lblCondInletWater)
        Me.frameAcqua.Controls.Add(Me.lblTemperature_5)
        Me.frameAcqua.Controls.Add(Me.MaskEdBox_8)
        Me.frameAcqua.Controls.Add(Me.lblCondensingTemperature)
        Me.frameAcqua.Location = New System.Drawing.Point(4, 151)
        Me.frameAcqua.Name = "frameAcqua"
        Me.frameAcqua.Size = New System.Drawing.Size(504, 105)
        Me.frameAcqua.TabIndex = 9
        '
        'lblCoeffCondenser
        '
        Me.lblCoeffCondenser.AutoSize = True
        Me.lblCoeffCondenser.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCoeffCondenser.Location = New System.Drawing.Point(6, 69)
        Me.lblCoeffCondenser.Name = "lblCoeffCondenser"
        Me.lblCoeffCondenser.Size = New System.Drawing.Size(174, 15)
        Me.lblCoeffCondenser.TabIndex = 8
        Me.lblCoeffCondenser.Text = "Coeff. di sporcamento al cond."
        '
        'MaskEdBox_9
        '
        Me.MaskEdBox_9.Location = New System.Drawing.Point(243, 67)
        Me.MaskEdBox_9.Name = "MaskEdBox_9"
        Me.MaskEdBox_9.Size = New System.Drawing.Size(61, 21)
        Me.MaskEdBox_9.TabIndex = 28
        '
        'lblTemperature_4
        '
        Me.lblTemperature_4.AutoSize = True
        Me.lblTemperature_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTemperature_4.Location = New System.Drawing.Point(308, 8)
        Me.lblTemperature_4.Name = "lblTemperature_4"
        Me.lblTemperature_4.Size = New System.Drawing.Size(21, 15)
        Me.lblTemperature_4.TabIndex = 6
        Me.lblTemperature_4.Text = "°C"
        '
        'Combo1_7
        '
        Me.Combo1_7.FormattingEnabled = True
        Me.Combo1_7.Location = New System.Drawing.Point(311, 66)
        Me.Combo1_7.Name = "Combo1_7"
        Me.Combo1_7.Size = New System.Drawing.Size(95, 23)
        Me.Combo1_7.TabIndex = 29
        '
        'MaskEdBox_4
        '
        Me.MaskEdBox_4.Location = New System.Drawing.Point(243, 6)
        Me.MaskEdBox_4.Name = "MaskEdBox_4"
        Me.MaskEdBox_4.Size = New System.Drawing.Size(61, 21)
        Me.MaskEdBox_4.TabIndex = 26
        '
        'lblCondInletWater
        '
        Me.lblCondInletWater.AutoSize = True
        Me.lblCondInletWater.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCondInletWater.Location = New System.Drawing.Point(3, 8)
        Me.lblCondInletWater.Name = "lblCondInletWater"
        Me.lblCondInletWater.Size = New System.Drawing.Size(185, 15)
        Me.lblCondInletWater.TabIndex = 3
        Me.lblCondInletWater.Text = "Temp. acqua di raffredd. al cond."
        '
        'lblTemperature_5
        '
        Me.lblTemperature_5.AutoSize = True
        Me.lblTemperature_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTemperature_5.Location = New System.Drawing.Point(308, 40)
        Me.lblTemperature_5.Name = "lblTemperature_5"
        Me.lblTemperature_5.Size = New System.Drawing.Size(21, 15)
        Me.lblTemperature_5.TabIndex = 2
        Me.lblTemperature_5.Text = "°C"
        '
        'MaskEdBox_8
        '
        Me.MaskEdBox_8.Location = New System.Drawing.Point(243, 36)
        Me.MaskEdBox_8.Name = "MaskEdBox_8"
        Me.MaskEdBox_8.Size = New System.Drawing.Size(61, 21)
        Me.MaskEdBox_8.TabIndex = 27
        '
        'lblCondensingTemperature
        '
        Me.lblCondensingTemperature.AutoSize = True
        Me.lblCondensingTemperature.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCondensingTemperature.Location = New System.Drawing.Point(5, 40)
        Me.lblCondensingTemperature.Name = "lblCondensingTemperature"
        Me.lblCondensingTemperature.Size = New System.Drawing.Size(141, 15)
        Me.lblCondensingTemperature.TabIndex = 0
        Me.lblCondensingTemperature.Text = "Temp. di condensazione" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'frameCentrifughi
        '
        Me.frameCentrifughi.Controls.Add(Me.MaskEdBox_14)
        Me.frameCentrifughi.Controls.Add(Me.lblPrevCentrifugalFan)
        Me.frameCentrifughi.Location = New System.Drawing.Point(3, 150)
        Me.frameCentrifughi.Name = "frameCentrifughi"
        Me.frameCentrifughi.Size = New System.Drawing.Size(504, 63)
        Me.frameCentrifughi.TabIndex = 7
        '
        'MaskEdBox_14
        '
        Me.MaskEdBox_14.Location = New System.Drawing.Point(243, 6)
        Me.MaskEdBox_14.Name = "MaskEdBox_14"
        Me.MaskEdBox_14.Size = New System.Drawing.Size(61, 21)
        Me.MaskEdBox_14.TabIndex = 25
        '
        'lblPrevCentrifugalFan
        '
        Me.lblPrevCentrifugalFan.AutoSize = True
        Me.lblPrevCentrifugalFan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPrevCentrifugalFan.Location = New System.Drawing.Point(5, 10)
        Me.lblPrevCentrifugalFan.Name = "lblPrevCentrifugalFan"
        Me.lblPrevCentrifugalFan.Size = New System.Drawing.Size(176, 15)
        Me.lblPrevCentrifugalFan.TabIndex = 3
        Me.lblPrevCentrifugalFan.Text = "Prevalenza vent. centr. (Pascal)"
        '
        'lblTemperature_1
        '
        Me.lblTemperature_1.AutoSize = True
        Me.lblTemperature_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTemperature_1.Location = New System.Drawing.Point(311, 72)
        Me.lblTemperature_1.Name = "lblTemperature_1"
        Me.lblTemperature_1.Size = New System.Drawing.Size(21, 15)
        Me.lblTemperature_1.TabIndex = 17
        Me.lblTemperature_1.Text = "°C"
        '
        'MaskEdBox_6
        '
        Me.MaskEdBox_6.Location = New System.Drawing.Point(246, 68)
        Me.MaskEdBox_6.Name = "MaskEdBox_6"
        Me.MaskEdBox_6.Size = New System.Drawing.Size(61, 21)
        Me.MaskEdBox_6.TabIndex = 22
        '
        'lblWaterOutletTemperature
        '
        Me.lblWaterOutletTemperature.AutoSize = True
        Me.lblWaterOutletTemperature.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWaterOutletTemperature.Location = New System.Drawing.Point(9, 72)
        Me.lblWaterOutletTemperature.Name = "lblWaterOutletTemperature"
        Me.lblWaterOutletTemperature.Size = New System.Drawing.Size(163, 15)
        Me.lblWaterOutletTemperature.TabIndex = 15
        Me.lblWaterOutletTemperature.Text = "Temperatura acqua in uscita"
        '
        'lblTemperature_0
        '
        Me.lblTemperature_0.AutoSize = True
        Me.lblTemperature_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTemperature_0.Location = New System.Drawing.Point(311, 40)
        Me.lblTemperature_0.Name = "lblTemperature_0"
        Me.lblTemperature_0.Size = New System.Drawing.Size(21, 15)
        Me.lblTemperature_0.TabIndex = 14
        Me.lblTemperature_0.Text = "°C"
        '
        'MaskEdBox_3
        '
        Me.MaskEdBox_3.Location = New System.Drawing.Point(246, 38)
        Me.MaskEdBox_3.Name = "MaskEdBox_3"
        Me.MaskEdBox_3.Size = New System.Drawing.Size(61, 21)
        Me.MaskEdBox_3.TabIndex = 21
        '
        'lblWaterInletTemperature
        '
        Me.lblWaterInletTemperature.AutoSize = True
        Me.lblWaterInletTemperature.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWaterInletTemperature.Location = New System.Drawing.Point(9, 41)
        Me.lblWaterInletTemperature.Name = "lblWaterInletTemperature"
        Me.lblWaterInletTemperature.Size = New System.Drawing.Size(143, 15)
        Me.lblWaterInletTemperature.TabIndex = 12
        Me.lblWaterInletTemperature.Text = "Temp. acqua in ingresso"
        '
        'lblTemperature_3
        '
        Me.lblTemperature_3.AutoSize = True
        Me.lblTemperature_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTemperature_3.Location = New System.Drawing.Point(311, 132)
        Me.lblTemperature_3.Name = "lblTemperature_3"
        Me.lblTemperature_3.Size = New System.Drawing.Size(21, 15)
        Me.lblTemperature_3.TabIndex = 11
        Me.lblTemperature_3.Text = "°C"
        '
        'MaskEdBox_13
        '
        Me.MaskEdBox_13.Location = New System.Drawing.Point(246, 128)
        Me.MaskEdBox_13.Name = "MaskEdBox_13"
        Me.MaskEdBox_13.Size = New System.Drawing.Size(61, 21)
        Me.MaskEdBox_13.TabIndex = 24
        '
        'lblMinimumAmbientTemperature
        '
        Me.lblMinimumAmbientTemperature.AutoSize = True
        Me.lblMinimumAmbientTemperature.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMinimumAmbientTemperature.Location = New System.Drawing.Point(8, 131)
        Me.lblMinimumAmbientTemperature.Name = "lblMinimumAmbientTemperature"
        Me.lblMinimumAmbientTemperature.Size = New System.Drawing.Size(177, 15)
        Me.lblMinimumAmbientTemperature.TabIndex = 9
        Me.lblMinimumAmbientTemperature.Text = "Temperatura ambiente minima"
        '
        'cmdSceltaC
        '
        Me.cmdSceltaC.Location = New System.Drawing.Point(198, 66)
        Me.cmdSceltaC.Name = "cmdSceltaC"
        Me.cmdSceltaC.Size = New System.Drawing.Size(41, 27)
        Me.cmdSceltaC.TabIndex = 8
        Me.cmdSceltaC.Text = "Button1"
        Me.cmdSceltaC.UseVisualStyleBackColor = True
        '
        'cmdSceltaB
        '
        Me.cmdSceltaB.Location = New System.Drawing.Point(198, 35)
        Me.cmdSceltaB.Name = "cmdSceltaB"
        Me.cmdSceltaB.Size = New System.Drawing.Size(41, 27)
        Me.cmdSceltaB.TabIndex = 7
        Me.cmdSceltaB.Text = "Button1"
        Me.cmdSceltaB.UseVisualStyleBackColor = True
        '
        'cmdSceltaA
        '
        Me.cmdSceltaA.Location = New System.Drawing.Point(198, 6)
        Me.cmdSceltaA.Name = "cmdSceltaA"
        Me.cmdSceltaA.Size = New System.Drawing.Size(41, 27)
        Me.cmdSceltaA.TabIndex = 6
        Me.cmdSceltaA.Text = "Button1"
        Me.cmdSceltaA.UseVisualStyleBackColor = True
        '
        'Text2
        '
        Me.Text2.Location = New System.Drawing.Point(314, 8)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(61, 21)
        Me.Text2.TabIndex = 5
        '
        'MaskEdBox_0
        '
        Me.MaskEdBox_0.Location = New System.Drawing.Point(246, 8)
        Me.MaskEdBox_0.Name = "MaskEdBox_0"
        Me.MaskEdBox_0.Size = New System.Drawing.Size(61, 21)
        Me.MaskEdBox_0.TabIndex = 20
        '
        'lblWaterFlow
        '
        Me.lblWaterFlow.AutoSize = True
        Me.lblWaterFlow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWaterFlow.Location = New System.Drawing.Point(8, 12)
        Me.lblWaterFlow.Name = "lblWaterFlow"
        Me.lblWaterFlow.Size = New System.Drawing.Size(83, 15)
        Me.lblWaterFlow.TabIndex = 3
        Me.lblWaterFlow.Text = "Portata acqua"
        '
        'lblTemperature_2
        '
        Me.lblTemperature_2.AutoSize = True
        Me.lblTemperature_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTemperature_2.Location = New System.Drawing.Point(311, 102)
        Me.lblTemperature_2.Name = "lblTemperature_2"
        Me.lblTemperature_2.Size = New System.Drawing.Size(21, 15)
        Me.lblTemperature_2.TabIndex = 2
        Me.lblTemperature_2.Text = "°C"
        '
        'MaskEdBox_12
        '
        Me.MaskEdBox_12.Location = New System.Drawing.Point(246, 98)
        Me.MaskEdBox_12.Name = "MaskEdBox_12"
        Me.MaskEdBox_12.Size = New System.Drawing.Size(61, 21)
        Me.MaskEdBox_12.TabIndex = 23
        '
        'lblAmbientTemperature
        '
        Me.lblAmbientTemperature.AutoSize = True
        Me.lblAmbientTemperature.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAmbientTemperature.Location = New System.Drawing.Point(8, 101)
        Me.lblAmbientTemperature.Name = "lblAmbientTemperature"
        Me.lblAmbientTemperature.Size = New System.Drawing.Size(132, 15)
        Me.lblAmbientTemperature.TabIndex = 0
        Me.lblAmbientTemperature.Text = "Temperatura ambiente"
        '
        'frameTipoCondensazione
        '
        Me.frameTipoCondensazione.BackgroundImage = My.Resources.Resources.sfondo4
        Me.frameTipoCondensazione.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.frameTipoCondensazione.Controls.Add(Me.OptCondensazioneAcqua)
        Me.frameTipoCondensazione.Controls.Add(Me.optVentilatoriAssiali)
        Me.frameTipoCondensazione.Controls.Add(Me.optVentilatoriCentrifughi)
        Me.frameTipoCondensazione.Location = New System.Drawing.Point(637, 27)
        Me.frameTipoCondensazione.Name = "frameTipoCondensazione"
        Me.frameTipoCondensazione.Size = New System.Drawing.Size(290, 119)
        Me.frameTipoCondensazione.TabIndex = 22
        '
        'OptCondensazioneAcqua
        '
        Me.OptCondensazioneAcqua.AutoSize = True
        Me.OptCondensazioneAcqua.Enabled = False
        Me.OptCondensazioneAcqua.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptCondensazioneAcqua.Location = New System.Drawing.Point(8, 86)
        Me.OptCondensazioneAcqua.Name = "OptCondensazioneAcqua"
        Me.OptCondensazioneAcqua.Size = New System.Drawing.Size(57, 19)
        Me.OptCondensazioneAcqua.TabIndex = 13
        Me.OptCondensazioneAcqua.TabStop = True
        Me.OptCondensazioneAcqua.Tag = "2"
        Me.OptCondensazioneAcqua.Text = "Water"
        Me.OptCondensazioneAcqua.UseVisualStyleBackColor = True
        '
        'optVentilatoriAssiali
        '
        Me.optVentilatoriAssiali.AutoSize = True
        Me.optVentilatoriAssiali.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optVentilatoriAssiali.Location = New System.Drawing.Point(8, 14)
        Me.optVentilatoriAssiali.Name = "optVentilatoriAssiali"
        Me.optVentilatoriAssiali.Size = New System.Drawing.Size(75, 19)
        Me.optVentilatoriAssiali.TabIndex = 11
        Me.optVentilatoriAssiali.TabStop = True
        Me.optVentilatoriAssiali.Tag = "0"
        Me.optVentilatoriAssiali.Text = "Air (axial)"
        Me.optVentilatoriAssiali.UseVisualStyleBackColor = True
        '
        'optVentilatoriCentrifughi
        '
        Me.optVentilatoriCentrifughi.AutoSize = True
        Me.optVentilatoriCentrifughi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optVentilatoriCentrifughi.Location = New System.Drawing.Point(8, 50)
        Me.optVentilatoriCentrifughi.Name = "optVentilatoriCentrifughi"
        Me.optVentilatoriCentrifughi.Size = New System.Drawing.Size(107, 19)
        Me.optVentilatoriCentrifughi.TabIndex = 12
        Me.optVentilatoriCentrifughi.TabStop = True
        Me.optVentilatoriCentrifughi.Tag = "1"
        Me.optVentilatoriCentrifughi.Text = "Air (centrifugal)"
        Me.optVentilatoriCentrifughi.UseVisualStyleBackColor = True
        '
        'frameTemperatura
        '
        Me.frameTemperatura.BackgroundImage = My.Resources.Resources.sfondoperchiller2
        Me.frameTemperatura.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.frameTemperatura.Controls.Add(Me.optFarenheit)
        Me.frameTemperatura.Controls.Add(Me.optCentigradi)
        Me.frameTemperatura.Location = New System.Drawing.Point(323, 99)
        Me.frameTemperatura.Name = "frameTemperatura"
        Me.frameTemperatura.Size = New System.Drawing.Size(290, 47)
        Me.frameTemperatura.TabIndex = 21
        '
        'optFarenheit
        '
        Me.optFarenheit.AutoSize = True
        Me.optFarenheit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optFarenheit.Location = New System.Drawing.Point(103, 14)
        Me.optFarenheit.Name = "optFarenheit"
        Me.optFarenheit.Size = New System.Drawing.Size(37, 19)
        Me.optFarenheit.TabIndex = 10
        Me.optFarenheit.TabStop = True
        Me.optFarenheit.Text = "°F"
        Me.optFarenheit.UseVisualStyleBackColor = True
        '
        'optCentigradi
        '
        Me.optCentigradi.AutoSize = True
        Me.optCentigradi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCentigradi.Location = New System.Drawing.Point(24, 15)
        Me.optCentigradi.Name = "optCentigradi"
        Me.optCentigradi.Size = New System.Drawing.Size(39, 19)
        Me.optCentigradi.TabIndex = 9
        Me.optCentigradi.TabStop = True
        Me.optCentigradi.Text = "°C"
        Me.optCentigradi.UseVisualStyleBackColor = True
        '
        'frameFrequenza
        '
        Me.frameFrequenza.BackgroundImage = My.Resources.Resources.sfondoperchiller2
        Me.frameFrequenza.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.frameFrequenza.Controls.Add(Me.opt60Hz)
        Me.frameFrequenza.Controls.Add(Me.opt50Hz)
        Me.frameFrequenza.Location = New System.Drawing.Point(9, 99)
        Me.frameFrequenza.Name = "frameFrequenza"
        Me.frameFrequenza.Size = New System.Drawing.Size(290, 47)
        Me.frameFrequenza.TabIndex = 20
        '
        'opt60Hz
        '
        Me.opt60Hz.AutoSize = True
        Me.opt60Hz.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt60Hz.Location = New System.Drawing.Point(112, 14)
        Me.opt60Hz.Name = "opt60Hz"
        Me.opt60Hz.Size = New System.Drawing.Size(75, 19)
        Me.opt60Hz.TabIndex = 8
        Me.opt60Hz.TabStop = True
        Me.opt60Hz.Text = "60 Hz UL"
        Me.opt60Hz.UseVisualStyleBackColor = True
        '
        'opt50Hz
        '
        Me.opt50Hz.AutoSize = True
        Me.opt50Hz.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt50Hz.Location = New System.Drawing.Point(21, 15)
        Me.opt50Hz.Name = "opt50Hz"
        Me.opt50Hz.Size = New System.Drawing.Size(76, 19)
        Me.opt50Hz.TabIndex = 7
        Me.opt50Hz.TabStop = True
        Me.opt50Hz.Text = "50 Hz CE"
        Me.opt50Hz.UseVisualStyleBackColor = True
        '
        'lblFrequency
        '
        Me.lblFrequency.AutoSize = True
        Me.lblFrequency.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrequency.Location = New System.Drawing.Point(6, 80)
        Me.lblFrequency.Name = "lblFrequency"
        Me.lblFrequency.Size = New System.Drawing.Size(142, 16)
        Me.lblFrequency.TabIndex = 19
        Me.lblFrequency.Text = "Operating Frequency"
        '
        'lblTemperature
        '
        Me.lblTemperature.AutoSize = True
        Me.lblTemperature.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTemperature.Location = New System.Drawing.Point(320, 80)
        Me.lblTemperature.Name = "lblTemperature"
        Me.lblTemperature.Size = New System.Drawing.Size(89, 16)
        Me.lblTemperature.TabIndex = 18
        Me.lblTemperature.Text = "Temperature"
        '
        'lblselectionMode
        '
        Me.lblselectionMode.AutoSize = True
        Me.lblselectionMode.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblselectionMode.Location = New System.Drawing.Point(320, 8)
        Me.lblselectionMode.Name = "lblselectionMode"
        Me.lblselectionMode.Size = New System.Drawing.Size(108, 16)
        Me.lblselectionMode.TabIndex = 17
        Me.lblselectionMode.Text = "Selection mode"
        '
        'frameSelezione
        '
        Me.frameSelezione.BackgroundImage = My.Resources.Resources.sfondoperchiller2
        Me.frameSelezione.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.frameSelezione.Controls.Add(Me.optSelezioneAutomatica)
        Me.frameSelezione.Controls.Add(Me.optSelezioneManuale)
        Me.frameSelezione.Location = New System.Drawing.Point(323, 27)
        Me.frameSelezione.Name = "frameSelezione"
        Me.frameSelezione.Size = New System.Drawing.Size(290, 47)
        Me.frameSelezione.TabIndex = 16
        '
        'optSelezioneAutomatica
        '
        Me.optSelezioneAutomatica.AutoSize = True
        Me.optSelezioneAutomatica.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSelezioneAutomatica.Location = New System.Drawing.Point(102, 14)
        Me.optSelezioneAutomatica.Name = "optSelezioneAutomatica"
        Me.optSelezioneAutomatica.Size = New System.Drawing.Size(79, 19)
        Me.optSelezioneAutomatica.TabIndex = 5
        Me.optSelezioneAutomatica.TabStop = True
        Me.optSelezioneAutomatica.Tag = "1"
        Me.optSelezioneAutomatica.Text = "Automatic"
        Me.optSelezioneAutomatica.UseVisualStyleBackColor = True
        '
        'optSelezioneManuale
        '
        Me.optSelezioneManuale.AutoSize = True
        Me.optSelezioneManuale.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSelezioneManuale.Location = New System.Drawing.Point(21, 14)
        Me.optSelezioneManuale.Name = "optSelezioneManuale"
        Me.optSelezioneManuale.Size = New System.Drawing.Size(65, 19)
        Me.optSelezioneManuale.TabIndex = 4
        Me.optSelezioneManuale.TabStop = True
        Me.optSelezioneManuale.Tag = "0"
        Me.optSelezioneManuale.Text = "Manual"
        Me.optSelezioneManuale.UseVisualStyleBackColor = True
        '
        'lblChillerTipo
        '
        Me.lblChillerTipo.AutoSize = True
        Me.lblChillerTipo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChillerTipo.Location = New System.Drawing.Point(8, 6)
        Me.lblChillerTipo.Name = "lblChillerTipo"
        Me.lblChillerTipo.Size = New System.Drawing.Size(84, 16)
        Me.lblChillerTipo.TabIndex = 15
        Me.lblChillerTipo.Text = "Chiller Type"
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.sfondoperchiller2
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.RB_Oil)
        Me.Panel1.Controls.Add(Me.rb_Water)
        Me.Panel1.Location = New System.Drawing.Point(9, 27)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(290, 47)
        Me.Panel1.TabIndex = 14
        '
        'RB_Oil
        '
        Me.RB_Oil.AutoSize = True
        Me.RB_Oil.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB_Oil.Location = New System.Drawing.Point(112, 13)
        Me.RB_Oil.Name = "RB_Oil"
        Me.RB_Oil.Size = New System.Drawing.Size(40, 19)
        Me.RB_Oil.TabIndex = 3
        Me.RB_Oil.Tag = "1"
        Me.RB_Oil.Text = "Oil"
        Me.RB_Oil.UseVisualStyleBackColor = True
        Me.RB_Oil.Visible = False
        '
        'rb_Water
        '
        Me.rb_Water.AutoSize = True
        Me.rb_Water.Checked = True
        Me.rb_Water.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rb_Water.Location = New System.Drawing.Point(21, 13)
        Me.rb_Water.Name = "rb_Water"
        Me.rb_Water.Size = New System.Drawing.Size(57, 19)
        Me.rb_Water.TabIndex = 2
        Me.rb_Water.TabStop = True
        Me.rb_Water.Tag = "0"
        Me.rb_Water.Text = "Water"
        Me.rb_Water.UseVisualStyleBackColor = True
        '
        'cmdClear
        '
        Me.cmdClear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClear.Location = New System.Drawing.Point(685, 490)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(87, 27)
        Me.cmdClear.TabIndex = 1
        Me.cmdClear.Text = "Clear"
        Me.cmdClear.UseVisualStyleBackColor = True
        '
        'cmdGO
        '
        Me.cmdGO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdGO.Location = New System.Drawing.Point(778, 490)
        Me.cmdGO.Name = "cmdGO"
        Me.cmdGO.Size = New System.Drawing.Size(87, 27)
        Me.cmdGO.TabIndex = 0
        Me.cmdGO.Text = "GO"
        Me.cmdGO.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.SplitContainer1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(949, 547)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.ChillerGridOutput)
        Me.SplitContainer1.Panel2Collapsed = True
        Me.SplitContainer1.Panel2MinSize = 20
        Me.SplitContainer1.Size = New System.Drawing.Size(943, 541)
        Me.SplitContainer1.SplitterDistance = 25
        Me.SplitContainer1.SplitterWidth = 5
        Me.SplitContainer1.TabIndex = 1
        '
        'ChillerGridOutput
        '
        Me.ChillerGridOutput.AllowUserToAddRows = False
        Me.ChillerGridOutput.AllowUserToDeleteRows = False
        Me.ChillerGridOutput.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.PowderBlue
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ChillerGridOutput.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.ChillerGridOutput.ColumnHeadersHeight = 24
        Me.ChillerGridOutput.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.ChillerGridOutput.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        Me.ChillerGridOutput.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ChillerGridOutput.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChillerGridOutput.EnableHeadersVisualStyles = False
        Me.ChillerGridOutput.Location = New System.Drawing.Point(0, 0)
        Me.ChillerGridOutput.Name = "ChillerGridOutput"
        Me.ChillerGridOutput.RowHeadersVisible = False
        Me.ChillerGridOutput.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.ChillerGridOutput.Size = New System.Drawing.Size(943, 541)
        Me.ChillerGridOutput.TabIndex = 0
        '
        'Column1
        '
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column1.Frozen = True
        Me.Column1.HeaderText = "Modello CHILLER"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column1.Width = 200
        '
        'Column2
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column2.Frozen = True
        Me.Column2.HeaderText = "UM"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripSeparator1, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripSeparator2, Me.ToolStripMenuItem6})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(166, 148)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(165, 22)
        Me.ToolStripMenuItem1.Text = "Seleziona tutto"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(165, 22)
        Me.ToolStripMenuItem2.Text = "Deseleziona tutto"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(165, 22)
        Me.ToolStripMenuItem3.Text = "Copia"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(162, 6)
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(165, 22)
        Me.ToolStripMenuItem4.Text = "Elimina"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(165, 22)
        Me.ToolStripMenuItem5.Text = "Elimina tutto"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(162, 6)
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TestoToolStripMenuItem, Me.PDFToolStripMenuItem, Me.ExcelToolStripMenuItem, Me.WordToolStripMenuItem})
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(165, 22)
        Me.ToolStripMenuItem6.Text = "Esporta..."
        '
        'TestoToolStripMenuItem
        '
        Me.TestoToolStripMenuItem.Name = "TestoToolStripMenuItem"
        Me.TestoToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.TestoToolStripMenuItem.Text = "Testo"
        '
        'PDFToolStripMenuItem
        '
        Me.PDFToolStripMenuItem.Name = "PDFToolStripMenuItem"
        Me.PDFToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.PDFToolStripMenuItem.Text = "PDF"
        '
        'ExcelToolStripMenuItem
        '
        Me.ExcelToolStripMenuItem.Name = "ExcelToolStripMenuItem"
        Me.ExcelToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.ExcelToolStripMenuItem.Text = "Excel"
        '
        'WordToolStripMenuItem
        '
        Me.WordToolStripMenuItem.Name = "WordToolStripMenuItem"
        Me.WordToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.WordToolStripMenuItem.Text = "Word"
        '
        'lblNota1
        '
        Me.lblNota1.AutoSize = True
        Me.lblNota1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNota1.Location = New System.Drawing.Point(10, 657)
        Me.lblNota1.Margin = New System.Windows.Forms.Padding(10, 5, 0, 0)
        Me.lblNota1.Name = "lblNota1"
        Me.lblNota1.Size = New System.Drawing.Size(0, 14)
        Me.lblNota1.TabIndex = 0
        '
        'btnDoc
        '
        Me.btnDoc.FlatAppearance.BorderSize = 0
        Me.btnDoc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDoc.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDoc.ImageIndex = 2
        Me.btnDoc.ImageList = Me.ImageList2
        Me.btnDoc.Location = New System.Drawing.Point(286, 3)
        Me.btnDoc.Name = "btnDoc"
        Me.btnDoc.Size = New System.Drawing.Size(54, 63)
        Me.btnDoc.TabIndex = 5
        Me.btnDoc.Text = "Extrct to"
        Me.btnDoc.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnDoc.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnDoc.UseVisualStyleBackColor = True
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "XLS.png")
        Me.ImageList2.Images.SetKeyName(1, "pdf.png")
        Me.ImageList2.Images.SetKeyName(2, "DOC.png")
        '
        'btnXLS
        '
        Me.btnXLS.FlatAppearance.BorderSize = 0
        Me.btnXLS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnXLS.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnXLS.ImageIndex = 0
        Me.btnXLS.ImageList = Me.ImageList2
        Me.btnXLS.Location = New System.Drawing.Point(226, 3)
        Me.btnXLS.Name = "btnXLS"
        Me.btnXLS.Size = New System.Drawing.Size(54, 63)
        Me.btnXLS.TabIndex = 4
        Me.btnXLS.Text = "Extrct to"
        Me.btnXLS.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnXLS.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnXLS.UseVisualStyleBackColor = True
        '
        'btnPdf
        '
        Me.btnPdf.FlatAppearance.BorderSize = 0
        Me.btnPdf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPdf.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPdf.ImageIndex = 1
        Me.btnPdf.ImageList = Me.ImageList2
        Me.btnPdf.Location = New System.Drawing.Point(167, 3)
        Me.btnPdf.Name = "btnPdf"
        Me.btnPdf.Size = New System.Drawing.Size(54, 63)
        Me.btnPdf.TabIndex = 3
        Me.btnPdf.Text = "Extract to"
        Me.btnPdf.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnPdf.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnPdf.UseVisualStyleBackColor = True
        '
        'btnSeleziona
        '
        Me.btnSeleziona.FlatAppearance.BorderSize = 0
        Me.btnSeleziona.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSeleziona.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSeleziona.ImageIndex = 2
        Me.btnSeleziona.ImageList = Me.ImageList1
        Me.btnSeleziona.Location = New System.Drawing.Point(97, 3)
        Me.btnSeleziona.Margin = New System.Windows.Forms.Padding(0)
        Me.btnSeleziona.Name = "btnSeleziona"
        Me.btnSeleziona.Size = New System.Drawing.Size(44, 63)
        Me.btnSeleziona.TabIndex = 2
        Me.btnSeleziona.Text = "Select"
        Me.btnSeleziona.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnSeleziona.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnSeleziona.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "DEL.png")
        Me.ImageList1.Images.SetKeyName(1, "desel.png")
        Me.ImageList1.Images.SetKeyName(2, "sel.png")
        '
        'btnDeseleziona
        '
        Me.btnDeseleziona.FlatAppearance.BorderSize = 0
        Me.btnDeseleziona.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDeseleziona.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeseleziona.ImageIndex = 1
        Me.btnDeseleziona.ImageList = Me.ImageList1
        Me.btnDeseleziona.Location = New System.Drawing.Point(44, 3)
        Me.btnDeseleziona.Margin = New System.Windows.Forms.Padding(0)
        Me.btnDeseleziona.Name = "btnDeseleziona"
        Me.btnDeseleziona.Size = New System.Drawing.Size(53, 63)
        Me.btnDeseleziona.TabIndex = 1
        Me.btnDeseleziona.Text = "Unselect"
        Me.btnDeseleziona.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnDeseleziona.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnDeseleziona.UseVisualStyleBackColor = True
        '
        'btnCancella
        '
        Me.btnCancella.FlatAppearance.BorderSize = 0
        Me.btnCancella.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancella.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancella.ImageIndex = 0
        Me.btnCancella.ImageList = Me.ImageList1
        Me.btnCancella.Location = New System.Drawing.Point(3, 3)
        Me.btnCancella.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCancella.Name = "btnCancella"
        Me.btnCancella.Size = New System.Drawing.Size(41, 63)
        Me.btnCancella.TabIndex = 0
        Me.btnCancella.Text = "Delete"
        Me.btnCancella.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnCancella.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnCancella.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(713, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 24)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Label1"
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer2.IsSplitterFixed = True
        Me.SplitContainer2.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.pnlComandi)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label11)
        Me.SplitContainer2.Panel1.Controls.Add(Me.PictureBox1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label1)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.SSTab1)
        Me.SplitContainer2.Size = New System.Drawing.Size(957, 646)
        Me.SplitContainer2.SplitterDistance = 70
        Me.SplitContainer2.SplitterWidth = 1
        Me.SplitContainer2.TabIndex = 3
        '
        'pnlComandi
        '
        Me.pnlComandi.BackColor = System.Drawing.Color.Transparent
        Me.pnlComandi.Controls.Add(Me.btnDoc)
        Me.pnlComandi.Controls.Add(Me.btnCancella)
        Me.pnlComandi.Controls.Add(Me.btnXLS)
        Me.pnlComandi.Controls.Add(Me.btnDeseleziona)
        Me.pnlComandi.Controls.Add(Me.btnPdf)
        Me.pnlComandi.Controls.Add(Me.btnSeleziona)
        Me.pnlComandi.Location = New System.Drawing.Point(249, 2)
        Me.pnlComandi.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlComandi.Name = "pnlComandi"
        Me.pnlComandi.Size = New System.Drawing.Size(341, 68)
        Me.pnlComandi.TabIndex = 20
        Me.pnlComandi.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(714, 43)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(108, 18)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "Demo Version"
        Me.Label11.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.logo_seldelio3
        Me.PictureBox1.Location = New System.Drawing.Point(7, 9)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(204, 58)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 18
        Me.PictureBox1.TabStop = False
        '
        'TblPage1_chillerTableAdapter
        '
        Me.TblPage1_chillerTableAdapter.ClearBeforeFill = True
        '
        'Tbl_linguaTableAdapter
        '
        Me.Tbl_linguaTableAdapter.ClearBeforeFill = True
        '
        'Tbl_FattoriConverisoneOlioTableAdapter
        '
        Me.Tbl_FattoriConverisoneOlioTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tbl_caratteristiche_olioTableAdapter = Nothing
        Me.TableAdapterManager.tbl_FattoriConverisoneOlioTableAdapter = Me.Tbl_FattoriConverisoneOlioTableAdapter
        Me.TableAdapterManager.tbl_linguaTableAdapter = Me.Tbl_linguaTableAdapter
        Me.TableAdapterManager.tbl_PerditeOlioTableAdapter = Nothing
        Me.TableAdapterManager.tbl_puntiOlioTableAdapter = Nothing
        Me.TableAdapterManager.tbl_TipoOlioTableAdapter = Nothing
        Me.TableAdapterManager.tblPage1_chillerTableAdapter = Me.TblPage1_chillerTableAdapter
        Me.TableAdapterManager.UpdateOrder = HYPERCHILL_40.ChillerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Tbl_TipoOlioTableAdapter
        '
        Me.Tbl_TipoOlioTableAdapter.ClearBeforeFill = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Me.SplitContainer2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblNota1, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(963, 682)
        Me.TableLayoutPanel1.TabIndex = 4
        '
        'frmPrincipale
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(963, 682)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmPrincipale"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmPrincipale"
        Me.SSTab1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.TblTipoOlioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChillerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblPage1chillerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frameAria.ResumeLayout(False)
        Me.frameAria.PerformLayout()
        Me.FrameSceltaAutomatica.ResumeLayout(False)
        Me.FrameSceltaAutomatica.PerformLayout()
        Me.frameAcqua.ResumeLayout(False)
        Me.frameAcqua.PerformLayout()
        Me.frameCentrifughi.ResumeLayout(False)
        Me.frameCentrifughi.PerformLayout()
        Me.frameTipoCondensazione.ResumeLayout(False)
        Me.frameTipoCondensazione.PerformLayout()
        Me.frameTemperatura.ResumeLayout(False)
        Me.frameTemperatura.PerformLayout()
        Me.frameFrequenza.ResumeLayout(False)
        Me.frameFrequenza.PerformLayout()
        Me.frameSelezione.ResumeLayout(False)
        Me.frameSelezione.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.ChillerGridOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.pnlComandi.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_PartNumber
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_PartNumber))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblTitolo = New System.Windows.Forms.Label()
        Me.pnlPartNumber = New System.Windows.Forms.Panel()
        Me.lblPartNumber = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.pnlOption10 = New System.Windows.Forms.Panel()
        Me.TableLayoutOption10 = New System.Windows.Forms.TableLayoutPanel()
        Me.RadioButton46 = New System.Windows.Forms.CheckBox()
        Me.RadioButton47 = New System.Windows.Forms.CheckBox()
        Me.RadioButton48 = New System.Windows.Forms.CheckBox()
        Me.RadioButton49 = New System.Windows.Forms.CheckBox()
        Me.RadioButton50 = New System.Windows.Forms.CheckBox()
        Me.pnlOption9 = New System.Windows.Forms.Panel()
        Me.TableLayoutOption9 = New System.Windows.Forms.TableLayoutPanel()
        Me.RadioButton41 = New System.Windows.Forms.RadioButton()
        Me.RadioButton42 = New System.Windows.Forms.RadioButton()
        Me.RadioButton43 = New System.Windows.Forms.RadioButton()
        Me.RadioButton44 = New System.Windows.Forms.RadioButton()
        Me.RadioButton45 = New System.Windows.Forms.RadioButton()
        Me.PnlOption8 = New System.Windows.Forms.Panel()
        Me.TableLayoutOption8 = New System.Windows.Forms.TableLayoutPanel()
        Me.RadioButton36 = New System.Windows.Forms.RadioButton()
        Me.RadioButton37 = New System.Windows.Forms.RadioButton()
        Me.RadioButton38 = New System.Windows.Forms.RadioButton()
        Me.RadioButton39 = New System.Windows.Forms.RadioButton()
        Me.RadioButton40 = New System.Windows.Forms.RadioButton()
        Me.PnlOption7 = New System.Windows.Forms.Panel()
        Me.TableLayoutOption7 = New System.Windows.Forms.TableLayoutPanel()
        Me.RadioButton31 = New System.Windows.Forms.RadioButton()
        Me.RadioButton32 = New System.Windows.Forms.RadioButton()
        Me.RadioButton33 = New System.Windows.Forms.RadioButton()
        Me.RadioButton34 = New System.Windows.Forms.RadioButton()
        Me.RadioButton35 = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PnlOption6 = New System.Windows.Forms.Panel()
        Me.TableLayoutOption6 = New System.Windows.Forms.TableLayoutPanel()
        Me.RadioButton26 = New System.Windows.Forms.RadioButton()
        Me.RadioButton27 = New System.Windows.Forms.RadioButton()
        Me.RadioButton28 = New System.Windows.Forms.RadioButton()
        Me.RadioButton29 = New System.Windows.Forms.RadioButton()
        Me.RadioButton30 = New System.Windows.Forms.RadioButton()
        Me.PnlOption5 = New System.Windows.Forms.Panel()
        Me.TableLayoutOption5 = New System.Windows.Forms.TableLayoutPanel()
        Me.RadioButton21 = New System.Windows.Forms.RadioButton()
        Me.RadioButton22 = New System.Windows.Forms.RadioButton()
        Me.RadioButton23 = New System.Windows.Forms.RadioButton()
        Me.RadioButton24 = New System.Windows.Forms.RadioButton()
        Me.RadioButton25 = New System.Windows.Forms.RadioButton()
        Me.PnlOption4 = New System.Windows.Forms.Panel()
        Me.TableLayoutOption4 = New System.Windows.Forms.TableLayoutPanel()
        Me.RadioButton16 = New System.Windows.Forms.RadioButton()
        Me.RadioButton17 = New System.Windows.Forms.RadioButton()
        Me.RadioButton18 = New System.Windows.Forms.RadioButton()
        Me.RadioButton19 = New System.Windows.Forms.RadioButton()
        Me.RadioButton20 = New System.Windows.Forms.RadioButton()
        Me.PnlOption3 = New System.Windows.Forms.Panel()
        Me.TableLayoutOption3 = New System.Windows.Forms.TableLayoutPanel()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.PnlOption2 = New System.Windows.Forms.Panel()
        Me.TableLayoutOption2 = New System.Windows.Forms.TableLayoutPanel()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.PnlOption1 = New System.Windows.Forms.Panel()
        Me.TableLayoutOption1 = New System.Windows.Forms.TableLayoutPanel()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnExport = New System.Windows.Forms.Button()
        Me.cmdChiudi = New System.Windows.Forms.Button()
        Me.cmdStampa = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnlPartNumber.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOption10.SuspendLayout()
        Me.TableLayoutOption10.SuspendLayout()
        Me.pnlOption9.SuspendLayout()
        Me.TableLayoutOption9.SuspendLayout()
        Me.PnlOption8.SuspendLayout()
        Me.TableLayoutOption8.SuspendLayout()
        Me.PnlOption7.SuspendLayout()
        Me.TableLayoutOption7.SuspendLayout()
        Me.PnlOption6.SuspendLayout()
        Me.TableLayoutOption6.SuspendLayout()
        Me.PnlOption5.SuspendLayout()
        Me.TableLayoutOption5.SuspendLayout()
        Me.PnlOption4.SuspendLayout()
        Me.TableLayoutOption4.SuspendLayout()
        Me.PnlOption3.SuspendLayout()
        Me.TableLayoutOption3.SuspendLayout()
        Me.PnlOption2.SuspendLayout()
        Me.TableLayoutOption2.SuspendLayout()
        Me.PnlOption1.SuspendLayout()
        Me.TableLayoutOption1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.65636!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.34364!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlPartNumber, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlOption10, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlOption9, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.PnlOption8, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.PnlOption7, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PnlOption6, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.PnlOption5, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.PnlOption4, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.PnlOption3, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.PnlOption2, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.PnlOption1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 3, 8)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 12)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 9
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 181.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 116.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 38.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1260, 669)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BackgroundImage = My.Resources.Resources.sfondochillerlungo
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel1, 3)
        Me.Panel1.Controls.Add(Me.lblTitolo)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(327, 12)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.Panel1.Size = New System.Drawing.Size(921, 46)
        Me.Panel1.TabIndex = 37
        '
        'lblTitolo
        '
        Me.lblTitolo.BackColor = System.Drawing.Color.Transparent
        Me.lblTitolo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTitolo.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitolo.ForeColor = System.Drawing.Color.Black
        Me.lblTitolo.Location = New System.Drawing.Point(6, 0)
        Me.lblTitolo.Name = "lblTitolo"
        Me.lblTitolo.Size = New System.Drawing.Size(915, 46)
        Me.lblTitolo.TabIndex = 0
        Me.lblTitolo.Text = "Model"
        Me.lblTitolo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlPartNumber
        '
        Me.pnlPartNumber.BackColor = System.Drawing.Color.Transparent
        Me.pnlPartNumber.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TableLayoutPanel1.SetColumnSpan(Me.pnlPartNumber, 2)
        Me.pnlPartNumber.Controls.Add(Me.lblPartNumber)
        Me.pnlPartNumber.Controls.Add(Me.PictureBox2)
        Me.pnlPartNumber.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlPartNumber.Location = New System.Drawing.Point(642, 417)
        Me.pnlPartNumber.Margin = New System.Windows.Forms.Padding(12, 0, 12, 12)
        Me.pnlPartNumber.Name = "pnlPartNumber"
        Me.pnlPartNumber.Padding = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.TableLayoutPanel1.SetRowSpan(Me.pnlPartNumber, 3)
        Me.pnlPartNumber.Size = New System.Drawing.Size(606, 203)
        Me.pnlPartNumber.TabIndex = 36
        '
        'lblPartNumber
        '
        Me.lblPartNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblPartNumber.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblPartNumber.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPartNumber.ForeColor = System.Drawing.Color.Red
        Me.lblPartNumber.Location = New System.Drawing.Point(0, 174)
        Me.lblPartNumber.Margin = New System.Windows.Forms.Padding(3, 3, 3, 8)
        Me.lblPartNumber.Name = "lblPartNumber"
        Me.lblPartNumber.ReadOnly = True
        Me.lblPartNumber.Size = New System.Drawing.Size(606, 19)
        Me.lblPartNumber.TabIndex = 43
        Me.lblPartNumber.Text = "P/N"
        Me.lblPartNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.ICEP
        Me.PictureBox2.Location = New System.Drawing.Point(126, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(328, 195)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 42
        Me.PictureBox2.TabStop = False
        '
        'pnlOption10
        '
        Me.pnlOption10.BackColor = System.Drawing.Color.Transparent
        Me.pnlOption10.BackgroundImage = My.Resources.Resources.sfondo4
        Me.pnlOption10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlOption10.Controls.Add(Me.TableLayoutOption10)
        Me.pnlOption10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlOption10.Location = New System.Drawing.Point(323, 490)
        Me.pnlOption10.Margin = New System.Windows.Forms.Padding(8)
        Me.pnlOption10.Name = "pnlOption10"
        Me.pnlOption10.Size = New System.Drawing.Size(299, 134)
        Me.pnlOption10.TabIndex = 32
        '
        'TableLayoutOption10
        '
        Me.TableLayoutOption10.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutOption10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.TableLayoutOption10.ColumnCount = 1
        Me.TableLayoutOption10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutOption10.Controls.Add(Me.RadioButton46, 0, 0)
        Me.TableLayoutOption10.Controls.Add(Me.RadioButton47, 0, 1)
        Me.TableLayoutOption10.Controls.Add(Me.RadioButton48, 0, 2)
        Me.TableLayoutOption10.Controls.Add(Me.RadioButton49, 0, 3)
        Me.TableLayoutOption10.Controls.Add(Me.RadioButton50, 0, 4)
        Me.TableLayoutOption10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutOption10.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutOption10.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutOption10.Name = "TableLayoutOption10"
        Me.TableLayoutOption10.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.TableLayoutOption10.RowCount = 5
        Me.TableLayoutOption10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutOption10.Size = New System.Drawing.Size(299, 134)
        Me.TableLayoutOption10.TabIndex = 0
        '
        'RadioButton46
        '
        Me.RadioButton46.AutoSize = True
        Me.RadioButton46.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton46.Location = New System.Drawing.Point(9, 3)
        Me.RadioButton46.Name = "RadioButton46"
        Me.RadioButton46.Size = New System.Drawing.Size(96, 20)
        Me.RadioButton46.TabIndex = 0
        Me.RadioButton46.Text = "RadioButton46"
        Me.RadioButton46.UseVisualStyleBackColor = True
        '
        'RadioButton47
        '
        Me.RadioButton47.AutoSize = True
        Me.RadioButton47.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton47.Location = New System.Drawing.Point(9, 36)
        Me.RadioButton47.Name = "RadioButton47"
        Me.RadioButton47.Size = New System.Drawing.Size(96, 20)
        Me.RadioButton47.TabIndex = 1
        Me.RadioButton47.Text = "RadioButton47"
        Me.RadioButton47.UseVisualStyleBackColor = True
        '
        'RadioButton48
        '
        Me.RadioButton48.AutoSize = True
        Me.RadioButton48.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton48.Location = New System.Drawing.Point(9, 69)
        Me.RadioButton48.Name = "RadioButton48"
        Me.RadioButton48.Size = New System.Drawing.Size(96, 20)
        Me.RadioButton48.TabIndex = 2
        Me.RadioButton48.Text = "RadioButton48"
        Me.RadioButton48.UseVisualStyleBackColor = True
        '
        'RadioButton49
        '
        Me.RadioButton49.AutoSize = True
        Me.RadioButton49.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton49.Location = New System.Drawing.Point(9, 102)
        Me.RadioButton49.Name = "RadioButton49"
        Me.RadioButton49.Size = New System.Drawing.Size(96, 20)
        Me.RadioButton49.TabIndex = 3
        Me.RadioButton49.Text = "RadioButton49"
        Me.RadioButton49.UseVisualStyleBackColor = True
        '
        'RadioButton50
        '
        Me.RadioButton50.AutoSize = True
        Me.RadioButton50.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton50.Location = New System.Drawing.Point(9, 135)
        Me.RadioButton50.Name = "RadioButton50"
        Me.RadioButton50.Size = New System.Drawing.Size(96, 20)
        Me.RadioButton50.TabIndex = 4
        Me.RadioButton50.Text = "RadioButton50"
        Me.RadioButton50.UseVisualStyleBackColor = True
        '
        'pnlOption9
        '
        Me.pnlOption9.BackColor = System.Drawing.Color.Transparent
        Me.pnlOption9.BackgroundImage = CType(resources.GetObject("pnlOption9.BackgroundImage"), System.Drawing.Image)
        Me.pnlOption9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlOption9.Controls.Add(Me.TableLayoutOption9)
        Me.pnlOption9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlOption9.Location = New System.Drawing.Point(8, 490)
        Me.pnlOption9.Margin = New System.Windows.Forms.Padding(8)
        Me.pnlOption9.Name = "pnlOption9"
        Me.pnlOption9.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.pnlOption9.Size = New System.Drawing.Size(299, 134)
        Me.pnlOption9.TabIndex = 31
        '
        'TableLayoutOption9
        '
        Me.TableLayoutOption9.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutOption9.ColumnCount = 1
        Me.TableLayoutOption9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutOption9.Controls.Add(Me.RadioButton41, 0, 0)
        Me.TableLayoutOption9.Controls.Add(Me.RadioButton42, 0, 1)
        Me.TableLayoutOption9.Controls.Add(Me.RadioButton43, 0, 2)
        Me.TableLayoutOption9.Controls.Add(Me.RadioButton44, 0, 3)
        Me.TableLayoutOption9.Controls.Add(Me.RadioButton45, 0, 4)
        Me.TableLayoutOption9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutOption9.Location = New System.Drawing.Point(4, 0)
        Me.TableLayoutOption9.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutOption9.Name = "TableLayoutOption9"
        Me.TableLayoutOption9.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.TableLayoutOption9.RowCount = 5
        Me.TableLayoutOption9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption9.Size = New System.Drawing.Size(295, 134)
        Me.TableLayoutOption9.TabIndex = 0
        '
        'RadioButton41
        '
        Me.RadioButton41.AutoSize = True
        Me.RadioButton41.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton41.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton41.Location = New System.Drawing.Point(6, 6)
        Me.RadioButton41.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton41.Name = "RadioButton41"
        Me.RadioButton41.Size = New System.Drawing.Size(282, 21)
        Me.RadioButton41.TabIndex = 0
        Me.RadioButton41.TabStop = True
        Me.RadioButton41.Text = "RadioButton41"
        Me.RadioButton41.UseVisualStyleBackColor = False
        '
        'RadioButton42
        '
        Me.RadioButton42.AutoSize = True
        Me.RadioButton42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton42.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton42.Location = New System.Drawing.Point(6, 39)
        Me.RadioButton42.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton42.Name = "RadioButton42"
        Me.RadioButton42.Size = New System.Drawing.Size(282, 21)
        Me.RadioButton42.TabIndex = 1
        Me.RadioButton42.TabStop = True
        Me.RadioButton42.Text = "RadioButton42"
        Me.RadioButton42.UseVisualStyleBackColor = True
        '
        'RadioButton43
        '
        Me.RadioButton43.AutoSize = True
        Me.RadioButton43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton43.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton43.Location = New System.Drawing.Point(6, 72)
        Me.RadioButton43.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton43.Name = "RadioButton43"
        Me.RadioButton43.Size = New System.Drawing.Size(282, 21)
        Me.RadioButton43.TabIndex = 2
        Me.RadioButton43.TabStop = True
        Me.RadioButton43.Text = "RadioButton43"
        Me.RadioButton43.UseVisualStyleBackColor = True
        '
        'RadioButton44
        '
        Me.RadioButton44.AutoSize = True
        Me.RadioButton44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton44.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton44.Location = New System.Drawing.Point(6, 105)
        Me.RadioButton44.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton44.Name = "RadioButton44"
        Me.RadioButton44.Size = New System.Drawing.Size(282, 21)
        Me.RadioButton44.TabIndex = 3
        Me.RadioButton44.TabStop = True
        Me.RadioButton44.Text = "RadioButton44"
        Me.RadioButton44.UseVisualStyleBackColor = True
        '
        'RadioButton45
        '
        Me.RadioButton45.AutoSize = True
        Me.RadioButton45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton45.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton45.Location = New System.Drawing.Point(6, 138)
        Me.RadioButton45.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton45.Name = "RadioButton45"
        Me.RadioButton45.Size = New System.Drawing.Size(282, 21)
        Me.RadioButton45.TabIndex = 4
        Me.RadioButton45.TabStop = True
        Me.RadioButton45.Text = "RadioButton45"
        Me.RadioButton45.UseVisualStyleBackColor = True
        '
        'PnlOption8
        '
        Me.PnlOption8.BackColor = System.Drawing.Color.Transparent
        Me.PnlOption8.BackgroundImage = My.Resources.Resources.sfondo5
        Me.PnlOption8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PnlOption8.Controls.Add(Me.TableLayoutOption8)
        Me.PnlOption8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlOption8.Location = New System.Drawing.Point(948, 309)
        Me.PnlOption8.Margin = New System.Windows.Forms.Padding(8)
        Me.PnlOption8.Name = "PnlOption8"
        Me.PnlOption8.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.PnlOption8.Size = New System.Drawing.Size(304, 100)
        Me.PnlOption8.TabIndex = 30
        '
        'TableLayoutOption8
        '
        Me.TableLayoutOption8.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutOption8.ColumnCount = 1
        Me.TableLayoutOption8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutOption8.Controls.Add(Me.RadioButton36, 0, 0)
        Me.TableLayoutOption8.Controls.Add(Me.RadioButton37, 0, 1)
        Me.TableLayoutOption8.Controls.Add(Me.RadioButton38, 0, 2)
        Me.TableLayoutOption8.Controls.Add(Me.RadioButton39, 0, 3)
        Me.TableLayoutOption8.Controls.Add(Me.RadioButton40, 0, 4)
        Me.TableLayoutOption8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutOption8.Location = New System.Drawing.Point(6, 0)
        Me.TableLayoutOption8.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutOption8.Name = "TableLayoutOption8"
        Me.TableLayoutOption8.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.TableLayoutOption8.RowCount = 5
        Me.TableLayoutOption8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutOption8.Size = New System.Drawing.Size(298, 100)
        Me.TableLayoutOption8.TabIndex = 0
        '
        'RadioButton36
        '
        Me.RadioButton36.AutoSize = True
        Me.RadioButton36.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton36.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton36.Location = New System.Drawing.Point(6, 6)
        Me.RadioButton36.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton36.Name = "RadioButton36"
        Me.RadioButton36.Size = New System.Drawing.Size(285, 21)
        Me.RadioButton36.TabIndex = 0
        Me.RadioButton36.TabStop = True
        Me.RadioButton36.Text = "RadioButton36"
        Me.RadioButton36.UseVisualStyleBackColor = False
        '
        'RadioButton37
        '
        Me.RadioButton37.AutoSize = True
        Me.RadioButton37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton37.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton37.Location = New System.Drawing.Point(6, 39)
        Me.RadioButton37.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton37.Name = "RadioButton37"
        Me.RadioButton37.Size = New System.Drawing.Size(285, 21)
        Me.RadioButton37.TabIndex = 1
        Me.RadioButton37.TabStop = True
        Me.RadioButton37.Text = "RadioButton37"
        Me.RadioButton37.UseVisualStyleBackColor = True
        '
        'RadioButton38
        '
        Me.RadioButton38.AutoSize = True
        Me.RadioButton38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton38.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton38.Location = New System.Drawing.Point(6, 72)
        Me.RadioButton38.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton38.Name = "RadioButton38"
        Me.RadioButton38.Size = New System.Drawing.Size(285, 21)
        Me.RadioButton38.TabIndex = 2
        Me.RadioButton38.TabStop = True
        Me.RadioButton38.Text = "RadioButton38"
        Me.RadioButton38.UseVisualStyleBackColor = True
        '
        'RadioButton39
        '
        Me.RadioButton39.AutoSize = True
        Me.RadioButton39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton39.Location = New System.Drawing.Point(13, 105)
        Me.RadioButton39.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.RadioButton39.Name = "RadioButton39"
        Me.RadioButton39.Size = New System.Drawing.Size(278, 21)
        Me.RadioButton39.TabIndex = 3
        Me.RadioButton39.TabStop = True
        Me.RadioButton39.Text = "RadioButton39"
        Me.RadioButton39.UseVisualStyleBackColor = True
        '
        'RadioButton40
        '
        Me.RadioButton40.AutoSize = True
        Me.RadioButton40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton40.Location = New System.Drawing.Point(13, 138)
        Me.RadioButton40.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.RadioButton40.Name = "RadioButton40"
        Me.RadioButton40.Size = New System.Drawing.Size(278, 21)
        Me.RadioButton40.TabIndex = 4
        Me.RadioButton40.TabStop = True
        Me.RadioButton40.Text = "RadioButton40"
        Me.RadioButton40.UseVisualStyleBackColor = True
        '
        'PnlOption7
        '
        Me.PnlOption7.BackColor = System.Drawing.Color.Transparent
        Me.PnlOption7.BackgroundImage = My.Resources.Resources.sfondo5
        Me.PnlOption7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PnlOption7.Controls.Add(Me.TableLayoutOption7)
        Me.PnlOption7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlOption7.Location = New System.Drawing.Point(638, 309)
        Me.PnlOption7.Margin = New System.Windows.Forms.Padding(8)
        Me.PnlOption7.Name = "PnlOption7"
        Me.PnlOption7.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.PnlOption7.Size = New System.Drawing.Size(294, 100)
        Me.PnlOption7.TabIndex = 28
        '
        'TableLayoutOption7
        '
        Me.TableLayoutOption7.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutOption7.ColumnCount = 1
        Me.TableLayoutOption7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutOption7.Controls.Add(Me.RadioButton31, 0, 0)
        Me.TableLayoutOption7.Controls.Add(Me.RadioButton32, 0, 1)
        Me.TableLayoutOption7.Controls.Add(Me.RadioButton33, 0, 2)
        Me.TableLayoutOption7.Controls.Add(Me.RadioButton34, 0, 3)
        Me.TableLayoutOption7.Controls.Add(Me.RadioButton35, 0, 4)
        Me.TableLayoutOption7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutOption7.Location = New System.Drawing.Point(6, 0)
        Me.TableLayoutOption7.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutOption7.Name = "TableLayoutOption7"
        Me.TableLayoutOption7.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.TableLayoutOption7.RowCount = 5
        Me.TableLayoutOption7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutOption7.Size = New System.Drawing.Size(288, 100)
        Me.TableLayoutOption7.TabIndex = 0
        '
        'RadioButton31
        '
        Me.RadioButton31.AutoSize = True
        Me.RadioButton31.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton31.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton31.Location = New System.Drawing.Point(6, 6)
        Me.RadioButton31.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton31.Name = "RadioButton31"
        Me.RadioButton31.Size = New System.Drawing.Size(275, 21)
        Me.RadioButton31.TabIndex = 0
        Me.RadioButton31.TabStop = True
        Me.RadioButton31.Text = "RadioButton31"
        Me.RadioButton31.UseVisualStyleBackColor = False
        '
        'RadioButton32
        '
        Me.RadioButton32.AutoSize = True
        Me.RadioButton32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton32.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton32.Location = New System.Drawing.Point(6, 39)
        Me.RadioButton32.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton32.Name = "RadioButton32"
        Me.RadioButton32.Size = New System.Drawing.Size(275, 21)
        Me.RadioButton32.TabIndex = 1
        Me.RadioButton32.TabStop = True
        Me.RadioButton32.Text = "RadioButton32"
        Me.RadioButton32.UseVisualStyleBackColor = True
        '
        'RadioButton33
        '
        Me.RadioButton33.AutoSize = True
        Me.RadioButton33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton33.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton33.Location = New System.Drawing.Point(6, 72)
        Me.RadioButton33.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton33.Name = "RadioButton33"
        Me.RadioButton33.Size = New System.Drawing.Size(275, 21)
        Me.RadioButton33.TabIndex = 2
        Me.RadioButton33.TabStop = True
        Me.RadioButton33.Text = "RadioButton33"
        Me.RadioButton33.UseVisualStyleBackColor = True
        '
        'RadioButton34
        '
        Me.RadioButton34.AutoSize = True
        Me.RadioButton34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton34.Location = New System.Drawing.Point(13, 105)
        Me.RadioButton34.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.RadioButton34.Name = "RadioButton34"
        Me.RadioButton34.Size = New System.Drawing.Size(268, 21)
        Me.RadioButton34.TabIndex = 3
        Me.RadioButton34.TabStop = True
        Me.RadioButton34.Text = "RadioButton34"
        Me.RadioButton34.UseVisualStyleBackColor = True
        '
        'RadioButton35
        '
        Me.RadioButton35.AutoSize = True
        Me.RadioButton35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton35.Location = New System.Drawing.Point(13, 138)
        Me.RadioButton35.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.RadioButton35.Name = "RadioButton35"
        Me.RadioButton35.Size = New System.Drawing.Size(268, 21)
        Me.RadioButton35.TabIndex = 4
        Me.RadioButton35.TabStop = True
        Me.RadioButton35.Text = "RadioButton35"
        Me.RadioButton35.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(642, 70)
        Me.Label3.Margin = New System.Windows.Forms.Padding(12, 0, 12, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(286, 25)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Pump"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PnlOption6
        '
        Me.PnlOption6.BackColor = System.Drawing.Color.Transparent
        Me.PnlOption6.BackgroundImage = CType(resources.GetObject("PnlOption6.BackgroundImage"), System.Drawing.Image)
        Me.PnlOption6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PnlOption6.Controls.Add(Me.TableLayoutOption6)
        Me.PnlOption6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlOption6.Location = New System.Drawing.Point(323, 309)
        Me.PnlOption6.Margin = New System.Windows.Forms.Padding(8)
        Me.PnlOption6.Name = "PnlOption6"
        Me.PnlOption6.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.TableLayoutPanel1.SetRowSpan(Me.PnlOption6, 2)
        Me.PnlOption6.Size = New System.Drawing.Size(299, 138)
        Me.PnlOption6.TabIndex = 22
        '
        'TableLayoutOption6
        '
        Me.TableLayoutOption6.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutOption6.ColumnCount = 1
        Me.TableLayoutOption6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutOption6.Controls.Add(Me.RadioButton26, 0, 0)
        Me.TableLayoutOption6.Controls.Add(Me.RadioButton27, 0, 1)
        Me.TableLayoutOption6.Controls.Add(Me.RadioButton28, 0, 2)
        Me.TableLayoutOption6.Controls.Add(Me.RadioButton29, 0, 3)
        Me.TableLayoutOption6.Controls.Add(Me.RadioButton30, 0, 4)
        Me.TableLayoutOption6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutOption6.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutOption6.Location = New System.Drawing.Point(4, 0)
        Me.TableLayoutOption6.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutOption6.Name = "TableLayoutOption6"
        Me.TableLayoutOption6.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.TableLayoutOption6.RowCount = 5
        Me.TableLayoutOption6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutOption6.Size = New System.Drawing.Size(295, 138)
        Me.TableLayoutOption6.TabIndex = 0
        '
        'RadioButton26
        '
        Me.RadioButton26.AutoSize = True
        Me.RadioButton26.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton26.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton26.Location = New System.Drawing.Point(6, 6)
        Me.RadioButton26.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Size = New System.Drawing.Size(282, 21)
        Me.RadioButton26.TabIndex = 0
        Me.RadioButton26.TabStop = True
        Me.RadioButton26.Text = "RadioButton26"
        Me.RadioButton26.UseVisualStyleBackColor = False
        '
        'RadioButton27
        '
        Me.RadioButton27.AutoSize = True
        Me.RadioButton27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton27.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton27.Location = New System.Drawing.Point(6, 39)
        Me.RadioButton27.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.Size = New System.Drawing.Size(282, 21)
        Me.RadioButton27.TabIndex = 1
        Me.RadioButton27.TabStop = True
        Me.RadioButton27.Text = "RadioButton27"
        Me.RadioButton27.UseVisualStyleBackColor = True
        '
        'RadioButton28
        '
        Me.RadioButton28.AutoSize = True
        Me.RadioButton28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton28.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton28.Location = New System.Drawing.Point(6, 72)
        Me.RadioButton28.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.Size = New System.Drawing.Size(282, 21)
        Me.RadioButton28.TabIndex = 2
        Me.RadioButton28.TabStop = True
        Me.RadioButton28.Text = "RadioButton28"
        Me.RadioButton28.UseVisualStyleBackColor = True
        '
        'RadioButton29
        '
        Me.RadioButton29.AutoSize = True
        Me.RadioButton29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton29.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton29.Location = New System.Drawing.Point(6, 105)
        Me.RadioButton29.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.Size = New System.Drawing.Size(282, 21)
        Me.RadioButton29.TabIndex = 3
        Me.RadioButton29.TabStop = True
        Me.RadioButton29.Text = "RadioButton29"
        Me.RadioButton29.UseVisualStyleBackColor = True
        '
        'RadioButton30
        '
        Me.RadioButton30.AutoSize = True
        Me.RadioButton30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton30.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton30.Location = New System.Drawing.Point(6, 138)
        Me.RadioButton30.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.Size = New System.Drawing.Size(282, 21)
        Me.RadioButton30.TabIndex = 4
        Me.RadioButton30.TabStop = True
        Me.RadioButton30.Text = "RadioButton30"
        Me.RadioButton30.UseVisualStyleBackColor = True
        '
        'PnlOption5
        '
        Me.PnlOption5.BackColor = System.Drawing.Color.Transparent
        Me.PnlOption5.BackgroundImage = CType(resources.GetObject("PnlOption5.BackgroundImage"), System.Drawing.Image)
        Me.PnlOption5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PnlOption5.Controls.Add(Me.TableLayoutOption5)
        Me.PnlOption5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlOption5.Location = New System.Drawing.Point(8, 309)
        Me.PnlOption5.Margin = New System.Windows.Forms.Padding(8)
        Me.PnlOption5.Name = "PnlOption5"
        Me.PnlOption5.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.TableLayoutPanel1.SetRowSpan(Me.PnlOption5, 2)
        Me.PnlOption5.Size = New System.Drawing.Size(299, 138)
        Me.PnlOption5.TabIndex = 21
        '
        'TableLayoutOption5
        '
        Me.TableLayoutOption5.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutOption5.ColumnCount = 1
        Me.TableLayoutOption5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutOption5.Controls.Add(Me.RadioButton21, 0, 0)
        Me.TableLayoutOption5.Controls.Add(Me.RadioButton22, 0, 1)
        Me.TableLayoutOption5.Controls.Add(Me.RadioButton23, 0, 2)
        Me.TableLayoutOption5.Controls.Add(Me.RadioButton24, 0, 3)
        Me.TableLayoutOption5.Controls.Add(Me.RadioButton25, 0, 4)
        Me.TableLayoutOption5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutOption5.Location = New System.Drawing.Point(4, 0)
        Me.TableLayoutOption5.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutOption5.Name = "TableLayoutOption5"
        Me.TableLayoutOption5.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.TableLayoutOption5.RowCount = 5
        Me.TableLayoutOption5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption5.Size = New System.Drawing.Size(295, 138)
        Me.TableLayoutOption5.TabIndex = 0
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton21.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton21.Location = New System.Drawing.Point(6, 6)
        Me.RadioButton21.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(282, 21)
        Me.RadioButton21.TabIndex = 0
        Me.RadioButton21.TabStop = True
        Me.RadioButton21.Text = "RadioButton21"
        Me.RadioButton21.UseVisualStyleBackColor = False
        '
        'RadioButton22
        '
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton22.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton22.Location = New System.Drawing.Point(6, 39)
        Me.RadioButton22.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(282, 21)
        Me.RadioButton22.TabIndex = 1
        Me.RadioButton22.TabStop = True
        Me.RadioButton22.Text = "RadioButton22"
        Me.RadioButton22.UseVisualStyleBackColor = True
        '
        'RadioButton23
        '
        Me.RadioButton23.AutoSize = True
        Me.RadioButton23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton23.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton23.Location = New System.Drawing.Point(6, 72)
        Me.RadioButton23.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(282, 21)
        Me.RadioButton23.TabIndex = 2
        Me.RadioButton23.TabStop = True
        Me.RadioButton23.Text = "RadioButton23"
        Me.RadioButton23.UseVisualStyleBackColor = True
        '
        'RadioButton24
        '
        Me.RadioButton24.AutoSize = True
        Me.RadioButton24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton24.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton24.Location = New System.Drawing.Point(6, 105)
        Me.RadioButton24.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(282, 21)
        Me.RadioButton24.TabIndex = 3
        Me.RadioButton24.TabStop = True
        Me.RadioButton24.Text = "RadioButton24"
        Me.RadioButton24.UseVisualStyleBackColor = True
        '
        'RadioButton25
        '
        Me.RadioButton25.AutoSize = True
        Me.RadioButton25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton25.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton25.Location = New System.Drawing.Point(6, 138)
        Me.RadioButton25.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(282, 21)
        Me.RadioButton25.TabIndex = 4
        Me.RadioButton25.TabStop = True
        Me.RadioButton25.Text = "RadioButton25"
        Me.RadioButton25.UseVisualStyleBackColor = True
        '
        'PnlOption4
        '
        Me.PnlOption4.BackColor = System.Drawing.Color.Transparent
        Me.PnlOption4.BackgroundImage = CType(resources.GetObject("PnlOption4.BackgroundImage"), System.Drawing.Image)
        Me.PnlOption4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PnlOption4.Controls.Add(Me.TableLayoutOption4)
        Me.PnlOption4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlOption4.Location = New System.Drawing.Point(948, 103)
        Me.PnlOption4.Margin = New System.Windows.Forms.Padding(8)
        Me.PnlOption4.Name = "PnlOption4"
        Me.PnlOption4.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.PnlOption4.Size = New System.Drawing.Size(304, 165)
        Me.PnlOption4.TabIndex = 20
        '
        'TableLayoutOption4
        '
        Me.TableLayoutOption4.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutOption4.ColumnCount = 1
        Me.TableLayoutOption4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutOption4.Controls.Add(Me.RadioButton16, 0, 0)
        Me.TableLayoutOption4.Controls.Add(Me.RadioButton17, 0, 1)
        Me.TableLayoutOption4.Controls.Add(Me.RadioButton18, 0, 2)
        Me.TableLayoutOption4.Controls.Add(Me.RadioButton19, 0, 3)
        Me.TableLayoutOption4.Controls.Add(Me.RadioButton20, 0, 4)
        Me.TableLayoutOption4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutOption4.Location = New System.Drawing.Point(6, 0)
        Me.TableLayoutOption4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutOption4.Name = "TableLayoutOption4"
        Me.TableLayoutOption4.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.TableLayoutOption4.RowCount = 5
        Me.TableLayoutOption4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutOption4.Size = New System.Drawing.Size(298, 165)
        Me.TableLayoutOption4.TabIndex = 0
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton16.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton16.Location = New System.Drawing.Point(6, 6)
        Me.RadioButton16.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(285, 21)
        Me.RadioButton16.TabIndex = 0
        Me.RadioButton16.TabStop = True
        Me.RadioButton16.Text = "RadioButton16"
        Me.RadioButton16.UseVisualStyleBackColor = False
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton17.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton17.Location = New System.Drawing.Point(6, 39)
        Me.RadioButton17.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(285, 21)
        Me.RadioButton17.TabIndex = 1
        Me.RadioButton17.TabStop = True
        Me.RadioButton17.Text = "RadioButton17"
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton18.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton18.Location = New System.Drawing.Point(6, 72)
        Me.RadioButton18.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(285, 21)
        Me.RadioButton18.TabIndex = 2
        Me.RadioButton18.TabStop = True
        Me.RadioButton18.Text = "RadioButton18"
        Me.RadioButton18.UseVisualStyleBackColor = True
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton19.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton19.Location = New System.Drawing.Point(6, 105)
        Me.RadioButton19.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(285, 21)
        Me.RadioButton19.TabIndex = 3
        Me.RadioButton19.TabStop = True
        Me.RadioButton19.Text = "RadioButton19"
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton20.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton20.Location = New System.Drawing.Point(6, 138)
        Me.RadioButton20.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(285, 21)
        Me.RadioButton20.TabIndex = 4
        Me.RadioButton20.TabStop = True
        Me.RadioButton20.Text = "RadioButton20"
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'PnlOption3
        '
        Me.PnlOption3.BackColor = System.Drawing.Color.Transparent
        Me.PnlOption3.BackgroundImage = CType(resources.GetObject("PnlOption3.BackgroundImage"), System.Drawing.Image)
        Me.PnlOption3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PnlOption3.Controls.Add(Me.TableLayoutOption3)
        Me.PnlOption3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlOption3.Location = New System.Drawing.Point(638, 103)
        Me.PnlOption3.Margin = New System.Windows.Forms.Padding(8)
        Me.PnlOption3.Name = "PnlOption3"
        Me.PnlOption3.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.PnlOption3.Size = New System.Drawing.Size(294, 165)
        Me.PnlOption3.TabIndex = 19
        '
        'TableLayoutOption3
        '
        Me.TableLayoutOption3.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutOption3.ColumnCount = 1
        Me.TableLayoutOption3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutOption3.Controls.Add(Me.RadioButton11, 0, 0)
        Me.TableLayoutOption3.Controls.Add(Me.RadioButton12, 0, 1)
        Me.TableLayoutOption3.Controls.Add(Me.RadioButton13, 0, 2)
        Me.TableLayoutOption3.Controls.Add(Me.RadioButton14, 0, 3)
        Me.TableLayoutOption3.Controls.Add(Me.RadioButton15, 0, 4)
        Me.TableLayoutOption3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutOption3.Location = New System.Drawing.Point(6, 0)
        Me.TableLayoutOption3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutOption3.Name = "TableLayoutOption3"
        Me.TableLayoutOption3.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.TableLayoutOption3.RowCount = 5
        Me.TableLayoutOption3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutOption3.Size = New System.Drawing.Size(288, 165)
        Me.TableLayoutOption3.TabIndex = 0
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton11.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton11.Location = New System.Drawing.Point(6, 6)
        Me.RadioButton11.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(275, 21)
        Me.RadioButton11.TabIndex = 0
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.Text = "RadioButton11"
        Me.RadioButton11.UseVisualStyleBackColor = False
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton12.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton12.Location = New System.Drawing.Point(6, 39)
        Me.RadioButton12.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(275, 21)
        Me.RadioButton12.TabIndex = 1
        Me.RadioButton12.TabStop = True
        Me.RadioButton12.Text = "RadioButton12"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton13.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton13.Location = New System.Drawing.Point(6, 72)
        Me.RadioButton13.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(275, 21)
        Me.RadioButton13.TabIndex = 2
        Me.RadioButton13.TabStop = True
        Me.RadioButton13.Text = "RadioButton13"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton14.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton14.Location = New System.Drawing.Point(6, 105)
        Me.RadioButton14.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(275, 21)
        Me.RadioButton14.TabIndex = 3
        Me.RadioButton14.TabStop = True
        Me.RadioButton14.Text = "RadioButton14"
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton15.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton15.Location = New System.Drawing.Point(6, 138)
        Me.RadioButton15.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(275, 21)
        Me.RadioButton15.TabIndex = 4
        Me.RadioButton15.TabStop = True
        Me.RadioButton15.Text = "RadioButton15"
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'PnlOption2
        '
        Me.PnlOption2.BackColor = System.Drawing.Color.Transparent
        Me.PnlOption2.BackgroundImage = CType(resources.GetObject("PnlOption2.BackgroundImage"), System.Drawing.Image)
        Me.PnlOption2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PnlOption2.Controls.Add(Me.TableLayoutOption2)
        Me.PnlOption2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlOption2.Location = New System.Drawing.Point(323, 103)
        Me.PnlOption2.Margin = New System.Windows.Forms.Padding(8)
        Me.PnlOption2.Name = "PnlOption2"
        Me.PnlOption2.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.PnlOption2.Size = New System.Drawing.Size(299, 165)
        Me.PnlOption2.TabIndex = 17
        '
        'TableLayoutOption2
        '
        Me.TableLayoutOption2.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutOption2.ColumnCount = 1
        Me.TableLayoutOption2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutOption2.Controls.Add(Me.RadioButton6, 0, 0)
        Me.TableLayoutOption2.Controls.Add(Me.RadioButton7, 0, 1)
        Me.TableLayoutOption2.Controls.Add(Me.RadioButton8, 0, 2)
        Me.TableLayoutOption2.Controls.Add(Me.RadioButton9, 0, 3)
        Me.TableLayoutOption2.Controls.Add(Me.RadioButton10, 0, 4)
        Me.TableLayoutOption2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutOption2.Location = New System.Drawing.Point(4, 0)
        Me.TableLayoutOption2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutOption2.Name = "TableLayoutOption2"
        Me.TableLayoutOption2.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.TableLayoutOption2.RowCount = 5
        Me.TableLayoutOption2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutOption2.Size = New System.Drawing.Size(295, 165)
        Me.TableLayoutOption2.TabIndex = 0
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton6.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton6.Location = New System.Drawing.Point(6, 6)
        Me.RadioButton6.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(282, 21)
        Me.RadioButton6.TabIndex = 0
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "RadioButton6"
        Me.RadioButton6.UseVisualStyleBackColor = False
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton7.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton7.Location = New System.Drawing.Point(6, 39)
        Me.RadioButton7.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(282, 21)
        Me.RadioButton7.TabIndex = 1
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "RadioButton7"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton8.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton8.Location = New System.Drawing.Point(6, 72)
        Me.RadioButton8.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(282, 21)
        Me.RadioButton8.TabIndex = 2
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.Text = "RadioButton8"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton9.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton9.Location = New System.Drawing.Point(6, 105)
        Me.RadioButton9.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(282, 21)
        Me.RadioButton9.TabIndex = 3
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.Text = "RadioButton9"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton10.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton10.Location = New System.Drawing.Point(6, 138)
        Me.RadioButton10.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(282, 21)
        Me.RadioButton10.TabIndex = 4
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.Text = "RadioButton10"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'PnlOption1
        '
        Me.PnlOption1.BackColor = System.Drawing.Color.Transparent
        Me.PnlOption1.BackgroundImage = My.Resources.Resources.sfondo4
        Me.PnlOption1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PnlOption1.Controls.Add(Me.TableLayoutOption1)
        Me.PnlOption1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlOption1.Location = New System.Drawing.Point(8, 103)
        Me.PnlOption1.Margin = New System.Windows.Forms.Padding(8)
        Me.PnlOption1.Name = "PnlOption1"
        Me.PnlOption1.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.PnlOption1.Size = New System.Drawing.Size(299, 165)
        Me.PnlOption1.TabIndex = 15
        '
        'TableLayoutOption1
        '
        Me.TableLayoutOption1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutOption1.ColumnCount = 1
        Me.TableLayoutOption1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutOption1.Controls.Add(Me.RadioButton1, 0, 0)
        Me.TableLayoutOption1.Controls.Add(Me.RadioButton2, 0, 1)
        Me.TableLayoutOption1.Controls.Add(Me.RadioButton3, 0, 2)
        Me.TableLayoutOption1.Controls.Add(Me.RadioButton4, 0, 3)
        Me.TableLayoutOption1.Controls.Add(Me.RadioButton5, 0, 4)
        Me.TableLayoutOption1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutOption1.Location = New System.Drawing.Point(4, 0)
        Me.TableLayoutOption1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutOption1.Name = "TableLayoutOption1"
        Me.TableLayoutOption1.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.TableLayoutOption1.RowCount = 5
        Me.TableLayoutOption1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutOption1.Size = New System.Drawing.Size(295, 165)
        Me.TableLayoutOption1.TabIndex = 0
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(6, 6)
        Me.RadioButton1.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(282, 21)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "RadioButton1"
        Me.RadioButton1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.RadioButton1, "pippo")
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(6, 39)
        Me.RadioButton2.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(282, 21)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "RadioButton2"
        Me.RadioButton2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton3.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.Location = New System.Drawing.Point(6, 72)
        Me.RadioButton3.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(282, 21)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "RadioButton3"
        Me.RadioButton3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton4.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton4.Location = New System.Drawing.Point(6, 105)
        Me.RadioButton4.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(282, 21)
        Me.RadioButton4.TabIndex = 3
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "RadioButton4"
        Me.RadioButton4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton5.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton5.Location = New System.Drawing.Point(6, 138)
        Me.RadioButton5.Margin = New System.Windows.Forms.Padding(0, 6, 7, 6)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(282, 21)
        Me.RadioButton5.TabIndex = 4
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "RadioButton5"
        Me.RadioButton5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 70)
        Me.Label1.Margin = New System.Windows.Forms.Padding(12, 0, 12, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(291, 25)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Condensation"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(327, 70)
        Me.Label2.Margin = New System.Windows.Forms.Padding(12, 0, 12, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(291, 25)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Supply"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(952, 70)
        Me.Label4.Margin = New System.Windows.Forms.Padding(12, 0, 12, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(296, 25)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "Tank"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 276)
        Me.Label5.Margin = New System.Windows.Forms.Padding(12, 0, 12, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(291, 25)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Control water temperature"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(327, 276)
        Me.Label6.Margin = New System.Windows.Forms.Padding(12, 0, 12, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(291, 25)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "Bassa temperatura ambiente"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(642, 276)
        Me.Label7.Margin = New System.Windows.Forms.Padding(12, 0, 12, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(286, 25)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = "Bassa temp. Acqua"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(952, 276)
        Me.Label8.Margin = New System.Windows.Forms.Padding(12, 0, 12, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(296, 25)
        Me.Label8.TabIndex = 33
        Me.Label8.Text = "Opzione Antigelo"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(12, 455)
        Me.Label9.Margin = New System.Windows.Forms.Padding(12, 0, 12, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(291, 27)
        Me.Label9.TabIndex = 34
        Me.Label9.Text = "Fill kit fitted"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(327, 455)
        Me.Label10.Margin = New System.Windows.Forms.Padding(12, 0, 12, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(291, 27)
        Me.Label10.TabIndex = 35
        Me.Label10.Text = "Other Options"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.logo_seldelio3
        Me.PictureBox1.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(246, 55)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 38
        Me.PictureBox1.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnExport)
        Me.Panel2.Controls.Add(Me.cmdChiudi)
        Me.Panel2.Controls.Add(Me.cmdStampa)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(943, 635)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(3, 3, 12, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(305, 33)
        Me.Panel2.TabIndex = 41
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExport.Location = New System.Drawing.Point(29, 3)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(87, 27)
        Me.btnExport.TabIndex = 41
        Me.btnExport.Text = "Esporta"
        Me.btnExport.UseVisualStyleBackColor = True
        '
        'cmdChiudi
        '
        Me.cmdChiudi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdChiudi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdChiudi.Location = New System.Drawing.Point(215, 3)
        Me.cmdChiudi.Margin = New System.Windows.Forms.Padding(3, 3, 12, 3)
        Me.cmdChiudi.Name = "cmdChiudi"
        Me.cmdChiudi.Size = New System.Drawing.Size(87, 27)
        Me.cmdChiudi.TabIndex = 40
        Me.cmdChiudi.Text = "Chiudi"
        Me.cmdChiudi.UseVisualStyleBackColor = True
        '
        'cmdStampa
        '
        Me.cmdStampa.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdStampa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdStampa.Location = New System.Drawing.Point(122, 3)
        Me.cmdStampa.Name = "cmdStampa"
        Me.cmdStampa.Size = New System.Drawing.Size(87, 27)
        Me.cmdStampa.TabIndex = 39
        Me.cmdStampa.Text = "Stampa"
        Me.cmdStampa.UseVisualStyleBackColor = True
        '
        'Frm_PartNumber
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1284, 693)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Frm_PartNumber"
        Me.Padding = New System.Windows.Forms.Padding(12)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Part number configuration"
        Me.TopMost = True
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.pnlPartNumber.ResumeLayout(False)
        Me.pnlPartNumber.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOption10.ResumeLayout(False)
        Me.TableLayoutOption10.ResumeLayout(False)
        Me.TableLayoutOption10.PerformLayout()
        Me.pnlOption9.ResumeLayout(False)
        Me.TableLayoutOption9.ResumeLayout(False)
        Me.TableLayoutOption9.PerformLayout()
        Me.PnlOption8.ResumeLayout(False)
        Me.TableLayoutOption8.ResumeLayout(False)
        Me.TableLayoutOption8.PerformLayout()
        Me.PnlOption7.ResumeLayout(False)
        Me.TableLayoutOption7.ResumeLayout(False)
        Me.TableLayoutOption7.PerformLayout()
        Me.PnlOption6.ResumeLayout(False)
        Me.TableLayoutOption6.ResumeLayout(False)
        Me.TableLayoutOption6.PerformLayout()
        Me.PnlOption5.ResumeLayout(False)
        Me.TableLayoutOption5.ResumeLayout(False)
        Me.TableLayoutOption5.PerformLayout()
        Me.PnlOption4.ResumeLayout(False)
        Me.TableLayoutOption4.ResumeLayout(False)
        Me.TableLayoutOption4.PerformLayout()
        Me.PnlOption3.ResumeLayout(False)
        Me.TableLayoutOption3.ResumeLayout(False)
        Me.TableLayoutOption3.PerformLayout()
        Me.PnlOption2.ResumeLayout(False)
        Me.TableLayoutOption2.ResumeLayout(False)
        Me.TableLayoutOption2.PerformLayout()
        Me.PnlOption1.ResumeLayout(False)
        Me.TableLayoutOption1.ResumeLayout(False)
        Me.TableLayoutOption1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents pnlOption10 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton48 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton49 As System.Windows.Forms.CheckBox
    Friend WithEvents pnlOption9 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton41 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton42 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton43 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton44 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton45 As System.Windows.Forms.RadioButton
    Friend WithEvents PnlOption8 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton36 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton37 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton38 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton39 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton40 As System.Windows.Forms.RadioButton
    Friend WithEvents PnlOption7 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton31 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton32 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton33 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton34 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton35 As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PnlOption6 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton26 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton27 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton28 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton29 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton30 As System.Windows.Forms.RadioButton
    Friend WithEvents PnlOption5 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton23 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton24 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton25 As System.Windows.Forms.RadioButton
    Friend WithEvents PnlOption4 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents PnlOption3 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents PnlOption2 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents PnlOption1 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class

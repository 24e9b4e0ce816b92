<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_non_usata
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
        Me.frameSceltaModelli = New System.Windows.Forms.GroupBox()
        Me.opt_ICEP_8 = New System.Windows.Forms.RadioButton()
        Me.opt_ICEP_7 = New System.Windows.Forms.RadioButton()
        Me.opt_ICEP_6 = New System.Windows.Forms.RadioButton()
        Me.opt_ICEP_5 = New System.Windows.Forms.RadioButton()
        Me.opt_ICEP_4 = New System.Windows.Forms.RadioButton()
        Me.opt_ICEP_3 = New System.Windows.Forms.RadioButton()
        Me.opt_ICEP_2 = New System.Windows.Forms.RadioButton()
        Me.opt_ICEP_1 = New System.Windows.Forms.RadioButton()
        Me.OPT_ICE_18 = New System.Windows.Forms.RadioButton()
        Me.OPT_ICE_17 = New System.Windows.Forms.RadioButton()
        Me.OPT_ICE_16 = New System.Windows.Forms.RadioButton()
        Me.OPT_ICE_15 = New System.Windows.Forms.RadioButton()
        Me.OPT_ICE_14 = New System.Windows.Forms.RadioButton()
        Me.OPT_ICE_13 = New System.Windows.Forms.RadioButton()
        Me.OPT_ICE_12 = New System.Windows.Forms.RadioButton()
        Me.OPT_ICE_11 = New System.Windows.Forms.RadioButton()
        Me.OPT_ICE_10 = New System.Windows.Forms.RadioButton()
        Me.OPT_ICE_9 = New System.Windows.Forms.RadioButton()
        Me.OPT_ICE_8 = New System.Windows.Forms.RadioButton()
        Me.OPT_ICE_7 = New System.Windows.Forms.RadioButton()
        Me.opt_HLS_12 = New System.Windows.Forms.RadioButton()
        Me.opt_HLS_11 = New System.Windows.Forms.RadioButton()
        Me.opt_HLS_10 = New System.Windows.Forms.RadioButton()
        Me.opt_HLS_9 = New System.Windows.Forms.RadioButton()
        Me.opt_HLS_8 = New System.Windows.Forms.RadioButton()
        Me.opt_HLS_7 = New System.Windows.Forms.RadioButton()
        Me.opt_HLS_6 = New System.Windows.Forms.RadioButton()
        Me.frameSceltaModelli.SuspendLayout()
        Me.SuspendLayout()
        '
        'frameSceltaModelli
        '
        Me.frameSceltaModelli.Controls.Add(Me.opt_ICEP_8)
        Me.frameSceltaModelli.Controls.Add(Me.opt_ICEP_7)
        Me.frameSceltaModelli.Controls.Add(Me.opt_ICEP_6)
        Me.frameSceltaModelli.Controls.Add(Me.opt_ICEP_5)
        Me.frameSceltaModelli.Controls.Add(Me.opt_ICEP_4)
        Me.frameSceltaModelli.Controls.Add(Me.opt_ICEP_3)
        Me.frameSceltaModelli.Controls.Add(Me.opt_ICEP_2)
        Me.frameSceltaModelli.Controls.Add(Me.opt_ICEP_1)
        Me.frameSceltaModelli.Controls.Add(Me.OPT_ICE_18)
        Me.frameSceltaModelli.Controls.Add(Me.OPT_ICE_17)
        Me.frameSceltaModelli.Controls.Add(Me.OPT_ICE_16)
        Me.frameSceltaModelli.Controls.Add(Me.OPT_ICE_15)
        Me.frameSceltaModelli.Controls.Add(Me.OPT_ICE_14)
        Me.frameSceltaModelli.Controls.Add(Me.OPT_ICE_13)
        Me.frameSceltaModelli.Controls.Add(Me.OPT_ICE_12)
        Me.frameSceltaModelli.Controls.Add(Me.OPT_ICE_11)
        Me.frameSceltaModelli.Controls.Add(Me.OPT_ICE_10)
        Me.frameSceltaModelli.Controls.Add(Me.OPT_ICE_9)
        Me.frameSceltaModelli.Controls.Add(Me.OPT_ICE_8)
        Me.frameSceltaModelli.Controls.Add(Me.OPT_ICE_7)
        Me.frameSceltaModelli.Controls.Add(Me.opt_HLS_12)
        Me.frameSceltaModelli.Controls.Add(Me.opt_HLS_11)
        Me.frameSceltaModelli.Controls.Add(Me.opt_HLS_10)
        Me.frameSceltaModelli.Controls.Add(Me.opt_HLS_9)
        Me.frameSceltaModelli.Controls.Add(Me.opt_HLS_8)
        Me.frameSceltaModelli.Controls.Add(Me.opt_HLS_7)
        Me.frameSceltaModelli.Controls.Add(Me.opt_HLS_6)
        Me.frameSceltaModelli.Location = New System.Drawing.Point(315, -205)
        Me.frameSceltaModelli.Name = "frameSceltaModelli"
        Me.frameSceltaModelli.Size = New System.Drawing.Size(314, 672)
        Me.frameSceltaModelli.TabIndex = 7
        Me.frameSceltaModelli.TabStop = False
        Me.frameSceltaModelli.Text = "GroupBox1"
        '
        'opt_ICEP_8
        '
        Me.opt_ICEP_8.AutoSize = True
        Me.opt_ICEP_8.Location = New System.Drawing.Point(7, 543)
        Me.opt_ICEP_8.Name = "opt_ICEP_8"
        Me.opt_ICEP_8.Size = New System.Drawing.Size(81, 17)
        Me.opt_ICEP_8.TabIndex = 40
        Me.opt_ICEP_8.TabStop = True
        Me.opt_ICEP_8.Tag = "24"
        Me.opt_ICEP_8.Text = "ICEP024-W"
        Me.opt_ICEP_8.UseVisualStyleBackColor = True
        '
        'opt_ICEP_7
        '
        Me.opt_ICEP_7.AutoSize = True
        Me.opt_ICEP_7.Location = New System.Drawing.Point(7, 517)
        Me.opt_ICEP_7.Name = "opt_ICEP_7"
        Me.opt_ICEP_7.Size = New System.Drawing.Size(81, 17)
        Me.opt_ICEP_7.TabIndex = 39
        Me.opt_ICEP_7.TabStop = True
        Me.opt_ICEP_7.Tag = "20"
        Me.opt_ICEP_7.Text = "ICEP020-W"
        Me.opt_ICEP_7.UseVisualStyleBackColor = True
        '
        'opt_ICEP_6
        '
        Me.opt_ICEP_6.AutoSize = True
        Me.opt_ICEP_6.Location = New System.Drawing.Point(7, 490)
        Me.opt_ICEP_6.Name = "opt_ICEP_6"
        Me.opt_ICEP_6.Size = New System.Drawing.Size(81, 17)
        Me.opt_ICEP_6.TabIndex = 38
        Me.opt_ICEP_6.TabStop = True
        Me.opt_ICEP_6.Tag = "14"
        Me.opt_ICEP_6.Text = "ICEP014-W"
        Me.opt_ICEP_6.UseVisualStyleBackColor = True
        '
        'opt_ICEP_5
        '
        Me.opt_ICEP_5.AutoSize = True
        Me.opt_ICEP_5.Location = New System.Drawing.Point(7, 464)
        Me.opt_ICEP_5.Name = "opt_ICEP_5"
        Me.opt_ICEP_5.Size = New System.Drawing.Size(81, 17)
        Me.opt_ICEP_5.TabIndex = 37
        Me.opt_ICEP_5.TabStop = True
        Me.opt_ICEP_5.Tag = "10"
        Me.opt_ICEP_5.Text = "ICEP010-W"
        Me.opt_ICEP_5.UseVisualStyleBackColor = True
        '
        'opt_ICEP_4
        '
        Me.opt_ICEP_4.AutoSize = True
        Me.opt_ICEP_4.Location = New System.Drawing.Point(7, 437)
        Me.opt_ICEP_4.Name = "opt_ICEP_4"
        Me.opt_ICEP_4.Size = New System.Drawing.Size(81, 17)
        Me.opt_ICEP_4.TabIndex = 36
        Me.opt_ICEP_4.TabStop = True
        Me.opt_ICEP_4.Tag = "7"
        Me.opt_ICEP_4.Text = "ICEP007-W"
        Me.opt_ICEP_4.UseVisualStyleBackColor = True
        '
        'opt_ICEP_3
        '
        Me.opt_ICEP_3.AutoSize = True
        Me.opt_ICEP_3.Location = New System.Drawing.Point(7, 411)
        Me.opt_ICEP_3.Name = "opt_ICEP_3"
        Me.opt_ICEP_3.Size = New System.Drawing.Size(81, 17)
        Me.opt_ICEP_3.TabIndex = 35
        Me.opt_ICEP_3.TabStop = True
        Me.opt_ICEP_3.Tag = "5"
        Me.opt_ICEP_3.Text = "ICEP005-W"
        Me.opt_ICEP_3.UseVisualStyleBackColor = True
        '
        'opt_ICEP_2
        '
        Me.opt_ICEP_2.AutoSize = True
        Me.opt_ICEP_2.Location = New System.Drawing.Point(7, 384)
        Me.opt_ICEP_2.Name = "opt_ICEP_2"
        Me.opt_ICEP_2.Size = New System.Drawing.Size(81, 17)
        Me.opt_ICEP_2.TabIndex = 34
        Me.opt_ICEP_2.TabStop = True
        Me.opt_ICEP_2.Tag = "3"
        Me.opt_ICEP_2.Text = "ICEP003-W"
        Me.opt_ICEP_2.UseVisualStyleBackColor = True
        '
        'opt_ICEP_1
        '
        Me.opt_ICEP_1.AutoSize = True
        Me.opt_ICEP_1.Location = New System.Drawing.Point(7, 358)
        Me.opt_ICEP_1.Name = "opt_ICEP_1"
        Me.opt_ICEP_1.Size = New System.Drawing.Size(81, 17)
        Me.opt_ICEP_1.TabIndex = 33
        Me.opt_ICEP_1.TabStop = True
        Me.opt_ICEP_1.Tag = "2"
        Me.opt_ICEP_1.Text = "ICEP002-W"
        Me.opt_ICEP_1.UseVisualStyleBackColor = True
        '
        'OPT_ICE_18
        '
        Me.OPT_ICE_18.AutoSize = True
        Me.OPT_ICE_18.Location = New System.Drawing.Point(112, 308)
        Me.OPT_ICE_18.Name = "OPT_ICE_18"
        Me.OPT_ICE_18.Size = New System.Drawing.Size(63, 17)
        Me.OPT_ICE_18.TabIndex = 32
        Me.OPT_ICE_18.TabStop = True
        Me.OPT_ICE_18.Tag = "360"
        Me.OPT_ICE_18.Text = "ICE 360"
        Me.OPT_ICE_18.UseVisualStyleBackColor = True
        '
        'OPT_ICE_17
        '
        Me.OPT_ICE_17.AutoSize = True
        Me.OPT_ICE_17.Location = New System.Drawing.Point(112, 282)
        Me.OPT_ICE_17.Name = "OPT_ICE_17"
        Me.OPT_ICE_17.Size = New System.Drawing.Size(63, 17)
        Me.OPT_ICE_17.TabIndex = 31
        Me.OPT_ICE_17.TabStop = True
        Me.OPT_ICE_17.Tag = "310"
        Me.OPT_ICE_17.Text = "ICE 310"
        Me.OPT_ICE_17.UseVisualStyleBackColor = True
        '
        'OPT_ICE_16
        '
        Me.OPT_ICE_16.AutoSize = True
        Me.OPT_ICE_16.Location = New System.Drawing.Point(112, 255)
        Me.OPT_ICE_16.Name = "OPT_ICE_16"
        Me.OPT_ICE_16.Size = New System.Drawing.Size(63, 17)
        Me.OPT_ICE_16.TabIndex = 30
        Me.OPT_ICE_16.TabStop = True
        Me.OPT_ICE_16.Tag = "230"
        Me.OPT_ICE_16.Text = "ICE 230"
        Me.OPT_ICE_16.UseVisualStyleBackColor = True
        '
        'OPT_ICE_15
        '
        Me.OPT_ICE_15.AutoSize = True
        Me.OPT_ICE_15.Location = New System.Drawing.Point(112, 228)
        Me.OPT_ICE_15.Name = "OPT_ICE_15"
        Me.OPT_ICE_15.Size = New System.Drawing.Size(63, 17)
        Me.OPT_ICE_15.TabIndex = 29
        Me.OPT_ICE_15.TabStop = True
        Me.OPT_ICE_15.Tag = "183"
        Me.OPT_ICE_15.Text = "ICE 183"
        Me.OPT_ICE_15.UseVisualStyleBackColor = True
        '
        'OPT_ICE_14
        '
        Me.OPT_ICE_14.AutoSize = True
        Me.OPT_ICE_14.Location = New System.Drawing.Point(112, 202)
        Me.OPT_ICE_14.Name = "OPT_ICE_14"
        Me.OPT_ICE_14.Size = New System.Drawing.Size(63, 17)
        Me.OPT_ICE_14.TabIndex = 28
        Me.OPT_ICE_14.TabStop = True
        Me.OPT_ICE_14.Tag = "150"
        Me.OPT_ICE_14.Text = "ICE 150"
        Me.OPT_ICE_14.UseVisualStyleBackColor = True
        '
        'OPT_ICE_13
        '
        Me.OPT_ICE_13.AutoSize = True
        Me.OPT_ICE_13.Location = New System.Drawing.Point(112, 175)
        Me.OPT_ICE_13.Name = "OPT_ICE_13"
        Me.OPT_ICE_13.Size = New System.Drawing.Size(63, 17)
        Me.OPT_ICE_13.TabIndex = 27
        Me.OPT_ICE_13.TabStop = True
        Me.OPT_ICE_13.Tag = "116"
        Me.OPT_ICE_13.Text = "ICE 116"
        Me.OPT_ICE_13.UseVisualStyleBackColor = True
        '
        'OPT_ICE_12
        '
        Me.OPT_ICE_12.AutoSize = True
        Me.OPT_ICE_12.Location = New System.Drawing.Point(7, 308)
        Me.OPT_ICE_12.Name = "OPT_ICE_12"
        Me.OPT_ICE_12.Size = New System.Drawing.Size(63, 17)
        Me.OPT_ICE_12.TabIndex = 26
        Me.OPT_ICE_12.TabStop = True
        Me.OPT_ICE_12.Tag = "90"
        Me.OPT_ICE_12.Text = "ICE 090"
        Me.OPT_ICE_12.UseVisualStyleBackColor = True
        '
        'OPT_ICE_11
        '
        Me.OPT_ICE_11.AutoSize = True
        Me.OPT_ICE_11.Location = New System.Drawing.Point(7, 282)
        Me.OPT_ICE_11.Name = "OPT_ICE_11"
        Me.OPT_ICE_11.Size = New System.Drawing.Size(63, 17)
        Me.OPT_ICE_11.TabIndex = 25
        Me.OPT_ICE_11.TabStop = True
        Me.OPT_ICE_11.Tag = "76"
        Me.OPT_ICE_11.Text = "ICE 076"
        Me.OPT_ICE_11.UseVisualStyleBackColor = True
        '
        'OPT_ICE_10
        '
        Me.OPT_ICE_10.AutoSize = True
        Me.OPT_ICE_10.Location = New System.Drawing.Point(7, 255)
        Me.OPT_ICE_10.Name = "OPT_ICE_10"
        Me.OPT_ICE_10.Size = New System.Drawing.Size(63, 17)
        Me.OPT_ICE_10.TabIndex = 24
        Me.OPT_ICE_10.TabStop = True
        Me.OPT_ICE_10.Tag = "57"
        Me.OPT_ICE_10.Text = "ICE 057"
        Me.OPT_ICE_10.UseVisualStyleBackColor = True
        '
        'OPT_ICE_9
        '
        Me.OPT_ICE_9.AutoSize = True
        Me.OPT_ICE_9.Location = New System.Drawing.Point(7, 228)
        Me.OPT_ICE_9.Name = "OPT_ICE_9"
        Me.OPT_ICE_9.Size = New System.Drawing.Size(63, 17)
        Me.OPT_ICE_9.TabIndex = 23
        Me.OPT_ICE_9.TabStop = True
        Me.OPT_ICE_9.Tag = "46"
        Me.OPT_ICE_9.Text = "ICE 046"
        Me.OPT_ICE_9.UseVisualStyleBackColor = True
        '
        'OPT_ICE_8
        '
        Me.OPT_ICE_8.AutoSize = True
        Me.OPT_ICE_8.Location = New System.Drawing.Point(7, 202)
        Me.OPT_ICE_8.Name = "OPT_ICE_8"
        Me.OPT_ICE_8.Size = New System.Drawing.Size(63, 17)
        Me.OPT_ICE_8.TabIndex = 22
        Me.OPT_ICE_8.TabStop = True
        Me.OPT_ICE_8.Tag = "39"
        Me.OPT_ICE_8.Text = "ICE 039"
        Me.OPT_ICE_8.UseVisualStyleBackColor = True
        '
        'OPT_ICE_7
        '
        Me.OPT_ICE_7.AutoSize = True
        Me.OPT_ICE_7.Location = New System.Drawing.Point(7, 175)
        Me.OPT_ICE_7.Name = "OPT_ICE_7"
        Me.OPT_ICE_7.Size = New System.Drawing.Size(63, 17)
        Me.OPT_ICE_7.TabIndex = 21
        Me.OPT_ICE_7.TabStop = True
        Me.OPT_ICE_7.Tag = "29"
        Me.OPT_ICE_7.Text = "ICE 029"
        Me.OPT_ICE_7.UseVisualStyleBackColor = True
        '
        'opt_HLS_12
        '
        Me.opt_HLS_12.AutoSize = True
        Me.opt_HLS_12.Location = New System.Drawing.Point(112, 48)
        Me.opt_HLS_12.Name = "opt_HLS_12"
        Me.opt_HLS_12.Size = New System.Drawing.Size(67, 17)
        Me.opt_HLS_12.TabIndex = 13
        Me.opt_HLS_12.TabStop = True
        Me.opt_HLS_12.Tag = "116"
        Me.opt_HLS_12.Text = "HLS 116"
        Me.opt_HLS_12.UseVisualStyleBackColor = True
        '
        'opt_HLS_11
        '
        Me.opt_HLS_11.AutoSize = True
        Me.opt_HLS_11.Location = New System.Drawing.Point(112, 22)
        Me.opt_HLS_11.Name = "opt_HLS_11"
        Me.opt_HLS_11.Size = New System.Drawing.Size(67, 17)
        Me.opt_HLS_11.TabIndex = 12
        Me.opt_HLS_11.TabStop = True
        Me.opt_HLS_11.Tag = "90"
        Me.opt_HLS_11.Text = "HLS 090"
        Me.opt_HLS_11.UseVisualStyleBackColor = True
        '
        'opt_HLS_10
        '
        Me.opt_HLS_10.AutoSize = True
        Me.opt_HLS_10.Location = New System.Drawing.Point(7, 128)
        Me.opt_HLS_10.Name = "opt_HLS_10"
        Me.opt_HLS_10.Size = New System.Drawing.Size(67, 17)
        Me.opt_HLS_10.TabIndex = 11
        Me.opt_HLS_10.TabStop = True
        Me.opt_HLS_10.Tag = "76"
        Me.opt_HLS_10.Text = "HLS 076"
        Me.opt_HLS_10.UseVisualStyleBackColor = True
        '
        'opt_HLS_9
        '
        Me.opt_HLS_9.AutoSize = True
        Me.opt_HLS_9.Location = New System.Drawing.Point(7, 102)
        Me.opt_HLS_9.Name = "opt_HLS_9"
        Me.opt_HLS_9.Size = New System.Drawing.Size(67, 17)
        Me.opt_HLS_9.TabIndex = 10
        Me.opt_HLS_9.TabStop = True
        Me.opt_HLS_9.Tag = "57"
        Me.opt_HLS_9.Text = "HLS 057"
        Me.opt_HLS_9.UseVisualStyleBackColor = True
        '
        'opt_HLS_8
        '
        Me.opt_HLS_8.AutoSize = True
        Me.opt_HLS_8.Location = New System.Drawing.Point(7, 75)
        Me.opt_HLS_8.Name = "opt_HLS_8"
        Me.opt_HLS_8.Size = New System.Drawing.Size(67, 17)
        Me.opt_HLS_8.TabIndex = 9
        Me.opt_HLS_8.TabStop = True
        Me.opt_HLS_8.Tag = "46"
        Me.opt_HLS_8.Text = "HLS 046"
        Me.opt_HLS_8.UseVisualStyleBackColor = True
        '
        'opt_HLS_7
        '
        Me.opt_HLS_7.AutoSize = True
        Me.opt_HLS_7.Location = New System.Drawing.Point(7, 48)
        Me.opt_HLS_7.Name = "opt_HLS_7"
        Me.opt_HLS_7.Size = New System.Drawing.Size(67, 17)
        Me.opt_HLS_7.TabIndex = 8
        Me.opt_HLS_7.TabStop = True
        Me.opt_HLS_7.Tag = "39"
        Me.opt_HLS_7.Text = "HLS 039"
        Me.opt_HLS_7.UseVisualStyleBackColor = True
        '
        'opt_HLS_6
        '
        Me.opt_HLS_6.AutoSize = True
        Me.opt_HLS_6.Location = New System.Drawing.Point(7, 22)
        Me.opt_HLS_6.Name = "opt_HLS_6"
        Me.opt_HLS_6.Size = New System.Drawing.Size(67, 17)
        Me.opt_HLS_6.TabIndex = 7
        Me.opt_HLS_6.TabStop = True
        Me.opt_HLS_6.Tag = "29"
        Me.opt_HLS_6.Text = "HLS 029"
        Me.opt_HLS_6.UseVisualStyleBackColor = True
        '
        'frm_non_usata
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(945, 262)
        Me.Controls.Add(Me.frameSceltaModelli)
        Me.Name = "frm_non_usata"
        Me.Text = "frm_non_usata"
        Me.frameSceltaModelli.ResumeLayout(False)
        Me.frameSceltaModelli.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents frameSceltaModelli As System.Windows.Forms.GroupBox
    Friend WithEvents opt_ICEP_8 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_ICEP_7 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_ICEP_6 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_ICEP_5 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_ICEP_4 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_ICEP_3 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_ICEP_2 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_ICEP_1 As System.Windows.Forms.RadioButton
    Friend WithEvents OPT_ICE_18 As System.Windows.Forms.RadioButton
    Friend WithEvents OPT_ICE_17 As System.Windows.Forms.RadioButton
    Friend WithEvents OPT_ICE_16 As System.Windows.Forms.RadioButton
    Friend WithEvents OPT_ICE_15 As System.Windows.Forms.RadioButton
    Friend WithEvents OPT_ICE_14 As System.Windows.Forms.RadioButton
    Friend WithEvents OPT_ICE_13 As System.Windows.Forms.RadioButton
    Friend WithEvents OPT_ICE_12 As System.Windows.Forms.RadioButton
    Friend WithEvents OPT_ICE_11 As System.Windows.Forms.RadioButton
    Friend WithEvents OPT_ICE_10 As System.Windows.Forms.RadioButton
    Friend WithEvents OPT_ICE_9 As System.Windows.Forms.RadioButton
    Friend WithEvents OPT_ICE_8 As System.Windows.Forms.RadioButton
    Friend WithEvents OPT_ICE_7 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_HLS_12 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_HLS_11 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_HLS_10 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_HLS_9 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_HLS_8 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_HLS_7 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_HLS_6 As System.Windows.Forms.RadioButton
End Class

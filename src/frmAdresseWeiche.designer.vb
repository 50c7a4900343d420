<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAdresseWeiche
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdresseWeiche))
        Me.frmCodierschalter = New System.Windows.Forms.GroupBox
        Me.frmMagAdresse = New System.Windows.Forms.GroupBox
        Me.pbxLED3 = New System.Windows.Forms.PictureBox
        Me.pbxLED2 = New System.Windows.Forms.PictureBox
        Me.pbxLED1 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.btnMagadressenInfo = New System.Windows.Forms.Button
        Me.lblMagAdresse = New System.Windows.Forms.Label
        Me.frm910 = New System.Windows.Forms.GroupBox
        Me.ckb10 = New System.Windows.Forms.CheckBox
        Me.ckb9 = New System.Windows.Forms.CheckBox
        Me.frm78 = New System.Windows.Forms.GroupBox
        Me.ckb8 = New System.Windows.Forms.CheckBox
        Me.ckb7 = New System.Windows.Forms.CheckBox
        Me.frm56 = New System.Windows.Forms.GroupBox
        Me.ckb6 = New System.Windows.Forms.CheckBox
        Me.ckb5 = New System.Windows.Forms.CheckBox
        Me.frm34 = New System.Windows.Forms.GroupBox
        Me.ckb4 = New System.Windows.Forms.CheckBox
        Me.ckb3 = New System.Windows.Forms.CheckBox
        Me.frm12 = New System.Windows.Forms.GroupBox
        Me.ckb2 = New System.Windows.Forms.CheckBox
        Me.ckb1 = New System.Windows.Forms.CheckBox
        Me.frmCodierschalter1 = New System.Windows.Forms.GroupBox
        Me.frm9101 = New System.Windows.Forms.GroupBox
        Me.ckb101 = New System.Windows.Forms.CheckBox
        Me.ckb91 = New System.Windows.Forms.CheckBox
        Me.lblAdresseEingeben = New System.Windows.Forms.Label
        Me.nudMagnetadresse = New System.Windows.Forms.NumericUpDown
        Me.frm781 = New System.Windows.Forms.GroupBox
        Me.ckb81 = New System.Windows.Forms.CheckBox
        Me.ckb71 = New System.Windows.Forms.CheckBox
        Me.frm561 = New System.Windows.Forms.GroupBox
        Me.ckb61 = New System.Windows.Forms.CheckBox
        Me.ckb51 = New System.Windows.Forms.CheckBox
        Me.frm341 = New System.Windows.Forms.GroupBox
        Me.ckb41 = New System.Windows.Forms.CheckBox
        Me.ckb31 = New System.Windows.Forms.CheckBox
        Me.frm121 = New System.Windows.Forms.GroupBox
        Me.ckb21 = New System.Windows.Forms.CheckBox
        Me.ckb11 = New System.Windows.Forms.CheckBox
        Me.frmCodierschalter.SuspendLayout()
        Me.frmMagAdresse.SuspendLayout()
        CType(Me.pbxLED3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLED2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLED1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frm910.SuspendLayout()
        Me.frm78.SuspendLayout()
        Me.frm56.SuspendLayout()
        Me.frm34.SuspendLayout()
        Me.frm12.SuspendLayout()
        Me.frmCodierschalter1.SuspendLayout()
        Me.frm9101.SuspendLayout()
        CType(Me.nudMagnetadresse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frm781.SuspendLayout()
        Me.frm561.SuspendLayout()
        Me.frm341.SuspendLayout()
        Me.frm121.SuspendLayout()
        Me.SuspendLayout()
        '
        'frmCodierschalter
        '
        Me.frmCodierschalter.Controls.Add(Me.frmMagAdresse)
        Me.frmCodierschalter.Controls.Add(Me.btnMagadressenInfo)
        Me.frmCodierschalter.Controls.Add(Me.lblMagAdresse)
        Me.frmCodierschalter.Controls.Add(Me.frm910)
        Me.frmCodierschalter.Controls.Add(Me.frm78)
        Me.frmCodierschalter.Controls.Add(Me.frm56)
        Me.frmCodierschalter.Controls.Add(Me.frm34)
        Me.frmCodierschalter.Controls.Add(Me.frm12)
        Me.frmCodierschalter.Location = New System.Drawing.Point(12, 12)
        Me.frmCodierschalter.Name = "frmCodierschalter"
        Me.frmCodierschalter.Size = New System.Drawing.Size(277, 172)
        Me.frmCodierschalter.TabIndex = 1
        Me.frmCodierschalter.TabStop = False
        Me.frmCodierschalter.Text = "Codierschalter ON"
        '
        'frmMagAdresse
        '
        Me.frmMagAdresse.Controls.Add(Me.pbxLED3)
        Me.frmMagAdresse.Controls.Add(Me.pbxLED2)
        Me.frmMagAdresse.Controls.Add(Me.pbxLED1)
        Me.frmMagAdresse.Controls.Add(Me.PictureBox1)
        Me.frmMagAdresse.Location = New System.Drawing.Point(6, 66)
        Me.frmMagAdresse.Name = "frmMagAdresse"
        Me.frmMagAdresse.Size = New System.Drawing.Size(163, 99)
        Me.frmMagAdresse.TabIndex = 9
        Me.frmMagAdresse.TabStop = False
        Me.frmMagAdresse.Text = "Digitale Magnetartikeladresse"
        '
        'pbxLED3
        '
        Me.pbxLED3.Location = New System.Drawing.Point(16, 24)
        Me.pbxLED3.Name = "pbxLED3"
        Me.pbxLED3.Size = New System.Drawing.Size(40, 60)
        Me.pbxLED3.TabIndex = 11
        Me.pbxLED3.TabStop = False
        '
        'pbxLED2
        '
        Me.pbxLED2.Location = New System.Drawing.Point(61, 24)
        Me.pbxLED2.Name = "pbxLED2"
        Me.pbxLED2.Size = New System.Drawing.Size(40, 60)
        Me.pbxLED2.TabIndex = 10
        Me.pbxLED2.TabStop = False
        '
        'pbxLED1
        '
        Me.pbxLED1.Location = New System.Drawing.Point(106, 24)
        Me.pbxLED1.Name = "pbxLED1"
        Me.pbxLED1.Size = New System.Drawing.Size(40, 60)
        Me.pbxLED1.TabIndex = 9
        Me.pbxLED1.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Black
        Me.PictureBox1.Image = My.Resources.LEDFrame000
        Me.PictureBox1.Location = New System.Drawing.Point(6, 15)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(150, 78)
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'btnMagadressenInfo
        '
        Me.btnMagadressenInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMagadressenInfo.ForeColor = System.Drawing.Color.Yellow
        Me.btnMagadressenInfo.Location = New System.Drawing.Point(223, 66)
        Me.btnMagadressenInfo.Name = "btnMagadressenInfo"
        Me.btnMagadressenInfo.Size = New System.Drawing.Size(48, 21)
        Me.btnMagadressenInfo.TabIndex = 8
        Me.btnMagadressenInfo.Text = "Info"
        Me.btnMagadressenInfo.UseVisualStyleBackColor = True
        '
        'lblMagAdresse
        '
        Me.lblMagAdresse.AutoSize = True
        Me.lblMagAdresse.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMagAdresse.ForeColor = System.Drawing.Color.Red
        Me.lblMagAdresse.Location = New System.Drawing.Point(174, 115)
        Me.lblMagAdresse.Name = "lblMagAdresse"
        Me.lblMagAdresse.Size = New System.Drawing.Size(96, 16)
        Me.lblMagAdresse.TabIndex = 6
        Me.lblMagAdresse.Text = "MagAdresse"
        '
        'frm910
        '
        Me.frm910.Controls.Add(Me.ckb10)
        Me.frm910.Controls.Add(Me.ckb9)
        Me.frm910.Location = New System.Drawing.Point(222, 19)
        Me.frm910.Name = "frm910"
        Me.frm910.Size = New System.Drawing.Size(48, 41)
        Me.frm910.TabIndex = 5
        Me.frm910.TabStop = False
        Me.frm910.Text = "9  10"
        '
        'ckb10
        '
        Me.ckb10.AutoSize = True
        Me.ckb10.Location = New System.Drawing.Point(27, 19)
        Me.ckb10.Name = "ckb10"
        Me.ckb10.Size = New System.Drawing.Size(15, 14)
        Me.ckb10.TabIndex = 1
        Me.ckb10.UseVisualStyleBackColor = True
        '
        'ckb9
        '
        Me.ckb9.AutoSize = True
        Me.ckb9.Location = New System.Drawing.Point(6, 19)
        Me.ckb9.Name = "ckb9"
        Me.ckb9.Size = New System.Drawing.Size(15, 14)
        Me.ckb9.TabIndex = 0
        Me.ckb9.UseVisualStyleBackColor = True
        '
        'frm78
        '
        Me.frm78.Controls.Add(Me.ckb8)
        Me.frm78.Controls.Add(Me.ckb7)
        Me.frm78.Location = New System.Drawing.Point(168, 19)
        Me.frm78.Name = "frm78"
        Me.frm78.Size = New System.Drawing.Size(48, 41)
        Me.frm78.TabIndex = 4
        Me.frm78.TabStop = False
        Me.frm78.Text = "7    8"
        '
        'ckb8
        '
        Me.ckb8.AutoSize = True
        Me.ckb8.Location = New System.Drawing.Point(27, 19)
        Me.ckb8.Name = "ckb8"
        Me.ckb8.Size = New System.Drawing.Size(15, 14)
        Me.ckb8.TabIndex = 1
        Me.ckb8.UseVisualStyleBackColor = True
        '
        'ckb7
        '
        Me.ckb7.AutoSize = True
        Me.ckb7.Location = New System.Drawing.Point(6, 19)
        Me.ckb7.Name = "ckb7"
        Me.ckb7.Size = New System.Drawing.Size(15, 14)
        Me.ckb7.TabIndex = 0
        Me.ckb7.UseVisualStyleBackColor = True
        '
        'frm56
        '
        Me.frm56.Controls.Add(Me.ckb6)
        Me.frm56.Controls.Add(Me.ckb5)
        Me.frm56.Location = New System.Drawing.Point(114, 19)
        Me.frm56.Name = "frm56"
        Me.frm56.Size = New System.Drawing.Size(48, 41)
        Me.frm56.TabIndex = 3
        Me.frm56.TabStop = False
        Me.frm56.Text = "5    6"
        '
        'ckb6
        '
        Me.ckb6.AutoSize = True
        Me.ckb6.Location = New System.Drawing.Point(27, 19)
        Me.ckb6.Name = "ckb6"
        Me.ckb6.Size = New System.Drawing.Size(15, 14)
        Me.ckb6.TabIndex = 1
        Me.ckb6.UseVisualStyleBackColor = True
        '
        'ckb5
        '
        Me.ckb5.AutoSize = True
        Me.ckb5.Location = New System.Drawing.Point(6, 19)
        Me.ckb5.Name = "ckb5"
        Me.ckb5.Size = New System.Drawing.Size(15, 14)
        Me.ckb5.TabIndex = 0
        Me.ckb5.UseVisualStyleBackColor = True
        '
        'frm34
        '
        Me.frm34.Controls.Add(Me.ckb4)
        Me.frm34.Controls.Add(Me.ckb3)
        Me.frm34.Location = New System.Drawing.Point(60, 19)
        Me.frm34.Name = "frm34"
        Me.frm34.Size = New System.Drawing.Size(48, 41)
        Me.frm34.TabIndex = 2
        Me.frm34.TabStop = False
        Me.frm34.Text = "3    4"
        '
        'ckb4
        '
        Me.ckb4.AutoSize = True
        Me.ckb4.Location = New System.Drawing.Point(27, 19)
        Me.ckb4.Name = "ckb4"
        Me.ckb4.Size = New System.Drawing.Size(15, 14)
        Me.ckb4.TabIndex = 1
        Me.ckb4.UseVisualStyleBackColor = True
        '
        'ckb3
        '
        Me.ckb3.AutoSize = True
        Me.ckb3.Location = New System.Drawing.Point(6, 19)
        Me.ckb3.Name = "ckb3"
        Me.ckb3.Size = New System.Drawing.Size(15, 14)
        Me.ckb3.TabIndex = 0
        Me.ckb3.UseVisualStyleBackColor = True
        '
        'frm12
        '
        Me.frm12.Controls.Add(Me.ckb2)
        Me.frm12.Controls.Add(Me.ckb1)
        Me.frm12.Location = New System.Drawing.Point(6, 19)
        Me.frm12.Name = "frm12"
        Me.frm12.Size = New System.Drawing.Size(48, 41)
        Me.frm12.TabIndex = 1
        Me.frm12.TabStop = False
        Me.frm12.Text = "1    2"
        '
        'ckb2
        '
        Me.ckb2.AutoSize = True
        Me.ckb2.Location = New System.Drawing.Point(27, 19)
        Me.ckb2.Name = "ckb2"
        Me.ckb2.Size = New System.Drawing.Size(15, 14)
        Me.ckb2.TabIndex = 1
        Me.ckb2.UseVisualStyleBackColor = True
        '
        'ckb1
        '
        Me.ckb1.AutoSize = True
        Me.ckb1.Location = New System.Drawing.Point(6, 19)
        Me.ckb1.Name = "ckb1"
        Me.ckb1.Size = New System.Drawing.Size(15, 14)
        Me.ckb1.TabIndex = 0
        Me.ckb1.UseVisualStyleBackColor = True
        '
        'frmCodierschalter1
        '
        Me.frmCodierschalter1.Controls.Add(Me.frm9101)
        Me.frmCodierschalter1.Controls.Add(Me.lblAdresseEingeben)
        Me.frmCodierschalter1.Controls.Add(Me.nudMagnetadresse)
        Me.frmCodierschalter1.Controls.Add(Me.frm781)
        Me.frmCodierschalter1.Controls.Add(Me.frm561)
        Me.frmCodierschalter1.Controls.Add(Me.frm341)
        Me.frmCodierschalter1.Controls.Add(Me.frm121)
        Me.frmCodierschalter1.Location = New System.Drawing.Point(12, 204)
        Me.frmCodierschalter1.Name = "frmCodierschalter1"
        Me.frmCodierschalter1.Size = New System.Drawing.Size(277, 106)
        Me.frmCodierschalter1.TabIndex = 9
        Me.frmCodierschalter1.TabStop = False
        Me.frmCodierschalter1.Text = "Codierschalter ON"
        '
        'frm9101
        '
        Me.frm9101.Controls.Add(Me.ckb101)
        Me.frm9101.Controls.Add(Me.ckb91)
        Me.frm9101.Location = New System.Drawing.Point(222, 19)
        Me.frm9101.Name = "frm9101"
        Me.frm9101.Size = New System.Drawing.Size(48, 41)
        Me.frm9101.TabIndex = 9
        Me.frm9101.TabStop = False
        Me.frm9101.Text = "9  10"
        '
        'ckb101
        '
        Me.ckb101.AutoSize = True
        Me.ckb101.Enabled = False
        Me.ckb101.Location = New System.Drawing.Point(27, 19)
        Me.ckb101.Name = "ckb101"
        Me.ckb101.Size = New System.Drawing.Size(15, 14)
        Me.ckb101.TabIndex = 1
        Me.ckb101.UseVisualStyleBackColor = True
        '
        'ckb91
        '
        Me.ckb91.AutoSize = True
        Me.ckb91.Enabled = False
        Me.ckb91.Location = New System.Drawing.Point(6, 19)
        Me.ckb91.Name = "ckb91"
        Me.ckb91.Size = New System.Drawing.Size(15, 14)
        Me.ckb91.TabIndex = 0
        Me.ckb91.UseVisualStyleBackColor = True
        '
        'lblAdresseEingeben
        '
        Me.lblAdresseEingeben.AutoSize = True
        Me.lblAdresseEingeben.Location = New System.Drawing.Point(6, 75)
        Me.lblAdresseEingeben.Name = "lblAdresseEingeben"
        Me.lblAdresseEingeben.Size = New System.Drawing.Size(196, 13)
        Me.lblAdresseEingeben.TabIndex = 8
        Me.lblAdresseEingeben.Text = "Digitale Magnetartikeladresse einstellen:"
        '
        'nudMagnetadresse
        '
        Me.nudMagnetadresse.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudMagnetadresse.Location = New System.Drawing.Point(208, 68)
        Me.nudMagnetadresse.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudMagnetadresse.Name = "nudMagnetadresse"
        Me.nudMagnetadresse.ReadOnly = True
        Me.nudMagnetadresse.Size = New System.Drawing.Size(61, 26)
        Me.nudMagnetadresse.TabIndex = 7
        '
        'frm781
        '
        Me.frm781.Controls.Add(Me.ckb81)
        Me.frm781.Controls.Add(Me.ckb71)
        Me.frm781.Location = New System.Drawing.Point(168, 19)
        Me.frm781.Name = "frm781"
        Me.frm781.Size = New System.Drawing.Size(48, 41)
        Me.frm781.TabIndex = 3
        Me.frm781.TabStop = False
        Me.frm781.Text = "7    8"
        '
        'ckb81
        '
        Me.ckb81.AutoSize = True
        Me.ckb81.Enabled = False
        Me.ckb81.Location = New System.Drawing.Point(27, 19)
        Me.ckb81.Name = "ckb81"
        Me.ckb81.Size = New System.Drawing.Size(15, 14)
        Me.ckb81.TabIndex = 1
        Me.ckb81.UseVisualStyleBackColor = True
        '
        'ckb71
        '
        Me.ckb71.AutoSize = True
        Me.ckb71.Enabled = False
        Me.ckb71.Location = New System.Drawing.Point(6, 19)
        Me.ckb71.Name = "ckb71"
        Me.ckb71.Size = New System.Drawing.Size(15, 14)
        Me.ckb71.TabIndex = 0
        Me.ckb71.UseVisualStyleBackColor = True
        '
        'frm561
        '
        Me.frm561.Controls.Add(Me.ckb61)
        Me.frm561.Controls.Add(Me.ckb51)
        Me.frm561.Location = New System.Drawing.Point(114, 19)
        Me.frm561.Name = "frm561"
        Me.frm561.Size = New System.Drawing.Size(48, 41)
        Me.frm561.TabIndex = 2
        Me.frm561.TabStop = False
        Me.frm561.Text = "5    6"
        '
        'ckb61
        '
        Me.ckb61.AutoSize = True
        Me.ckb61.Enabled = False
        Me.ckb61.Location = New System.Drawing.Point(27, 19)
        Me.ckb61.Name = "ckb61"
        Me.ckb61.Size = New System.Drawing.Size(15, 14)
        Me.ckb61.TabIndex = 1
        Me.ckb61.UseVisualStyleBackColor = True
        '
        'ckb51
        '
        Me.ckb51.AutoSize = True
        Me.ckb51.Enabled = False
        Me.ckb51.Location = New System.Drawing.Point(6, 19)
        Me.ckb51.Name = "ckb51"
        Me.ckb51.Size = New System.Drawing.Size(15, 14)
        Me.ckb51.TabIndex = 0
        Me.ckb51.UseVisualStyleBackColor = True
        '
        'frm341
        '
        Me.frm341.Controls.Add(Me.ckb41)
        Me.frm341.Controls.Add(Me.ckb31)
        Me.frm341.Location = New System.Drawing.Point(60, 19)
        Me.frm341.Name = "frm341"
        Me.frm341.Size = New System.Drawing.Size(48, 41)
        Me.frm341.TabIndex = 1
        Me.frm341.TabStop = False
        Me.frm341.Text = "3    4"
        '
        'ckb41
        '
        Me.ckb41.AutoSize = True
        Me.ckb41.Enabled = False
        Me.ckb41.Location = New System.Drawing.Point(27, 19)
        Me.ckb41.Name = "ckb41"
        Me.ckb41.Size = New System.Drawing.Size(15, 14)
        Me.ckb41.TabIndex = 1
        Me.ckb41.UseVisualStyleBackColor = True
        '
        'ckb31
        '
        Me.ckb31.AutoSize = True
        Me.ckb31.Enabled = False
        Me.ckb31.Location = New System.Drawing.Point(6, 19)
        Me.ckb31.Name = "ckb31"
        Me.ckb31.Size = New System.Drawing.Size(15, 14)
        Me.ckb31.TabIndex = 0
        Me.ckb31.UseVisualStyleBackColor = True
        '
        'frm121
        '
        Me.frm121.Controls.Add(Me.ckb21)
        Me.frm121.Controls.Add(Me.ckb11)
        Me.frm121.Location = New System.Drawing.Point(6, 19)
        Me.frm121.Name = "frm121"
        Me.frm121.Size = New System.Drawing.Size(48, 41)
        Me.frm121.TabIndex = 0
        Me.frm121.TabStop = False
        Me.frm121.Text = "1    2"
        '
        'ckb21
        '
        Me.ckb21.AutoSize = True
        Me.ckb21.Enabled = False
        Me.ckb21.Location = New System.Drawing.Point(27, 19)
        Me.ckb21.Name = "ckb21"
        Me.ckb21.Size = New System.Drawing.Size(15, 14)
        Me.ckb21.TabIndex = 1
        Me.ckb21.UseVisualStyleBackColor = True
        '
        'ckb11
        '
        Me.ckb11.AutoSize = True
        Me.ckb11.Enabled = False
        Me.ckb11.Location = New System.Drawing.Point(6, 19)
        Me.ckb11.Name = "ckb11"
        Me.ckb11.Size = New System.Drawing.Size(15, 14)
        Me.ckb11.TabIndex = 0
        Me.ckb11.UseVisualStyleBackColor = True
        '
        'frmAdresseWeiche
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(302, 323)
        Me.Controls.Add(Me.frmCodierschalter1)
        Me.Controls.Add(Me.frmCodierschalter)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(310, 350)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(310, 350)
        Me.Name = "frmAdresseWeiche"
        Me.Text = "Codierschalter Dig.-Magnetartikeladressen"
        Me.frmCodierschalter.ResumeLayout(False)
        Me.frmCodierschalter.PerformLayout()
        Me.frmMagAdresse.ResumeLayout(False)
        CType(Me.pbxLED3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLED2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLED1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frm910.ResumeLayout(False)
        Me.frm910.PerformLayout()
        Me.frm78.ResumeLayout(False)
        Me.frm78.PerformLayout()
        Me.frm56.ResumeLayout(False)
        Me.frm56.PerformLayout()
        Me.frm34.ResumeLayout(False)
        Me.frm34.PerformLayout()
        Me.frm12.ResumeLayout(False)
        Me.frm12.PerformLayout()
        Me.frmCodierschalter1.ResumeLayout(False)
        Me.frmCodierschalter1.PerformLayout()
        Me.frm9101.ResumeLayout(False)
        Me.frm9101.PerformLayout()
        CType(Me.nudMagnetadresse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frm781.ResumeLayout(False)
        Me.frm781.PerformLayout()
        Me.frm561.ResumeLayout(False)
        Me.frm561.PerformLayout()
        Me.frm341.ResumeLayout(False)
        Me.frm341.PerformLayout()
        Me.frm121.ResumeLayout(False)
        Me.frm121.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents frmCodierschalter As System.Windows.Forms.GroupBox
    Friend WithEvents frmMagAdresse As System.Windows.Forms.GroupBox
    Friend WithEvents pbxLED3 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLED2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLED1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnMagadressenInfo As System.Windows.Forms.Button
    Friend WithEvents lblMagAdresse As System.Windows.Forms.Label
    Friend WithEvents frm910 As System.Windows.Forms.GroupBox
    Friend WithEvents ckb10 As System.Windows.Forms.CheckBox
    Friend WithEvents ckb9 As System.Windows.Forms.CheckBox
    Friend WithEvents frm78 As System.Windows.Forms.GroupBox
    Friend WithEvents ckb8 As System.Windows.Forms.CheckBox
    Friend WithEvents ckb7 As System.Windows.Forms.CheckBox
    Friend WithEvents frm56 As System.Windows.Forms.GroupBox
    Friend WithEvents ckb6 As System.Windows.Forms.CheckBox
    Friend WithEvents ckb5 As System.Windows.Forms.CheckBox
    Friend WithEvents frm34 As System.Windows.Forms.GroupBox
    Friend WithEvents ckb4 As System.Windows.Forms.CheckBox
    Friend WithEvents ckb3 As System.Windows.Forms.CheckBox
    Friend WithEvents frm12 As System.Windows.Forms.GroupBox
    Friend WithEvents ckb2 As System.Windows.Forms.CheckBox
    Friend WithEvents ckb1 As System.Windows.Forms.CheckBox
    Friend WithEvents frmCodierschalter1 As System.Windows.Forms.GroupBox
    Friend WithEvents frm9101 As System.Windows.Forms.GroupBox
    Friend WithEvents ckb101 As System.Windows.Forms.CheckBox
    Friend WithEvents ckb91 As System.Windows.Forms.CheckBox
    Friend WithEvents lblAdresseEingeben As System.Windows.Forms.Label
    Friend WithEvents nudMagnetadresse As System.Windows.Forms.NumericUpDown
    Friend WithEvents frm781 As System.Windows.Forms.GroupBox
    Friend WithEvents ckb81 As System.Windows.Forms.CheckBox
    Friend WithEvents ckb71 As System.Windows.Forms.CheckBox
    Friend WithEvents frm561 As System.Windows.Forms.GroupBox
    Friend WithEvents ckb61 As System.Windows.Forms.CheckBox
    Friend WithEvents ckb51 As System.Windows.Forms.CheckBox
    Friend WithEvents frm341 As System.Windows.Forms.GroupBox
    Friend WithEvents ckb41 As System.Windows.Forms.CheckBox
    Friend WithEvents ckb31 As System.Windows.Forms.CheckBox
    Friend WithEvents frm121 As System.Windows.Forms.GroupBox
    Friend WithEvents ckb21 As System.Windows.Forms.CheckBox
    Friend WithEvents ckb11 As System.Windows.Forms.CheckBox
End Class

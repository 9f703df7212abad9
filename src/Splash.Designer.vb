<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Splash
	Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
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

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Splash))
        Me.TimerSplash = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnAVRModules = New System.Windows.Forms.Button()
        Me.btnGo = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.rbSerial = New System.Windows.Forms.RadioButton()
        Me.rbTCP_IP = New System.Windows.Forms.RadioButton()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.label4 = New System.Windows.Forms.Label()
        Me.label3 = New System.Windows.Forms.Label()
        Me.label2 = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.timerForClose = New System.Windows.Forms.Timer(Me.components)
        Me.lblDay = New System.Windows.Forms.Label()
        Me.TimerForOpen = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TimerSplash
        '
        Me.TimerSplash.Interval = 20000
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.btnAVRModules)
        Me.Panel1.Controls.Add(Me.btnGo)
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Controls.Add(Me.rbSerial)
        Me.Panel1.Controls.Add(Me.rbTCP_IP)
        Me.Panel1.Location = New System.Drawing.Point(50, 213)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(486, 118)
        Me.Panel1.TabIndex = 220
        '
        'btnAVRModules
        '
        Me.btnAVRModules.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.btnAVRModules.Location = New System.Drawing.Point(174, 45)
        Me.btnAVRModules.Name = "btnAVRModules"
        Me.btnAVRModules.Size = New System.Drawing.Size(130, 43)
        Me.btnAVRModules.TabIndex = 213
        Me.btnAVRModules.Text = "AVR Modules"
        Me.btnAVRModules.UseVisualStyleBackColor = True
        '
        'btnGo
        '
        Me.btnGo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGo.Location = New System.Drawing.Point(40, 45)
        Me.btnGo.Name = "btnGo"
        Me.btnGo.Size = New System.Drawing.Size(130, 43)
        Me.btnGo.TabIndex = 211
        Me.btnGo.Text = "RTU Tester"
        Me.btnGo.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(308, 45)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(130, 43)
        Me.btnCancel.TabIndex = 212
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'rbSerial
        '
        Me.rbSerial.AutoSize = True
        Me.rbSerial.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbSerial.ForeColor = System.Drawing.Color.White
        Me.rbSerial.Location = New System.Drawing.Point(131, 7)
        Me.rbSerial.Name = "rbSerial"
        Me.rbSerial.Size = New System.Drawing.Size(69, 25)
        Me.rbSerial.TabIndex = 209
        Me.rbSerial.Text = "Serial"
        Me.rbSerial.UseVisualStyleBackColor = True
        '
        'rbTCP_IP
        '
        Me.rbTCP_IP.AutoSize = True
        Me.rbTCP_IP.Checked = True
        Me.rbTCP_IP.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbTCP_IP.ForeColor = System.Drawing.Color.White
        Me.rbTCP_IP.Location = New System.Drawing.Point(262, 7)
        Me.rbTCP_IP.Name = "rbTCP_IP"
        Me.rbTCP_IP.Size = New System.Drawing.Size(86, 25)
        Me.rbTCP_IP.TabIndex = 210
        Me.rbTCP_IP.TabStop = True
        Me.rbTCP_IP.Text = "TCP / IP"
        Me.rbTCP_IP.UseVisualStyleBackColor = True
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.ForeColor = System.Drawing.Color.White
        Me.lblVersion.Location = New System.Drawing.Point(515, 179)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(0, 19)
        Me.lblVersion.TabIndex = 219
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label4.ForeColor = System.Drawing.Color.White
        Me.label4.Location = New System.Drawing.Point(10, 160)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(217, 42)
        Me.label4.TabIndex = 218
        Me.label4.Text = "RTU Tester"
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label3.ForeColor = System.Drawing.Color.White
        Me.label3.Location = New System.Drawing.Point(384, 179)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(136, 19)
        Me.label3.TabIndex = 217
        Me.label3.Text = "development By"
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Font = New System.Drawing.Font("Segoe Print", 21.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label2.ForeColor = System.Drawing.Color.White
        Me.label2.Location = New System.Drawing.Point(227, 68)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(223, 34)
        Me.label2.TabIndex = 216
        Me.label2.Text = "MfgControl AVR"
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Font = New System.Drawing.Font("Segoe Print", 24.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.ForeColor = System.Drawing.Color.White
        Me.label1.Location = New System.Drawing.Point(213, 24)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(248, 36)
        Me.label1.TabIndex = 215
        Me.label1.Text = "ZalvoVel"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 214
        Me.PictureBox1.TabStop = False
        '
        'timerForClose
        '
        Me.timerForClose.Interval = 60000
        '
        'lblDay
        '
        Me.lblDay.AutoSize = True
        Me.lblDay.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay.ForeColor = System.Drawing.Color.Blue
        Me.lblDay.Location = New System.Drawing.Point(197, 139)
        Me.lblDay.Name = "lblDay"
        Me.lblDay.Size = New System.Drawing.Size(0, 17)
        Me.lblDay.TabIndex = 222
        '
        'TimerForOpen
        '
        Me.TimerForOpen.Interval = 1000
        '
        'Splash
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(588, 343)
        Me.Controls.Add(Me.lblDay)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Splash"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Splash"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TimerSplash As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Friend WithEvents btnGo As System.Windows.Forms.Button
	Friend WithEvents btnCancel As System.Windows.Forms.Button
	Friend WithEvents rbSerial As System.Windows.Forms.RadioButton
	Friend WithEvents rbTCP_IP As System.Windows.Forms.RadioButton
	Friend WithEvents lblVersion As System.Windows.Forms.Label
	Private WithEvents label4 As System.Windows.Forms.Label
	Private WithEvents label3 As System.Windows.Forms.Label
	Private WithEvents label2 As System.Windows.Forms.Label
	Private WithEvents label1 As System.Windows.Forms.Label
	Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents timerForClose As System.Windows.Forms.Timer
    Private WithEvents lblDay As System.Windows.Forms.Label
    Friend WithEvents TimerForOpen As System.Windows.Forms.Timer
    Friend WithEvents btnAVRModules As System.Windows.Forms.Button
End Class

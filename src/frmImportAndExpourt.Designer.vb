<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImportAndExpourt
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImportAndExpourt))
        Me.timerForConnect = New System.Windows.Forms.Timer(Me.components)
        Me.toolTipHint = New System.Windows.Forms.ToolTip(Me.components)
        Me.ControlPanel = New System.Windows.Forms.Panel()
        Me.LblEnd = New System.Windows.Forms.Label()
        Me.lblEndAddress = New System.Windows.Forms.Label()
        Me.ChbWriteCalibrationValues = New System.Windows.Forms.CheckBox()
        Me.lblStartAddress = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.LblStart = New System.Windows.Forms.Label()
        Me.txtSerialNumber = New System.Windows.Forms.TextBox()
        Me.imgConnect = New System.Windows.Forms.PictureBox()
        Me.miniToolStrip = New System.Windows.Forms.StatusStrip()
        Me.lbStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MainPanel = New System.Windows.Forms.Panel()
        Me.btnSend = New System.Windows.Forms.Button()
        Me.btnGet = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.picDevice = New System.Windows.Forms.PictureBox()
        Me.withoutMovePanel = New System.Windows.Forms.Panel()
        Me.movePanel = New System.Windows.Forms.Panel()
        Me.lbl9 = New System.Windows.Forms.Label()
        Me.lbl8 = New System.Windows.Forms.Label()
        Me.lbl7 = New System.Windows.Forms.Label()
        Me.lbl6 = New System.Windows.Forms.Label()
        Me.lbl5 = New System.Windows.Forms.Label()
        Me.lbl4 = New System.Windows.Forms.Label()
        Me.lbl3 = New System.Windows.Forms.Label()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.lbl0 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.statusStrip = New System.Windows.Forms.StatusStrip()
        Me.lblGatData = New System.Windows.Forms.ToolStripStatusLabel()
        Me.timerExOrIm = New System.Windows.Forms.Timer(Me.components)
        Me.ControlPanel.SuspendLayout()
        CType(Me.imgConnect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainPanel.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.picDevice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.withoutMovePanel.SuspendLayout()
        Me.movePanel.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.statusStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'timerForConnect
        '
        Me.timerForConnect.Interval = 1000
        '
        'ControlPanel
        '
        Me.ControlPanel.BackColor = System.Drawing.Color.Gray
        Me.ControlPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ControlPanel.Controls.Add(Me.LblEnd)
        Me.ControlPanel.Controls.Add(Me.lblEndAddress)
        Me.ControlPanel.Controls.Add(Me.ChbWriteCalibrationValues)
        Me.ControlPanel.Controls.Add(Me.lblStartAddress)
        Me.ControlPanel.Controls.Add(Me.Label13)
        Me.ControlPanel.Controls.Add(Me.LblStart)
        Me.ControlPanel.Controls.Add(Me.txtSerialNumber)
        Me.ControlPanel.Controls.Add(Me.imgConnect)
        Me.ControlPanel.Location = New System.Drawing.Point(0, 0)
        Me.ControlPanel.Name = "ControlPanel"
        Me.ControlPanel.Size = New System.Drawing.Size(885, 38)
        Me.ControlPanel.TabIndex = 128
        '
        'LblEnd
        '
        Me.LblEnd.AutoSize = True
        Me.LblEnd.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEnd.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.LblEnd.Location = New System.Drawing.Point(722, 8)
        Me.LblEnd.Name = "LblEnd"
        Me.LblEnd.Size = New System.Drawing.Size(36, 19)
        Me.LblEnd.TabIndex = 225
        Me.LblEnd.Text = "End:"
        '
        'lblEndAddress
        '
        Me.lblEndAddress.AutoSize = True
        Me.lblEndAddress.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEndAddress.ForeColor = System.Drawing.Color.Green
        Me.lblEndAddress.Location = New System.Drawing.Point(755, 8)
        Me.lblEndAddress.Name = "lblEndAddress"
        Me.lblEndAddress.Size = New System.Drawing.Size(0, 19)
        Me.lblEndAddress.TabIndex = 225
        '
        'ChbWriteCalibrationValues
        '
        Me.ChbWriteCalibrationValues.AutoSize = True
        Me.ChbWriteCalibrationValues.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChbWriteCalibrationValues.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.ChbWriteCalibrationValues.Location = New System.Drawing.Point(348, 7)
        Me.ChbWriteCalibrationValues.Name = "ChbWriteCalibrationValues"
        Me.ChbWriteCalibrationValues.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ChbWriteCalibrationValues.Size = New System.Drawing.Size(177, 23)
        Me.ChbWriteCalibrationValues.TabIndex = 227
        Me.ChbWriteCalibrationValues.Text = "Write Calibration Values"
        Me.ChbWriteCalibrationValues.UseVisualStyleBackColor = True
        '
        'lblStartAddress
        '
        Me.lblStartAddress.AutoSize = True
        Me.lblStartAddress.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStartAddress.ForeColor = System.Drawing.Color.Green
        Me.lblStartAddress.Location = New System.Drawing.Point(676, 8)
        Me.lblStartAddress.Name = "lblStartAddress"
        Me.lblStartAddress.Size = New System.Drawing.Size(0, 19)
        Me.lblStartAddress.TabIndex = 225
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label13.Location = New System.Drawing.Point(13, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 19)
        Me.Label13.TabIndex = 226
        Me.Label13.Text = "Serial Number:"
        '
        'LblStart
        '
        Me.LblStart.AutoSize = True
        Me.LblStart.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblStart.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.LblStart.Location = New System.Drawing.Point(635, 8)
        Me.LblStart.Name = "LblStart"
        Me.LblStart.Size = New System.Drawing.Size(41, 19)
        Me.LblStart.TabIndex = 225
        Me.LblStart.Text = "Start:"
        '
        'txtSerialNumber
        '
        Me.txtSerialNumber.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSerialNumber.Location = New System.Drawing.Point(114, 3)
        Me.txtSerialNumber.Name = "txtSerialNumber"
        Me.txtSerialNumber.Size = New System.Drawing.Size(153, 29)
        Me.txtSerialNumber.TabIndex = 223
        '
        'imgConnect
        '
        Me.imgConnect.BackColor = System.Drawing.Color.Transparent
        Me.imgConnect.Image = Global.App.Images.ImageResources.BitmapResource10()
        Me.imgConnect.Location = New System.Drawing.Point(842, 5)
        Me.imgConnect.Name = "imgConnect"
        Me.imgConnect.Size = New System.Drawing.Size(26, 26)
        Me.imgConnect.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgConnect.TabIndex = 125
        Me.imgConnect.TabStop = False
        '
        'miniToolStrip
        '
        Me.miniToolStrip.AutoSize = False
        Me.miniToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.miniToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.miniToolStrip.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.miniToolStrip.Location = New System.Drawing.Point(886, 23)
        Me.miniToolStrip.Name = "miniToolStrip"
        Me.miniToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.miniToolStrip.Size = New System.Drawing.Size(884, 22)
        Me.miniToolStrip.TabIndex = 134
        '
        'lbStatus
        '
        Me.lbStatus.BackColor = System.Drawing.Color.Transparent
        Me.lbStatus.ForeColor = System.Drawing.Color.Black
        Me.lbStatus.Name = "lbStatus"
        Me.lbStatus.Size = New System.Drawing.Size(0, 30)
        '
        'MainPanel
        '
        Me.MainPanel.Controls.Add(Me.btnSend)
        Me.MainPanel.Controls.Add(Me.btnGet)
        Me.MainPanel.Controls.Add(Me.Panel2)
        Me.MainPanel.Controls.Add(Me.Panel4)
        Me.MainPanel.Controls.Add(Me.withoutMovePanel)
        Me.MainPanel.Location = New System.Drawing.Point(3, 38)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(879, 229)
        Me.MainPanel.TabIndex = 218
        '
        'btnSend
        '
        Me.btnSend.BackColor = System.Drawing.Color.SeaGreen
        Me.btnSend.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnSend.Location = New System.Drawing.Point(19, 30)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(421, 44)
        Me.btnSend.TabIndex = 222
        Me.btnSend.Text = "SEND"
        Me.btnSend.UseVisualStyleBackColor = False
        '
        'btnGet
        '
        Me.btnGet.BackColor = System.Drawing.Color.SeaGreen
        Me.btnGet.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnGet.Location = New System.Drawing.Point(441, 30)
        Me.btnGet.Name = "btnGet"
        Me.btnGet.Size = New System.Drawing.Size(421, 44)
        Me.btnGet.TabIndex = 221
        Me.btnGet.Text = "GET"
        Me.btnGet.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Location = New System.Drawing.Point(19, 80)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(171, 137)
        Me.Panel2.TabIndex = 218
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = Global.App.Images.ImageResources.BitmapResource04()
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(167, 133)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.picDevice)
        Me.Panel4.Location = New System.Drawing.Point(690, 80)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(171, 137)
        Me.Panel4.TabIndex = 219
        '
        'picDevice
        '
        Me.picDevice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picDevice.Location = New System.Drawing.Point(0, 0)
        Me.picDevice.Name = "picDevice"
        Me.picDevice.Size = New System.Drawing.Size(167, 133)
        Me.picDevice.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picDevice.TabIndex = 0
        Me.picDevice.TabStop = False
        '
        'withoutMovePanel
        '
        Me.withoutMovePanel.BackColor = System.Drawing.Color.DimGray
        Me.withoutMovePanel.Controls.Add(Me.movePanel)
        Me.withoutMovePanel.Location = New System.Drawing.Point(190, 80)
        Me.withoutMovePanel.Name = "withoutMovePanel"
        Me.withoutMovePanel.Size = New System.Drawing.Size(500, 137)
        Me.withoutMovePanel.TabIndex = 220
        Me.withoutMovePanel.Visible = False
        '
        'movePanel
        '
        Me.movePanel.BackColor = System.Drawing.Color.Gray
        Me.movePanel.Controls.Add(Me.lbl9)
        Me.movePanel.Controls.Add(Me.lbl8)
        Me.movePanel.Controls.Add(Me.lbl7)
        Me.movePanel.Controls.Add(Me.lbl6)
        Me.movePanel.Controls.Add(Me.lbl5)
        Me.movePanel.Controls.Add(Me.lbl4)
        Me.movePanel.Controls.Add(Me.lbl3)
        Me.movePanel.Controls.Add(Me.lbl2)
        Me.movePanel.Controls.Add(Me.lbl1)
        Me.movePanel.Controls.Add(Me.lbl0)
        Me.movePanel.Location = New System.Drawing.Point(500, 0)
        Me.movePanel.Name = "movePanel"
        Me.movePanel.Size = New System.Drawing.Size(40, 137)
        Me.movePanel.TabIndex = 0
        '
        'lbl9
        '
        Me.lbl9.AutoSize = True
        Me.lbl9.Location = New System.Drawing.Point(13, 121)
        Me.lbl9.Name = "lbl9"
        Me.lbl9.Size = New System.Drawing.Size(13, 13)
        Me.lbl9.TabIndex = 9
        Me.lbl9.Text = "0"
        '
        'lbl8
        '
        Me.lbl8.AutoSize = True
        Me.lbl8.Location = New System.Drawing.Point(13, 108)
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Size = New System.Drawing.Size(13, 13)
        Me.lbl8.TabIndex = 8
        Me.lbl8.Text = "0"
        '
        'lbl7
        '
        Me.lbl7.AutoSize = True
        Me.lbl7.Location = New System.Drawing.Point(13, 95)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Size = New System.Drawing.Size(13, 13)
        Me.lbl7.TabIndex = 7
        Me.lbl7.Text = "0"
        '
        'lbl6
        '
        Me.lbl6.AutoSize = True
        Me.lbl6.Location = New System.Drawing.Point(13, 82)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(13, 13)
        Me.lbl6.TabIndex = 6
        Me.lbl6.Text = "0"
        '
        'lbl5
        '
        Me.lbl5.AutoSize = True
        Me.lbl5.Location = New System.Drawing.Point(13, 69)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(13, 13)
        Me.lbl5.TabIndex = 5
        Me.lbl5.Text = "0"
        '
        'lbl4
        '
        Me.lbl4.AutoSize = True
        Me.lbl4.Location = New System.Drawing.Point(13, 56)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(13, 13)
        Me.lbl4.TabIndex = 4
        Me.lbl4.Text = "0"
        '
        'lbl3
        '
        Me.lbl3.AutoSize = True
        Me.lbl3.Location = New System.Drawing.Point(13, 43)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(13, 13)
        Me.lbl3.TabIndex = 3
        Me.lbl3.Text = "0"
        '
        'lbl2
        '
        Me.lbl2.AutoSize = True
        Me.lbl2.Location = New System.Drawing.Point(13, 30)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(13, 13)
        Me.lbl2.TabIndex = 2
        Me.lbl2.Text = "0"
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.Location = New System.Drawing.Point(13, 17)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(13, 13)
        Me.lbl1.TabIndex = 1
        Me.lbl1.Text = "0"
        '
        'lbl0
        '
        Me.lbl0.AutoSize = True
        Me.lbl0.Location = New System.Drawing.Point(13, 4)
        Me.lbl0.Name = "lbl0"
        Me.lbl0.Size = New System.Drawing.Size(13, 13)
        Me.lbl0.TabIndex = 0
        Me.lbl0.Text = "0"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.MainPanel)
        Me.Panel1.Controls.Add(Me.statusStrip)
        Me.Panel1.Controls.Add(Me.ControlPanel)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(886, 304)
        Me.Panel1.TabIndex = 2
        '
        'statusStrip
        '
        Me.statusStrip.AutoSize = False
        Me.statusStrip.BackColor = System.Drawing.Color.Transparent
        Me.statusStrip.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lbStatus, Me.lblGatData})
        Me.statusStrip.Location = New System.Drawing.Point(0, 267)
        Me.statusStrip.Name = "statusStrip"
        Me.statusStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.statusStrip.Size = New System.Drawing.Size(884, 35)
        Me.statusStrip.TabIndex = 134
        '
        'lblGatData
        '
        Me.lblGatData.ForeColor = System.Drawing.Color.LightGreen
        Me.lblGatData.Name = "lblGatData"
        Me.lblGatData.Size = New System.Drawing.Size(0, 30)
        '
        'timerExOrIm
        '
        Me.timerExOrIm.Interval = 200
        '
        'frmImportAndExpourt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(886, 304)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(902, 343)
        Me.MinimumSize = New System.Drawing.Size(902, 343)
        Me.Name = "frmImportAndExpourt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ControlPanel.ResumeLayout(False)
        Me.ControlPanel.PerformLayout()
        CType(Me.imgConnect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainPanel.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        CType(Me.picDevice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.withoutMovePanel.ResumeLayout(False)
        Me.movePanel.ResumeLayout(False)
        Me.movePanel.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.statusStrip.ResumeLayout(False)
        Me.statusStrip.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents timerForConnect As System.Windows.Forms.Timer
    Friend WithEvents panlOpenDialog As System.Windows.Forms.Panel
    Friend WithEvents btnFileDialog As System.Windows.Forms.Button
    Friend WithEvents txtLocation As System.Windows.Forms.TextBox
    Friend WithEvents toolTipHint As System.Windows.Forms.ToolTip
    Friend WithEvents ControlPanel As System.Windows.Forms.Panel
    Friend WithEvents imgConnect As System.Windows.Forms.PictureBox
    Friend WithEvents miniToolStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents lbStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents ChbWriteCalibrationValues As System.Windows.Forms.CheckBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtSerialNumber As System.Windows.Forms.TextBox
    Friend WithEvents btnSend As System.Windows.Forms.Button
    Friend WithEvents btnGet As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents picDevice As System.Windows.Forms.PictureBox
    Friend WithEvents withoutMovePanel As System.Windows.Forms.Panel
    Friend WithEvents movePanel As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Private WithEvents statusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents LblEnd As System.Windows.Forms.Label
    Friend WithEvents lblEndAddress As System.Windows.Forms.Label
    Friend WithEvents lblStartAddress As System.Windows.Forms.Label
    Friend WithEvents LblStart As System.Windows.Forms.Label
    Friend WithEvents timerExOrIm As System.Windows.Forms.Timer
    Friend WithEvents lbl9 As System.Windows.Forms.Label
    Friend WithEvents lbl8 As System.Windows.Forms.Label
    Friend WithEvents lbl7 As System.Windows.Forms.Label
    Friend WithEvents lbl6 As System.Windows.Forms.Label
    Friend WithEvents lbl5 As System.Windows.Forms.Label
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents lbl0 As System.Windows.Forms.Label
    Friend WithEvents lblGatData As System.Windows.Forms.ToolStripStatusLabel
End Class

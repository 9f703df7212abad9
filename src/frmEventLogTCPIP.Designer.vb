<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEventLogTCPIP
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEventLogTCPIP))
        Me.timerForScan = New System.Windows.Forms.Timer(Me.components)
        Me.panlAIGraph = New System.Windows.Forms.Panel()
        Me.tableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.pnlGraph = New System.Windows.Forms.Panel()
        Me.listViewAIs = New System.Windows.Forms.ListView()
        Me.colAI = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnGraph = New System.Windows.Forms.Button()
        Me.panlOpenDialog = New System.Windows.Forms.Panel()
        Me.btnFileDialog = New System.Windows.Forms.Button()
        Me.txtLocation = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.ControlPanel = New System.Windows.Forms.Panel()
        Me.cmbEventLog = New System.Windows.Forms.ComboBox()
        Me.imgConnect = New System.Windows.Forms.PictureBox()
        Me.btnGet = New System.Windows.Forms.Button()
        Me.txtFileNumber = New System.Windows.Forms.TextBox()
        Me.txtRecoedLenght = New System.Windows.Forms.TextBox()
        Me.lblFileNumber = New System.Windows.Forms.Label()
        Me.txtRecordNumber = New System.Windows.Forms.TextBox()
        Me.lblRecordNumber = New System.Windows.Forms.Label()
        Me.lblRecoedLenght = New System.Windows.Forms.Label()
        Me.toolTipHint = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.statusStrip = New System.Windows.Forms.StatusStrip()
        Me.NumberOfData = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripProgressBar = New System.Windows.Forms.ToolStripProgressBar()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.panlDI = New System.Windows.Forms.Panel()
        Me.DI = New System.Windows.Forms.Panel()
        Me.panlFilter = New System.Windows.Forms.Panel()
        Me.txtDate = New System.Windows.Forms.TextBox()
        Me.txtTime = New System.Windows.Forms.TextBox()
        Me.cmbDescription = New System.Windows.Forms.ComboBox()
        Me.cmbStatus = New System.Windows.Forms.ComboBox()
        Me.cmbState = New System.Windows.Forms.ComboBox()
        Me.cmbPointNo = New System.Windows.Forms.ComboBox()
        Me.cmbType = New System.Windows.Forms.ComboBox()
        Me.dgvDILog = New System.Windows.Forms.DataGridView()
        Me.picFilter = New System.Windows.Forms.PictureBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.panlAI = New System.Windows.Forms.Panel()
        Me.panlDataGrid = New System.Windows.Forms.Panel()
        Me.dgvAILog = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.panlAIGraph.SuspendLayout
        Me.tableLayoutPanel2.SuspendLayout
        Me.panlOpenDialog.SuspendLayout
        Me.Panel3.SuspendLayout
        Me.ControlPanel.SuspendLayout
        CType(Me.imgConnect,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel1.SuspendLayout
        Me.statusStrip.SuspendLayout
        Me.Panel5.SuspendLayout
        Me.TabControl.SuspendLayout
        Me.TabPage1.SuspendLayout
        Me.panlDI.SuspendLayout
        Me.DI.SuspendLayout
        Me.panlFilter.SuspendLayout
        CType(Me.dgvDILog,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.picFilter,System.ComponentModel.ISupportInitialize).BeginInit
        Me.TabPage2.SuspendLayout
        Me.panlAI.SuspendLayout
        Me.panlDataGrid.SuspendLayout
        CType(Me.dgvAILog,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'timerForScan
        '
        '
        'panlAIGraph
        '
        Me.panlAIGraph.BackColor = System.Drawing.Color.Transparent
        Me.panlAIGraph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panlAIGraph.Controls.Add(Me.tableLayoutPanel2)
        Me.panlAIGraph.Location = New System.Drawing.Point(0, 0)
        Me.panlAIGraph.Name = "panlAIGraph"
        Me.panlAIGraph.Size = New System.Drawing.Size(865, 421)
        Me.panlAIGraph.TabIndex = 0
        Me.panlAIGraph.Visible = false
        '
        'tableLayoutPanel2
        '
        Me.tableLayoutPanel2.ColumnCount = 2
        Me.tableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 118!))
        Me.tableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100!))
        Me.tableLayoutPanel2.Controls.Add(Me.pnlGraph, 1, 0)
        Me.tableLayoutPanel2.Controls.Add(Me.listViewAIs, 0, 0)
        Me.tableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.tableLayoutPanel2.Name = "tableLayoutPanel2"
        Me.tableLayoutPanel2.RowCount = 1
        Me.tableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100!))
        Me.tableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 419!))
        Me.tableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 419!))
        Me.tableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 419!))
        Me.tableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 419!))
        Me.tableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 419!))
        Me.tableLayoutPanel2.Size = New System.Drawing.Size(863, 419)
        Me.tableLayoutPanel2.TabIndex = 1
        '
        'pnlGraph
        '
        Me.pnlGraph.AutoScroll = true
        Me.pnlGraph.BackColor = System.Drawing.Color.Transparent
        Me.pnlGraph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlGraph.Location = New System.Drawing.Point(121, 3)
        Me.pnlGraph.Name = "pnlGraph"
        Me.pnlGraph.Size = New System.Drawing.Size(739, 413)
        Me.pnlGraph.TabIndex = 3
        '
        'listViewAIs
        '
        Me.listViewAIs.CheckBoxes = true
        Me.listViewAIs.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colAI})
        Me.listViewAIs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.listViewAIs.FullRowSelect = true
        Me.listViewAIs.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.listViewAIs.Location = New System.Drawing.Point(3, 3)
        Me.listViewAIs.Name = "listViewAIs"
        Me.listViewAIs.Size = New System.Drawing.Size(112, 413)
        Me.listViewAIs.TabIndex = 4
        Me.listViewAIs.UseCompatibleStateImageBehavior = false
        Me.listViewAIs.View = System.Windows.Forms.View.Details
        '
        'colAI
        '
        Me.colAI.Text = ""
        Me.colAI.Width = 90
        '
        'btnGraph
        '
        Me.btnGraph.BackColor = System.Drawing.Color.Gray
        Me.btnGraph.ForeColor = System.Drawing.Color.Black
        Me.btnGraph.Location = New System.Drawing.Point(765, 442)
        Me.btnGraph.Name = "btnGraph"
        Me.btnGraph.Size = New System.Drawing.Size(97, 28)
        Me.btnGraph.TabIndex = 134
        Me.btnGraph.Text = "Graph"
        Me.btnGraph.UseVisualStyleBackColor = false
        '
        'panlOpenDialog
        '
        Me.panlOpenDialog.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panlOpenDialog.Controls.Add(Me.btnFileDialog)
        Me.panlOpenDialog.Controls.Add(Me.txtLocation)
        Me.panlOpenDialog.Location = New System.Drawing.Point(1, 36)
        Me.panlOpenDialog.Name = "panlOpenDialog"
        Me.panlOpenDialog.Size = New System.Drawing.Size(881, 38)
        Me.panlOpenDialog.TabIndex = 130
        '
        'btnFileDialog
        '
        Me.btnFileDialog.BackColor = System.Drawing.Color.Gray
        Me.btnFileDialog.Font = New System.Drawing.Font("MV Boli", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFileDialog.Location = New System.Drawing.Point(0, 2)
        Me.btnFileDialog.Name = "btnFileDialog"
        Me.btnFileDialog.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnFileDialog.Size = New System.Drawing.Size(53, 29)
        Me.btnFileDialog.TabIndex = 131
        Me.btnFileDialog.Text = "..."
        Me.btnFileDialog.UseVisualStyleBackColor = false
        '
        'txtLocation
        '
        Me.txtLocation.Font = New System.Drawing.Font("MV Boli", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLocation.Location = New System.Drawing.Point(59, 4)
        Me.txtLocation.Name = "txtLocation"
        Me.txtLocation.ReadOnly = true
        Me.txtLocation.Size = New System.Drawing.Size(812, 26)
        Me.txtLocation.TabIndex = 127
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.lblStatus)
        Me.Panel3.Location = New System.Drawing.Point(1, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(171, 38)
        Me.Panel3.TabIndex = 129
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = true
        Me.lblStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblStatus.Font = New System.Drawing.Font("MV Boli", 12!)
        Me.lblStatus.ForeColor = System.Drawing.Color.Green
        Me.lblStatus.Location = New System.Drawing.Point(5, 8)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(0, 19)
        Me.lblStatus.TabIndex = 124
        '
        'ControlPanel
        '
        Me.ControlPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ControlPanel.Controls.Add(Me.cmbEventLog)
        Me.ControlPanel.Controls.Add(Me.imgConnect)
        Me.ControlPanel.Controls.Add(Me.btnGet)
        Me.ControlPanel.Controls.Add(Me.txtFileNumber)
        Me.ControlPanel.Controls.Add(Me.txtRecoedLenght)
        Me.ControlPanel.Controls.Add(Me.lblFileNumber)
        Me.ControlPanel.Controls.Add(Me.txtRecordNumber)
        Me.ControlPanel.Controls.Add(Me.lblRecordNumber)
        Me.ControlPanel.Controls.Add(Me.lblRecoedLenght)
        Me.ControlPanel.Location = New System.Drawing.Point(174, 0)
        Me.ControlPanel.Name = "ControlPanel"
        Me.ControlPanel.Size = New System.Drawing.Size(708, 38)
        Me.ControlPanel.TabIndex = 128
        '
        'cmbEventLog
        '
        Me.cmbEventLog.Font = New System.Drawing.Font("MV Boli", 12!)
        Me.cmbEventLog.FormattingEnabled = true
        Me.cmbEventLog.Items.AddRange(New Object() {"Digital Input", "Analog Input"})
        Me.cmbEventLog.Location = New System.Drawing.Point(3, 4)
        Me.cmbEventLog.Name = "cmbEventLog"
        Me.cmbEventLog.Size = New System.Drawing.Size(144, 27)
        Me.cmbEventLog.TabIndex = 130
        '
        'imgConnect
        '
        Me.imgConnect.BackColor = System.Drawing.Color.Transparent
        Me.imgConnect.Image = App.Images.ImageResources.BitmapResource10()
        Me.imgConnect.Location = New System.Drawing.Point(674, 4)
        Me.imgConnect.Name = "imgConnect"
        Me.imgConnect.Size = New System.Drawing.Size(26, 26)
        Me.imgConnect.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgConnect.TabIndex = 125
        Me.imgConnect.TabStop = false
        '
        'btnGet
        '
        Me.btnGet.BackColor = System.Drawing.Color.Gray
        Me.btnGet.Font = New System.Drawing.Font("MV Boli", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGet.Location = New System.Drawing.Point(548, 1)
        Me.btnGet.Name = "btnGet"
        Me.btnGet.Size = New System.Drawing.Size(120, 32)
        Me.btnGet.TabIndex = 129
        Me.btnGet.Text = "Get"
        Me.btnGet.UseVisualStyleBackColor = false
        '
        'txtFileNumber
        '
        Me.txtFileNumber.Font = New System.Drawing.Font("MV Boli", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFileNumber.Location = New System.Drawing.Point(239, 4)
        Me.txtFileNumber.Name = "txtFileNumber"
        Me.txtFileNumber.ReadOnly = true
        Me.txtFileNumber.Size = New System.Drawing.Size(30, 26)
        Me.txtFileNumber.TabIndex = 127
        Me.txtFileNumber.Text = "0"
        '
        'txtRecoedLenght
        '
        Me.txtRecoedLenght.Font = New System.Drawing.Font("MV Boli", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecoedLenght.Location = New System.Drawing.Point(512, 4)
        Me.txtRecoedLenght.Name = "txtRecoedLenght"
        Me.txtRecoedLenght.ReadOnly = true
        Me.txtRecoedLenght.Size = New System.Drawing.Size(30, 26)
        Me.txtRecoedLenght.TabIndex = 127
        Me.txtRecoedLenght.Text = "12"
        '
        'lblFileNumber
        '
        Me.lblFileNumber.AutoSize = true
        Me.lblFileNumber.Font = New System.Drawing.Font("MV Boli", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFileNumber.Location = New System.Drawing.Point(152, 8)
        Me.lblFileNumber.Name = "lblFileNumber"
        Me.lblFileNumber.Size = New System.Drawing.Size(88, 19)
        Me.lblFileNumber.TabIndex = 126
        Me.lblFileNumber.Text = "File Number"
        '
        'txtRecordNumber
        '
        Me.txtRecordNumber.Font = New System.Drawing.Font("MV Boli", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecordNumber.Location = New System.Drawing.Point(380, 4)
        Me.txtRecordNumber.Name = "txtRecordNumber"
        Me.txtRecordNumber.ReadOnly = true
        Me.txtRecordNumber.Size = New System.Drawing.Size(30, 26)
        Me.txtRecordNumber.TabIndex = 127
        Me.txtRecordNumber.Text = "0"
        '
        'lblRecordNumber
        '
        Me.lblRecordNumber.AutoSize = true
        Me.lblRecordNumber.Font = New System.Drawing.Font("MV Boli", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRecordNumber.Location = New System.Drawing.Point(271, 8)
        Me.lblRecordNumber.Name = "lblRecordNumber"
        Me.lblRecordNumber.Size = New System.Drawing.Size(111, 19)
        Me.lblRecordNumber.TabIndex = 126
        Me.lblRecordNumber.Text = "Record Number"
        '
        'lblRecoedLenght
        '
        Me.lblRecoedLenght.AutoSize = true
        Me.lblRecoedLenght.Font = New System.Drawing.Font("MV Boli", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRecoedLenght.Location = New System.Drawing.Point(412, 8)
        Me.lblRecoedLenght.Name = "lblRecoedLenght"
        Me.lblRecoedLenght.Size = New System.Drawing.Size(102, 19)
        Me.lblRecoedLenght.TabIndex = 126
        Me.lblRecoedLenght.Text = "Recoed Lenght"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.statusStrip)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.panlOpenDialog)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.ControlPanel)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(886, 617)
        Me.Panel1.TabIndex = 1
        '
        'statusStrip
        '
        Me.statusStrip.BackColor = System.Drawing.Color.Transparent
        Me.statusStrip.Font = New System.Drawing.Font("MV Boli", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NumberOfData, Me.ToolStripProgressBar})
        Me.statusStrip.Location = New System.Drawing.Point(0, 593)
        Me.statusStrip.Name = "statusStrip"
        Me.statusStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.statusStrip.Size = New System.Drawing.Size(884, 22)
        Me.statusStrip.TabIndex = 134
        Me.statusStrip.Text = "statusStrip1"
        '
        'NumberOfData
        '
        Me.NumberOfData.BackColor = System.Drawing.Color.Transparent
        Me.NumberOfData.ForeColor = System.Drawing.Color.Black
        Me.NumberOfData.Name = "NumberOfData"
        Me.NumberOfData.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripProgressBar
        '
        Me.ToolStripProgressBar.Maximum = 1000
        Me.ToolStripProgressBar.Name = "ToolStripProgressBar"
        Me.ToolStripProgressBar.Size = New System.Drawing.Size(580, 20)
        Me.ToolStripProgressBar.Visible = false
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.TabControl)
        Me.Panel5.Location = New System.Drawing.Point(1, 72)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(881, 520)
        Me.Panel5.TabIndex = 131
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabPage1)
        Me.TabControl.Controls.Add(Me.TabPage2)
        Me.TabControl.Font = New System.Drawing.Font("MV Boli", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl.Location = New System.Drawing.Point(-1, 8)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(882, 511)
        Me.TabControl.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.panlDI)
        Me.TabPage1.Location = New System.Drawing.Point(4, 28)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(874, 479)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Digital Input"
        Me.TabPage1.UseVisualStyleBackColor = true
        '
        'panlDI
        '
        Me.panlDI.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panlDI.Controls.Add(Me.DI)
        Me.panlDI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panlDI.Location = New System.Drawing.Point(3, 3)
        Me.panlDI.Name = "panlDI"
        Me.panlDI.Size = New System.Drawing.Size(868, 473)
        Me.panlDI.TabIndex = 0
        '
        'DI
        '
        Me.DI.BackColor = System.Drawing.Color.LightSteelBlue
        Me.DI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DI.Controls.Add(Me.panlFilter)
        Me.DI.Controls.Add(Me.dgvDILog)
        Me.DI.Controls.Add(Me.picFilter)
        Me.DI.Location = New System.Drawing.Point(0, 0)
        Me.DI.Name = "DI"
        Me.DI.Size = New System.Drawing.Size(864, 469)
        Me.DI.TabIndex = 134
        '
        'panlFilter
        '
        Me.panlFilter.Controls.Add(Me.txtDate)
        Me.panlFilter.Controls.Add(Me.txtTime)
        Me.panlFilter.Controls.Add(Me.cmbDescription)
        Me.panlFilter.Controls.Add(Me.cmbStatus)
        Me.panlFilter.Controls.Add(Me.cmbState)
        Me.panlFilter.Controls.Add(Me.cmbPointNo)
        Me.panlFilter.Controls.Add(Me.cmbType)
        Me.panlFilter.Location = New System.Drawing.Point(60, -1)
        Me.panlFilter.Name = "panlFilter"
        Me.panlFilter.Size = New System.Drawing.Size(795, 31)
        Me.panlFilter.TabIndex = 126
        Me.panlFilter.Visible = false
        '
        'txtDate
        '
        Me.txtDate.Location = New System.Drawing.Point(371, 3)
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Size = New System.Drawing.Size(97, 26)
        Me.txtDate.TabIndex = 1
        '
        'txtTime
        '
        Me.txtTime.Location = New System.Drawing.Point(263, 3)
        Me.txtTime.Name = "txtTime"
        Me.txtTime.Size = New System.Drawing.Size(97, 26)
        Me.txtTime.TabIndex = 1
        '
        'cmbDescription
        '
        Me.cmbDescription.FormattingEnabled = true
        Me.cmbDescription.Location = New System.Drawing.Point(692, 2)
        Me.cmbDescription.Name = "cmbDescription"
        Me.cmbDescription.Size = New System.Drawing.Size(97, 27)
        Me.cmbDescription.TabIndex = 126
        '
        'cmbStatus
        '
        Me.cmbStatus.FormattingEnabled = true
        Me.cmbStatus.Location = New System.Drawing.Point(585, 2)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Size = New System.Drawing.Size(97, 27)
        Me.cmbStatus.TabIndex = 1
        '
        'cmbState
        '
        Me.cmbState.FormattingEnabled = true
        Me.cmbState.Location = New System.Drawing.Point(477, 2)
        Me.cmbState.Name = "cmbState"
        Me.cmbState.Size = New System.Drawing.Size(97, 27)
        Me.cmbState.TabIndex = 1
        '
        'cmbPointNo
        '
        Me.cmbPointNo.FormattingEnabled = true
        Me.cmbPointNo.Location = New System.Drawing.Point(50, 2)
        Me.cmbPointNo.Name = "cmbPointNo"
        Me.cmbPointNo.Size = New System.Drawing.Size(97, 27)
        Me.cmbPointNo.TabIndex = 1
        '
        'cmbType
        '
        Me.cmbType.FormattingEnabled = true
        Me.cmbType.Location = New System.Drawing.Point(157, 2)
        Me.cmbType.Name = "cmbType"
        Me.cmbType.Size = New System.Drawing.Size(97, 27)
        Me.cmbType.TabIndex = 1
        '
        'dgvDILog
        '
        Me.dgvDILog.AllowUserToAddRows = false
        Me.dgvDILog.AllowUserToDeleteRows = false
        Me.dgvDILog.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvDILog.BackgroundColor = System.Drawing.SystemColors.ButtonFace
        Me.dgvDILog.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.RaisedHorizontal
        Me.dgvDILog.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvDILog.Location = New System.Drawing.Point(2, 30)
        Me.dgvDILog.Name = "dgvDILog"
        Me.dgvDILog.ReadOnly = true
        Me.dgvDILog.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvDILog.RowHeadersVisible = false
        Me.dgvDILog.Size = New System.Drawing.Size(858, 435)
        Me.dgvDILog.TabIndex = 2
        '
        'picFilter
        '
        Me.picFilter.BackColor = System.Drawing.Color.Transparent
        Me.picFilter.Enabled = false
        Me.picFilter.Image = App.Images.ImageResources.BitmapResource16()
        Me.picFilter.Location = New System.Drawing.Point(4, 2)
        Me.picFilter.Name = "picFilter"
        Me.picFilter.Size = New System.Drawing.Size(43, 26)
        Me.picFilter.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picFilter.TabIndex = 125
        Me.picFilter.TabStop = false
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.panlAI)
        Me.TabPage2.Location = New System.Drawing.Point(4, 28)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(874, 479)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Analog Input"
        Me.TabPage2.UseVisualStyleBackColor = true
        '
        'panlAI
        '
        Me.panlAI.BackColor = System.Drawing.Color.LightSteelBlue
        Me.panlAI.Controls.Add(Me.panlDataGrid)
        Me.panlAI.Controls.Add(Me.panlAIGraph)
        Me.panlAI.Controls.Add(Me.btnGraph)
        Me.panlAI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panlAI.Enabled = false
        Me.panlAI.Location = New System.Drawing.Point(3, 3)
        Me.panlAI.Name = "panlAI"
        Me.panlAI.Size = New System.Drawing.Size(868, 473)
        Me.panlAI.TabIndex = 1
        '
        'panlDataGrid
        '
        Me.panlDataGrid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panlDataGrid.Controls.Add(Me.dgvAILog)
        Me.panlDataGrid.Location = New System.Drawing.Point(0, 0)
        Me.panlDataGrid.Name = "panlDataGrid"
        Me.panlDataGrid.Size = New System.Drawing.Size(865, 440)
        Me.panlDataGrid.TabIndex = 135
        '
        'dgvAILog
        '
        Me.dgvAILog.AllowUserToAddRows = false
        Me.dgvAILog.AllowUserToDeleteRows = false
        Me.dgvAILog.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvAILog.BackgroundColor = System.Drawing.SystemColors.ButtonFace
        Me.dgvAILog.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAILog.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.dgvAILog.Location = New System.Drawing.Point(5, 4)
        Me.dgvAILog.Name = "dgvAILog"
        Me.dgvAILog.ReadOnly = true
        Me.dgvAILog.RowHeadersVisible = false
        Me.dgvAILog.Size = New System.Drawing.Size(854, 430)
        Me.dgvAILog.TabIndex = 2
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "No."
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = true
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = true
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Time"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = true
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "AI"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = true
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = true
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = true
        '
        'frmEventLogTCPIP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(886, 617)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.MaximizeBox = false
        Me.MaximumSize = New System.Drawing.Size(902, 656)
        Me.MinimumSize = New System.Drawing.Size(902, 656)
        Me.Name = "frmEventLogTCPIP"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Event Log"
        Me.panlAIGraph.ResumeLayout(false)
        Me.tableLayoutPanel2.ResumeLayout(false)
        Me.panlOpenDialog.ResumeLayout(false)
        Me.panlOpenDialog.PerformLayout
        Me.Panel3.ResumeLayout(false)
        Me.Panel3.PerformLayout
        Me.ControlPanel.ResumeLayout(false)
        Me.ControlPanel.PerformLayout
        CType(Me.imgConnect,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel1.ResumeLayout(false)
        Me.Panel1.PerformLayout
        Me.statusStrip.ResumeLayout(false)
        Me.statusStrip.PerformLayout
        Me.Panel5.ResumeLayout(false)
        Me.TabControl.ResumeLayout(false)
        Me.TabPage1.ResumeLayout(false)
        Me.panlDI.ResumeLayout(false)
        Me.DI.ResumeLayout(false)
        Me.panlFilter.ResumeLayout(false)
        Me.panlFilter.PerformLayout
        CType(Me.dgvDILog,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.picFilter,System.ComponentModel.ISupportInitialize).EndInit
        Me.TabPage2.ResumeLayout(false)
        Me.panlAI.ResumeLayout(false)
        Me.panlDataGrid.ResumeLayout(false)
        CType(Me.dgvAILog,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)

End Sub
    Friend WithEvents timerForScan As System.Windows.Forms.Timer
    Friend WithEvents panlAIGraph As System.Windows.Forms.Panel
    Private WithEvents tableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Private WithEvents pnlGraph As System.Windows.Forms.Panel
    Private WithEvents listViewAIs As System.Windows.Forms.ListView
    Private WithEvents colAI As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnGraph As System.Windows.Forms.Button
    Friend WithEvents panlOpenDialog As System.Windows.Forms.Panel
    Friend WithEvents btnFileDialog As System.Windows.Forms.Button
    Friend WithEvents txtLocation As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents ControlPanel As System.Windows.Forms.Panel
    Friend WithEvents cmbEventLog As System.Windows.Forms.ComboBox
    Friend WithEvents imgConnect As System.Windows.Forms.PictureBox
    Friend WithEvents btnGet As System.Windows.Forms.Button
    Friend WithEvents txtFileNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtRecoedLenght As System.Windows.Forms.TextBox
    Friend WithEvents lblFileNumber As System.Windows.Forms.Label
    Friend WithEvents txtRecordNumber As System.Windows.Forms.TextBox
    Friend WithEvents lblRecordNumber As System.Windows.Forms.Label
    Friend WithEvents lblRecoedLenght As System.Windows.Forms.Label
    Friend WithEvents toolTipHint As System.Windows.Forms.ToolTip
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents panlDI As System.Windows.Forms.Panel
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents panlAI As System.Windows.Forms.Panel
    Friend WithEvents panlDataGrid As System.Windows.Forms.Panel
    Private WithEvents dgvAILog As System.Windows.Forms.DataGridView
    Friend WithEvents DI As System.Windows.Forms.Panel
    Private WithEvents dgvDILog As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents statusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents NumberOfData As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents picFilter As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripProgressBar As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents panlFilter As System.Windows.Forms.Panel
    Friend WithEvents cmbType As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDescription As System.Windows.Forms.ComboBox
    Friend WithEvents cmbStatus As System.Windows.Forms.ComboBox
    Friend WithEvents cmbState As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPointNo As System.Windows.Forms.ComboBox
    Friend WithEvents txtDate As System.Windows.Forms.TextBox
    Friend WithEvents txtTime As System.Windows.Forms.TextBox
End Class

Partial Class MainForm
    Inherits System.Windows.Forms.Form


    Friend WithEvents lblModem As Label
    Friend WithEvents cmbModem As ComboBox
    Friend WithEvents ModbusTCP_IP As AdvancedHMIDrivers.ModbusTCPCom
    Friend WithEvents timerExOrIm As Timer
    Friend WithEvents BasicLabel1 As AdvancedHMIControls.BasicLabel
    Private WithEvents toolStrip As ToolStrip
    Private WithEvents toolStripBtnEventLog As ToolStripButton
    Private WithEvents toolStripBtnLog As ToolStripButton
    Private WithEvents toolStripSeparator8 As ToolStripSeparator
    Private WithEvents toolStripBtnHelp As ToolStripButton
    Friend WithEvents ToolStripButton1 As ToolStripButton
    Private WithEvents menuStrip As MenuStrip
    Private WithEvents fileMenu As ToolStripMenuItem
    Private WithEvents manageUsersToolStripMenuItem As ToolStripMenuItem
    Private WithEvents toolStripSeparator4 As ToolStripSeparator
    Private WithEvents OpenLogFileToolStripMenuItem As ToolStripMenuItem
    Private WithEvents toolStripSeparator7 As ToolStripSeparator
    Private WithEvents exitToolStripMenuItem As ToolStripMenuItem
    Private WithEvents viewMenu As ToolStripMenuItem
    Private WithEvents toolBarToolStripMenuItem As ToolStripMenuItem
    Private WithEvents windowsMenu As ToolStripMenuItem
    Private WithEvents DigitalInputsToolStripMenuItem As ToolStripMenuItem
    Private WithEvents AnalogInputsToolStripMenuItem As ToolStripMenuItem
    Private WithEvents DigitalOutputsToolStripMenuItem As ToolStripMenuItem
    Private WithEvents SettingsToolStripMenuItem As ToolStripMenuItem
    Private WithEvents ColibrationToolStripMenuItem As ToolStripMenuItem
    Private WithEvents helpMenu As ToolStripMenuItem
    Private WithEvents aboutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EventLogToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents UserManualToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents panlButton As Panel
    Friend WithEvents ToolStripSeparator10 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator11 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents ImportAndExportToolStripMenuItem As ToolStripMenuItem
End Class

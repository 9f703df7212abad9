Partial Class frmAVRModules
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel89 As Panel
    Friend WithEvents lblDO_Ontime_pulse4 As Label
    Friend WithEvents txtDO_Ontime_pulse4 As TextBox
    Friend WithEvents label835 As Label
    Friend WithEvents Panel90 As Panel
    Friend WithEvents lblDO_Ontime_pulse1 As Label
    Friend WithEvents txtDO_Ontime_pulse1 As TextBox
    Friend WithEvents label785 As Label
    Friend WithEvents Panel91 As Panel
    Friend WithEvents lblDO_Ontime_pulse3 As Label
    Friend WithEvents txtDO_Ontime_pulse3 As TextBox
    Friend WithEvents label999 As Label
    Friend WithEvents Panel94 As Panel
    Friend WithEvents lblDO_Ontime_pulse2 As Label
    Friend WithEvents txtDO_Ontime_pulse2 As TextBox
    Friend WithEvents labe800 As Label
    Friend WithEvents btnHoldingRegistersDO340 As Button
    Friend WithEvents mainModel As Panel
    Friend WithEvents MainPanelAVR As Panel
    Private WithEvents toolStrip As System.Windows.Forms.ToolStrip
    Private WithEvents toolStripBtnSettingPort As System.Windows.Forms.ToolStripButton
    Private WithEvents toolStripBtnConnect As System.Windows.Forms.ToolStripButton
    Private WithEvents toolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents menuStrip As System.Windows.Forms.MenuStrip
    Private WithEvents fileMenu As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents settingPortToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents ConnectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents exitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents windowsMenu As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents PictuerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tileVerticalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tileHorizontalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents closeAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents arrangeIconsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents helpMenu As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents aboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents statusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents ConnectStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents portStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripType As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents RefreshTimer As Timer
End Class

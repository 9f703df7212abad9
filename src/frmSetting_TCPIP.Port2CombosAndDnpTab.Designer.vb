Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents cmbProtocol3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel19 As AdvancedHMIControls.BasicLabel
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents cmbBaudRate2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel8 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents cmbParity2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel9 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel33 As System.Windows.Forms.Panel
    Friend WithEvents cmbStopBits2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel10 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents cmbProtocol2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel11 As AdvancedHMIControls.BasicLabel
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents panlNP3_IEC As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel73 As System.Windows.Forms.Panel
    Friend WithEvents lblDNPMasterAddress As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents txtDNPMasterAddress As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel218 As System.Windows.Forms.Panel
    Friend WithEvents lblDNPReserved10 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents txtDNPReserved10 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel68 As System.Windows.Forms.Panel
    Friend WithEvents lblDNPLinkStatusPeriod As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents txtDNPLinkStatusPeriod As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel219 As System.Windows.Forms.Panel
    Friend WithEvents lblDNPReserved9 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label67 As System.Windows.Forms.Label
End Class

Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtDNPReserved9 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel67 As System.Windows.Forms.Panel
    Friend WithEvents lblDNPALTimeout As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents txtDNPALTimeout As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel216 As System.Windows.Forms.Panel
    Friend WithEvents lblDNPReserved8 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents txtDNPReserved8 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel69 As System.Windows.Forms.Panel
    Friend WithEvents lblDNPFragmentSize As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents txtDNPFragmentSize As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel217 As System.Windows.Forms.Panel
    Friend WithEvents lblDNPReserved7 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents txtDNPReserved7 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel66 As System.Windows.Forms.Panel
    Friend WithEvents lblDNPUnsolicitedRetry As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents txtDNPUnsolicitedRetry As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel214 As System.Windows.Forms.Panel
    Friend WithEvents lblDNPReserved6 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents txtDNPReserved6 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel70 As System.Windows.Forms.Panel
    Friend WithEvents lblDNPDLLConfirm As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents txtDNPDLLConfirm As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel215 As System.Windows.Forms.Panel
    Friend WithEvents lblDNPReserved5 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents txtDNPReserved5 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel63 As System.Windows.Forms.Panel
    Friend WithEvents lblDNPDLLTimeout As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label52 As System.Windows.Forms.Label
End Class

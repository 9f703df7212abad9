Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label51 As Label
    Friend WithEvents txtDNPInitialUnsolicitedMessage As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel63 As Panel
    Friend WithEvents lblDNPDLLTimeout As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label52 As Label
    Friend WithEvents txtDNPDllTimeout As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel66 As Panel
    Friend WithEvents lblDNPUnsolicitedRetry As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label53 As Label
    Friend WithEvents txtDNPUnsolicitedRetry As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel67 As Panel
    Friend WithEvents lblDNPALTimeout As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label45 As Label
    Friend WithEvents txtDNPALTimeout As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel68 As Panel
    Friend WithEvents lblDNPLinkStatusPeriod As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label46 As Label
    Friend WithEvents txtDNPLinkStatusPeriod As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel69 As Panel
    Friend WithEvents lblDNPFragmentSize As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label60 As Label
    Friend WithEvents txtDNPFragmentSize As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel70 As Panel
    Friend WithEvents lblDNPDLLConfirm As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label61 As Label
    Friend WithEvents txtDNPDLLConfirm As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel71 As Panel
    Friend WithEvents lblDNPDLLRetry As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label62 As Label
    Friend WithEvents txtDNPDLLRetry As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel72 As Panel
    Friend WithEvents lblDNPSlaveAddress As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label63 As Label
    Friend WithEvents txtDNPSlaveAddress As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel73 As Panel
    Friend WithEvents lblDNPMasterAddress As AdvancedHMIControls.BasicLabel
End Class

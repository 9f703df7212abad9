Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtDNPDllTimeout As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel212 As Panel
    Friend WithEvents lblDNPReserved4 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label22 As Label
    Friend WithEvents txtDNPReserved4 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel71 As Panel
    Friend WithEvents lblDNPDLLRetry As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label62 As Label
    Friend WithEvents txtDNPDLLRetry As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel213 As Panel
    Friend WithEvents lblDNPReserved3 As AdvancedHMIControls.BasicLabel
    Friend WithEvents txtDNPReserved3 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel56 As Panel
    Friend WithEvents BasicLabel47 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label51 As Label
    Friend WithEvents txtDNPInitialUnsolicitedMessage As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel162 As Panel
    Friend WithEvents lblDNPReserved2 As AdvancedHMIControls.BasicLabel
    Friend WithEvents txtDNPReserved2 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel72 As Panel
    Friend WithEvents lblDNPSlaveAddress As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label63 As Label
    Friend WithEvents txtDNPSlaveAddress As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel211 As Panel
    Friend WithEvents lblDNPAnalogInputDefaultVariation As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label20 As Label
    Friend WithEvents txtDNPAnalogInputDefaultVariation As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel60 As Panel
    Friend WithEvents BasicLabel46 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label44 As Label
    Friend WithEvents txtDNPUnsolicitedMAXEvents As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel55 As Panel
    Friend WithEvents lblDNPUsePort As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label47 As Label
End Class

Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents BasicLabel1 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblMaxAnalogOutOutChannal As Label
    Friend WithEvents txtMaxAnalogOutOutsChannals As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel182 As Panel
    Friend WithEvents LblConfigurationReserved5 As Label
    Friend WithEvents txtConfigurationReserved5 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lbConfigurationReserved5 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel21 As Panel
    Friend WithEvents BasicLabel4 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label25 As Label
    Friend WithEvents txtSystemFrequency As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel23 As Panel
    Friend WithEvents BasicLabel3 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblMaxAnalogOutOutsSettings As Label
    Friend WithEvents txtMaxAnalogOutOutsSettings As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel190 As Panel
    Friend WithEvents lbConfigurationReserved4 As AdvancedHMIControls.BasicLabel
    Friend WithEvents LblConfigurationReserved4 As Label
    Friend WithEvents txtConfigurationReserved4 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel26 As Panel
    Friend WithEvents btnLoad As Button
    Friend WithEvents lblSettingsGroup As Label
    Friend WithEvents txtSettingsGroup As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lbSettingsGroup As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel24 As Panel
    Friend WithEvents BasicLabel5 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblMaximumAnalogInput As Label
    Friend WithEvents txtMaximumAnalogInput As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel191 As Panel
    Friend WithEvents lbConfigurationReserved2 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblConfigurationReserved2 As Label
    Friend WithEvents txtLCDType As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel25 As Panel
    Friend WithEvents BasicLabel6 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblMaximumDigitalOutputs As Label
End Class

Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    Friend WithEvents lbMaximumDigitalInputs As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblMaximumDigitalInputs As System.Windows.Forms.Label
    Friend WithEvents txtMaximumDigitalInputs As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents lblSettingsGroup As System.Windows.Forms.Label
    Friend WithEvents txtSettingsGroup As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lbSettingsGroup As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents BasicLabel4 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtSystemFrequency As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents BasicLabel1 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblMaxAnalogOutOutChannal As System.Windows.Forms.Label
    Friend WithEvents txtMaxAnalogOutOutsChannals As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents BasicLabel3 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblMaxAnalogOutOutsSettings As System.Windows.Forms.Label
    Friend WithEvents txtMaxAnalogOutOutsSettings As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents BasicLabel5 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblMaximumAnalogInput As System.Windows.Forms.Label
    Friend WithEvents txtMaximumAnalogInput As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents BasicLabel6 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblMaximumDigitalOutputs As System.Windows.Forms.Label
    Friend WithEvents txtMaximumDigitalOutputs As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents lbFrimwareVersion As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblFrimwareVersion As System.Windows.Forms.Label
    Friend WithEvents txtFrimwareVersion As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents lbCompactIEDModell As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblCompactIEDModel As System.Windows.Forms.Label
    Friend WithEvents txtCompactIEDModem As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
End Class

Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtIECClockValidPeriod As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel176 As System.Windows.Forms.Panel
    Friend WithEvents lblIECSlaveAddress As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label309 As System.Windows.Forms.Label
    Friend WithEvents txtIECSlaveAddress As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel171 As System.Windows.Forms.Panel
    Friend WithEvents lblUnstructured As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label303 As System.Windows.Forms.Label
    Friend WithEvents txtUnstructured As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel163 As System.Windows.Forms.Panel
    Friend WithEvents lblIECMAXASDUSize As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents txtIECMAXASDUSize As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel164 As System.Windows.Forms.Panel
    Friend WithEvents lblIECConfirmTimeout As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label296 As System.Windows.Forms.Label
    Friend WithEvents txtIECConfirmTimeout As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel175 As System.Windows.Forms.Panel
    Friend WithEvents lblIEC_COA As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label307 As System.Windows.Forms.Label
    Friend WithEvents txtIEC_COA As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel172 As System.Windows.Forms.Panel
    Friend WithEvents lblIECCOTSize As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label304 As System.Windows.Forms.Label
    Friend WithEvents txtIECCOTSize As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel178 As System.Windows.Forms.Panel
    Friend WithEvents lblIECSelectRequired As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents txtIECSelectRequired As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel65 As System.Windows.Forms.Panel
    Friend WithEvents lblIECMaxRetries As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txtIECMaxRetries As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel174 As System.Windows.Forms.Panel
    Friend WithEvents lblIECCOASize As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label306 As System.Windows.Forms.Label
End Class

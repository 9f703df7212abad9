Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents PanlMainLED As System.Windows.Forms.Panel
    Friend WithEvents Label291 As System.Windows.Forms.Label
    Friend WithEvents Panel164 As System.Windows.Forms.Panel
    Friend WithEvents lblIECConfirmTimeout As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label296 As System.Windows.Forms.Label
    Friend WithEvents txtIECConfirmTimeout As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel165 As System.Windows.Forms.Panel
    Friend WithEvents lblIECClockValidPeriod As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label297 As System.Windows.Forms.Label
    Friend WithEvents txtIECClockValidPeriod As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel166 As System.Windows.Forms.Panel
    Friend WithEvents lblIECCyclicTransmissionPeriod As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label298 As System.Windows.Forms.Label
    Friend WithEvents txtIECCyclicTransmissionPeriod As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel169 As System.Windows.Forms.Panel
    Friend WithEvents lblIECSelectTimeout As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label301 As System.Windows.Forms.Label
    Friend WithEvents txtIECSelectTimeout As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel170 As System.Windows.Forms.Panel
    Friend WithEvents lblConfirmationMode As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label302 As System.Windows.Forms.Label
    Friend WithEvents txtConfirmationMode As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel171 As System.Windows.Forms.Panel
    Friend WithEvents lblUnstructured As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label303 As System.Windows.Forms.Label
    Friend WithEvents txtUnstructured As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel172 As System.Windows.Forms.Panel
    Friend WithEvents lblIECCOTSize As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label304 As System.Windows.Forms.Label
    Friend WithEvents txtIECCOTSize As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel173 As System.Windows.Forms.Panel
    Friend WithEvents lblIECIOASize As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label305 As System.Windows.Forms.Label
    Friend WithEvents txtIECIOASize As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel174 As System.Windows.Forms.Panel
    Friend WithEvents lblIECCOASize As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label306 As System.Windows.Forms.Label
End Class

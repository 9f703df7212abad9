Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents IEC_Reserved_4 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel168 As System.Windows.Forms.Panel
    Friend WithEvents lblIECBalanced As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label300 As System.Windows.Forms.Label
    Friend WithEvents txtIECBalanced As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel197 As System.Windows.Forms.Panel
    Friend WithEvents BasicLabel67 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lllll As System.Windows.Forms.Label
    Friend WithEvents IEC_Reserved_3 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel167 As System.Windows.Forms.Panel
    Friend WithEvents lblIECMaximumAllowableDelayinCommand As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label299 As System.Windows.Forms.Label
    Friend WithEvents txtIECMaximumAllowableDelayinCommand As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel169 As System.Windows.Forms.Panel
    Friend WithEvents lblIECSelectTimeout As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label301 As System.Windows.Forms.Label
    Friend WithEvents txtIECSelectTimeout As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel198 As System.Windows.Forms.Panel
    Friend WithEvents BasicLabel68 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label333 As System.Windows.Forms.Label
    Friend WithEvents IEC_Reserved_2 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel166 As System.Windows.Forms.Panel
    Friend WithEvents lblIECCyclicTransmissionPeriod As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label298 As System.Windows.Forms.Label
    Friend WithEvents txtIECCyclicTransmissionPeriod As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel170 As System.Windows.Forms.Panel
    Friend WithEvents lblConfirmationMode As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label302 As System.Windows.Forms.Label
    Friend WithEvents txtConfirmationMode As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel199 As System.Windows.Forms.Panel
    Friend WithEvents lblIEC101UsePort As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label334 As System.Windows.Forms.Label
    Friend WithEvents txtIEC101UsePort As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel165 As System.Windows.Forms.Panel
    Friend WithEvents lblIECClockValidPeriod As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label297 As System.Windows.Forms.Label
End Class

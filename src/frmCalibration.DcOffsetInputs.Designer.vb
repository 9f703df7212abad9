Partial Class frmCalibration
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtSendToRTU0 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblMaxDig0 As System.Windows.Forms.Label
    Friend WithEvents lblMinDig0 As System.Windows.Forms.Label
    Friend WithEvents txtDCOffset15 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents txtDCOffset0 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents txtOffset0 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtDCOffset2 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents txtDCOffset3 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents txtDCOffset1 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents txtDCOffset4 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents txtDCOffset5 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents txtDCOffset6 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents txtDCOffset10 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents txtDCOffset14 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents txtDCOffset11 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents txtDCOffset12 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents txtDCOffset13 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents txtDCOffset9 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents txtDCOffset8 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents txtDCOffset7 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents panlGain_Offset As System.Windows.Forms.Panel
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents btnScanOffsetAndGain As System.Windows.Forms.Button
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents lbDCOffset As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
End Class

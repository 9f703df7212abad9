Partial Class frmCalibration
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblMinDig3 As System.Windows.Forms.Label
    Friend WithEvents txtSendToRTU3 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents txtVoltageMax3 As System.Windows.Forms.TextBox
    Friend WithEvents txtVoltageMin3 As System.Windows.Forms.TextBox
    Friend WithEvents txtOffset8 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblMaxDig8 As System.Windows.Forms.Label
    Friend WithEvents lblMinDig8 As System.Windows.Forms.Label
    Friend WithEvents txtSendToRTU8 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents txtVoltageMax8 As System.Windows.Forms.TextBox
    Friend WithEvents txtVoltageMin8 As System.Windows.Forms.TextBox
    Friend WithEvents txtOffset7 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblMaxDig7 As System.Windows.Forms.Label
    Friend WithEvents lblMinDig7 As System.Windows.Forms.Label
    Friend WithEvents txtSendToRTU7 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents txtVoltageMax7 As System.Windows.Forms.TextBox
    Friend WithEvents txtVoltageMin7 As System.Windows.Forms.TextBox
    Friend WithEvents txtOffset10 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblMaxDig10 As System.Windows.Forms.Label
    Friend WithEvents lblMinDig10 As System.Windows.Forms.Label
    Friend WithEvents txtSendToRTU10 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents txtVoltageMax10 As System.Windows.Forms.TextBox
    Friend WithEvents txtVoltageMin10 As System.Windows.Forms.TextBox
    Friend WithEvents txtOffset14 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblMaxDig14 As System.Windows.Forms.Label
    Friend WithEvents lblMinDig14 As System.Windows.Forms.Label
    Friend WithEvents txtSendToRTU14 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents txtVoltageMax14 As System.Windows.Forms.TextBox
    Friend WithEvents txtVoltageMin14 As System.Windows.Forms.TextBox
    Friend WithEvents txtOffset11 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblMaxDig11 As System.Windows.Forms.Label
    Friend WithEvents lblMinDig11 As System.Windows.Forms.Label
    Friend WithEvents txtSendToRTU11 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents txtVoltageMax11 As System.Windows.Forms.TextBox
    Friend WithEvents txtVoltageMin11 As System.Windows.Forms.TextBox
End Class

Partial Class frmCalibration
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtSerialNumber As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents lblAI15 As System.Windows.Forms.Label
    Friend WithEvents txtOffset1 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblMaxDig1 As System.Windows.Forms.Label
    Friend WithEvents lblMinDig1 As System.Windows.Forms.Label
    Friend WithEvents txtSendToRTU1 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents txtVoltageMax1 As System.Windows.Forms.TextBox
    Friend WithEvents txtVoltageMin1 As System.Windows.Forms.TextBox
    Friend WithEvents txtOffset4 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblMaxDig4 As System.Windows.Forms.Label
    Friend WithEvents lblMinDig4 As System.Windows.Forms.Label
    Friend WithEvents txtSendToRTU4 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents txtVoltageMax4 As System.Windows.Forms.TextBox
    Friend WithEvents txtVoltageMin4 As System.Windows.Forms.TextBox
    Friend WithEvents txtOffset5 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblMaxDig5 As System.Windows.Forms.Label
    Friend WithEvents lblMinDig5 As System.Windows.Forms.Label
    Friend WithEvents txtSendToRTU5 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents txtVoltageMax5 As System.Windows.Forms.TextBox
    Friend WithEvents txtVoltageMin5 As System.Windows.Forms.TextBox
    Friend WithEvents txtOffset6 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblMaxDig6 As System.Windows.Forms.Label
    Friend WithEvents lblMinDig6 As System.Windows.Forms.Label
    Friend WithEvents txtSendToRTU6 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents txtVoltageMax6 As System.Windows.Forms.TextBox
    Friend WithEvents txtVoltageMin6 As System.Windows.Forms.TextBox
    Friend WithEvents txtOffset2 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblMaxDig2 As System.Windows.Forms.Label
    Friend WithEvents lblMinDig2 As System.Windows.Forms.Label
    Friend WithEvents txtSendToRTU2 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents txtVoltageMax2 As System.Windows.Forms.TextBox
    Friend WithEvents txtVoltageMin2 As System.Windows.Forms.TextBox
    Friend WithEvents txtOffset3 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblMaxDig3 As System.Windows.Forms.Label
End Class

Partial Class frmCalibration
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtOffset12 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblMaxDig12 As System.Windows.Forms.Label
    Friend WithEvents lblMinDig12 As System.Windows.Forms.Label
    Friend WithEvents txtSendToRTU12 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents txtVoltageMax12 As System.Windows.Forms.TextBox
    Friend WithEvents txtVoltageMin12 As System.Windows.Forms.TextBox
    Friend WithEvents txtOffset13 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblMaxDig13 As System.Windows.Forms.Label
    Friend WithEvents lblMinDig13 As System.Windows.Forms.Label
    Friend WithEvents txtSendToRTU13 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents txtVoltageMax13 As System.Windows.Forms.TextBox
    Friend WithEvents txtVoltageMin13 As System.Windows.Forms.TextBox
    Friend WithEvents txtOffset9 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblMaxDig9 As System.Windows.Forms.Label
    Friend WithEvents lblMinDig9 As System.Windows.Forms.Label
    Friend WithEvents txtSendToRTU9 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents txtVoltageMax9 As System.Windows.Forms.TextBox
    Friend WithEvents txtVoltageMin9 As System.Windows.Forms.TextBox
    Friend WithEvents btnSave As AdvancedHMIControls.BasicButton
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents imgConnect As System.Windows.Forms.PictureBox
    Friend WithEvents btnScanDCOffset As System.Windows.Forms.Button
    Friend WithEvents btnHome As System.Windows.Forms.Button
    Friend WithEvents rbSR400 As System.Windows.Forms.RadioButton
    Friend WithEvents rbSR300 As System.Windows.Forms.RadioButton
    Friend WithEvents btnTakePic As System.Windows.Forms.Button
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents ConnectionTimer As System.Windows.Forms.Timer
    Friend WithEvents ModbusTCP_IP As AdvancedHMIDrivers.ModbusTCPCom
    Friend WithEvents lblLowCurrentMin As System.Windows.Forms.Label
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents BtnReset13 As System.Windows.Forms.Button
    Friend WithEvents btnResetOffset As System.Windows.Forms.Button
End Class

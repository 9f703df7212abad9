Partial Class frmDigitalOutputLight
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label28 As Label
    Friend WithEvents Panel108 As Panel
    Friend WithEvents TextBox108 As TextBox
    Friend WithEvents Panel19 As Panel
    Friend WithEvents Button6 As Button
    Friend WithEvents TextBox13 As TextBox
    Friend WithEvents ComboBox6 As ComboBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents MomentaryButton17 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents ModbusRTU As AdvancedHMIDrivers.ModbusRTUCom
    Friend WithEvents MomentaryButton18 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents Label38 As Label
    Friend WithEvents MomentaryButton19 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents Label39 As Label
    Friend WithEvents MomentaryButton20 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents Button5 As Button
    Friend WithEvents TextBox11 As TextBox
    Friend WithEvents btnBackToHome As FormChangeButton
    Friend WithEvents Panel3 As Panel
    Friend WithEvents txtPasswordForDO As TextBox
    Friend WithEvents Panel5 As Panel
    Friend WithEvents imgConnect As PictureBox
    Friend WithEvents cmbUsernameForDO As ComboBox
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents TextBox100 As TextBox
    Friend WithEvents Panel17 As Panel
    Friend WithEvents ComboBox5 As ComboBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents panlLoginDigitalOutput As Panel
    Friend WithEvents btnLoginDO As Button
    Friend WithEvents Panel24 As Panel
    Friend WithEvents Panel100 As Panel
    Friend WithEvents MomentaryButton1 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents MomentaryButton2 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents Label30 As Label
    Friend WithEvents Panel101 As Panel
    Friend WithEvents TextBox101 As TextBox
    Friend WithEvents MomentaryButton3 As AdvancedHMIControls.MomentaryButton
End Class

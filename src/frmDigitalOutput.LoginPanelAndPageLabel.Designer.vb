Partial Class frmDigitalOutput
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Panel101 As System.Windows.Forms.Panel
    Friend WithEvents MomentaryButton3 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents MomentaryButton4 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents MomentaryButton11 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents MomentaryButton12 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents MomentaryButton19 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents MomentaryButton20 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Panel100 As System.Windows.Forms.Panel
    Friend WithEvents panlLoginDigitalOutput As System.Windows.Forms.Panel
    Friend WithEvents btnLoginDO As System.Windows.Forms.Button
    Friend WithEvents txtPasswordForDO As System.Windows.Forms.TextBox
    Friend WithEvents cmbUsernameForDO As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents MomentaryButton1 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents MomentaryButton2 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents MomentaryButton9 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents MomentaryButton10 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents MomentaryButton17 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents MomentaryButton18 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Panel53 As System.Windows.Forms.Panel
    Friend WithEvents lblNumperOfDigitalOutputPage As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents panlButton As System.Windows.Forms.Panel
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Panel108 As System.Windows.Forms.Panel
    Friend WithEvents TextBox108 As System.Windows.Forms.TextBox
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
End Class

Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    Friend WithEvents LblConfigurationReserved3 As System.Windows.Forms.Label
    Friend WithEvents txtConfigurationReserved3 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel182 As System.Windows.Forms.Panel
    Friend WithEvents LblConfigurationReserved5 As System.Windows.Forms.Label
    Friend WithEvents txtConfigurationReserved5 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lbConfigurationReserved5 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel190 As System.Windows.Forms.Panel
    Friend WithEvents lbConfigurationReserved4 As AdvancedHMIControls.BasicLabel
    Friend WithEvents LblConfigurationReserved4 As System.Windows.Forms.Label
    Friend WithEvents txtConfigurationReserved4 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel191 As System.Windows.Forms.Panel
    Friend WithEvents lbConfigurationReserved2 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblConfigurationReserved2 As System.Windows.Forms.Label
    Friend WithEvents txtLCDType As AdvancedHMIControls.KeyboardInput
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel192 As System.Windows.Forms.Panel
    Friend WithEvents txtCommunicationReserved1 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label337 As System.Windows.Forms.Label
    Friend WithEvents lblCommunicationReserved1 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel202 As System.Windows.Forms.Panel
    Friend WithEvents txtCommunicationReserved2 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label339 As System.Windows.Forms.Label
    Friend WithEvents lblCommunicationReserved2 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel209 As System.Windows.Forms.Panel
    Friend WithEvents txtCommunicationReserved9 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label346 As System.Windows.Forms.Label
    Friend WithEvents lblCommunicationReserved9 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel210 As System.Windows.Forms.Panel
    Friend WithEvents txtCommunicationReserved10 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label347 As System.Windows.Forms.Label
    Friend WithEvents lblCommunicationReserved10 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel207 As System.Windows.Forms.Panel
    Friend WithEvents txtCommunicationReserved7 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label344 As System.Windows.Forms.Label
    Friend WithEvents lblCommunicationReserved7 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel208 As System.Windows.Forms.Panel

End Class

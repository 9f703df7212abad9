Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label344 As System.Windows.Forms.Label
    Friend WithEvents lblCommunicationReserved7 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel208 As System.Windows.Forms.Panel
    Friend WithEvents txtCommunicationReserved8 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label345 As System.Windows.Forms.Label
    Friend WithEvents lblCommunicationReserved8 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel205 As System.Windows.Forms.Panel
    Friend WithEvents txtCommunicationReserved5 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label342 As System.Windows.Forms.Label
    Friend WithEvents lblCommunicationReserved5 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel206 As System.Windows.Forms.Panel
    Friend WithEvents txtCommunicationReserved6 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label343 As System.Windows.Forms.Label
    Friend WithEvents lblCommunicationReserved6 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel203 As System.Windows.Forms.Panel
    Friend WithEvents txtCommunicationReserved3 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label340 As System.Windows.Forms.Label
    Friend WithEvents lblCommunicationReserved3 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel204 As System.Windows.Forms.Panel
    Friend WithEvents txtCommunicationReserved4 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label341 As System.Windows.Forms.Label
    Friend WithEvents lblCommunicationReserved4 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel192 As System.Windows.Forms.Panel
    Friend WithEvents txtCommunicationReserved1 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label337 As System.Windows.Forms.Label
    Friend WithEvents lblCommunicationReserved1 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel202 As System.Windows.Forms.Panel
    Friend WithEvents txtCommunicationReserved2 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label339 As System.Windows.Forms.Label
    Friend WithEvents lblCommunicationReserved2 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label282 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel46 As System.Windows.Forms.Panel
    Friend WithEvents txtCAN_BR As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel41 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel47 As System.Windows.Forms.Panel
End Class

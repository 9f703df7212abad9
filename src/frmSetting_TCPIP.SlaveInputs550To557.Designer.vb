Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents DO_1 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput517 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel517 As AdvancedHMIControls.BasicLabel
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel51 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel551 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput551 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput550 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel550 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel52 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel553 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput553 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput552 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel552 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel53 As System.Windows.Forms.Panel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel555 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput555 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput554 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel554 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel54 As System.Windows.Forms.Panel
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel557 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput557 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput556 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel556 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel61 As System.Windows.Forms.Panel
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel559 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label31 As System.Windows.Forms.Label
End Class

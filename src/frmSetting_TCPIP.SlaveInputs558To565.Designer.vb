Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents KeyboardInput559 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput558 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel558 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel62 As System.Windows.Forms.Panel
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel561 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput561 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput560 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel560 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel74 As System.Windows.Forms.Panel
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel563 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput563 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput562 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel562 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel86 As System.Windows.Forms.Panel
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel565 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput565 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput564 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel564 As AdvancedHMIControls.BasicLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel104 As System.Windows.Forms.Panel
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel535 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput535 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput534 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel534 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel105 As System.Windows.Forms.Panel
    Friend WithEvents Label138 As System.Windows.Forms.Label
End Class

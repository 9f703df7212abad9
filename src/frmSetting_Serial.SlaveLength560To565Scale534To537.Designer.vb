Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    Friend WithEvents KeyboardInput561 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput560 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel560 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel74 As Panel
    Friend WithEvents Label34 As Label
    Friend WithEvents BasicLabel563 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label35 As Label
    Friend WithEvents KeyboardInput563 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput562 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel562 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel86 As Panel
    Friend WithEvents Label36 As Label
    Friend WithEvents BasicLabel565 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label37 As Label
    Friend WithEvents KeyboardInput565 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput564 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel564 As AdvancedHMIControls.BasicLabel
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Panel104 As Panel
    Friend WithEvents Label136 As Label
    Friend WithEvents BasicLabel535 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label137 As Label
    Friend WithEvents KeyboardInput535 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput534 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel534 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel105 As Panel
    Friend WithEvents Label138 As Label
    Friend WithEvents BasicLabel537 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label139 As Label
    Friend WithEvents KeyboardInput537 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput536 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel536 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel106 As Panel
    Friend WithEvents Label140 As Label
End Class

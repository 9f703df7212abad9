Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel525 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput525 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput524 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel524 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel91 As System.Windows.Forms.Panel
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel527 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput527 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput526 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel526 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel92 As System.Windows.Forms.Panel
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel529 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput529 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput528 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel528 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel93 As System.Windows.Forms.Panel
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel531 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput531 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput530 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel530 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel94 As System.Windows.Forms.Panel
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel533 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label135 As System.Windows.Forms.Label
End Class

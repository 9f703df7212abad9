Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel89 As System.Windows.Forms.Panel
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel523 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput523 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput522 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel522 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel90 As System.Windows.Forms.Panel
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

End Class

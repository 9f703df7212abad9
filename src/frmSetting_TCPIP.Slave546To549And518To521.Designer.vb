Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents KeyboardInput544 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel544 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel110 As System.Windows.Forms.Panel
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel547 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput547 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput546 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel546 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel111 As System.Windows.Forms.Panel
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel549 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput549 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput548 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel548 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel87 As System.Windows.Forms.Panel
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel519 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput519 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput518 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel518 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel88 As System.Windows.Forms.Panel
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel521 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput521 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput520 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel520 As AdvancedHMIControls.BasicLabel
End Class

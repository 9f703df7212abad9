Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents BasicLabel537 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput537 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput536 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel536 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel106 As System.Windows.Forms.Panel
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel539 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput539 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput538 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel538 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel107 As System.Windows.Forms.Panel
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel541 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput541 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput540 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel540 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel108 As System.Windows.Forms.Panel
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel543 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput543 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput542 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel542 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel109 As System.Windows.Forms.Panel
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel545 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput545 As AdvancedHMIControls.KeyboardInput
End Class

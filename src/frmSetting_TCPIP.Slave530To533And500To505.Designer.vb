Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents KeyboardInput531 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput530 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel530 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel94 As System.Windows.Forms.Panel
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel533 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput533 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput532 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel532 As AdvancedHMIControls.BasicLabel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel96 As System.Windows.Forms.Panel
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel501 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput501 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput500 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel500 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel97 As System.Windows.Forms.Panel
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel503 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput503 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput502 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel502 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel98 As System.Windows.Forms.Panel
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel505 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput505 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput504 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel504 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel99 As System.Windows.Forms.Panel
End Class

Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label161 As Label
    Friend WithEvents BasicLabel507 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label162 As Label
    Friend WithEvents KeyboardInput507 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput506 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel506 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel100 As Panel
    Friend WithEvents Label164 As Label
    Friend WithEvents BasicLabel509 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label165 As Label
    Friend WithEvents KeyboardInput509 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput508 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel508 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel101 As Panel
    Friend WithEvents Label167 As Label
    Friend WithEvents BasicLabel511 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label168 As Label
    Friend WithEvents KeyboardInput511 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput510 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel510 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel102 As Panel
    Friend WithEvents Label170 As Label
    Friend WithEvents BasicLabel513 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label171 As Label
    Friend WithEvents KeyboardInput513 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput512 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel512 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel103 As Panel
    Friend WithEvents Label173 As Label
    Friend WithEvents BasicLabel515 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label174 As Label
    Friend WithEvents KeyboardInput515 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput514 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel514 As AdvancedHMIControls.BasicLabel
    Friend WithEvents TabPage9 As TabPage
End Class

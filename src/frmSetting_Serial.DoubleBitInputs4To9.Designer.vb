Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel609 As Panel
    Friend WithEvents Label177 As Label
    Friend WithEvents ComboBox9 As ComboBox
    Friend WithEvents BasicLabel619 As AdvancedHMIControls.BasicLabel
    Friend WithEvents KeyboardInput118 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput119 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel618 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel608 As Panel
    Friend WithEvents Label176 As Label
    Friend WithEvents ComboBox8 As ComboBox
    Friend WithEvents BasicLabel617 As AdvancedHMIControls.BasicLabel
    Friend WithEvents KeyboardInput116 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput117 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel616 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel607 As Panel
    Friend WithEvents Label175 As Label
    Friend WithEvents ComboBox7 As ComboBox
    Friend WithEvents BasicLabel615 As AdvancedHMIControls.BasicLabel
    Friend WithEvents KeyboardInput114 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput115 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel614 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel606 As Panel
    Friend WithEvents Label172 As Label
    Friend WithEvents ComboBox6 As ComboBox
    Friend WithEvents BasicLabel613 As AdvancedHMIControls.BasicLabel
    Friend WithEvents KeyboardInput112 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput113 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel612 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel605 As Panel
    Friend WithEvents Label169 As Label
    Friend WithEvents ComboBox5 As ComboBox
    Friend WithEvents BasicLabel611 As AdvancedHMIControls.BasicLabel
    Friend WithEvents KeyboardInput110 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput111 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel610 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel604 As Panel
    Friend WithEvents Label166 As Label
    Friend WithEvents ComboBox4 As ComboBox
    Friend WithEvents BasicLabel609 As AdvancedHMIControls.BasicLabel
End Class

Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents KeyboardInput130 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput131 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel630 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel614 As Panel
    Friend WithEvents chDoubleBit14 As CheckBox
    Friend WithEvents Label182 As Label
    Friend WithEvents ComboBox14 As ComboBox
    Friend WithEvents BasicLabel629 As AdvancedHMIControls.BasicLabel
    Friend WithEvents KeyboardInput128 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput129 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel628 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel613 As Panel
    Friend WithEvents chDoubleBit13 As CheckBox
    Friend WithEvents Label183 As Label
    Friend WithEvents ComboBox13 As ComboBox
    Friend WithEvents BasicLabel627 As AdvancedHMIControls.BasicLabel
    Friend WithEvents KeyboardInput126 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput127 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel626 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel612 As Panel
    Friend WithEvents chDoubleBit12 As CheckBox
    Friend WithEvents Label180 As Label
    Friend WithEvents ComboBox12 As ComboBox
    Friend WithEvents BasicLabel625 As AdvancedHMIControls.BasicLabel
    Friend WithEvents KeyboardInput124 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput125 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel624 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel611 As Panel
    Friend WithEvents chDoubleBit11 As CheckBox
    Friend WithEvents Label179 As Label
    Friend WithEvents ComboBox11 As ComboBox
    Friend WithEvents BasicLabel623 As AdvancedHMIControls.BasicLabel
    Friend WithEvents KeyboardInput122 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput123 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel622 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel610 As Panel
    Friend WithEvents chDoubleBit10 As CheckBox
End Class

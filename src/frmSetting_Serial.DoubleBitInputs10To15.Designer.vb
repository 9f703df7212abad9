Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    Friend WithEvents KeyboardInput130 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput131 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel630 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel614 As System.Windows.Forms.Panel
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    Friend WithEvents BasicLabel629 As AdvancedHMIControls.BasicLabel
    Friend WithEvents KeyboardInput128 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput129 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel628 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel613 As System.Windows.Forms.Panel
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents BasicLabel627 As AdvancedHMIControls.BasicLabel
    Friend WithEvents KeyboardInput126 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput127 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel626 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel612 As System.Windows.Forms.Panel
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents BasicLabel625 As AdvancedHMIControls.BasicLabel
    Friend WithEvents KeyboardInput124 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput125 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel624 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel611 As System.Windows.Forms.Panel
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents BasicLabel623 As AdvancedHMIControls.BasicLabel
    Friend WithEvents KeyboardInput122 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput123 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel622 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel610 As System.Windows.Forms.Panel
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents BasicLabel621 As AdvancedHMIControls.BasicLabel
    Friend WithEvents KeyboardInput120 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput121 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel620 As AdvancedHMIControls.BasicLabel
End Class

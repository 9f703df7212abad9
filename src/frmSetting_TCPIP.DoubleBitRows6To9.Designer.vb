Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents BasicLabel621 As AdvancedHMIControls.BasicLabel
    Friend WithEvents KeyboardInput120 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput121 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel620 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel609 As System.Windows.Forms.Panel
    Friend WithEvents chDoubleBit9 As System.Windows.Forms.CheckBox
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents BasicLabel619 As AdvancedHMIControls.BasicLabel
    Friend WithEvents KeyboardInput118 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput119 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel618 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel608 As System.Windows.Forms.Panel
    Friend WithEvents chDoubleBit8 As System.Windows.Forms.CheckBox
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents BasicLabel617 As AdvancedHMIControls.BasicLabel
    Friend WithEvents KeyboardInput116 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput117 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel616 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel607 As System.Windows.Forms.Panel
    Friend WithEvents chDoubleBit7 As System.Windows.Forms.CheckBox
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents BasicLabel615 As AdvancedHMIControls.BasicLabel
    Friend WithEvents KeyboardInput114 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput115 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel614 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel606 As System.Windows.Forms.Panel
    Friend WithEvents chDoubleBit6 As System.Windows.Forms.CheckBox
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents BasicLabel613 As AdvancedHMIControls.BasicLabel
    Friend WithEvents KeyboardInput112 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput113 As AdvancedHMIControls.KeyboardInput
End Class

Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents BasicLabel640 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel619 As System.Windows.Forms.Panel
    Friend WithEvents chDoubleBit19 As System.Windows.Forms.CheckBox
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents ComboBox19 As System.Windows.Forms.ComboBox
    Friend WithEvents BasicLabel639 As AdvancedHMIControls.BasicLabel
    Friend WithEvents KeyboardInput138 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput139 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel638 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel618 As System.Windows.Forms.Panel
    Friend WithEvents chDoubleBit18 As System.Windows.Forms.CheckBox
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents ComboBox18 As System.Windows.Forms.ComboBox
    Friend WithEvents BasicLabel637 As AdvancedHMIControls.BasicLabel
    Friend WithEvents KeyboardInput136 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput137 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel636 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel617 As System.Windows.Forms.Panel
    Friend WithEvents chDoubleBit17 As System.Windows.Forms.CheckBox
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents ComboBox17 As System.Windows.Forms.ComboBox
    Friend WithEvents BasicLabel635 As AdvancedHMIControls.BasicLabel
    Friend WithEvents KeyboardInput134 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput135 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel634 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel616 As System.Windows.Forms.Panel
    Friend WithEvents chDoubleBit16 As System.Windows.Forms.CheckBox
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents ComboBox16 As System.Windows.Forms.ComboBox
    Friend WithEvents BasicLabel633 As AdvancedHMIControls.BasicLabel
    Friend WithEvents KeyboardInput132 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput133 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel632 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel615 As System.Windows.Forms.Panel
    Friend WithEvents chDoubleBit15 As System.Windows.Forms.CheckBox
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents ComboBox15 As System.Windows.Forms.ComboBox
    Friend WithEvents BasicLabel631 As AdvancedHMIControls.BasicLabel
End Class

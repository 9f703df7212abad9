Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents KeyboardInput102 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput103 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel602 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel600 As System.Windows.Forms.Panel
    Friend WithEvents chDoubleBit0 As System.Windows.Forms.CheckBox
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents ComboBox0 As System.Windows.Forms.ComboBox
    Friend WithEvents BasicLabel601 As AdvancedHMIControls.BasicLabel
    Friend WithEvents KeyboardInput100 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput101 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel600 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label287 As System.Windows.Forms.Label
    Friend WithEvents LblText As System.Windows.Forms.Label
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents panlDeadBand As System.Windows.Forms.Panel
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel159 As System.Windows.Forms.Panel
    Friend WithEvents Label254 As System.Windows.Forms.Label
    Friend WithEvents Label255 As System.Windows.Forms.Label
    Friend WithEvents Label256 As System.Windows.Forms.Label
    Friend WithEvents txtDeadBand19 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblDeadBand19 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbDeadBand19 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel158 As System.Windows.Forms.Panel
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents Label258 As System.Windows.Forms.Label
    Friend WithEvents Label259 As System.Windows.Forms.Label
    Friend WithEvents txtDeadBand20 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblDeadBand20 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbDeadBand20 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel157 As System.Windows.Forms.Panel
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents Label261 As System.Windows.Forms.Label
    Friend WithEvents Label262 As System.Windows.Forms.Label
    Friend WithEvents txtDeadBand21 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblDeadBand21 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbDeadBand21 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel156 As System.Windows.Forms.Panel
    Friend WithEvents Label263 As System.Windows.Forms.Label
End Class

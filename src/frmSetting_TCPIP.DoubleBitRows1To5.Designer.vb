Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents BasicLabel612 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel605 As System.Windows.Forms.Panel
    Friend WithEvents chDoubleBit5 As System.Windows.Forms.CheckBox
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents BasicLabel611 As AdvancedHMIControls.BasicLabel
    Friend WithEvents KeyboardInput110 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput111 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel610 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel604 As System.Windows.Forms.Panel
    Friend WithEvents chDoubleBit4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents BasicLabel609 As AdvancedHMIControls.BasicLabel
    Friend WithEvents KeyboardInput108 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput109 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel608 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel603 As System.Windows.Forms.Panel
    Friend WithEvents chDoubleBit3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents BasicLabel607 As AdvancedHMIControls.BasicLabel
    Friend WithEvents KeyboardInput106 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput107 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel606 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel602 As System.Windows.Forms.Panel
    Friend WithEvents chDoubleBit2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents BasicLabel605 As AdvancedHMIControls.BasicLabel
    Friend WithEvents KeyboardInput104 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput105 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel604 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel601 As System.Windows.Forms.Panel
    Friend WithEvents chDoubleBit1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents BasicLabel603 As AdvancedHMIControls.BasicLabel
End Class

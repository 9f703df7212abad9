Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    Friend WithEvents KeyboardInput108 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput109 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel608 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel603 As System.Windows.Forms.Panel
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents BasicLabel607 As AdvancedHMIControls.BasicLabel
    Friend WithEvents KeyboardInput106 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput107 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel606 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel602 As System.Windows.Forms.Panel
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents BasicLabel605 As AdvancedHMIControls.BasicLabel
    Friend WithEvents KeyboardInput104 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput105 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel604 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel601 As System.Windows.Forms.Panel
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents BasicLabel603 As AdvancedHMIControls.BasicLabel
    Friend WithEvents KeyboardInput102 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput103 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel602 As AdvancedHMIControls.BasicLabel
    Friend WithEvents LblText As System.Windows.Forms.Label
    Friend WithEvents Panel600 As System.Windows.Forms.Panel
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents ComboBox0 As System.Windows.Forms.ComboBox
    Friend WithEvents BasicLabel601 As AdvancedHMIControls.BasicLabel
    Friend WithEvents KeyboardInput100 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput101 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel600 As AdvancedHMIControls.BasicLabel
    Friend WithEvents ConnectionTimer As System.Windows.Forms.Timer
    Friend WithEvents Panel196 As System.Windows.Forms.Panel
    Friend WithEvents BasicLabel61 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label331 As System.Windows.Forms.Label
    Friend WithEvents IEC_Reserved_4 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel197 As System.Windows.Forms.Panel
End Class

Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents PanlDoubelBits As System.Windows.Forms.Panel
    Friend WithEvents Panel195 As System.Windows.Forms.Panel
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Panel623 As System.Windows.Forms.Panel
    Friend WithEvents chDoubleBit23 As System.Windows.Forms.CheckBox
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents ComboBox23 As System.Windows.Forms.ComboBox
    Friend WithEvents BasicLabel647 As AdvancedHMIControls.BasicLabel
    Friend WithEvents KeyboardInput146 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput147 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel646 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel622 As System.Windows.Forms.Panel
    Friend WithEvents chDoubleBit22 As System.Windows.Forms.CheckBox
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents ComboBox22 As System.Windows.Forms.ComboBox
    Friend WithEvents BasicLabel645 As AdvancedHMIControls.BasicLabel
    Friend WithEvents KeyboardInput144 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput145 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel644 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel621 As System.Windows.Forms.Panel
    Friend WithEvents chDoubleBit21 As System.Windows.Forms.CheckBox
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents ComboBox21 As System.Windows.Forms.ComboBox
    Friend WithEvents BasicLabel643 As AdvancedHMIControls.BasicLabel
    Friend WithEvents KeyboardInput142 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput143 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel642 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel620 As System.Windows.Forms.Panel
    Friend WithEvents chDoubleBit20 As System.Windows.Forms.CheckBox
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents ComboBox20 As System.Windows.Forms.ComboBox
    Friend WithEvents BasicLabel641 As AdvancedHMIControls.BasicLabel
    Friend WithEvents KeyboardInput140 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput141 As AdvancedHMIControls.KeyboardInput
End Class

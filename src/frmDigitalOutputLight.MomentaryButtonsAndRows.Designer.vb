Partial Class frmDigitalOutputLight
    Inherits System.Windows.Forms.Form

    Friend WithEvents MomentaryButton4 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Panel102 As System.Windows.Forms.Panel
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents MomentaryButton5 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents MomentaryButton6 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Panel103 As System.Windows.Forms.Panel
    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents MomentaryButton7 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents MomentaryButton8 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Panel109 As System.Windows.Forms.Panel
    Friend WithEvents TextBox109 As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lbPasswordLevel2 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents Panel111 As System.Windows.Forms.Panel
    Friend WithEvents TextBox111 As System.Windows.Forms.TextBox
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents MomentaryButton23 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents MomentaryButton24 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents Panel110 As System.Windows.Forms.Panel
    Friend WithEvents TextBox110 As System.Windows.Forms.TextBox
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents MomentaryButton21 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents MomentaryButton22 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents Panel104 As System.Windows.Forms.Panel
End Class

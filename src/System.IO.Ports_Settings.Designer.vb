Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    Friend WithEvents BasicLabel509 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput509 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput508 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel508 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel101 As System.Windows.Forms.Panel
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel511 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput511 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput510 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel510 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel102 As System.Windows.Forms.Panel
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel513 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput513 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput512 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel512 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel103 As System.Windows.Forms.Panel
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel515 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput515 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents KeyboardInput514 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel514 As AdvancedHMIControls.BasicLabel
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents PanlDoubelBits As System.Windows.Forms.Panel
    Friend WithEvents panlDes_Bin As System.Windows.Forms.Panel
    Friend WithEvents panlHelp As System.Windows.Forms.Panel
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents panlDeadBand As System.Windows.Forms.Panel
    Friend WithEvents Panel141 As System.Windows.Forms.Panel
    Friend WithEvents txtDeadBand11 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblDeadBand11 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbDeadBand11 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel149 As System.Windows.Forms.Panel
End Class

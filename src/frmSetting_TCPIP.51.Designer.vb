Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmbDeadBand3 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel134 As System.Windows.Forms.Panel
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents txtDeadBand2 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents lblDeadBand2 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents cmbDeadBand2 As System.Windows.Forms.ComboBox
    Friend WithEvents panlDeadBand1 As System.Windows.Forms.Panel
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents txtDeadBand1 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblDeadBand1 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbDeadBand1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label288 As System.Windows.Forms.Label
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents Panel119 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel120 As System.Windows.Forms.Panel
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents txtAIScaling11 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblAIScaling11 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbAIScaling11 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel121 As System.Windows.Forms.Panel
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents txtAIScaling12 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblAIScaling12 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbAIScaling12 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel122 As System.Windows.Forms.Panel
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents txtAIScaling13 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblAIScaling13 As AdvancedHMIControls.BasicLabel
End Class

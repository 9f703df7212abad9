Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents lblpermissibleVoltageDifference As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtpermissibleVoltageDifference As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents lblInrushBlockingEnable As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtInrushBlockingEnable As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel118 As System.Windows.Forms.Panel
    Friend WithEvents Panel115 As System.Windows.Forms.Panel
    Friend WithEvents lblMBAddressforCOM1 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtMBAddressforCOM1 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel116 As System.Windows.Forms.Panel
    Friend WithEvents lblMBSelectTimeout As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtMBSelectTimeout As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel117 As System.Windows.Forms.Panel
    Friend WithEvents lblMBAddressforCOM3 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtMBAddressforCOM3 As AdvancedHMIControls.KeyboardInput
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
End Class

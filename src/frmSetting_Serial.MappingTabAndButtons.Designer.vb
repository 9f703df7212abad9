Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmbAIScaling3 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel235 As System.Windows.Forms.Panel
    Friend WithEvents Label514 As System.Windows.Forms.Label
    Friend WithEvents txtAIScaling2 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label515 As System.Windows.Forms.Label
    Friend WithEvents lblAIScaling2 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label516 As System.Windows.Forms.Label
    Friend WithEvents cmbAIScaling2 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel236 As System.Windows.Forms.Panel
    Friend WithEvents Label517 As System.Windows.Forms.Label
    Friend WithEvents Label518 As System.Windows.Forms.Label
    Friend WithEvents Label519 As System.Windows.Forms.Label
    Friend WithEvents txtAIScaling1 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblAIScaling1 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbAIScaling1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label520 As System.Windows.Forms.Label
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents Panel124 As System.Windows.Forms.Panel
    Friend WithEvents Label293 As System.Windows.Forms.Label
    Friend WithEvents panlMapping As System.Windows.Forms.Panel
    Friend WithEvents panlMappingButton As System.Windows.Forms.Panel
    Friend WithEvents btnDOMapping As System.Windows.Forms.Button
    Friend WithEvents btnDIMapping As System.Windows.Forms.Button
    Friend WithEvents btnAIMapping As System.Windows.Forms.Button
    Friend WithEvents Panel2059 As System.Windows.Forms.Panel
    Friend WithEvents Label2059 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2059 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2059 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2057 As System.Windows.Forms.Panel
    Friend WithEvents Label2057 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2057 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2057 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2058 As System.Windows.Forms.Panel
    Friend WithEvents Label2058 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2058 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2058 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2050 As System.Windows.Forms.Panel
    Friend WithEvents Label2050 As System.Windows.Forms.Label
End Class

Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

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
    Friend WithEvents KeyboardInput2050 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2050 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2051 As System.Windows.Forms.Panel
    Friend WithEvents Label2051 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2051 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2051 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2052 As System.Windows.Forms.Panel
    Friend WithEvents Label2052 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2052 As AdvancedHMIControls.KeyboardInput
End Class

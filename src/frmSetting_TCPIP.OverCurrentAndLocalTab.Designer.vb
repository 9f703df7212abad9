Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblFaultTime As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label318 As System.Windows.Forms.Label
    Friend WithEvents txtFaultTime As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel186 As System.Windows.Forms.Panel
    Friend WithEvents lblEarthFaultLevel As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label319 As System.Windows.Forms.Label
    Friend WithEvents txtEarthFaultLevel As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel187 As System.Windows.Forms.Panel
    Friend WithEvents lblOverCurrentLevelPhaseC As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label320 As System.Windows.Forms.Label
    Friend WithEvents txtOverCurrentLevelPhaseC As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel188 As System.Windows.Forms.Panel
    Friend WithEvents lblOverCurrentLevelPhaseB As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label321 As System.Windows.Forms.Label
    Friend WithEvents txtOverCurrentLevelPhaseB As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel189 As System.Windows.Forms.Panel
    Friend WithEvents Label322 As System.Windows.Forms.Label
    Friend WithEvents txtOverCurrentLevelPhaseA As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblOverCurrentLevelPhaseA As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label323 As System.Windows.Forms.Label
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents panlLocal As System.Windows.Forms.Panel
    Friend WithEvents Panel220 As System.Windows.Forms.Panel
    Friend WithEvents Panel126 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents lblDI As AdvancedHMIControls.BasicLabel
    Friend WithEvents txtDI As AdvancedHMIControls.KeyboardInput
    Friend WithEvents cmbDI As System.Windows.Forms.ComboBox
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblNCTRatio As AdvancedHMIControls.BasicLabel
    Friend WithEvents txtNCTRatio As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents lblDO_OpenStatus As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbDO_OpenStatus As System.Windows.Forms.ComboBox
    Friend WithEvents txtDO_OpenStatus As AdvancedHMIControls.KeyboardInput
End Class

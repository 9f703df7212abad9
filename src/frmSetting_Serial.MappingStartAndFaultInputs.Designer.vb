Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblDIStartMappingAddress As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput180 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel180 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel114 As System.Windows.Forms.Panel
    Friend WithEvents lblAIStartMappingAddress As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput181 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel181 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel193 As System.Windows.Forms.Panel
    Friend WithEvents Panel183 As System.Windows.Forms.Panel
    Friend WithEvents lblResetType As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label316 As System.Windows.Forms.Label
    Friend WithEvents txtResetType As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel184 As System.Windows.Forms.Panel
    Friend WithEvents lblInrushBlockingTime As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label317 As System.Windows.Forms.Label
    Friend WithEvents txtInrushBlockingTime As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel185 As System.Windows.Forms.Panel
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
    Friend WithEvents Panel160 As System.Windows.Forms.Panel
End Class

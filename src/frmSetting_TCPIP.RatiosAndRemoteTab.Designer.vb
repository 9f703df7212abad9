Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents lblDI_DebounceTime As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbDI_DebounceTime As System.Windows.Forms.ComboBox
    Friend WithEvents txtDI_DebounceTime As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblCTRatio As AdvancedHMIControls.BasicLabel
    Friend WithEvents txtCTRatio As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblVTRatio As AdvancedHMIControls.BasicLabel
    Friend WithEvents txtVTRatio As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents lblDO_CloseStatus As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbDO_CloseStatus As System.Windows.Forms.ComboBox
    Friend WithEvents txtDO_CloseStatus As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents lblDO_PulseDuration As AdvancedHMIControls.BasicLabel
    Friend WithEvents txtDO_PulseDuration As AdvancedHMIControls.KeyboardInput
    Friend WithEvents cmbDO_PulseDuration As System.Windows.Forms.ComboBox
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents lblAI_DeadBand As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbAI_DeadBand As System.Windows.Forms.ComboBox
    Friend WithEvents txtAI_DeadBand As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label285 As System.Windows.Forms.Label
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents PanelRemote As System.Windows.Forms.Panel
    Friend WithEvents Panl18To27Slave As System.Windows.Forms.Panel
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel95 As System.Windows.Forms.Panel
    Friend WithEvents lblDIStartMappingAddress As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput180 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel180 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel114 As System.Windows.Forms.Panel
    Friend WithEvents lblAIStartMappingAddress As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput181 As AdvancedHMIControls.KeyboardInput
End Class

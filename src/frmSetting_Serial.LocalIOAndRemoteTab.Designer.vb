Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtCTRatio As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblNCTRatio As AdvancedHMIControls.BasicLabel
    Friend WithEvents txtNCTRatio As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents lblDO_OpenStatus As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbDO_OpenStatus As System.Windows.Forms.ComboBox
    Friend WithEvents txtDO_OpenStatus As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents lblDO_CloseStatus As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbDO_CloseStatus As System.Windows.Forms.ComboBox
    Friend WithEvents txtDO_CloseStatus As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents lblDO_PulseDuration As AdvancedHMIControls.BasicLabel
    Friend WithEvents txtDO_PulseDuration As AdvancedHMIControls.KeyboardInput
    Friend WithEvents cmbDO_PulseDuration As System.Windows.Forms.ComboBox
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents lblDI As AdvancedHMIControls.BasicLabel
    Friend WithEvents txtDI As AdvancedHMIControls.KeyboardInput
    Friend WithEvents cmbDI As System.Windows.Forms.ComboBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents lblDI_DebounceTime As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbDI_DebounceTime As System.Windows.Forms.ComboBox
    Friend WithEvents txtDI_DebounceTime As AdvancedHMIControls.KeyboardInput
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents PanelRemote As System.Windows.Forms.Panel
    Friend WithEvents panlButtons As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
End Class

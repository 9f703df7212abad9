Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label364 As System.Windows.Forms.Label
    Friend WithEvents Label365 As System.Windows.Forms.Label
    Friend WithEvents txtAIScaling9 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblAIScaling9 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbAIScaling9 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel223 As System.Windows.Forms.Panel
    Friend WithEvents Label366 As System.Windows.Forms.Label
    Friend WithEvents Label367 As System.Windows.Forms.Label
    Friend WithEvents Label368 As System.Windows.Forms.Label
    Friend WithEvents txtAIScaling10 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblAIScaling10 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbAIScaling10 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel232 As System.Windows.Forms.Panel
    Friend WithEvents Label393 As System.Windows.Forms.Label
    Friend WithEvents txtAIScaling5 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label394 As System.Windows.Forms.Label
    Friend WithEvents lblAIScaling5 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label395 As System.Windows.Forms.Label
    Friend WithEvents cmbAIScaling5 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel233 As System.Windows.Forms.Panel
    Friend WithEvents Label396 As System.Windows.Forms.Label
    Friend WithEvents Label397 As System.Windows.Forms.Label
    Friend WithEvents Label398 As System.Windows.Forms.Label
    Friend WithEvents txtAIScaling4 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblAIScaling4 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbAIScaling4 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel234 As System.Windows.Forms.Panel
    Friend WithEvents Label399 As System.Windows.Forms.Label
    Friend WithEvents Label512 As Label
    Friend WithEvents Label513 As Label
    Friend WithEvents txtAIScaling3 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblAIScaling3 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbAIScaling3 As ComboBox
    Friend WithEvents Panel235 As Panel
    Friend WithEvents Label514 As Label
    Friend WithEvents txtAIScaling2 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label515 As Label
End Class

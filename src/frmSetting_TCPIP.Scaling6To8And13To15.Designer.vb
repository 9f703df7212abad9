Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmbAIScaling13 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel123 As System.Windows.Forms.Panel
    Friend WithEvents Label289 As System.Windows.Forms.Label
    Friend WithEvents Label290 As System.Windows.Forms.Label
    Friend WithEvents Label292 As System.Windows.Forms.Label
    Friend WithEvents txtAIScaling14 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblAIScaling14 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbAIScaling14 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel125 As System.Windows.Forms.Panel
    Friend WithEvents Label311 As System.Windows.Forms.Label
    Friend WithEvents Label312 As System.Windows.Forms.Label
    Friend WithEvents Label313 As System.Windows.Forms.Label
    Friend WithEvents txtAIScaling15 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblAIScaling15 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbAIScaling15 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel129 As System.Windows.Forms.Panel
    Friend WithEvents Label354 As System.Windows.Forms.Label
    Friend WithEvents Label355 As System.Windows.Forms.Label
    Friend WithEvents Label356 As System.Windows.Forms.Label
    Friend WithEvents txtAIScaling6 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblAIScaling6 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbAIScaling6 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel130 As System.Windows.Forms.Panel
    Friend WithEvents Label357 As System.Windows.Forms.Label
    Friend WithEvents Label358 As System.Windows.Forms.Label
    Friend WithEvents Label359 As System.Windows.Forms.Label
    Friend WithEvents txtAIScaling7 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblAIScaling7 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbAIScaling7 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel131 As System.Windows.Forms.Panel
    Friend WithEvents Label360 As System.Windows.Forms.Label
    Friend WithEvents Label361 As System.Windows.Forms.Label
    Friend WithEvents Label362 As System.Windows.Forms.Label
    Friend WithEvents txtAIScaling8 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblAIScaling8 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbAIScaling8 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel222 As System.Windows.Forms.Panel
    Friend WithEvents Label363 As System.Windows.Forms.Label

End Class

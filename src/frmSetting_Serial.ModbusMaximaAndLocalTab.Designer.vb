Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtAIDeadband2 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel82 As System.Windows.Forms.Panel
    Friend WithEvents lblMaximumDO As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents txtMaximumDO As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel78 As System.Windows.Forms.Panel
    Friend WithEvents lblAIDeadband1 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents txtRS485Port As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel81 As System.Windows.Forms.Panel
    Friend WithEvents lblMaximumDI As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents txtMaximumDI As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel79 As System.Windows.Forms.Panel
    Friend WithEvents lblMaximumAI As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents txtMaximumAI As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel80 As System.Windows.Forms.Panel
    Friend WithEvents lblMaximumAO As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents txtMaximumAO As AdvancedHMIControls.KeyboardInput
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents panlLED As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents panlLocal As System.Windows.Forms.Panel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblVTRatio As AdvancedHMIControls.BasicLabel
    Friend WithEvents txtVTRatio As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents lblAI_DeadBand As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbAI_DeadBand As System.Windows.Forms.ComboBox
    Friend WithEvents txtAI_DeadBand As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblCTRatio As AdvancedHMIControls.BasicLabel
End Class

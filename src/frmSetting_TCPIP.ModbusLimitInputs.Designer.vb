Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

#Region "Windows 窗體設計工具產生的程式碼"
    Friend WithEvents Panel75 As System.Windows.Forms.Panel
    Friend WithEvents lblFunctionCodeForReadingAI As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents txtFunctionCodeForReadingAI As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel83 As System.Windows.Forms.Panel
    Friend WithEvents lblAddress As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents txtAddress As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel77 As System.Windows.Forms.Panel
    Friend WithEvents lblAIDeadband2 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label118 As System.Windows.Forms.Label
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
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel193 As System.Windows.Forms.Panel
    Friend WithEvents Panel50 As System.Windows.Forms.Panel
#End Region

End Class

Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    Friend WithEvents BasicLabel10 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel11 As AdvancedHMIControls.BasicLabel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel14 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel7 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel45 As System.Windows.Forms.Panel
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel16 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel57 As System.Windows.Forms.Panel
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel17 As AdvancedHMIControls.BasicLabel
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents panlNP3_IEC As System.Windows.Forms.Panel
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents panlModBusConfiguration As System.Windows.Forms.Panel
    Friend WithEvents Panel49 As System.Windows.Forms.Panel
    Friend WithEvents Panel85 As System.Windows.Forms.Panel
    Friend WithEvents cmbSlave As System.Windows.Forms.ComboBox
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Panel76 As System.Windows.Forms.Panel
    Friend WithEvents lblRegisterTypeForReadingAI As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents txtRegisterTypeForReadingAI As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel84 As System.Windows.Forms.Panel
    Friend WithEvents lblModbusMode As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents txtModbusMode As AdvancedHMIControls.KeyboardInput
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
End Class

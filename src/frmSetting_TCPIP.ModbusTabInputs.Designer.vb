Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtIECCOASize As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel173 As Panel
    Friend WithEvents lblIECIOASize As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label305 As Label
    Friend WithEvents txtIECIOASize As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel64 As Panel
    Friend WithEvents lblIECRxFrameTimeout As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label42 As Label
    Friend WithEvents txtIECRxFrameTimeout As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label291 As Label
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents panlModBusConfiguration As Panel
    Friend WithEvents Label284 As Label
    Friend WithEvents Panel49 As Panel
    Friend WithEvents Panel118 As Panel
    Friend WithEvents Panel115 As Panel
    Friend WithEvents lblMBAddressforCOM1 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label17 As Label
    Friend WithEvents txtMBAddressforCOM1 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel116 As Panel
    Friend WithEvents lblMBSelectTimeout As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label18 As Label
    Friend WithEvents txtMBSelectTimeout As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel117 As Panel
    Friend WithEvents lblMBAddressforCOM3 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label26 As Label
    Friend WithEvents txtMBAddressforCOM3 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel85 As Panel
    Friend WithEvents cmbSlave As ComboBox
    Friend WithEvents Label126 As Label
    Friend WithEvents Panel76 As Panel
    Friend WithEvents lblRegisterTypeForReadingAI As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label120 As Label
    Friend WithEvents txtRegisterTypeForReadingAI As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel84 As Panel
    Friend WithEvents lblModbusMode As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label125 As Label
    Friend WithEvents txtModbusMode As AdvancedHMIControls.KeyboardInput
End Class

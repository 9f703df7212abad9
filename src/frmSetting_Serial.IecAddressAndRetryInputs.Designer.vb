Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtIECCOASize As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel175 As System.Windows.Forms.Panel
    Friend WithEvents lblIEC_COA As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label307 As System.Windows.Forms.Label
    Friend WithEvents txtIEC_COA As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel176 As System.Windows.Forms.Panel
    Friend WithEvents lblIECLinkAddressSize As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label308 As System.Windows.Forms.Label
    Friend WithEvents txtIECLinkAddressSize As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel177 As System.Windows.Forms.Panel
    Friend WithEvents lblIECSlaveAddress As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label309 As System.Windows.Forms.Label
    Friend WithEvents txtIECSlaveAddress As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel163 As System.Windows.Forms.Panel
    Friend WithEvents lblIECMAXASDUSize As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents txtIECMAXASDUSize As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel178 As System.Windows.Forms.Panel
    Friend WithEvents lblIECSelectRequired As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents txtIECSelectRequired As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel64 As System.Windows.Forms.Panel
    Friend WithEvents lblIECRxFrameTimeout As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents txtIECRxFrameTimeout As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel65 As System.Windows.Forms.Panel
    Friend WithEvents lblIECMaxRetries As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txtIECMaxRetries As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel179 As System.Windows.Forms.Panel
    Friend WithEvents btnHelpPDF As System.Windows.Forms.Button
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label323 As System.Windows.Forms.Label
    Friend WithEvents Panl18To27Slave As System.Windows.Forms.Panel
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel95 As System.Windows.Forms.Panel
End Class

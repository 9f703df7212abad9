Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents txtLanMac1 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents txtLanMac2 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents txtLanMac3 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents cmbProtocol1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel14 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents cmbStopBits1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel7 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel45 As System.Windows.Forms.Panel
    Friend WithEvents cmbParity1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel16 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel57 As System.Windows.Forms.Panel
    Friend WithEvents cmbBaudRate1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel17 As AdvancedHMIControls.BasicLabel
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel39 As System.Windows.Forms.Panel
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel20 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel38 As System.Windows.Forms.Panel
    Friend WithEvents cmbBaudRate3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel12 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel37 As System.Windows.Forms.Panel
    Friend WithEvents cmbParity3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel13 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    Friend WithEvents cmbStopBits3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel18 As AdvancedHMIControls.BasicLabel
End Class

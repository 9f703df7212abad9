Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtCANADDRESS As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel42 As AdvancedHMIControls.BasicLabel
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel43 As System.Windows.Forms.Panel
    Friend WithEvents BasicLabel35 As AdvancedHMIControls.BasicLabel
    Friend WithEvents BasicLabel36 As AdvancedHMIControls.BasicLabel
    Friend WithEvents BasicLabel37 As AdvancedHMIControls.BasicLabel
    Friend WithEvents BasicLabel38 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents txtLanGW0 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents txtLanGW1 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents txtLanGW2 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents txtLanGW3 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel44 As System.Windows.Forms.Panel
    Friend WithEvents BasicLabel39 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents txtLANKeepAliveTime As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel48 As System.Windows.Forms.Panel
    Friend WithEvents BasicLabel43 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtLANTCPListenPortNumber As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel42 As System.Windows.Forms.Panel
    Friend WithEvents BasicLabel27 As AdvancedHMIControls.BasicLabel
    Friend WithEvents BasicLabel32 As AdvancedHMIControls.BasicLabel
    Friend WithEvents BasicLabel33 As AdvancedHMIControls.BasicLabel
    Friend WithEvents BasicLabel34 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents txtLanSN0 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label100 As System.Windows.Forms.Label
End Class

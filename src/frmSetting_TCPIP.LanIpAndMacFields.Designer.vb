Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtLanSN1 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents txtLanSN2 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents txtLanSN3 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel41 As System.Windows.Forms.Panel
    Friend WithEvents lblLanIP3 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents lblLanIP2 As AdvancedHMIControls.BasicLabel
    Friend WithEvents txtLanIP3 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblLanIP1 As AdvancedHMIControls.BasicLabel
    Friend WithEvents txtLanIP2 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblLanIP0 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents txtLanIP1 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents txtLanIP0 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel40 As System.Windows.Forms.Panel
    Friend WithEvents BasicLabel26 As AdvancedHMIControls.BasicLabel
    Friend WithEvents BasicLabel25 As AdvancedHMIControls.BasicLabel
    Friend WithEvents BasicLabel24 As AdvancedHMIControls.BasicLabel
    Friend WithEvents BasicLabel23 As AdvancedHMIControls.BasicLabel
    Friend WithEvents BasicLabel22 As AdvancedHMIControls.BasicLabel
    Friend WithEvents BasicLabel21 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents txtLanMac5 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents txtLanMac4 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents txtLanMac0 As AdvancedHMIControls.KeyboardInput
End Class

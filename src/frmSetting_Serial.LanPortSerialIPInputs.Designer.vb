Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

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
    Friend WithEvents txtLanSN1 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents txtLanSN2 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents txtLanSN3 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel41 As System.Windows.Forms.Panel
    Friend WithEvents BasicLabel28 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel29 As AdvancedHMIControls.BasicLabel
    Friend WithEvents txtLanIP3 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel30 As AdvancedHMIControls.BasicLabel
    Friend WithEvents txtLanIP2 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel31 As AdvancedHMIControls.BasicLabel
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

End Class

Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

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
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents txtLanMac1 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents txtLanMac2 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents txtLanMac3 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel39 As System.Windows.Forms.Panel
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel20 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel38 As System.Windows.Forms.Panel
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel12 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel37 As System.Windows.Forms.Panel
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel13 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel18 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel19 As AdvancedHMIControls.BasicLabel
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel8 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel9 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel33 As System.Windows.Forms.Panel
    Friend WithEvents Label70 As System.Windows.Forms.Label
End Class

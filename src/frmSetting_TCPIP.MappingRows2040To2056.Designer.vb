Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents BasicLabel2052 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2053 As System.Windows.Forms.Panel
    Friend WithEvents Label2053 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2053 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2053 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2054 As System.Windows.Forms.Panel
    Friend WithEvents Label2054 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2054 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2054 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2055 As System.Windows.Forms.Panel
    Friend WithEvents Label2055 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2055 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2055 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2056 As System.Windows.Forms.Panel
    Friend WithEvents Label2056 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2056 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2056 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2049 As System.Windows.Forms.Panel
    Friend WithEvents Label2049 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2049 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2049 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2047 As System.Windows.Forms.Panel
    Friend WithEvents Label2047 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2047 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2047 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2048 As System.Windows.Forms.Panel
    Friend WithEvents Label2048 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2048 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2048 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2040 As System.Windows.Forms.Panel
    Friend WithEvents Label2040 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2040 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2040 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2041 As System.Windows.Forms.Panel
    Friend WithEvents Label2041 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2041 As AdvancedHMIControls.KeyboardInput
End Class

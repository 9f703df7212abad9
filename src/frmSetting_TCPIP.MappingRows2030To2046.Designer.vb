Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents BasicLabel2041 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2042 As System.Windows.Forms.Panel
    Friend WithEvents Label2042 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2042 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2042 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2043 As System.Windows.Forms.Panel
    Friend WithEvents Label2043 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2043 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2043 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2044 As System.Windows.Forms.Panel
    Friend WithEvents Label2044 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2044 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2044 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2045 As System.Windows.Forms.Panel
    Friend WithEvents Label2045 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2045 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2045 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2046 As System.Windows.Forms.Panel
    Friend WithEvents Label2046 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2046 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2046 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2039 As System.Windows.Forms.Panel
    Friend WithEvents Label2039 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2039 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2039 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2037 As System.Windows.Forms.Panel
    Friend WithEvents Label2037 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2037 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2037 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2038 As System.Windows.Forms.Panel
    Friend WithEvents Label2038 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2038 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2038 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2030 As System.Windows.Forms.Panel
    Friend WithEvents Label2030 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2030 As AdvancedHMIControls.KeyboardInput
End Class

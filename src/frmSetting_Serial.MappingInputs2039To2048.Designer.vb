Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    Friend WithEvents KeyboardInput2048 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2048 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2040 As System.Windows.Forms.Panel
    Friend WithEvents Label2040 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2040 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2040 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2041 As System.Windows.Forms.Panel
    Friend WithEvents Label2041 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2041 As AdvancedHMIControls.KeyboardInput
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

End Class

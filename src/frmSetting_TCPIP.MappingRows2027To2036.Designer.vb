Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents BasicLabel2030 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2031 As System.Windows.Forms.Panel
    Friend WithEvents Label2031 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2031 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2031 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2032 As System.Windows.Forms.Panel
    Friend WithEvents Label2032 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2032 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2032 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2033 As System.Windows.Forms.Panel
    Friend WithEvents Label2033 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2033 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2033 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2034 As System.Windows.Forms.Panel
    Friend WithEvents Label2034 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2034 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2034 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2035 As System.Windows.Forms.Panel
    Friend WithEvents Label2035 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2035 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2035 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2036 As System.Windows.Forms.Panel
    Friend WithEvents Label2036 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2036 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2036 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2029 As System.Windows.Forms.Panel
    Friend WithEvents Label2029 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2029 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2029 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2027 As System.Windows.Forms.Panel
    Friend WithEvents Label2027 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2027 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2027 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2028 As System.Windows.Forms.Panel
    Friend WithEvents Label2028 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2028 As AdvancedHMIControls.KeyboardInput
End Class

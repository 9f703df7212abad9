Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    Friend WithEvents KeyboardInput2015 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2015 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2016 As System.Windows.Forms.Panel
    Friend WithEvents Label2016 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2016 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2016 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2009 As System.Windows.Forms.Panel
    Friend WithEvents Label2009 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2009 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2009 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2007 As System.Windows.Forms.Panel
    Friend WithEvents Label2007 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2007 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2007 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2008 As System.Windows.Forms.Panel
    Friend WithEvents Label2008 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2008 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2008 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2000 As System.Windows.Forms.Panel
    Friend WithEvents Label2000 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2000 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2000 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2001 As System.Windows.Forms.Panel
    Friend WithEvents Label2001 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2001 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2001 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2002 As System.Windows.Forms.Panel
    Friend WithEvents Label2002 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2002 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2002 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2003 As System.Windows.Forms.Panel
    Friend WithEvents Label2003 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2003 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2003 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2004 As System.Windows.Forms.Panel
    Friend WithEvents Label2004 As System.Windows.Forms.Label
End Class

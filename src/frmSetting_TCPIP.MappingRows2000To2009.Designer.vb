Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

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
    Friend WithEvents KeyboardInput2004 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2004 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2005 As System.Windows.Forms.Panel
    Friend WithEvents Label2005 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2005 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2005 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2006 As System.Windows.Forms.Panel
    Friend WithEvents Label2006 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2006 As AdvancedHMIControls.KeyboardInput
End Class

Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents BasicLabel2017 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2018 As System.Windows.Forms.Panel
    Friend WithEvents Label2018 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2018 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2018 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2010 As System.Windows.Forms.Panel
    Friend WithEvents Label2010 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2010 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2010 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2011 As System.Windows.Forms.Panel
    Friend WithEvents Label2011 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2011 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2011 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2012 As System.Windows.Forms.Panel
    Friend WithEvents Label2012 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2012 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2012 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2013 As System.Windows.Forms.Panel
    Friend WithEvents Label2013 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2013 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2013 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2014 As System.Windows.Forms.Panel
    Friend WithEvents Label2014 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2014 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2014 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2015 As System.Windows.Forms.Panel
    Friend WithEvents Label2015 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2015 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2015 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2016 As System.Windows.Forms.Panel
    Friend WithEvents Label2016 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2016 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2016 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2009 As System.Windows.Forms.Panel
    Friend WithEvents Label2009 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2009 As AdvancedHMIControls.KeyboardInput
End Class

Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtCommunicationReserved8 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label345 As System.Windows.Forms.Label
    Friend WithEvents lblCommunicationReserved8 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel205 As System.Windows.Forms.Panel
    Friend WithEvents txtCommunicationReserved5 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label342 As System.Windows.Forms.Label
    Friend WithEvents lblCommunicationReserved5 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel206 As System.Windows.Forms.Panel
    Friend WithEvents txtCommunicationReserved6 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label343 As System.Windows.Forms.Label
    Friend WithEvents lblCommunicationReserved6 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel203 As System.Windows.Forms.Panel
    Friend WithEvents txtCommunicationReserved3 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label340 As System.Windows.Forms.Label
    Friend WithEvents lblCommunicationReserved3 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel204 As System.Windows.Forms.Panel
    Friend WithEvents txtCommunicationReserved4 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label341 As System.Windows.Forms.Label
    Friend WithEvents lblCommunicationReserved4 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel55 As System.Windows.Forms.Panel
    Friend WithEvents lblDNPUsePort As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents txtDNPUsePort As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel58 As System.Windows.Forms.Panel
    Friend WithEvents lblDNPSelectTimeout As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents txtDNPSelectTimeout As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel59 As System.Windows.Forms.Panel
    Friend WithEvents lblDNPUnsolicitedEventsDelay As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents txtDNPUnsolicitedEventsDelay As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel60 As System.Windows.Forms.Panel
    Friend WithEvents BasicLabel46 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents txtDNPUnsolicitedMAXEvents As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel56 As System.Windows.Forms.Panel
    Friend WithEvents BasicLabel47 As AdvancedHMIControls.BasicLabel
End Class

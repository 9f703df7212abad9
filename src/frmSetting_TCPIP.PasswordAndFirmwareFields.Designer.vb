Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtMaximumDigitalOutputs As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents lbPasswordLevel1 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblPasswordLevel1 As System.Windows.Forms.Label
    Friend WithEvents txtPasswordLevel1 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents lbFrimwareVersion As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblFrimwareVersion As System.Windows.Forms.Label
    Friend WithEvents txtFrimwareVersion As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel160 As System.Windows.Forms.Panel
    Friend WithEvents lbMaximumDigitalInputs As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblMaximumDigitalInputs As System.Windows.Forms.Label
    Friend WithEvents txtMaximumDigitalInputs As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents lbCompactIEDModell As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblCompactIEDModel As System.Windows.Forms.Label
    Friend WithEvents txtCompactIEDModem As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents lbPasswordLevel2 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblPasswordLevel2 As System.Windows.Forms.Label
    Friend WithEvents txtPasswordLevel2 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label281 As System.Windows.Forms.Label
    Friend WithEvents BasicButton1 As AdvancedHMIControls.BasicButton
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents panlcommunicationConfiguration As System.Windows.Forms.Panel
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel209 As System.Windows.Forms.Panel
    Friend WithEvents txtCommunicationReserved9 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label346 As System.Windows.Forms.Label
    Friend WithEvents lblCommunicationReserved9 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel210 As System.Windows.Forms.Panel
    Friend WithEvents txtCommunicationReserved10 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label347 As System.Windows.Forms.Label
    Friend WithEvents lblCommunicationReserved10 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel207 As System.Windows.Forms.Panel
    Friend WithEvents txtCommunicationReserved7 As AdvancedHMIControls.KeyboardInput
End Class

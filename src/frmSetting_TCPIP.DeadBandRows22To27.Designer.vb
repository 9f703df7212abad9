Imports MfgControl.AdvancedHMI.Drivers
Imports MfgControl.AdvancedHMI.Controls
Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label264 As System.Windows.Forms.Label
    Friend WithEvents Label265 As System.Windows.Forms.Label
    Friend WithEvents txtDeadBand22 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblDeadBand22 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbDeadBand22 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel151 As System.Windows.Forms.Panel
    Friend WithEvents Label278 As System.Windows.Forms.Label
    Friend WithEvents Label279 As System.Windows.Forms.Label
    Friend WithEvents Label280 As System.Windows.Forms.Label
    Friend WithEvents txtDeadBand27 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblDeadBand27 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbDeadBand27 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel155 As System.Windows.Forms.Panel
    Friend WithEvents Label266 As System.Windows.Forms.Label
    Friend WithEvents Label267 As System.Windows.Forms.Label
    Friend WithEvents Label268 As System.Windows.Forms.Label
    Friend WithEvents txtDeadBand23 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblDeadBand23 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbDeadBand23 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel152 As System.Windows.Forms.Panel
    Friend WithEvents Label275 As System.Windows.Forms.Label
    Friend WithEvents Label276 As System.Windows.Forms.Label
    Friend WithEvents Label277 As System.Windows.Forms.Label
    Friend WithEvents txtDeadBand26 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblDeadBand26 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbDeadBand26 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel154 As System.Windows.Forms.Panel
    Friend WithEvents Label269 As System.Windows.Forms.Label
    Friend WithEvents Label270 As System.Windows.Forms.Label
    Friend WithEvents Label271 As System.Windows.Forms.Label
    Friend WithEvents txtDeadBand24 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblDeadBand24 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbDeadBand24 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel153 As System.Windows.Forms.Panel
    Friend WithEvents Label272 As System.Windows.Forms.Label
    Friend WithEvents Label273 As System.Windows.Forms.Label
    Friend WithEvents Label274 As System.Windows.Forms.Label
    Friend WithEvents txtDeadBand25 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblDeadBand25 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbDeadBand25 As System.Windows.Forms.ComboBox
End Class

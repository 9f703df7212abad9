Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblSectionCounter As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtSectionCounter As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents lblpermissibleVoltageDifference As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtpermissibleVoltageDifference As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents lblInrushBlockingEnable As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtInrushBlockingEnable As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel132 As System.Windows.Forms.Panel
    Friend WithEvents lblPermissiblePhaseDifference As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label327 As System.Windows.Forms.Label
    Friend WithEvents txtPermissiblePhaseDifference As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel133 As System.Windows.Forms.Panel
    Friend WithEvents lblSectionResetTime As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label329 As System.Windows.Forms.Label
    Friend WithEvents txtSectionResetTime As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel201 As System.Windows.Forms.Panel
    Friend WithEvents Label335 As System.Windows.Forms.Label
    Friend WithEvents cmbReserved As System.Windows.Forms.ComboBox
    Friend WithEvents lblReserved As AdvancedHMIControls.BasicLabel
    Friend WithEvents txtReserved As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel200 As System.Windows.Forms.Panel
    Friend WithEvents lblResetTime As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label332 As System.Windows.Forms.Label
    Friend WithEvents txtResetTime As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel183 As System.Windows.Forms.Panel
    Friend WithEvents lblResetType As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label316 As System.Windows.Forms.Label
    Friend WithEvents txtResetType As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel184 As System.Windows.Forms.Panel
    Friend WithEvents lblInrushBlockingTime As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label317 As System.Windows.Forms.Label
    Friend WithEvents txtInrushBlockingTime As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel185 As System.Windows.Forms.Panel
End Class

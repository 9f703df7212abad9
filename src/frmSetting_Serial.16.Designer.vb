Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtDeadBand6 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblDeadBand6 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbDeadBand6 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel137 As System.Windows.Forms.Panel
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents txtDeadBand5 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents lblDeadBand5 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents cmbDeadBand5 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel136 As System.Windows.Forms.Panel
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents txtDeadBand4 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblDeadBand4 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbDeadBand4 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel135 As System.Windows.Forms.Panel
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents txtDeadBand3 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblDeadBand3 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbDeadBand3 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel134 As System.Windows.Forms.Panel
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents txtDeadBand2 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents lblDeadBand2 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents cmbDeadBand2 As System.Windows.Forms.ComboBox
    Friend WithEvents panlDeadBand1 As System.Windows.Forms.Panel
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents txtDeadBand1 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblDeadBand1 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbDeadBand1 As System.Windows.Forms.ComboBox
End Class

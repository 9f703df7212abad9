Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "

    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents Panel151 As System.Windows.Forms.Panel
    Friend WithEvents txtDeadBand27 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblDeadBand27 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbDeadBand27 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel152 As System.Windows.Forms.Panel
    Friend WithEvents txtDeadBand26 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblDeadBand26 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbDeadBand26 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel153 As System.Windows.Forms.Panel
    Friend WithEvents txtDeadBand25 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblDeadBand25 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbDeadBand25 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel154 As System.Windows.Forms.Panel
    Friend WithEvents txtDeadBand24 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblDeadBand24 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbDeadBand24 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel155 As System.Windows.Forms.Panel
    Friend WithEvents txtDeadBand23 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblDeadBand23 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbDeadBand23 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel156 As System.Windows.Forms.Panel
    Friend WithEvents txtDeadBand22 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblDeadBand22 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbDeadBand22 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel157 As System.Windows.Forms.Panel
    Friend WithEvents txtDeadBand21 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblDeadBand21 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbDeadBand21 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel158 As System.Windows.Forms.Panel
    Friend WithEvents txtDeadBand20 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblDeadBand20 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbDeadBand20 As System.Windows.Forms.ComboBox
    Friend WithEvents txtDeadBand19 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblDeadBand19 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbDeadBand19 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel159 As System.Windows.Forms.Panel
#End Region
End Class

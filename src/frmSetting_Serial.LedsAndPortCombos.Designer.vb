Partial Class frmSetting_Serial
	Inherits System.Windows.Forms.Form

	Public WithEvents LED7 As System.Windows.Forms.PictureBox
	Public WithEvents LED6 As System.Windows.Forms.PictureBox
	Public WithEvents LED5 As System.Windows.Forms.PictureBox
	Public WithEvents LED4 As System.Windows.Forms.PictureBox
	Public WithEvents LED3 As System.Windows.Forms.PictureBox
	Public WithEvents LED2 As System.Windows.Forms.PictureBox
	Public WithEvents LED1 As System.Windows.Forms.PictureBox
    Public WithEvents LED0 As System.Windows.Forms.PictureBox
    Private WithEvents picboxSR300 As System.Windows.Forms.PictureBox
    Friend WithEvents cmbBaudRate3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParity3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbStopBits3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbProtocol3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbBaudRate2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParity2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbStopBits2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbProtocol2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbProtocol1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbStopBits1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParity1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbBaudRate1 As System.Windows.Forms.ComboBox
    Friend WithEvents RM_WriteTo As System.Windows.Forms.Label
	Friend WithEvents Panel132 As System.Windows.Forms.Panel
	Friend WithEvents lblPermissiblePhaseDifference As AdvancedHMIControls.BasicLabel
	Friend WithEvents Label327 As System.Windows.Forms.Label
	Friend WithEvents txtPermissiblePhaseDifference As AdvancedHMIControls.KeyboardInput
	Friend WithEvents Panel133 As System.Windows.Forms.Panel
	Friend WithEvents lblSectionResetTime As AdvancedHMIControls.BasicLabel
	Friend WithEvents Label329 As System.Windows.Forms.Label
	Friend WithEvents txtSectionResetTime As AdvancedHMIControls.KeyboardInput
	Friend WithEvents Panel161 As System.Windows.Forms.Panel
	Friend WithEvents lbConfigurationReserved3 As AdvancedHMIControls.BasicLabel

End Class

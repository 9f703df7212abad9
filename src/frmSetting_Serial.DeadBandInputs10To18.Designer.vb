Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtDeadBand10 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblDeadBand10 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbDeadBand10 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel147 As System.Windows.Forms.Panel
    Friend WithEvents txtDeadBand17 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblDeadBand17 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbDeadBand17 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel146 As System.Windows.Forms.Panel
    Friend WithEvents txtDeadBand16 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblDeadBand16 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbDeadBand16 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel145 As System.Windows.Forms.Panel
    Friend WithEvents txtDeadBand15 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblDeadBand15 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbDeadBand15 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel144 As System.Windows.Forms.Panel
    Friend WithEvents txtDeadBand14 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblDeadBand14 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbDeadBand14 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel143 As System.Windows.Forms.Panel
    Friend WithEvents txtDeadBand13 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblDeadBand13 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbDeadBand13 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel142 As System.Windows.Forms.Panel
    Friend WithEvents txtDeadBand12 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblDeadBand12 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbDeadBand12 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel150 As System.Windows.Forms.Panel
    Friend WithEvents txtDeadBand18 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblDeadBand18 As AdvancedHMIControls.BasicLabel
    Friend WithEvents cmbDeadBand18 As System.Windows.Forms.ComboBox
    Friend WithEvents btnHome As System.Windows.Forms.Button
    Friend WithEvents imgConnect As System.Windows.Forms.PictureBox

End Class

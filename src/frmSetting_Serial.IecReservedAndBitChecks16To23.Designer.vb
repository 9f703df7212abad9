Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    Friend WithEvents BasicLabel67 As AdvancedHMIControls.BasicLabel
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents IEC_Reserved_3 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel198 As System.Windows.Forms.Panel
    Friend WithEvents BasicLabel68 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label333 As System.Windows.Forms.Label
    Friend WithEvents IEC_Reserved_2 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel199 As System.Windows.Forms.Panel
    Friend WithEvents lblIEC101UsePort As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label334 As System.Windows.Forms.Label
    Friend WithEvents txtIEC101UsePort As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel167 As System.Windows.Forms.Panel
    Friend WithEvents lblIECMaximumAllowableDelayinCommand As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label299 As System.Windows.Forms.Label
    Friend WithEvents txtIECMaximumAllowableDelayinCommand As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel168 As System.Windows.Forms.Panel
    Friend WithEvents lblIECBalanced As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label300 As System.Windows.Forms.Label
    Friend WithEvents txtIECBalanced As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel200 As System.Windows.Forms.Panel
    Friend WithEvents lblResetTime As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label332 As System.Windows.Forms.Label
    Friend WithEvents txtResetTime As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel201 As System.Windows.Forms.Panel
    Friend WithEvents cmbReserved As System.Windows.Forms.ComboBox
    Friend WithEvents lblReserved As AdvancedHMIControls.BasicLabel
    Friend WithEvents txtReserved As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label335 As System.Windows.Forms.Label
    Friend WithEvents chDoubleBit23 As System.Windows.Forms.CheckBox
    Friend WithEvents chDoubleBit22 As System.Windows.Forms.CheckBox
    Friend WithEvents chDoubleBit21 As System.Windows.Forms.CheckBox
    Friend WithEvents chDoubleBit20 As System.Windows.Forms.CheckBox
    Friend WithEvents chDoubleBit19 As System.Windows.Forms.CheckBox
    Friend WithEvents chDoubleBit18 As System.Windows.Forms.CheckBox
    Friend WithEvents chDoubleBit17 As System.Windows.Forms.CheckBox
    Friend WithEvents chDoubleBit16 As System.Windows.Forms.CheckBox
End Class

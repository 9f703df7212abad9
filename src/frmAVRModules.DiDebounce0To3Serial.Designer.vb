Partial Class frmAVRModules
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Panel44 As System.Windows.Forms.Panel
    Friend WithEvents lblDI_Debounce3 As System.Windows.Forms.Label
    Friend WithEvents txtDI_Debounce3 As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents lblBaudRateDI As System.Windows.Forms.Label
    Friend WithEvents txtBaudRateDI As System.Windows.Forms.TextBox
    Friend WithEvents label100 As System.Windows.Forms.Label
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents lblParityDI As System.Windows.Forms.Label
    Friend WithEvents txtParityDI As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Panel40 As System.Windows.Forms.Panel
    Friend WithEvents lblSB_ModeDI As System.Windows.Forms.Label
    Friend WithEvents txtSB_ModeDI As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    Friend WithEvents lblMB_AddressDI As System.Windows.Forms.Label
    Friend WithEvents txtMB_AddressDI As System.Windows.Forms.TextBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Panel56 As System.Windows.Forms.Panel
    Friend WithEvents lblDI_Debounce0 As System.Windows.Forms.Label
    Friend WithEvents txtDI_Debounce0 As System.Windows.Forms.TextBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Panel52 As System.Windows.Forms.Panel
    Friend WithEvents lblDI_Debounce1 As System.Windows.Forms.Label
    Friend WithEvents txtDI_Debounce1 As System.Windows.Forms.TextBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Panel48 As System.Windows.Forms.Panel
    Friend WithEvents lblDI_Debounce2 As System.Windows.Forms.Label
    Friend WithEvents txtDI_Debounce2 As System.Windows.Forms.TextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents panlSettingAI320 As System.Windows.Forms.Panel
    Friend WithEvents panlButton320 As System.Windows.Forms.Panel
    Friend WithEvents btnDigitalInput320 As System.Windows.Forms.Button
    Friend WithEvents btnSettingDigitalInput320 As System.Windows.Forms.Button
    Friend WithEvents btnSettingAI320 As System.Windows.Forms.Button
    Friend WithEvents panl330 As System.Windows.Forms.Panel
    Friend WithEvents panl340 As System.Windows.Forms.Panel
    Friend WithEvents mainPanl3340 As System.Windows.Forms.Panel
    Friend WithEvents panlDO340 As System.Windows.Forms.Panel
    Friend WithEvents PanlButtonsCloseTrip340 As System.Windows.Forms.Panel
    Friend WithEvents panlpoint2_340 As System.Windows.Forms.Panel
End Class

Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents txtDNPMasterAddress As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel218 As System.Windows.Forms.Panel
    Friend WithEvents lblDNPReserved10 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents txtDNPReserved10 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel219 As System.Windows.Forms.Panel
    Friend WithEvents lblDNPReserved9 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents txtDNPReserved9 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel216 As System.Windows.Forms.Panel
    Friend WithEvents lblDNPReserved8 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents txtDNPReserved8 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel217 As System.Windows.Forms.Panel
    Friend WithEvents lblDNPReserved7 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents txtDNPReserved7 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel214 As System.Windows.Forms.Panel
    Friend WithEvents lblDNPReserved6 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents txtDNPReserved6 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel215 As System.Windows.Forms.Panel
    Friend WithEvents lblDNPReserved5 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents txtDNPReserved5 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel212 As System.Windows.Forms.Panel
    Friend WithEvents lblDNPReserved4 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtDNPReserved4 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel213 As System.Windows.Forms.Panel
    Friend WithEvents lblDNPReserved3 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents txtDNPReserved3 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel162 As System.Windows.Forms.Panel
    Friend WithEvents lblDNPReserved2 As AdvancedHMIControls.BasicLabel
End Class

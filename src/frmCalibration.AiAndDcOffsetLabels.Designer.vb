Partial Class frmCalibration
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblAI0 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblAI1 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblAI10 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblAI14 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblAI11 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblAI12 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblAI13 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblAI8 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblAI7 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblAI9 As AdvancedHMIControls.BasicLabel

    Friend WithEvents lblDCOffset14 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblDCOffset13 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblDCOffset12 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblDCOffset11 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblDCOffset10 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblDCOffset9 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblDCOffset8 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblDCOffset7 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblDCOffset6 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblDCOffset5 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblDCOffset4 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblDCOffset3 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblDCOffset2 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblDCOffset1 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblDCOffset0 As AdvancedHMIControls.BasicLabel

    Friend WithEvents lblDCOffset15 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panlvalue As System.Windows.Forms.Panel
    Friend WithEvents BtnStartScan1 As System.Windows.Forms.Button
    Friend WithEvents panlHoldMax As System.Windows.Forms.Panel
    Friend WithEvents btnStart1 As System.Windows.Forms.Button
    Friend WithEvents PanllblDCOffset As System.Windows.Forms.Panel
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
    Friend WithEvents btnResetDCOffset1 As System.Windows.Forms.Button
    Friend WithEvents btnSetDCOffset1 As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtVoltageMax0 As System.Windows.Forms.TextBox
    Friend WithEvents txtVoltageMin0 As System.Windows.Forms.TextBox
End Class

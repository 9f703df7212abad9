Partial Class frmCalibration
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblholdMaxValue9 As System.Windows.Forms.Label
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents lblholdMaxValue15 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents lblholdMaxValue8 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblDCOffset As System.Windows.Forms.Label
    Friend WithEvents lblGain4 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblOffset4 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblGain5 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblOffset5 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblGain6 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblOffset6 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblGain2 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblOffset2 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblGain3 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblOffset3 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblOffset0 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblGain0 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblOffset1 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblGain1 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblGain10 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblOffset10 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblGain14 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblOffset14 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblGain11 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblOffset11 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblGain12 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblOffset12 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblGain13 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblOffset13 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblGain9 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblOffset9 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblGain8 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblOffset8 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblGain7 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblOffset7 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblAI4 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblAI5 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblAI6 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblAI2 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblAI3 As AdvancedHMIControls.BasicLabel

End Class

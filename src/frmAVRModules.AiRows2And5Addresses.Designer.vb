Partial Class frmAVRModules
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtVoltageMax1 As System.Windows.Forms.TextBox
    Friend WithEvents txtVoltageMin1 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents lblAI_MB_Starting_add As System.Windows.Forms.Label
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents txtAI_MB_Starting_add As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents lblDC_Offset5 As System.Windows.Forms.Label
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents lblOffset5 As System.Windows.Forms.Label
    Friend WithEvents lblGain5 As System.Windows.Forms.Label
    Friend WithEvents lblRtuAiMax5 As System.Windows.Forms.Label
    Friend WithEvents lblRtuAiMin5 As System.Windows.Forms.Label
    Friend WithEvents txtDCOffset5 As System.Windows.Forms.TextBox
    Friend WithEvents lblAI5 As System.Windows.Forms.Label
    Friend WithEvents txtOffset5 As System.Windows.Forms.TextBox
    Friend WithEvents txtGain5 As System.Windows.Forms.TextBox
    Friend WithEvents txtVoltageMax5 As System.Windows.Forms.TextBox
    Friend WithEvents txtVoltageMin5 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtAO_MB_Starting_add As System.Windows.Forms.TextBox
    Friend WithEvents lblModel As System.Windows.Forms.Label
    Friend WithEvents lblConection As System.Windows.Forms.Label
    Friend WithEvents txtSlaveAddressSerial As System.Windows.Forms.TextBox
    Friend WithEvents lblCT_Ratio As System.Windows.Forms.Label
    Friend WithEvents txtCT_Ratio As System.Windows.Forms.TextBox
    Friend WithEvents lblDC_Offset2 As System.Windows.Forms.Label
    Friend WithEvents lblOffset2 As System.Windows.Forms.Label
    Friend WithEvents lblGain2 As System.Windows.Forms.Label
    Friend WithEvents lblRtuAiMax2 As System.Windows.Forms.Label
    Friend WithEvents lblRtuAiMin2 As System.Windows.Forms.Label
    Friend WithEvents lblSlaveAddress As System.Windows.Forms.Label
    Friend WithEvents txtDCOffset2 As System.Windows.Forms.TextBox
    Friend WithEvents lblAI2 As System.Windows.Forms.Label
    Friend WithEvents txtOffset2 As System.Windows.Forms.TextBox
    Friend WithEvents txtGain2 As System.Windows.Forms.TextBox
    Friend WithEvents txtVoltageMax2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class

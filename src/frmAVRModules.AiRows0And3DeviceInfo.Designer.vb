Partial Class frmAVRModules
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblDC_Offset0 As Label
    Friend WithEvents lblOffset0 As Label
    Friend WithEvents lblGain0 As Label
    Friend WithEvents lblRtuAiMax0 As Label
    Friend WithEvents lblRtuAiMin0 As Label
    Friend WithEvents txtDCOffset0 As TextBox
    Friend WithEvents lblAI0 As Label
    Friend WithEvents txtOffset0 As TextBox
    Friend WithEvents txtGain0 As TextBox
    Friend WithEvents txtVoltageMax0 As TextBox
    Friend WithEvents txtVoltageMin0 As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Panel17 As Panel
    Friend WithEvents Label25 As Label
    Friend WithEvents lblMB_address As Label
    Friend WithEvents txtMB_address As TextBox
    Friend WithEvents Panel23 As Panel
    Friend WithEvents Label12 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents TextBox46 As TextBox
    Friend WithEvents txtSerialNumber As TextBox
    Friend WithEvents lblLocation As Label
    Friend WithEvents Panel25 As Panel
    Friend WithEvents btnTakePic As Button
    Friend WithEvents Panel57 As Panel
    Friend WithEvents txtVoltageMin2 As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Panel58 As Panel
    Friend WithEvents Label27 As Label
    Friend WithEvents lblAO_MB_Starting_add As Label
    Friend WithEvents Panel68 As Panel
    Friend WithEvents lblDC_Offset3 As Label
    Friend WithEvents lblOffset3 As Label
    Friend WithEvents lblGain3 As Label
    Friend WithEvents lblRtuAiMax3 As Label
    Friend WithEvents lblRtuAiMin3 As Label
    Friend WithEvents txtDCOffset3 As TextBox
    Friend WithEvents lblAI3 As Label
    Friend WithEvents txtOffset3 As TextBox
    Friend WithEvents txtGain3 As TextBox
    Friend WithEvents txtVoltageMax3 As TextBox
    Friend WithEvents txtVoltageMin3 As TextBox
End Class

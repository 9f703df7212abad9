Partial Class frmAVRModules
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnDiditalInput As System.Windows.Forms.Button
    Friend WithEvents btnSetting_AIInput As System.Windows.Forms.Button
    Friend WithEvents panlpoint0_340 As System.Windows.Forms.Panel
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnClose2 As System.Windows.Forms.Button
    Friend WithEvents btnTrip2 As System.Windows.Forms.Button
    Friend WithEvents panlButtons340 As System.Windows.Forms.Panel
    Friend WithEvents btnSettinds340 As System.Windows.Forms.Button
    Friend WithEvents panlpoint1_340 As System.Windows.Forms.Panel
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnClose1 As System.Windows.Forms.Button
    Friend WithEvents btnTrip1 As System.Windows.Forms.Button
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Panlvalue As System.Windows.Forms.Panel
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents BtnStartScan As System.Windows.Forms.Button
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents lblOffset4 As System.Windows.Forms.Label
    Friend WithEvents lblDC_Offset4 As System.Windows.Forms.Label
    Friend WithEvents lblGain4 As System.Windows.Forms.Label
    Friend WithEvents lblRtuAiMax4 As System.Windows.Forms.Label
    Friend WithEvents lblRtuAiMin4 As System.Windows.Forms.Label
    Friend WithEvents txtDCOffset4 As System.Windows.Forms.TextBox
    Friend WithEvents lblAI4 As System.Windows.Forms.Label
    Friend WithEvents txtOffset4 As System.Windows.Forms.TextBox
    Friend WithEvents txtGain4 As System.Windows.Forms.TextBox
    Friend WithEvents txtVoltageMax4 As System.Windows.Forms.TextBox
    Friend WithEvents txtVoltageMin4 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lblDC_Offset1 As System.Windows.Forms.Label
    Friend WithEvents lblOffset1 As System.Windows.Forms.Label
    Friend WithEvents lblGain1 As System.Windows.Forms.Label
    Friend WithEvents lblRtuAiMax1 As System.Windows.Forms.Label
    Friend WithEvents lblRtuAiMin1 As System.Windows.Forms.Label
    Friend WithEvents txtDCOffset1 As System.Windows.Forms.TextBox
    Friend WithEvents lblAI1 As System.Windows.Forms.Label
    Friend WithEvents txtOffset1 As System.Windows.Forms.TextBox
    Friend WithEvents txtGain1 As System.Windows.Forms.TextBox
End Class

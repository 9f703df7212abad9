Partial Class frmAVRModules
    Inherits System.Windows.Forms.Form

    Friend WithEvents panlModel As Panel
    Friend WithEvents cmbModem As ComboBox
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents mainPanel As Panel
    Friend WithEvents panlPic As PictureBox
    Friend WithEvents panl310 As Panel
    Friend WithEvents mainPanl310 As Panel
    Friend WithEvents Panel8 As Panel
    Friend WithEvents PanllblDCOffset As Panel
    Friend WithEvents btnApply As Button
    Friend WithEvents btnCalculate As Button
    Friend WithEvents Panel128 As Panel
    Friend WithEvents lbDCOffset As Label
    Friend WithEvents btnResetDCOffset1 As Button
    Friend WithEvents Panel9 As Panel
    Friend WithEvents lbOffset As Label
    Friend WithEvents lbGain As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents lblDCOffset As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents lbValue As Label
    Friend WithEvents Panel13 As Panel
    Friend WithEvents Label8 As Label
    Friend WithEvents lblParity As Label
    Friend WithEvents txtParity As TextBox
    Friend WithEvents Panel11 As Panel
    Friend WithEvents AI_Limit As Label
    Friend WithEvents lblAI_Limit As Label
    Friend WithEvents txtAI_Limit As TextBox
    Friend WithEvents Panel12 As Panel
    Friend WithEvents Label24 As Label
    Friend WithEvents lblSB_Mode As Label
    Friend WithEvents txtSB_Mode As TextBox
    Friend WithEvents Panel21 As Panel
    Friend WithEvents Panel22 As Panel
    Friend WithEvents Label31 As Label
    Friend WithEvents btnHoldingRegisters As Button
    Friend WithEvents Panel10 As Panel
    Friend WithEvents Label6 As Label
    Friend WithEvents lblBaudRate As Label
    Friend WithEvents txtBaudRate As TextBox
    Friend WithEvents Panel14 As Panel
End Class

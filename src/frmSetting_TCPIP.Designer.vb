Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents ModbusTCP_IP As AdvancedHMIDrivers.ModbusTCPCom
    Friend WithEvents ConnectionTimer As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PanlSetting As System.Windows.Forms.Panel
    Friend WithEvents lblScan As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnDigitalInput As System.Windows.Forms.Button
    Friend WithEvents btnDigitalOutput As System.Windows.Forms.Button
    Friend WithEvents btnAnalogInput As System.Windows.Forms.Button
    Friend WithEvents Panel179 As System.Windows.Forms.Panel
    Friend WithEvents btnSaveSitting As System.Windows.Forms.Button
    Friend WithEvents btnDefault As System.Windows.Forms.Button
    Friend WithEvents btnHelpPDF As System.Windows.Forms.Button
    Friend WithEvents btnHome As System.Windows.Forms.Button
    Friend WithEvents imgConnect As System.Windows.Forms.PictureBox
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents panlHelp As System.Windows.Forms.Panel
    Friend WithEvents txtHelp As System.Windows.Forms.TextBox
    Friend WithEvents panlDes_Bin As System.Windows.Forms.Panel
    Friend WithEvents PanelDis As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelInv As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelEn As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents panlSystemConfiguration As System.Windows.Forms.Panel
    Friend WithEvents Panel221 As System.Windows.Forms.Panel
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents lblDefault As System.Windows.Forms.Label
    Friend WithEvents txtDefault As AdvancedHMIControls.KeyboardInput
    Friend WithEvents lblDefaultConfiguration As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel161 As System.Windows.Forms.Panel
    Friend WithEvents lbConfigurationReserved3 As AdvancedHMIControls.BasicLabel
    Friend WithEvents LblConfigurationReserved3 As System.Windows.Forms.Label
    Friend WithEvents txtConfigurationReserved3 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
End Class

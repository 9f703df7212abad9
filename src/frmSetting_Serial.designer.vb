Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    Friend WithEvents ModbusRTU As AdvancedHMIDrivers.ModbusRTUCom
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtHelp As System.Windows.Forms.TextBox
    Friend WithEvents PanlSetting As System.Windows.Forms.Panel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents panlSystemConfiguration As System.Windows.Forms.Panel
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents panlcommunicationConfiguration As System.Windows.Forms.Panel
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel46 As System.Windows.Forms.Panel
    Friend WithEvents txtCAN_BR As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel41 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel47 As System.Windows.Forms.Panel
    Friend WithEvents txtCANADDRESS As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents BasicLabel42 As AdvancedHMIControls.BasicLabel
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel43 As System.Windows.Forms.Panel
    Friend WithEvents BasicLabel35 As AdvancedHMIControls.BasicLabel
    Friend WithEvents BasicLabel36 As AdvancedHMIControls.BasicLabel
    Friend WithEvents BasicLabel37 As AdvancedHMIControls.BasicLabel
    Friend WithEvents BasicLabel38 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents txtLanGW0 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents txtLanGW1 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents txtLanGW2 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents txtLanGW3 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel44 As System.Windows.Forms.Panel
    Friend WithEvents BasicLabel39 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents txtLANKeepAliveTime As AdvancedHMIControls.KeyboardInput
End Class

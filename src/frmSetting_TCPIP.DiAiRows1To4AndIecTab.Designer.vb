Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label604 As System.Windows.Forms.Label
    Friend WithEvents label404 As System.Windows.Forms.Label
    Friend WithEvents Panel803 As System.Windows.Forms.Panel
    Friend WithEvents btnInv4 As System.Windows.Forms.Button
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents Label603 As System.Windows.Forms.Label
    Friend WithEvents label403 As System.Windows.Forms.Label
    Friend WithEvents Panel802 As System.Windows.Forms.Panel
    Friend WithEvents btnInv3 As System.Windows.Forms.Button
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents Label602 As System.Windows.Forms.Label
    Friend WithEvents label402 As System.Windows.Forms.Label
    Friend WithEvents Panel801 As System.Windows.Forms.Panel
    Friend WithEvents btnInv2 As System.Windows.Forms.Button
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents Label601 As System.Windows.Forms.Label
    Friend WithEvents label401 As System.Windows.Forms.Label
    Friend WithEvents Panel800 As System.Windows.Forms.Panel
    Friend WithEvents btnInv1 As System.Windows.Forms.Button
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label600 As System.Windows.Forms.Label
    Friend WithEvents label400 As System.Windows.Forms.Label
    Friend WithEvents PanlAI_DI As System.Windows.Forms.Panel
    Friend WithEvents btnDI As System.Windows.Forms.Button
    Friend WithEvents btnAI As System.Windows.Forms.Button
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents panlLED As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel194 As System.Windows.Forms.Panel
    Friend WithEvents Panel177 As System.Windows.Forms.Panel
    Friend WithEvents lblIECLinkAddressSize As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label308 As System.Windows.Forms.Label
    Friend WithEvents txtIECLinkAddressSize As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel196 As System.Windows.Forms.Panel
    Friend WithEvents BasicLabel61 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label331 As System.Windows.Forms.Label
End Class

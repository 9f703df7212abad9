Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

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
    Friend WithEvents PanelDis As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelInv As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelEn As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnDigitalInput As System.Windows.Forms.Button
    Friend WithEvents btnDigitalOutput As System.Windows.Forms.Button
    Friend WithEvents btnAnalogInput As System.Windows.Forms.Button
    Friend WithEvents Panel50 As System.Windows.Forms.Panel
    Friend WithEvents lblSectionCounter As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtSectionCounter As AdvancedHMIControls.KeyboardInput
End Class

Partial Class frmDigitalInputLight
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel1002 As Panel
    Friend WithEvents Panel8 As Panel
    Friend WithEvents Panel9 As Panel
    Friend WithEvents Label102 As Label
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents BasicLabel3 As AdvancedHMIControls.BasicLabel
    Friend WithEvents ModbusRTU As AdvancedHMIDrivers.ModbusRTUCom
    Friend WithEvents Label202 As Label
    Friend WithEvents TextBox102 As TextBox
    Friend WithEvents Panel1003 As Panel
    Friend WithEvents BasicLabel4 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel10 As Panel
    Friend WithEvents Panel11 As Panel
    Friend WithEvents Label103 As Label
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents Label203 As Label
    Friend WithEvents TextBox103 As TextBox
    Friend WithEvents Panel1004 As Panel
    Friend WithEvents BasicLabel5 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel13 As Panel
    Friend WithEvents Panel14 As Panel
    Friend WithEvents Label104 As Label
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents Label204 As Label
    Friend WithEvents TextBox104 As TextBox
    Friend WithEvents Panel1015 As Panel
    Friend WithEvents BasicLabel16 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel47 As Panel
    Friend WithEvents Panel48 As Panel
    Friend WithEvents Label115 As Label
    Friend WithEvents PictureBox16 As PictureBox
    Friend WithEvents Label215 As Label
    Friend WithEvents TextBox115 As TextBox
    Friend WithEvents Panel1000 As Panel
    Friend WithEvents BasicLabel1 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Label100 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label200 As Label
    Friend WithEvents TextBox100 As TextBox
    Friend WithEvents TextBox101 As TextBox
End Class

Partial Class frmDigitalInput
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1033 As System.Windows.Forms.Panel
    Friend WithEvents Panel102 As System.Windows.Forms.Panel
    Friend WithEvents Panel103 As System.Windows.Forms.Panel
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents PictureBox34 As System.Windows.Forms.PictureBox
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Panel106 As System.Windows.Forms.Panel
    Friend WithEvents BasicLabel35 As AdvancedHMIControls.BasicLabel
    Friend WithEvents ModbusRTU As AdvancedHMIDrivers.ModbusRTUCom
    Friend WithEvents Panel105 As System.Windows.Forms.Panel
    Friend WithEvents Panel1034 As System.Windows.Forms.Panel
    Friend WithEvents Panel1035 As System.Windows.Forms.Panel
    Friend WithEvents TimerForScan As System.Windows.Forms.Timer
    Friend WithEvents ModbusTCP_IP As AdvancedHMIDrivers.ModbusTCPCom
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel1001 As System.Windows.Forms.Panel
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel1000 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Panel48 As System.Windows.Forms.Panel
    Friend WithEvents Panel47 As System.Windows.Forms.Panel
    Friend WithEvents Panel1015 As System.Windows.Forms.Panel
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents ConnectionTimer As System.Windows.Forms.Timer
    Friend WithEvents Panel1005 As System.Windows.Forms.Panel

End Class

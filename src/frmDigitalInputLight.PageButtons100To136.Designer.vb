Partial Class frmDigitalInputLight
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button136 As Button
    Friend WithEvents Button129 As Button
    Friend WithEvents Button128 As Button
    Friend WithEvents Button112 As Button
    Friend WithEvents Button108 As Button
    Friend WithEvents Button127 As Button
    Friend WithEvents Button115 As Button
    Friend WithEvents Button111 As Button
    Friend WithEvents Button126 As Button
    Friend WithEvents Button120 As Button
    Friend WithEvents Button119 As Button
    Friend WithEvents Button125 As Button
    Friend WithEvents Button118 As Button
    Friend WithEvents Button117 As Button
    Friend WithEvents Button124 As Button
    Friend WithEvents Button116 As Button
    Friend WithEvents Button101 As Button
    Friend WithEvents Button123 As Button
    Friend WithEvents Button114 As Button
    Friend WithEvents Button113 As Button
    Friend WithEvents Button122 As Button
    Friend WithEvents Button110 As Button
    Friend WithEvents Button102 As Button
    Friend WithEvents Button121 As Button
    Friend WithEvents Button100 As Button
    Friend WithEvents Button109 As Button
    Friend WithEvents BasicLabel8 As AdvancedHMIControls.BasicLabel
    Friend WithEvents ModbusTCP_IP As AdvancedHMIDrivers.ModbusTCPCom
    Friend WithEvents TextBox107 As TextBox
    Friend WithEvents Panel1006 As Panel
    Friend WithEvents BasicLabel7 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel17 As Panel
    Friend WithEvents Panel18 As Panel
    Friend WithEvents Label106 As Label
    Friend WithEvents PictureBox7 As PictureBox
End Class

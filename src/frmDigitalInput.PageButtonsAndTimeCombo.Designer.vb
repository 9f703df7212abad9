Partial Class frmDigitalInput
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1041 As System.Windows.Forms.Panel
    Friend WithEvents Panel130 As System.Windows.Forms.Panel
    Friend WithEvents Panel131 As System.Windows.Forms.Panel
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1042 As System.Windows.Forms.Panel
    Friend WithEvents Panel133 As System.Windows.Forms.Panel
    Friend WithEvents Panel134 As System.Windows.Forms.Panel
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents PictureBox43 As System.Windows.Forms.PictureBox
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1043 As System.Windows.Forms.Panel
    Friend WithEvents Panel136 As System.Windows.Forms.Panel
    Friend WithEvents Panel137 As System.Windows.Forms.Panel
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents PictureBox44 As System.Windows.Forms.PictureBox
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1044 As System.Windows.Forms.Panel
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents cmbTime As System.Windows.Forms.ComboBox
    Friend WithEvents Button111 As System.Windows.Forms.Button
    Friend WithEvents Button126 As System.Windows.Forms.Button
    Friend WithEvents Button120 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button125 As System.Windows.Forms.Button
    Friend WithEvents Button118 As System.Windows.Forms.Button
    Friend WithEvents Button117 As System.Windows.Forms.Button
    Friend WithEvents Button124 As System.Windows.Forms.Button
    Friend WithEvents Button116 As System.Windows.Forms.Button
    Friend WithEvents Button101 As System.Windows.Forms.Button
    Friend WithEvents Button123 As System.Windows.Forms.Button
    Friend WithEvents Button113 As System.Windows.Forms.Button
    Friend WithEvents Button114 As System.Windows.Forms.Button
    Friend WithEvents Button110 As System.Windows.Forms.Button
    Friend WithEvents Butto102 As System.Windows.Forms.Button
End Class

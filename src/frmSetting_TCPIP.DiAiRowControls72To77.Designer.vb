Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents label477 As System.Windows.Forms.Label
    Friend WithEvents RadioButton155 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton156 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel876 As System.Windows.Forms.Panel
    Friend WithEvents btnInv77 As System.Windows.Forms.Button
    Friend WithEvents Label676 As System.Windows.Forms.Label
    Friend WithEvents label476 As System.Windows.Forms.Label
    Friend WithEvents RadioButton153 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton154 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel875 As System.Windows.Forms.Panel
    Friend WithEvents btnInv76 As System.Windows.Forms.Button
    Friend WithEvents Label675 As System.Windows.Forms.Label
    Friend WithEvents label475 As System.Windows.Forms.Label
    Friend WithEvents RadioButton151 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton152 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel874 As System.Windows.Forms.Panel
    Friend WithEvents btnInv75 As System.Windows.Forms.Button
    Friend WithEvents Label674 As System.Windows.Forms.Label
    Friend WithEvents label474 As System.Windows.Forms.Label
    Friend WithEvents RadioButton149 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton150 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel873 As System.Windows.Forms.Panel
    Friend WithEvents btnInv74 As System.Windows.Forms.Button
    Friend WithEvents Label673 As System.Windows.Forms.Label
    Friend WithEvents label473 As System.Windows.Forms.Label
    Friend WithEvents RadioButton147 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton148 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel872 As System.Windows.Forms.Panel
    Friend WithEvents btnInv73 As System.Windows.Forms.Button
    Friend WithEvents Label672 As System.Windows.Forms.Label
    Friend WithEvents label472 As System.Windows.Forms.Label
    Friend WithEvents RadioButton145 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton146 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel871 As System.Windows.Forms.Panel
    Friend WithEvents btnInv72 As System.Windows.Forms.Button
    Friend WithEvents Label671 As System.Windows.Forms.Label
    Friend WithEvents label471 As System.Windows.Forms.Label
    Friend WithEvents RadioButton143 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton144 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel870 As System.Windows.Forms.Panel
End Class

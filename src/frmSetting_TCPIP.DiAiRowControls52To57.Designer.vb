Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents label457 As System.Windows.Forms.Label
    Friend WithEvents RadioButton115 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton116 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel856 As System.Windows.Forms.Panel
    Friend WithEvents btnInv57 As System.Windows.Forms.Button
    Friend WithEvents Label656 As System.Windows.Forms.Label
    Friend WithEvents label456 As System.Windows.Forms.Label
    Friend WithEvents RadioButton113 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton114 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel855 As System.Windows.Forms.Panel
    Friend WithEvents btnInv56 As System.Windows.Forms.Button
    Friend WithEvents Label655 As System.Windows.Forms.Label
    Friend WithEvents label455 As System.Windows.Forms.Label
    Friend WithEvents RadioButton111 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton112 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel854 As System.Windows.Forms.Panel
    Friend WithEvents btnInv55 As System.Windows.Forms.Button
    Friend WithEvents Label654 As System.Windows.Forms.Label
    Friend WithEvents label454 As System.Windows.Forms.Label
    Friend WithEvents RadioButton109 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton110 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel853 As System.Windows.Forms.Panel
    Friend WithEvents btnInv54 As System.Windows.Forms.Button
    Friend WithEvents Label653 As System.Windows.Forms.Label
    Friend WithEvents label453 As System.Windows.Forms.Label
    Friend WithEvents RadioButton107 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton108 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel852 As System.Windows.Forms.Panel
    Friend WithEvents btnInv53 As System.Windows.Forms.Button
    Friend WithEvents Label652 As System.Windows.Forms.Label
    Friend WithEvents label452 As System.Windows.Forms.Label
    Friend WithEvents RadioButton105 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton106 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel851 As System.Windows.Forms.Panel
    Friend WithEvents btnInv52 As System.Windows.Forms.Button
    Friend WithEvents Label651 As System.Windows.Forms.Label
    Friend WithEvents label451 As System.Windows.Forms.Label
    Friend WithEvents RadioButton103 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton104 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel850 As System.Windows.Forms.Panel
End Class

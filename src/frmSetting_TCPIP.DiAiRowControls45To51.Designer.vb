Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnInv51 As System.Windows.Forms.Button
    Friend WithEvents Label650 As System.Windows.Forms.Label
    Friend WithEvents label450 As System.Windows.Forms.Label
    Friend WithEvents RadioButton101 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton102 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel849 As System.Windows.Forms.Panel
    Friend WithEvents btnInv50 As System.Windows.Forms.Button
    Friend WithEvents Label649 As System.Windows.Forms.Label
    Friend WithEvents label449 As System.Windows.Forms.Label
    Friend WithEvents RadioButton99 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton100 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel848 As System.Windows.Forms.Panel
    Friend WithEvents btnInv49 As System.Windows.Forms.Button
    Friend WithEvents Label648 As System.Windows.Forms.Label
    Friend WithEvents label448 As System.Windows.Forms.Label
    Friend WithEvents RadioButton97 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton98 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel847 As System.Windows.Forms.Panel
    Friend WithEvents btnInv48 As System.Windows.Forms.Button
    Friend WithEvents Label647 As System.Windows.Forms.Label
    Friend WithEvents label447 As System.Windows.Forms.Label
    Friend WithEvents RadioButton95 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton96 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel846 As System.Windows.Forms.Panel
    Friend WithEvents btnInv47 As System.Windows.Forms.Button
    Friend WithEvents Label646 As System.Windows.Forms.Label
    Friend WithEvents label446 As System.Windows.Forms.Label
    Friend WithEvents RadioButton93 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton94 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel845 As System.Windows.Forms.Panel
    Friend WithEvents btnInv46 As System.Windows.Forms.Button
    Friend WithEvents Label645 As System.Windows.Forms.Label
    Friend WithEvents label445 As System.Windows.Forms.Label
    Friend WithEvents RadioButton91 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton92 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel844 As System.Windows.Forms.Panel
    Friend WithEvents btnInv45 As System.Windows.Forms.Button
    Friend WithEvents Label644 As System.Windows.Forms.Label
    Friend WithEvents label444 As System.Windows.Forms.Label
    Friend WithEvents RadioButton89 As System.Windows.Forms.RadioButton
End Class

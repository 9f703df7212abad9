Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnInv91 As System.Windows.Forms.Button
    Friend WithEvents Label690 As System.Windows.Forms.Label
    Friend WithEvents label490 As System.Windows.Forms.Label
    Friend WithEvents RadioButton181 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton182 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel889 As System.Windows.Forms.Panel
    Friend WithEvents btnInv90 As System.Windows.Forms.Button
    Friend WithEvents Label689 As System.Windows.Forms.Label
    Friend WithEvents label489 As System.Windows.Forms.Label
    Friend WithEvents RadioButton179 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton180 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel888 As System.Windows.Forms.Panel
    Friend WithEvents btnInv89 As System.Windows.Forms.Button
    Friend WithEvents Label688 As System.Windows.Forms.Label
    Friend WithEvents label488 As System.Windows.Forms.Label
    Friend WithEvents RadioButton177 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton178 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel887 As System.Windows.Forms.Panel
    Friend WithEvents btnInv88 As System.Windows.Forms.Button
    Friend WithEvents Label687 As System.Windows.Forms.Label
    Friend WithEvents label487 As System.Windows.Forms.Label
    Friend WithEvents RadioButton175 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton176 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel886 As System.Windows.Forms.Panel
    Friend WithEvents btnInv87 As System.Windows.Forms.Button
    Friend WithEvents Label686 As System.Windows.Forms.Label
    Friend WithEvents label486 As System.Windows.Forms.Label
    Friend WithEvents RadioButton173 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton174 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel885 As System.Windows.Forms.Panel
    Friend WithEvents btnInv86 As System.Windows.Forms.Button
    Friend WithEvents Label685 As System.Windows.Forms.Label
    Friend WithEvents label485 As System.Windows.Forms.Label
    Friend WithEvents RadioButton171 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton172 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel884 As System.Windows.Forms.Panel
    Friend WithEvents btnInv85 As System.Windows.Forms.Button
    Friend WithEvents Label684 As System.Windows.Forms.Label
    Friend WithEvents label484 As System.Windows.Forms.Label
    Friend WithEvents RadioButton169 As System.Windows.Forms.RadioButton
End Class

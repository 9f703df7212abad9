Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents label417 As System.Windows.Forms.Label
    Friend WithEvents RadioButton35 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton36 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel816 As System.Windows.Forms.Panel
    Friend WithEvents btnInv17 As System.Windows.Forms.Button
    Friend WithEvents Label616 As System.Windows.Forms.Label
    Friend WithEvents label416 As System.Windows.Forms.Label
    Friend WithEvents RadioButton33 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton34 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel815 As System.Windows.Forms.Panel
    Friend WithEvents btnInv16 As System.Windows.Forms.Button
    Friend WithEvents RadioButton31 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton32 As System.Windows.Forms.RadioButton
    Friend WithEvents Label615 As System.Windows.Forms.Label
    Friend WithEvents label415 As System.Windows.Forms.Label
    Friend WithEvents Panel814 As System.Windows.Forms.Panel
    Friend WithEvents btnInv15 As System.Windows.Forms.Button
    Friend WithEvents RadioButton29 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton30 As System.Windows.Forms.RadioButton
    Friend WithEvents Label614 As System.Windows.Forms.Label
    Friend WithEvents label414 As System.Windows.Forms.Label
    Friend WithEvents Panel813 As System.Windows.Forms.Panel
    Friend WithEvents btnInv14 As System.Windows.Forms.Button
    Friend WithEvents RadioButton27 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton28 As System.Windows.Forms.RadioButton
    Friend WithEvents Label613 As System.Windows.Forms.Label
    Friend WithEvents label413 As System.Windows.Forms.Label
    Friend WithEvents Panel812 As System.Windows.Forms.Panel
    Friend WithEvents btnInv13 As System.Windows.Forms.Button
    Friend WithEvents RadioButton25 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton26 As System.Windows.Forms.RadioButton
    Friend WithEvents Label612 As System.Windows.Forms.Label
    Friend WithEvents label412 As System.Windows.Forms.Label
    Friend WithEvents Panel811 As System.Windows.Forms.Panel
    Friend WithEvents btnInv12 As System.Windows.Forms.Button
    Friend WithEvents RadioButton23 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton24 As System.Windows.Forms.RadioButton
    Friend WithEvents Label611 As System.Windows.Forms.Label
    Friend WithEvents label411 As System.Windows.Forms.Label
    Friend WithEvents Panel810 As System.Windows.Forms.Panel
End Class

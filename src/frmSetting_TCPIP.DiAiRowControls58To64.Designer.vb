Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents RadioButton130 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel863 As System.Windows.Forms.Panel
    Friend WithEvents btnInv64 As System.Windows.Forms.Button
    Friend WithEvents Label663 As System.Windows.Forms.Label
    Friend WithEvents label463 As System.Windows.Forms.Label
    Friend WithEvents RadioButton127 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton128 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel862 As System.Windows.Forms.Panel
    Friend WithEvents btnInv63 As System.Windows.Forms.Button
    Friend WithEvents Label662 As System.Windows.Forms.Label
    Friend WithEvents label462 As System.Windows.Forms.Label
    Friend WithEvents RadioButton125 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton126 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel861 As System.Windows.Forms.Panel
    Friend WithEvents btnInv62 As System.Windows.Forms.Button
    Friend WithEvents Label661 As System.Windows.Forms.Label
    Friend WithEvents label461 As System.Windows.Forms.Label
    Friend WithEvents RadioButton123 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton124 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel860 As System.Windows.Forms.Panel
    Friend WithEvents btnInv61 As System.Windows.Forms.Button
    Friend WithEvents Label660 As System.Windows.Forms.Label
    Friend WithEvents label460 As System.Windows.Forms.Label
    Friend WithEvents RadioButton121 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton122 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel859 As System.Windows.Forms.Panel
    Friend WithEvents btnInv60 As System.Windows.Forms.Button
    Friend WithEvents Label659 As System.Windows.Forms.Label
    Friend WithEvents label459 As System.Windows.Forms.Label
    Friend WithEvents RadioButton119 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton120 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel858 As System.Windows.Forms.Panel
    Friend WithEvents btnInv59 As System.Windows.Forms.Button
    Friend WithEvents Label658 As System.Windows.Forms.Label
    Friend WithEvents label458 As System.Windows.Forms.Label
    Friend WithEvents RadioButton117 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton118 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel857 As System.Windows.Forms.Panel
    Friend WithEvents btnInv58 As System.Windows.Forms.Button
    Friend WithEvents Label657 As System.Windows.Forms.Label
End Class

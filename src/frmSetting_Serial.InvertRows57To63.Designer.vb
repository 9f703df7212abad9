Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    Friend WithEvents RadioButton127 As RadioButton
    Friend WithEvents RadioButton128 As RadioButton
    Friend WithEvents Panel862 As Panel
    Friend WithEvents btnInv63 As Button
    Friend WithEvents Label662 As Label
    Friend WithEvents label462 As Label
    Friend WithEvents RadioButton125 As RadioButton
    Friend WithEvents RadioButton126 As RadioButton
    Friend WithEvents Panel861 As Panel
    Friend WithEvents btnInv62 As Button
    Friend WithEvents Label661 As Label
    Friend WithEvents label461 As Label
    Friend WithEvents RadioButton123 As RadioButton
    Friend WithEvents RadioButton124 As RadioButton
    Friend WithEvents Panel860 As Panel
    Friend WithEvents btnInv61 As Button
    Friend WithEvents Label660 As Label
    Friend WithEvents label460 As Label
    Friend WithEvents RadioButton121 As RadioButton
    Friend WithEvents RadioButton122 As RadioButton
    Friend WithEvents Panel859 As Panel
    Friend WithEvents btnInv60 As Button
    Friend WithEvents Label659 As Label
    Friend WithEvents label459 As Label
    Friend WithEvents RadioButton119 As RadioButton
    Friend WithEvents RadioButton120 As RadioButton
    Friend WithEvents Panel858 As Panel
    Friend WithEvents btnInv59 As Button
    Friend WithEvents Label658 As Label
    Friend WithEvents label458 As Label
    Friend WithEvents RadioButton117 As RadioButton
    Friend WithEvents RadioButton118 As RadioButton
    Friend WithEvents Panel857 As Panel
    Friend WithEvents btnInv58 As Button
    Friend WithEvents Label657 As Label
    Friend WithEvents label457 As Label
    Friend WithEvents RadioButton115 As RadioButton
    Friend WithEvents RadioButton116 As RadioButton
    Friend WithEvents Panel856 As Panel
    Friend WithEvents btnInv57 As Button
End Class

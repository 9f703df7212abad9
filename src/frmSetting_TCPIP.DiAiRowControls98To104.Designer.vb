Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents RadioButton210 As RadioButton
    Friend WithEvents Panel903 As Panel
    Friend WithEvents btnInv104 As Button
    Friend WithEvents Label703 As Label
    Friend WithEvents label503 As Label
    Friend WithEvents RadioButton207 As RadioButton
    Friend WithEvents RadioButton208 As RadioButton
    Friend WithEvents Panel902 As Panel
    Friend WithEvents btnInv103 As Button
    Friend WithEvents Label702 As Label
    Friend WithEvents label502 As Label
    Friend WithEvents RadioButton205 As RadioButton
    Friend WithEvents RadioButton206 As RadioButton
    Friend WithEvents Panel901 As Panel
    Friend WithEvents btnInv102 As Button
    Friend WithEvents Label701 As Label
    Friend WithEvents label501 As Label
    Friend WithEvents RadioButton203 As RadioButton
    Friend WithEvents RadioButton204 As RadioButton
    Friend WithEvents Panel900 As Panel
    Friend WithEvents btnInv101 As Button
    Friend WithEvents Label700 As Label
    Friend WithEvents label500 As Label
    Friend WithEvents RadioButton201 As RadioButton
    Friend WithEvents RadioButton202 As RadioButton
    Friend WithEvents Panel899 As Panel
    Friend WithEvents btnInv100 As Button
    Friend WithEvents Label699 As Label
    Friend WithEvents label499 As Label
    Friend WithEvents RadioButton199 As RadioButton
    Friend WithEvents RadioButton200 As RadioButton
    Friend WithEvents Panel898 As Panel
    Friend WithEvents btnInv99 As Button
    Friend WithEvents Label698 As Label
    Friend WithEvents label498 As Label
    Friend WithEvents RadioButton197 As RadioButton
    Friend WithEvents RadioButton198 As RadioButton
    Friend WithEvents Panel897 As Panel
    Friend WithEvents btnInv98 As Button
    Friend WithEvents Label697 As Label
End Class

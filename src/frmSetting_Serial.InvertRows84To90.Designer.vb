Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    Friend WithEvents RadioButton181 As RadioButton
    Friend WithEvents RadioButton182 As RadioButton
    Friend WithEvents Panel889 As Panel
    Friend WithEvents btnInv90 As Button
    Friend WithEvents Label689 As Label
    Friend WithEvents label489 As Label
    Friend WithEvents RadioButton179 As RadioButton
    Friend WithEvents RadioButton180 As RadioButton
    Friend WithEvents Panel888 As Panel
    Friend WithEvents btnInv89 As Button
    Friend WithEvents Label688 As Label
    Friend WithEvents label488 As Label
    Friend WithEvents RadioButton177 As RadioButton
    Friend WithEvents RadioButton178 As RadioButton
    Friend WithEvents Panel887 As Panel
    Friend WithEvents btnInv88 As Button
    Friend WithEvents Label687 As Label
    Friend WithEvents label487 As Label
    Friend WithEvents RadioButton175 As RadioButton
    Friend WithEvents RadioButton176 As RadioButton
    Friend WithEvents Panel886 As Panel
    Friend WithEvents btnInv87 As Button
    Friend WithEvents Label686 As Label
    Friend WithEvents label486 As Label
    Friend WithEvents RadioButton173 As RadioButton
    Friend WithEvents RadioButton174 As RadioButton
    Friend WithEvents Panel885 As Panel
    Friend WithEvents btnInv86 As Button
    Friend WithEvents Label685 As Label
    Friend WithEvents label485 As Label
    Friend WithEvents RadioButton171 As RadioButton
    Friend WithEvents RadioButton172 As RadioButton
    Friend WithEvents Panel884 As Panel
    Friend WithEvents btnInv85 As Button
    Friend WithEvents Label684 As Label
    Friend WithEvents label484 As Label
    Friend WithEvents RadioButton169 As RadioButton
    Friend WithEvents RadioButton170 As RadioButton
    Friend WithEvents Panel883 As Panel
    Friend WithEvents btnInv84 As Button
End Class

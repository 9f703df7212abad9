Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label683 As Label
    Friend WithEvents label483 As Label
    Friend WithEvents RadioButton167 As RadioButton
    Friend WithEvents RadioButton168 As RadioButton
    Friend WithEvents Panel882 As Panel
    Friend WithEvents btnInv83 As Button
    Friend WithEvents Label682 As Label
    Friend WithEvents label482 As Label
    Friend WithEvents RadioButton165 As RadioButton
    Friend WithEvents RadioButton166 As RadioButton
    Friend WithEvents Panel881 As Panel
    Friend WithEvents btnInv82 As Button
    Friend WithEvents Label681 As Label
    Friend WithEvents label481 As Label
    Friend WithEvents RadioButton163 As RadioButton
    Friend WithEvents RadioButton164 As RadioButton
    Friend WithEvents Panel880 As Panel
    Friend WithEvents btnInv81 As Button
    Friend WithEvents Label680 As Label
    Friend WithEvents label480 As Label
    Friend WithEvents RadioButton161 As RadioButton
    Friend WithEvents RadioButton162 As RadioButton
    Friend WithEvents Panel879 As Panel
    Friend WithEvents btnInv80 As Button
    Friend WithEvents Label679 As Label
    Friend WithEvents label479 As Label
    Friend WithEvents RadioButton159 As RadioButton
    Friend WithEvents RadioButton160 As RadioButton
    Friend WithEvents Panel878 As Panel
    Friend WithEvents btnInv79 As Button
    Friend WithEvents Label678 As Label
    Friend WithEvents label478 As Label
    Friend WithEvents RadioButton157 As RadioButton
    Friend WithEvents RadioButton158 As RadioButton
    Friend WithEvents Panel877 As Panel
    Friend WithEvents btnInv78 As Button
    Friend WithEvents Label677 As Label
    Friend WithEvents label477 As Label
    Friend WithEvents RadioButton155 As RadioButton
    Friend WithEvents RadioButton156 As RadioButton
End Class

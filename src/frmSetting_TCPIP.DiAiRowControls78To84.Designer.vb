Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents RadioButton170 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel883 As System.Windows.Forms.Panel
    Friend WithEvents btnInv84 As System.Windows.Forms.Button
    Friend WithEvents Label683 As System.Windows.Forms.Label
    Friend WithEvents label483 As System.Windows.Forms.Label
    Friend WithEvents RadioButton167 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton168 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel882 As System.Windows.Forms.Panel
    Friend WithEvents btnInv83 As System.Windows.Forms.Button
    Friend WithEvents Label682 As System.Windows.Forms.Label
    Friend WithEvents label482 As System.Windows.Forms.Label
    Friend WithEvents RadioButton165 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton166 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel881 As System.Windows.Forms.Panel
    Friend WithEvents btnInv82 As System.Windows.Forms.Button
    Friend WithEvents Label681 As System.Windows.Forms.Label
    Friend WithEvents label481 As System.Windows.Forms.Label
    Friend WithEvents RadioButton163 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton164 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel880 As System.Windows.Forms.Panel
    Friend WithEvents btnInv81 As System.Windows.Forms.Button
    Friend WithEvents Label680 As System.Windows.Forms.Label
    Friend WithEvents label480 As System.Windows.Forms.Label
    Friend WithEvents RadioButton161 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton162 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel879 As System.Windows.Forms.Panel
    Friend WithEvents btnInv80 As System.Windows.Forms.Button
    Friend WithEvents Label679 As System.Windows.Forms.Label
    Friend WithEvents label479 As System.Windows.Forms.Label
    Friend WithEvents RadioButton159 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton160 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel878 As System.Windows.Forms.Panel
    Friend WithEvents btnInv79 As System.Windows.Forms.Button
    Friend WithEvents Label678 As System.Windows.Forms.Label
    Friend WithEvents label478 As System.Windows.Forms.Label
    Friend WithEvents RadioButton157 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton158 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel877 As System.Windows.Forms.Panel
    Friend WithEvents btnInv78 As System.Windows.Forms.Button
    Friend WithEvents Label677 As System.Windows.Forms.Label
End Class

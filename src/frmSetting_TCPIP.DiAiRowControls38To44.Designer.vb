Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents RadioButton90 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel843 As System.Windows.Forms.Panel
    Friend WithEvents btnInv44 As System.Windows.Forms.Button
    Friend WithEvents Label643 As System.Windows.Forms.Label
    Friend WithEvents label443 As System.Windows.Forms.Label
    Friend WithEvents RadioButton87 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton88 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel842 As System.Windows.Forms.Panel
    Friend WithEvents btnInv43 As System.Windows.Forms.Button
    Friend WithEvents Label642 As System.Windows.Forms.Label
    Friend WithEvents label442 As System.Windows.Forms.Label
    Friend WithEvents RadioButton85 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton86 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel841 As System.Windows.Forms.Panel
    Friend WithEvents btnInv42 As System.Windows.Forms.Button
    Friend WithEvents Label641 As System.Windows.Forms.Label
    Friend WithEvents label441 As System.Windows.Forms.Label
    Friend WithEvents RadioButton83 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton84 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel840 As System.Windows.Forms.Panel
    Friend WithEvents btnInv41 As System.Windows.Forms.Button
    Friend WithEvents Label640 As System.Windows.Forms.Label
    Friend WithEvents label440 As System.Windows.Forms.Label
    Friend WithEvents RadioButton81 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton82 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel839 As System.Windows.Forms.Panel
    Friend WithEvents btnInv40 As System.Windows.Forms.Button
    Friend WithEvents Label639 As System.Windows.Forms.Label
    Friend WithEvents label439 As System.Windows.Forms.Label
    Friend WithEvents RadioButton79 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton80 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel838 As System.Windows.Forms.Panel
    Friend WithEvents btnInv39 As System.Windows.Forms.Button
    Friend WithEvents Label638 As System.Windows.Forms.Label
    Friend WithEvents label438 As System.Windows.Forms.Label
    Friend WithEvents RadioButton77 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton78 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel837 As System.Windows.Forms.Panel
    Friend WithEvents btnInv38 As System.Windows.Forms.Button
    Friend WithEvents Label637 As System.Windows.Forms.Label
End Class

Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnInv31 As System.Windows.Forms.Button
    Friend WithEvents Label630 As System.Windows.Forms.Label
    Friend WithEvents label430 As System.Windows.Forms.Label
    Friend WithEvents RadioButton61 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton62 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel829 As System.Windows.Forms.Panel
    Friend WithEvents btnInv30 As System.Windows.Forms.Button
    Friend WithEvents Label629 As System.Windows.Forms.Label
    Friend WithEvents label429 As System.Windows.Forms.Label
    Friend WithEvents RadioButton59 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton60 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel828 As System.Windows.Forms.Panel
    Friend WithEvents btnInv29 As System.Windows.Forms.Button
    Friend WithEvents Label628 As System.Windows.Forms.Label
    Friend WithEvents label428 As System.Windows.Forms.Label
    Friend WithEvents RadioButton57 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton58 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel827 As System.Windows.Forms.Panel
    Friend WithEvents btnInv28 As System.Windows.Forms.Button
    Friend WithEvents Label627 As System.Windows.Forms.Label
    Friend WithEvents label427 As System.Windows.Forms.Label
    Friend WithEvents RadioButton55 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton56 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel826 As System.Windows.Forms.Panel
    Friend WithEvents btnInv27 As System.Windows.Forms.Button
    Friend WithEvents Label626 As System.Windows.Forms.Label
    Friend WithEvents label426 As System.Windows.Forms.Label
    Friend WithEvents RadioButton53 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton54 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel825 As System.Windows.Forms.Panel
    Friend WithEvents btnInv26 As System.Windows.Forms.Button
    Friend WithEvents Label625 As System.Windows.Forms.Label
    Friend WithEvents label425 As System.Windows.Forms.Label
    Friend WithEvents RadioButton51 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton52 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel824 As System.Windows.Forms.Panel
    Friend WithEvents btnInv25 As System.Windows.Forms.Button
    Friend WithEvents Label624 As System.Windows.Forms.Label
    Friend WithEvents label424 As System.Windows.Forms.Label
    Friend WithEvents RadioButton49 As System.Windows.Forms.RadioButton
End Class

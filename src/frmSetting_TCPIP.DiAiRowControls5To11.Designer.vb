Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnInv11 As System.Windows.Forms.Button
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents Label610 As System.Windows.Forms.Label
    Friend WithEvents label410 As System.Windows.Forms.Label
    Friend WithEvents Panel809 As System.Windows.Forms.Panel
    Friend WithEvents btnInv10 As System.Windows.Forms.Button
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents Label609 As System.Windows.Forms.Label
    Friend WithEvents label409 As System.Windows.Forms.Label
    Friend WithEvents Panel808 As System.Windows.Forms.Panel
    Friend WithEvents btnInv9 As System.Windows.Forms.Button
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents Label608 As System.Windows.Forms.Label
    Friend WithEvents label408 As System.Windows.Forms.Label
    Friend WithEvents Panel807 As System.Windows.Forms.Panel
    Friend WithEvents btnInv8 As System.Windows.Forms.Button
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents Label607 As System.Windows.Forms.Label
    Friend WithEvents label407 As System.Windows.Forms.Label
    Friend WithEvents Panel806 As System.Windows.Forms.Panel
    Friend WithEvents btnInv7 As System.Windows.Forms.Button
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents Label606 As System.Windows.Forms.Label
    Friend WithEvents label406 As System.Windows.Forms.Label
    Friend WithEvents Panel805 As System.Windows.Forms.Panel
    Friend WithEvents btnInv6 As System.Windows.Forms.Button
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents Label605 As System.Windows.Forms.Label
    Friend WithEvents label405 As System.Windows.Forms.Label
    Friend WithEvents Panel804 As System.Windows.Forms.Panel
    Friend WithEvents btnInv5 As System.Windows.Forms.Button
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
End Class

Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents label437 As System.Windows.Forms.Label
    Friend WithEvents RadioButton75 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton76 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel836 As System.Windows.Forms.Panel
    Friend WithEvents btnInv37 As System.Windows.Forms.Button
    Friend WithEvents Label636 As System.Windows.Forms.Label
    Friend WithEvents label436 As System.Windows.Forms.Label
    Friend WithEvents RadioButton73 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton74 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel835 As System.Windows.Forms.Panel
    Friend WithEvents btnInv36 As System.Windows.Forms.Button
    Friend WithEvents Label635 As System.Windows.Forms.Label
    Friend WithEvents label435 As System.Windows.Forms.Label
    Friend WithEvents RadioButton71 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton72 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel834 As System.Windows.Forms.Panel
    Friend WithEvents btnInv35 As System.Windows.Forms.Button
    Friend WithEvents Label634 As System.Windows.Forms.Label
    Friend WithEvents label434 As System.Windows.Forms.Label
    Friend WithEvents RadioButton69 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton70 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel833 As System.Windows.Forms.Panel
    Friend WithEvents btnInv34 As System.Windows.Forms.Button
    Friend WithEvents Label633 As System.Windows.Forms.Label
    Friend WithEvents label433 As System.Windows.Forms.Label
    Friend WithEvents RadioButton67 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton68 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel832 As System.Windows.Forms.Panel
    Friend WithEvents btnInv33 As System.Windows.Forms.Button
    Friend WithEvents Label632 As System.Windows.Forms.Label
    Friend WithEvents label432 As System.Windows.Forms.Label
    Friend WithEvents RadioButton65 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton66 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel831 As System.Windows.Forms.Panel
    Friend WithEvents btnInv32 As System.Windows.Forms.Button
    Friend WithEvents Label631 As System.Windows.Forms.Label
    Friend WithEvents label431 As System.Windows.Forms.Label
    Friend WithEvents RadioButton63 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton64 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel830 As System.Windows.Forms.Panel

End Class

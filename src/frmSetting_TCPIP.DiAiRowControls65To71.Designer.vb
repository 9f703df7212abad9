Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnInv71 As System.Windows.Forms.Button
    Friend WithEvents Label670 As System.Windows.Forms.Label
    Friend WithEvents label470 As System.Windows.Forms.Label
    Friend WithEvents RadioButton141 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton142 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel869 As System.Windows.Forms.Panel
    Friend WithEvents btnInv70 As System.Windows.Forms.Button
    Friend WithEvents Label669 As System.Windows.Forms.Label
    Friend WithEvents label469 As System.Windows.Forms.Label
    Friend WithEvents RadioButton139 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton140 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel868 As System.Windows.Forms.Panel
    Friend WithEvents btnInv69 As System.Windows.Forms.Button
    Friend WithEvents Label668 As System.Windows.Forms.Label
    Friend WithEvents label468 As System.Windows.Forms.Label
    Friend WithEvents RadioButton137 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton138 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel867 As System.Windows.Forms.Panel
    Friend WithEvents btnInv68 As System.Windows.Forms.Button
    Friend WithEvents Label667 As System.Windows.Forms.Label
    Friend WithEvents label467 As System.Windows.Forms.Label
    Friend WithEvents RadioButton135 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton136 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel866 As System.Windows.Forms.Panel
    Friend WithEvents btnInv67 As System.Windows.Forms.Button
    Friend WithEvents Label666 As System.Windows.Forms.Label
    Friend WithEvents label466 As System.Windows.Forms.Label
    Friend WithEvents RadioButton133 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton134 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel865 As System.Windows.Forms.Panel
    Friend WithEvents btnInv66 As System.Windows.Forms.Button
    Friend WithEvents Label665 As System.Windows.Forms.Label
    Friend WithEvents label465 As System.Windows.Forms.Label
    Friend WithEvents RadioButton131 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton132 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel864 As System.Windows.Forms.Panel
    Friend WithEvents btnInv65 As System.Windows.Forms.Button
    Friend WithEvents Label664 As System.Windows.Forms.Label
    Friend WithEvents label464 As System.Windows.Forms.Label
    Friend WithEvents RadioButton129 As System.Windows.Forms.RadioButton
End Class

Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label703 As System.Windows.Forms.Label
	Friend WithEvents label503 As System.Windows.Forms.Label
    Friend WithEvents RadioButton207 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton208 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel902 As System.Windows.Forms.Panel
    Friend WithEvents btnInv103 As System.Windows.Forms.Button
	Friend WithEvents Label702 As System.Windows.Forms.Label
	Friend WithEvents label502 As System.Windows.Forms.Label
    Friend WithEvents RadioButton205 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton206 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel901 As System.Windows.Forms.Panel
    Friend WithEvents btnInv102 As System.Windows.Forms.Button
	Friend WithEvents Label701 As System.Windows.Forms.Label
	Friend WithEvents label501 As System.Windows.Forms.Label
    Friend WithEvents RadioButton203 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton204 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel900 As System.Windows.Forms.Panel
    Friend WithEvents btnInv101 As System.Windows.Forms.Button
	Friend WithEvents Label700 As System.Windows.Forms.Label
	Friend WithEvents label500 As System.Windows.Forms.Label
    Friend WithEvents RadioButton201 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton202 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel899 As System.Windows.Forms.Panel
    Friend WithEvents btnInv100 As System.Windows.Forms.Button
	Friend WithEvents Label699 As System.Windows.Forms.Label
	Friend WithEvents label499 As System.Windows.Forms.Label
    Friend WithEvents RadioButton199 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton200 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel898 As System.Windows.Forms.Panel
    Friend WithEvents btnInv99 As System.Windows.Forms.Button
	Friend WithEvents Label698 As System.Windows.Forms.Label
	Friend WithEvents label498 As System.Windows.Forms.Label
    Friend WithEvents RadioButton197 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton198 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel897 As System.Windows.Forms.Panel
    Friend WithEvents btnInv98 As System.Windows.Forms.Button
	Friend WithEvents Label697 As System.Windows.Forms.Label
	Friend WithEvents label497 As System.Windows.Forms.Label
    Friend WithEvents RadioButton195 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton196 As System.Windows.Forms.RadioButton
End Class

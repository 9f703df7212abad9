Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents label497 As System.Windows.Forms.Label
    Friend WithEvents RadioButton195 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton196 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel896 As System.Windows.Forms.Panel
    Friend WithEvents btnInv97 As System.Windows.Forms.Button
    Friend WithEvents Label696 As System.Windows.Forms.Label
    Friend WithEvents label496 As System.Windows.Forms.Label
    Friend WithEvents RadioButton193 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton194 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel895 As System.Windows.Forms.Panel
    Friend WithEvents btnInv96 As System.Windows.Forms.Button
    Friend WithEvents Label695 As System.Windows.Forms.Label
    Friend WithEvents label495 As System.Windows.Forms.Label
    Friend WithEvents RadioButton191 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton192 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel894 As System.Windows.Forms.Panel
    Friend WithEvents btnInv95 As System.Windows.Forms.Button
    Friend WithEvents Label694 As System.Windows.Forms.Label
    Friend WithEvents label494 As System.Windows.Forms.Label
    Friend WithEvents RadioButton189 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton190 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel893 As System.Windows.Forms.Panel
    Friend WithEvents btnInv94 As System.Windows.Forms.Button
    Friend WithEvents Label693 As System.Windows.Forms.Label
    Friend WithEvents label493 As System.Windows.Forms.Label
    Friend WithEvents RadioButton187 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton188 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel892 As System.Windows.Forms.Panel
    Friend WithEvents btnInv93 As System.Windows.Forms.Button
    Friend WithEvents Label692 As System.Windows.Forms.Label
    Friend WithEvents label492 As System.Windows.Forms.Label
    Friend WithEvents RadioButton185 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton186 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel891 As System.Windows.Forms.Panel
    Friend WithEvents btnInv92 As System.Windows.Forms.Button
    Friend WithEvents Label691 As System.Windows.Forms.Label
    Friend WithEvents label491 As System.Windows.Forms.Label
    Friend WithEvents RadioButton183 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton184 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel890 As System.Windows.Forms.Panel

End Class

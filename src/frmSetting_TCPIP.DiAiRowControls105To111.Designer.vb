Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnInv111 As System.Windows.Forms.Button
    Friend WithEvents Label710 As System.Windows.Forms.Label
    Friend WithEvents label510 As System.Windows.Forms.Label
    Friend WithEvents RadioButton221 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton222 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel909 As System.Windows.Forms.Panel
    Friend WithEvents btnInv110 As System.Windows.Forms.Button
    Friend WithEvents Label709 As System.Windows.Forms.Label
    Friend WithEvents label509 As System.Windows.Forms.Label
    Friend WithEvents RadioButton219 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton220 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel908 As System.Windows.Forms.Panel
    Friend WithEvents btnInv109 As System.Windows.Forms.Button
    Friend WithEvents Label708 As System.Windows.Forms.Label
    Friend WithEvents label508 As System.Windows.Forms.Label
    Friend WithEvents RadioButton217 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton218 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel907 As System.Windows.Forms.Panel
    Friend WithEvents btnInv108 As System.Windows.Forms.Button
    Friend WithEvents Label707 As System.Windows.Forms.Label
    Friend WithEvents label507 As System.Windows.Forms.Label
    Friend WithEvents RadioButton215 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton216 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel906 As System.Windows.Forms.Panel
    Friend WithEvents btnInv107 As System.Windows.Forms.Button
    Friend WithEvents Label706 As System.Windows.Forms.Label
    Friend WithEvents label506 As System.Windows.Forms.Label
    Friend WithEvents RadioButton213 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton214 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel905 As System.Windows.Forms.Panel
    Friend WithEvents btnInv106 As System.Windows.Forms.Button
    Friend WithEvents Label705 As System.Windows.Forms.Label
    Friend WithEvents label505 As System.Windows.Forms.Label
    Friend WithEvents RadioButton211 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton212 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel904 As System.Windows.Forms.Panel
    Friend WithEvents btnInv105 As System.Windows.Forms.Button
    Friend WithEvents Label704 As System.Windows.Forms.Label
    Friend WithEvents label504 As System.Windows.Forms.Label
    Friend WithEvents RadioButton209 As System.Windows.Forms.RadioButton
End Class

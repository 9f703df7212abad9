Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    Friend WithEvents RadioButton47 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton48 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel822 As System.Windows.Forms.Panel
    Friend WithEvents btnInv23 As System.Windows.Forms.Button
    Friend WithEvents Label622 As System.Windows.Forms.Label
    Friend WithEvents label422 As System.Windows.Forms.Label
    Friend WithEvents RadioButton45 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton46 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel821 As System.Windows.Forms.Panel
    Friend WithEvents btnInv22 As System.Windows.Forms.Button
    Friend WithEvents Label621 As System.Windows.Forms.Label
    Friend WithEvents label421 As System.Windows.Forms.Label
    Friend WithEvents RadioButton43 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton44 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel820 As System.Windows.Forms.Panel
    Friend WithEvents btnInv21 As System.Windows.Forms.Button
    Friend WithEvents Label620 As System.Windows.Forms.Label
    Friend WithEvents label420 As System.Windows.Forms.Label
    Friend WithEvents RadioButton41 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton42 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel819 As System.Windows.Forms.Panel
    Friend WithEvents btnInv20 As System.Windows.Forms.Button
    Friend WithEvents Label619 As System.Windows.Forms.Label
    Friend WithEvents label419 As System.Windows.Forms.Label
    Friend WithEvents RadioButton39 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton40 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel818 As System.Windows.Forms.Panel
    Friend WithEvents btnInv19 As System.Windows.Forms.Button
    Friend WithEvents Label618 As System.Windows.Forms.Label
    Friend WithEvents label418 As System.Windows.Forms.Label
    Friend WithEvents RadioButton37 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton38 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel817 As System.Windows.Forms.Panel
    Friend WithEvents btnInv18 As System.Windows.Forms.Button
    Friend WithEvents Label617 As System.Windows.Forms.Label
    Friend WithEvents label417 As System.Windows.Forms.Label
    Friend WithEvents RadioButton35 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton36 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel816 As System.Windows.Forms.Panel

End Class

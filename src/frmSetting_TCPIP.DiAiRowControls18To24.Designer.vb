Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents RadioButton50 As RadioButton
    Friend WithEvents Panel823 As Panel
    Friend WithEvents btnInv24 As Button
    Friend WithEvents Label623 As Label
    Friend WithEvents label423 As Label
    Friend WithEvents RadioButton47 As RadioButton
    Friend WithEvents RadioButton48 As RadioButton
    Friend WithEvents Panel822 As Panel
    Friend WithEvents btnInv23 As Button
    Friend WithEvents Label622 As Label
    Friend WithEvents label422 As Label
    Friend WithEvents RadioButton45 As RadioButton
    Friend WithEvents RadioButton46 As RadioButton
    Friend WithEvents Panel821 As Panel
    Friend WithEvents btnInv22 As Button
    Friend WithEvents Label621 As Label
    Friend WithEvents label421 As Label
    Friend WithEvents RadioButton43 As RadioButton
    Friend WithEvents RadioButton44 As RadioButton
    Friend WithEvents Panel820 As Panel
    Friend WithEvents btnInv21 As Button
    Friend WithEvents Label620 As Label
    Friend WithEvents label420 As Label
    Friend WithEvents RadioButton41 As RadioButton
    Friend WithEvents RadioButton42 As RadioButton
    Friend WithEvents Panel819 As Panel
    Friend WithEvents btnInv20 As Button
    Friend WithEvents Label619 As Label
    Friend WithEvents label419 As Label
    Friend WithEvents RadioButton39 As RadioButton
    Friend WithEvents RadioButton40 As RadioButton
    Friend WithEvents Panel818 As Panel
    Friend WithEvents btnInv19 As Button
    Friend WithEvents Label618 As Label
    Friend WithEvents label418 As Label
    Friend WithEvents RadioButton37 As RadioButton
    Friend WithEvents RadioButton38 As RadioButton
    Friend WithEvents Panel817 As Panel
    Friend WithEvents btnInv18 As Button
    Friend WithEvents Label617 As Label
End Class

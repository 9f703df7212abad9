Partial Class frmDigitalInputLight
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1007 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel1008 As System.Windows.Forms.Panel
    Friend WithEvents BasicLabel9 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents TextBox108 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1009 As System.Windows.Forms.Panel
    Friend WithEvents BasicLabel10 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents TextBox109 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1010 As System.Windows.Forms.Panel
    Friend WithEvents BasicLabel11 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Panel33 As System.Windows.Forms.Panel
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents TextBox110 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1011 As System.Windows.Forms.Panel
    Friend WithEvents BasicLabel12 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents TextBox111 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1012 As System.Windows.Forms.Panel
    Friend WithEvents BasicLabel13 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel38 As System.Windows.Forms.Panel
    Friend WithEvents Panel39 As System.Windows.Forms.Panel
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents Label212 As System.Windows.Forms.Label
End Class

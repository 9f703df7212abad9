Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Public WithEvents Remote As System.Windows.Forms.PictureBox
    Public WithEvents Battery_Low As System.Windows.Forms.PictureBox
    Public WithEvents Battery_Fail As System.Windows.Forms.PictureBox
    Public WithEvents DC_Alarm As System.Windows.Forms.PictureBox
    Public WithEvents AC_Alarm As System.Windows.Forms.PictureBox
    Private WithEvents Label310 As System.Windows.Forms.Label
    Private WithEvents Label315 As System.Windows.Forms.Label
    Private WithEvents Label324 As System.Windows.Forms.Label
    Public WithEvents P5uFault3 As System.Windows.Forms.PictureBox
    Public WithEvents P5uFault2 As System.Windows.Forms.PictureBox
    Public WithEvents P5uFault1 As System.Windows.Forms.PictureBox
    Public WithEvents LED47 As System.Windows.Forms.PictureBox
    Public WithEvents LED46 As System.Windows.Forms.PictureBox
    Public WithEvents LED45 As System.Windows.Forms.PictureBox
    Public WithEvents LED44 As System.Windows.Forms.PictureBox
    Public WithEvents LED43 As System.Windows.Forms.PictureBox
    Public WithEvents LED42 As System.Windows.Forms.PictureBox
    Public WithEvents LED41 As System.Windows.Forms.PictureBox
    Public WithEvents LED40 As System.Windows.Forms.PictureBox
    Public WithEvents LED39 As System.Windows.Forms.PictureBox
    Public WithEvents LED38 As System.Windows.Forms.PictureBox
    Public WithEvents LED37 As System.Windows.Forms.PictureBox
    Public WithEvents LED36 As System.Windows.Forms.PictureBox
    Public WithEvents LED35 As System.Windows.Forms.PictureBox
    Public WithEvents LED34 As System.Windows.Forms.PictureBox
    Public WithEvents LED33 As System.Windows.Forms.PictureBox
    Public WithEvents LED32 As System.Windows.Forms.PictureBox
    Public WithEvents LED31 As System.Windows.Forms.PictureBox
    Public WithEvents LED30 As System.Windows.Forms.PictureBox
    Public WithEvents LED29 As System.Windows.Forms.PictureBox
    Public WithEvents LED28 As System.Windows.Forms.PictureBox
    Public WithEvents LED27 As System.Windows.Forms.PictureBox
    Public WithEvents LED26 As System.Windows.Forms.PictureBox
    Public WithEvents LED25 As System.Windows.Forms.PictureBox
    Public WithEvents LED24 As System.Windows.Forms.PictureBox
    Public WithEvents LED23 As System.Windows.Forms.PictureBox
End Class

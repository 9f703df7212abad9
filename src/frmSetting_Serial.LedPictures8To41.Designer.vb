Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    Public WithEvents LED41 As PictureBox
    Public WithEvents LED40 As PictureBox
    Public WithEvents LED39 As PictureBox
    Public WithEvents LED38 As PictureBox
    Public WithEvents LED37 As PictureBox
    Public WithEvents LED36 As PictureBox
    Public WithEvents LED35 As PictureBox
    Public WithEvents LED34 As PictureBox
    Public WithEvents LED33 As PictureBox
    Public WithEvents LED32 As PictureBox
    Public WithEvents LED31 As PictureBox
    Public WithEvents LED30 As PictureBox
    Public WithEvents LED29 As PictureBox
    Public WithEvents LED28 As PictureBox
    Public WithEvents LED27 As PictureBox
    Public WithEvents LED26 As PictureBox
    Public WithEvents LED25 As PictureBox
    Public WithEvents LED24 As PictureBox
    Public WithEvents LED23 As PictureBox
    Public WithEvents LED22 As PictureBox
    Public WithEvents LED21 As PictureBox
    Public WithEvents LED20 As PictureBox
    Public WithEvents LED19 As PictureBox
    Public WithEvents LED18 As PictureBox
    Public WithEvents LED17 As PictureBox
    Public WithEvents LED16 As PictureBox
    Public WithEvents LED15 As PictureBox
    Public WithEvents LED14 As PictureBox
    Public WithEvents LED13 As PictureBox
    Public WithEvents LED12 As PictureBox
    Public WithEvents LED11 As PictureBox
    Public WithEvents LED10 As PictureBox
    Public WithEvents LED9 As PictureBox
    Public WithEvents LED8 As PictureBox
End Class

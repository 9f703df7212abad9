Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Public WithEvents LED22 As System.Windows.Forms.PictureBox
    Public WithEvents LED21 As System.Windows.Forms.PictureBox
    Public WithEvents LED20 As System.Windows.Forms.PictureBox
    Public WithEvents LED19 As System.Windows.Forms.PictureBox
    Public WithEvents LED18 As System.Windows.Forms.PictureBox
    Public WithEvents LED17 As System.Windows.Forms.PictureBox
    Public WithEvents LED16 As System.Windows.Forms.PictureBox
    Public WithEvents LED15 As System.Windows.Forms.PictureBox
    Public WithEvents LED14 As System.Windows.Forms.PictureBox
    Public WithEvents LED13 As System.Windows.Forms.PictureBox
    Public WithEvents LED12 As System.Windows.Forms.PictureBox
    Public WithEvents LED11 As System.Windows.Forms.PictureBox
    Public WithEvents LED10 As System.Windows.Forms.PictureBox
    Public WithEvents LED9 As System.Windows.Forms.PictureBox
    Public WithEvents LED8 As System.Windows.Forms.PictureBox
    Public WithEvents LED7 As System.Windows.Forms.PictureBox
    Public WithEvents LED6 As System.Windows.Forms.PictureBox
    Public WithEvents LED5 As System.Windows.Forms.PictureBox
    Public WithEvents LED4 As System.Windows.Forms.PictureBox
    Public WithEvents LED3 As System.Windows.Forms.PictureBox
    Public WithEvents LED2 As System.Windows.Forms.PictureBox
    Public WithEvents LED1 As System.Windows.Forms.PictureBox
    Public WithEvents LED0 As System.Windows.Forms.PictureBox
    Private WithEvents picboxSR300 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel180 As System.Windows.Forms.Panel
    Friend WithEvents Panel127 As System.Windows.Forms.Panel
    Friend WithEvents btnInverse As System.Windows.Forms.Button
    Friend WithEvents btnDisable As System.Windows.Forms.Button
    Friend WithEvents txtEdit As System.Windows.Forms.TextBox
    Friend WithEvents Label328 As System.Windows.Forms.Label
    Friend WithEvents Panel181 As System.Windows.Forms.Panel
    Friend WithEvents Label330 As System.Windows.Forms.Label
    Friend WithEvents lblValue As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblLedText As System.Windows.Forms.Label
    Friend WithEvents lblLedState As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label

End Class

Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    Public WithEvents PrimaryIndicator As System.Windows.Forms.PictureBox
    Public WithEvents SecondaryIndicator As System.Windows.Forms.PictureBox
    Public WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Public WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Public WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Public WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Public WithEvents LED_Close As System.Windows.Forms.PictureBox
    Public WithEvents Hot_Line As System.Windows.Forms.PictureBox
    Public WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Public WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Public WithEvents LED_Local As System.Windows.Forms.PictureBox
    Public WithEvents LED_Remote As System.Windows.Forms.PictureBox
    Public WithEvents LED_Open As System.Windows.Forms.PictureBox
    Public WithEvents Battery__Alarm As System.Windows.Forms.PictureBox
    Public WithEvents DC__Alarm As System.Windows.Forms.PictureBox
    Public WithEvents CB1_Opened As System.Windows.Forms.PictureBox
    Public WithEvents AC__Alarm As System.Windows.Forms.PictureBox
    Friend WithEvents picboxSR400DG As System.Windows.Forms.PictureBox
    Friend WithEvents panlSR300 As System.Windows.Forms.Panel
    Private WithEvents Label3 As System.Windows.Forms.Label
    Private WithEvents Label192 As System.Windows.Forms.Label
    Public WithEvents Local As System.Windows.Forms.PictureBox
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
End Class

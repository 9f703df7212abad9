Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    Friend WithEvents chDoubleBit15 As System.Windows.Forms.CheckBox
    Friend WithEvents chDoubleBit14 As System.Windows.Forms.CheckBox
    Friend WithEvents chDoubleBit13 As System.Windows.Forms.CheckBox
    Friend WithEvents chDoubleBit12 As System.Windows.Forms.CheckBox
    Friend WithEvents chDoubleBit11 As System.Windows.Forms.CheckBox
    Friend WithEvents chDoubleBit10 As System.Windows.Forms.CheckBox
    Friend WithEvents chDoubleBit9 As System.Windows.Forms.CheckBox
    Friend WithEvents chDoubleBit8 As System.Windows.Forms.CheckBox
    Friend WithEvents chDoubleBit7 As System.Windows.Forms.CheckBox
    Friend WithEvents chDoubleBit6 As System.Windows.Forms.CheckBox
    Friend WithEvents chDoubleBit5 As System.Windows.Forms.CheckBox
    Friend WithEvents chDoubleBit4 As System.Windows.Forms.CheckBox
    Friend WithEvents chDoubleBit3 As System.Windows.Forms.CheckBox
    Friend WithEvents chDoubleBit2 As System.Windows.Forms.CheckBox
    Friend WithEvents chDoubleBit1 As System.Windows.Forms.CheckBox
    Friend WithEvents chDoubleBit0 As System.Windows.Forms.CheckBox
    Friend WithEvents btnDefault As System.Windows.Forms.Button
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel180 As System.Windows.Forms.Panel
    Friend WithEvents txtEdit As System.Windows.Forms.TextBox
    Friend WithEvents Label328 As System.Windows.Forms.Label
    Friend WithEvents Panel181 As System.Windows.Forms.Panel
    Friend WithEvents Label330 As System.Windows.Forms.Label
    Friend WithEvents lblValue As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblLedText As System.Windows.Forms.Label
    Friend WithEvents lblLedState As System.Windows.Forms.Label
    Friend WithEvents panlSR300DG As System.Windows.Forms.Panel
    Friend WithEvents Label326 As System.Windows.Forms.Label
    Friend WithEvents Label325 As System.Windows.Forms.Label
    Public WithEvents CB1_Closed As System.Windows.Forms.PictureBox
    Public WithEvents Cync_Chk As System.Windows.Forms.PictureBox
    Public WithEvents Handle_Locked As System.Windows.Forms.PictureBox
    Public WithEvents Low_Gas As System.Windows.Forms.PictureBox
    Public WithEvents Section_Trip As System.Windows.Forms.PictureBox
    Public WithEvents EF As System.Windows.Forms.PictureBox
    Public WithEvents C As System.Windows.Forms.PictureBox
    Public WithEvents B As System.Windows.Forms.PictureBox
    Public WithEvents A As System.Windows.Forms.PictureBox
End Class

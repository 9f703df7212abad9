Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents BasicLabel2006 As AdvancedHMIControls.BasicLabel
    Friend WithEvents panlMappingButton As System.Windows.Forms.Panel
    Friend WithEvents btnDOMapping As System.Windows.Forms.Button
    Friend WithEvents btnDIMapping As System.Windows.Forms.Button
    Friend WithEvents btnAIMapping As System.Windows.Forms.Button
    Friend WithEvents PanlMainLED As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents panlSR300DG As System.Windows.Forms.Panel
    Friend WithEvents Label326 As System.Windows.Forms.Label
    Friend WithEvents Label325 As System.Windows.Forms.Label
    Public WithEvents CB1_Closed As System.Windows.Forms.PictureBox
    Public WithEvents Cync_Chk As System.Windows.Forms.PictureBox
    Public WithEvents Handle_Locked As System.Windows.Forms.PictureBox
    Public WithEvents Low_Gas As System.Windows.Forms.PictureBox
    Public WithEvents Section_Trip As System.Windows.Forms.PictureBox
    Public WithEvents IndicatorEF As System.Windows.Forms.PictureBox
    Public WithEvents IndicatorC As System.Windows.Forms.PictureBox
    Public WithEvents IndicatorB As System.Windows.Forms.PictureBox
    Public WithEvents IndicatorA As System.Windows.Forms.PictureBox
    Public WithEvents EF As System.Windows.Forms.PictureBox
    Public WithEvents C As System.Windows.Forms.PictureBox
    Public WithEvents B As System.Windows.Forms.PictureBox
    Public WithEvents A As System.Windows.Forms.PictureBox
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
End Class

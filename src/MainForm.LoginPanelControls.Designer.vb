Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmbUser As System.Windows.Forms.ComboBox
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents panlSettingLogin As System.Windows.Forms.Panel
    Friend WithEvents btnCancelSettingLogin As System.Windows.Forms.Button
    Friend WithEvents lblSettingError As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtSettingLogin As System.Windows.Forms.TextBox
    Friend WithEvents btnLoginSettingLogin As System.Windows.Forms.Button
    Friend WithEvents cmbSettingLogin As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents panlcalibration As System.Windows.Forms.Panel
    Friend WithEvents btnCancelLogincalibration As System.Windows.Forms.Button
    Friend WithEvents lblLoginCalibrationError As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtLogincalibration As System.Windows.Forms.TextBox
    Friend WithEvents btnLogincalibration As System.Windows.Forms.Button
    Friend WithEvents cmbLogincalibration As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents btnImport_Export As System.Windows.Forms.Button
    Friend WithEvents panluserAndPassExport As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnCancelForExport As System.Windows.Forms.Button
    Friend WithEvents LblImAndEx As System.Windows.Forms.Label
    Friend WithEvents txtPassForExport As System.Windows.Forms.TextBox
    Friend WithEvents btnLoginForExport As System.Windows.Forms.Button
    Friend WithEvents cmbUserForExport As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents panlSerial As System.Windows.Forms.Panel
    Friend WithEvents panlTcpIp As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtIP As System.Windows.Forms.TextBox
    Friend WithEvents txtPort As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class

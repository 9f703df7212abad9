Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents Df1Com As AdvancedHMIDrivers.SerialDF1forSLCMicroCom
    Friend WithEvents panlMain As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents panlConnection As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSituationConnection As System.Windows.Forms.Label
    Friend WithEvents btnRefreshOfCom As System.Windows.Forms.Button
    Friend WithEvents btnConnect As System.Windows.Forms.Button
    Friend WithEvents cmbStopBits As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbParity As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbDatabits As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbBaudRate As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbPorts As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblRTUModel As System.Windows.Forms.Label
    Friend WithEvents lblAI As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblId As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblDO As AdvancedHMIControls.BasicLabel
    Friend WithEvents lblDI As AdvancedHMIControls.BasicLabel
    Friend WithEvents imgRTU As System.Windows.Forms.PictureBox
    Friend WithEvents LabelDI As System.Windows.Forms.Label
    Friend WithEvents LabelAI As System.Windows.Forms.Label
    Friend WithEvents LabelDO As System.Windows.Forms.Label
    Friend WithEvents panelMenu As System.Windows.Forms.Panel
    Friend WithEvents btnDigitalInput As FormChangeButton
    Friend WithEvents btnDigitaloutput As FormChangeButton
    Friend WithEvents btnAnalogInput As FormChangeButton
    Friend WithEvents btnSetting As FormChangeButton
    Friend WithEvents btnCallibration As FormChangeButton
    Friend WithEvents lbPasswordLevel2 As AdvancedHMIControls.BasicLabel
    Friend WithEvents lbPasswordLevel1 As AdvancedHMIControls.BasicLabel
    Friend WithEvents imgConnect As System.Windows.Forms.PictureBox
    Friend WithEvents panlLoginDigitalOutputLogin As System.Windows.Forms.Panel
    Friend WithEvents lblError As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtPass As System.Windows.Forms.TextBox
    Friend WithEvents btnLogin As System.Windows.Forms.Button
End Class

Partial Class frmAnalogInputLight
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button400 As System.Windows.Forms.Button
    Friend WithEvents Button409 As System.Windows.Forms.Button
    Friend WithEvents Button407 As System.Windows.Forms.Button
    Friend WithEvents Button404 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Panel408 As System.Windows.Forms.Panel
    Friend WithEvents DigitalPanelMeter9 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel407 As System.Windows.Forms.Panel
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DigitalPanelMeter8 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents Panel415 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents DigitalPanelMeter16 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents Panel406 As System.Windows.Forms.Panel
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DigitalPanelMeter7 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents Panel414 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents DigitalPanelMeter15 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents Panel405 As System.Windows.Forms.Panel
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DigitalPanelMeter6 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents Panel413 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents imgConnect As System.Windows.Forms.PictureBox
    Friend WithEvents Button406 As System.Windows.Forms.Button
    Friend WithEvents Button405 As System.Windows.Forms.Button
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Button403 As System.Windows.Forms.Button
    Friend WithEvents ConnectionTimer As System.Windows.Forms.Timer
    Friend WithEvents panlButton As System.Windows.Forms.Panel
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents cmbTime As System.Windows.Forms.ComboBox
    Friend WithEvents btnHome As FormChangeButton
End Class

Partial Class frmAnalogInputLight
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button456 As System.Windows.Forms.Button
    Friend WithEvents Button453 As System.Windows.Forms.Button
    Friend WithEvents Button455 As System.Windows.Forms.Button
    Friend WithEvents Button454 As System.Windows.Forms.Button
    Friend WithEvents Panel409 As System.Windows.Forms.Panel
    Friend WithEvents Button452 As System.Windows.Forms.Button
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Panel404 As System.Windows.Forms.Panel
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DigitalPanelMeter5 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents Panel412 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents DigitalPanelMeter13 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents Panel402 As System.Windows.Forms.Panel
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents DigitalPanelMeter3 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel411 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Panel400 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DigitalPanelMeter1 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents Button451 As System.Windows.Forms.Button
    Friend WithEvents Button450 As System.Windows.Forms.Button
    Friend WithEvents Button449 As System.Windows.Forms.Button
    Friend WithEvents Button448 As System.Windows.Forms.Button
    Friend WithEvents Button445 As System.Windows.Forms.Button
    Friend WithEvents Button447 As System.Windows.Forms.Button
    Friend WithEvents Button446 As System.Windows.Forms.Button
    Friend WithEvents Button444 As System.Windows.Forms.Button
    Friend WithEvents Button443 As System.Windows.Forms.Button
    Friend WithEvents Button442 As System.Windows.Forms.Button
    Friend WithEvents Button430 As System.Windows.Forms.Button
    Friend WithEvents Button441 As System.Windows.Forms.Button
    Friend WithEvents Button435 As System.Windows.Forms.Button
    Friend WithEvents Button434 As System.Windows.Forms.Button
    Friend WithEvents Button440 As System.Windows.Forms.Button
End Class

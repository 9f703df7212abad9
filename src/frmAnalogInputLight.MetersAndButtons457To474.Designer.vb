Partial Class frmAnalogInputLight
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Panel403 As System.Windows.Forms.Panel
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DigitalPanelMeter4 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents ModbusRTU As AdvancedHMIDrivers.ModbusRTUCom
    Friend WithEvents DigitalPanelMeter12 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents Button473 As System.Windows.Forms.Button
    Friend WithEvents Button474 As System.Windows.Forms.Button
    Friend WithEvents Button472 As System.Windows.Forms.Button
    Friend WithEvents Button469 As System.Windows.Forms.Button
    Friend WithEvents Button471 As System.Windows.Forms.Button
    Friend WithEvents Panel410 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents DigitalPanelMeter11 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents Button470 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents DigitalPanelMeter10 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents Button468 As System.Windows.Forms.Button
    Friend WithEvents Button465 As System.Windows.Forms.Button
    Friend WithEvents Button467 As System.Windows.Forms.Button
    Friend WithEvents Button466 As System.Windows.Forms.Button
    Friend WithEvents Button464 As System.Windows.Forms.Button
    Friend WithEvents Button461 As System.Windows.Forms.Button
    Friend WithEvents Panel401 As System.Windows.Forms.Panel
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents DigitalPanelMeter2 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Button463 As System.Windows.Forms.Button
    Friend WithEvents Button462 As System.Windows.Forms.Button
    Friend WithEvents Button460 As System.Windows.Forms.Button
    Friend WithEvents Button459 As System.Windows.Forms.Button
    Friend WithEvents Button458 As System.Windows.Forms.Button
    Friend WithEvents Button457 As System.Windows.Forms.Button
End Class

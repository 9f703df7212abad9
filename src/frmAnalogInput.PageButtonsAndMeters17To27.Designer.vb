Partial Class frmAnalogInput
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button411 As System.Windows.Forms.Button
    Friend WithEvents Button423 As System.Windows.Forms.Button
    Friend WithEvents Button414 As System.Windows.Forms.Button
    Friend WithEvents Button413 As System.Windows.Forms.Button
    Friend WithEvents Button422 As System.Windows.Forms.Button
    Friend WithEvents Button410 As System.Windows.Forms.Button
    Friend WithEvents Button402 As System.Windows.Forms.Button
    Friend WithEvents Button421 As System.Windows.Forms.Button
    Friend WithEvents Button400 As System.Windows.Forms.Button
    Friend WithEvents Button409 As System.Windows.Forms.Button
    Friend WithEvents Button407 As System.Windows.Forms.Button
    Friend WithEvents Button404 As System.Windows.Forms.Button
    Friend WithEvents Button406 As System.Windows.Forms.Button
    Friend WithEvents Button405 As System.Windows.Forms.Button
    Friend WithEvents Button403 As System.Windows.Forms.Button
    Friend WithEvents Panel49 As System.Windows.Forms.Panel
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents lblNumberOfPageForAnalogInput As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents DigitalPanelMeter27 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents ModbusRTU As AdvancedHMIDrivers.ModbusRTUCom
    Friend WithEvents DigitalPanelMeter26 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents DigitalPanelMeter25 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents DigitalPanelMeter24 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents DigitalPanelMeter23 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents DigitalPanelMeter22 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents DigitalPanelMeter21 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents DigitalPanelMeter20 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents DigitalPanelMeter19 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents DigitalPanelMeter18 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents DigitalPanelMeter17 As AdvancedHMIControls.DigitalPanelMeter
End Class

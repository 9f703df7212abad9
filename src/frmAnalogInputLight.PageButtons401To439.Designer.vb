Partial Class frmAnalogInputLight
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button433 As Button
    Friend WithEvents Button432 As Button
    Friend WithEvents Button439 As Button
    Friend WithEvents Button431 As Button
    Friend WithEvents ModbusTCP_IP As AdvancedHMIDrivers.ModbusTCPCom
    Friend WithEvents Label150 As Label
    Friend WithEvents lblNumberOfPageForAnalogInput As Label
    Friend WithEvents Panel49 As Panel
    Friend WithEvents DigitalPanelMeter14 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents Button438 As Button
    Friend WithEvents Button437 As Button
    Friend WithEvents Button436 As Button
    Friend WithEvents Button429 As Button
    Friend WithEvents Button428 As Button
    Friend WithEvents Button412 As Button
    Friend WithEvents Button408 As Button
    Friend WithEvents Button427 As Button
    Friend WithEvents Button415 As Button
    Friend WithEvents Button411 As Button
    Friend WithEvents Button426 As Button
    Friend WithEvents Button420 As Button
    Friend WithEvents Button419 As Button
    Friend WithEvents Button425 As Button
    Friend WithEvents Button418 As Button
    Friend WithEvents Button417 As Button
    Friend WithEvents Button424 As Button
    Friend WithEvents Button416 As Button
    Friend WithEvents Button401 As Button
    Friend WithEvents Button423 As Button
    Friend WithEvents Button414 As Button
    Friend WithEvents Button413 As Button
    Friend WithEvents Button422 As Button
    Friend WithEvents Button410 As Button
    Friend WithEvents Button402 As Button
    Friend WithEvents Button421 As Button
End Class

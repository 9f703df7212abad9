Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtDNPUsePort As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel59 As System.Windows.Forms.Panel
    Friend WithEvents lblDNPUnsolicitedEventsDelay As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents txtDNPUnsolicitedEventsDelay As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel58 As System.Windows.Forms.Panel
    Friend WithEvents lblDNPSelectTimeout As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents txtDNPSelectTimeout As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label283 As System.Windows.Forms.Label
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents PanlOfButtons As System.Windows.Forms.Panel
    Friend WithEvents Label286 As System.Windows.Forms.Label
    Friend WithEvents panlDI_AI As System.Windows.Forms.Panel
    Friend WithEvents Button412 As System.Windows.Forms.Button
    Friend WithEvents Button408 As System.Windows.Forms.Button
    Friend WithEvents Button411 As System.Windows.Forms.Button
    Friend WithEvents Button401 As System.Windows.Forms.Button
    Friend WithEvents Button414 As System.Windows.Forms.Button
    Friend WithEvents Button413 As System.Windows.Forms.Button
    Friend WithEvents Button410 As System.Windows.Forms.Button
    Friend WithEvents Button402 As System.Windows.Forms.Button
    Friend WithEvents Button400 As System.Windows.Forms.Button
    Friend WithEvents Button409 As System.Windows.Forms.Button
    Friend WithEvents Button407 As System.Windows.Forms.Button
    Friend WithEvents Button404 As System.Windows.Forms.Button
    Friend WithEvents Button406 As System.Windows.Forms.Button
    Friend WithEvents Button405 As System.Windows.Forms.Button
    Friend WithEvents Button403 As System.Windows.Forms.Button
    Friend WithEvents PanlDI As System.Windows.Forms.Panel
    Friend WithEvents Panel911 As System.Windows.Forms.Panel
    Friend WithEvents btnInv112 As System.Windows.Forms.Button
    Friend WithEvents Label711 As System.Windows.Forms.Label
    Friend WithEvents label511 As System.Windows.Forms.Label
    Friend WithEvents RadioButton223 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton224 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel910 As System.Windows.Forms.Panel

End Class

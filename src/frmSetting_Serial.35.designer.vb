Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtDNPReserved2 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel211 As System.Windows.Forms.Panel
    Friend WithEvents lblDNPAnalogInputDefaultVariation As AdvancedHMIControls.BasicLabel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtDNPAnalogInputDefaultVariation As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel194 As System.Windows.Forms.Panel
    Friend WithEvents Panel221 As System.Windows.Forms.Panel
    Friend WithEvents Panel220 As System.Windows.Forms.Panel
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
    Friend WithEvents btnInv111 As System.Windows.Forms.Button
    Friend WithEvents Label710 As System.Windows.Forms.Label
    Friend WithEvents label510 As System.Windows.Forms.Label
End Class

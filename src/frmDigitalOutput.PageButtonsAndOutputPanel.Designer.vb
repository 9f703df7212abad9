Partial Class frmDigitalOutput
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents MomentaryButton15 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents ModbusRTU As AdvancedHMIDrivers.ModbusRTUCom
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents MomentaryButton7 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents MomentaryButton8 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents MomentaryButton16 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents MomentaryButton23 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents panlDigitalOutput As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel103 As System.Windows.Forms.Panel
    Friend WithEvents MomentaryButton24 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Panel102 As System.Windows.Forms.Panel
    Friend WithEvents MomentaryButton5 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents MomentaryButton6 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents MomentaryButton13 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents MomentaryButton14 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents MomentaryButton21 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents MomentaryButton22 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents Label40 As System.Windows.Forms.Label
End Class

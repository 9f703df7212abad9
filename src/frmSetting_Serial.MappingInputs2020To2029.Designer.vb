Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    Friend WithEvents KeyboardInput2029 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2029 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2027 As System.Windows.Forms.Panel
    Friend WithEvents Label2027 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2027 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2027 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2028 As System.Windows.Forms.Panel
    Friend WithEvents Label2028 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2028 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2028 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2020 As System.Windows.Forms.Panel
    Friend WithEvents Label2020 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2020 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2020 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2021 As System.Windows.Forms.Panel
    Friend WithEvents Label2021 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2021 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2021 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2022 As System.Windows.Forms.Panel
    Friend WithEvents Label2022 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2022 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2022 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2023 As System.Windows.Forms.Panel
    Friend WithEvents Label2023 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2023 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2023 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2024 As System.Windows.Forms.Panel
    Friend WithEvents Label2024 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2024 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2024 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2025 As System.Windows.Forms.Panel
    Friend WithEvents Label2025 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2025 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2025 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2026 As System.Windows.Forms.Panel
    Friend WithEvents Label2026 As System.Windows.Forms.Label
End Class

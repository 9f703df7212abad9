Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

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
    Friend WithEvents KeyboardInput2026 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2026 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2019 As System.Windows.Forms.Panel
    Friend WithEvents Label2019 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2019 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2019 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2017 As System.Windows.Forms.Panel
    Friend WithEvents Label2017 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2017 As AdvancedHMIControls.KeyboardInput
End Class

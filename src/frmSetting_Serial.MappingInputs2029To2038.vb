' Declares fields of the partial form class for panels, standard labels, and AdvancedHMIControls
' keyboard-input and basic-label controls, grouped by a numeric suffix from 2029 to 2038. Each
' field holds Nothing until it is assigned. Because they are WithEvents, assigning a control to
' one attaches any handler declared with a Handles clause naming it and detaches that handler from
' the control it held before.
Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    Friend WithEvents KeyboardInput2037 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2037 As AdvancedHMIControls.BasicLabel
    ''' <summary>
    ''' Suffix 2038, like each of 2030 to 2036, gets one Panel, Label, KeyboardInput and BasicLabel
    ''' field.
    ''' </summary>
    Friend WithEvents Panel2038 As System.Windows.Forms.Panel
    Friend WithEvents Label2038 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2038 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2038 As AdvancedHMIControls.BasicLabel
    ''' <summary>
    ''' Declaration order here does not follow the suffixes, and it has no effect on layout or event
    ''' wiring.
    ''' </summary>
    Friend WithEvents Panel2030 As System.Windows.Forms.Panel
    Friend WithEvents Label2030 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2030 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2030 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2031 As System.Windows.Forms.Panel
    Friend WithEvents Label2031 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2031 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2031 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2032 As System.Windows.Forms.Panel
    Friend WithEvents Label2032 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2032 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2032 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2033 As System.Windows.Forms.Panel
    Friend WithEvents Label2033 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2033 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2033 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2034 As System.Windows.Forms.Panel
    Friend WithEvents Label2034 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2034 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2034 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2035 As System.Windows.Forms.Panel
    Friend WithEvents Label2035 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2035 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2035 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel2036 As System.Windows.Forms.Panel
    Friend WithEvents Label2036 As System.Windows.Forms.Label
    Friend WithEvents KeyboardInput2036 As AdvancedHMIControls.KeyboardInput
    Friend WithEvents BasicLabel2036 As AdvancedHMIControls.BasicLabel
    ''' <summary>
    ''' Friend access lets any code in the same assembly reach these fields, so renaming one breaks
    ''' those references and every Handles clause that names it.
    ''' </summary>
    Friend WithEvents Panel2029 As System.Windows.Forms.Panel
    Friend WithEvents Label2029 As System.Windows.Forms.Label
End Class

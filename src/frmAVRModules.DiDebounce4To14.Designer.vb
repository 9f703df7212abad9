Partial Class frmAVRModules
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel61 As System.Windows.Forms.Panel
    Friend WithEvents lblDI_Debounce14 As System.Windows.Forms.Label
    Friend WithEvents txtDI_Debounce14 As System.Windows.Forms.TextBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Panel42 As System.Windows.Forms.Panel
    Friend WithEvents lblDI_Debounce13 As System.Windows.Forms.Label
    Friend WithEvents txtDI_Debounce13 As System.Windows.Forms.TextBox
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Panel38 As System.Windows.Forms.Panel
    Friend WithEvents lblDI_Debounce8 As System.Windows.Forms.Label
    Friend WithEvents txtDI_Debounce8 As System.Windows.Forms.TextBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents lblDI_Debounce9 As System.Windows.Forms.Label
    Friend WithEvents txtDI_Debounce9 As System.Windows.Forms.TextBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Panel54 As System.Windows.Forms.Panel
    Friend WithEvents lblDI_Debounce10 As System.Windows.Forms.Label
    Friend WithEvents txtDI_Debounce10 As System.Windows.Forms.TextBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Panel50 As System.Windows.Forms.Panel
    Friend WithEvents lblDI_Debounce11 As System.Windows.Forms.Label
    Friend WithEvents txtDI_Debounce11 As System.Windows.Forms.TextBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Panel46 As System.Windows.Forms.Panel
    Friend WithEvents lblDI_Debounce12 As System.Windows.Forms.Label
    Friend WithEvents txtDI_Debounce12 As System.Windows.Forms.TextBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents lblDI_Debounce6 As System.Windows.Forms.Label
    Friend WithEvents txtDI_Debounce6 As System.Windows.Forms.TextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents lblDI_Debounce7 As System.Windows.Forms.Label
    Friend WithEvents txtDI_Debounce7 As System.Windows.Forms.TextBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Panel60 As System.Windows.Forms.Panel
    Friend WithEvents lblDI_Debounce5 As System.Windows.Forms.Label
    Friend WithEvents txtDI_Debounce5 As System.Windows.Forms.TextBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Panel62 As System.Windows.Forms.Panel
    Friend WithEvents lblDI_Debounce4 As System.Windows.Forms.Label
    Friend WithEvents txtDI_Debounce4 As System.Windows.Forms.TextBox
End Class

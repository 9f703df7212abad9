Partial Class frmAVRModules
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents btnClose0 As System.Windows.Forms.Button
    Friend WithEvents btnTrip0 As System.Windows.Forms.Button
    Friend WithEvents panlSettings340 As System.Windows.Forms.Panel
    Friend WithEvents Panel76 As System.Windows.Forms.Panel
    Friend WithEvents Panel77 As System.Windows.Forms.Panel
    Friend WithEvents lblBaudRateDO As System.Windows.Forms.Label
    Friend WithEvents txtBaudRateDO As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Panel78 As System.Windows.Forms.Panel
    Friend WithEvents lblDO_MB_Starting_add_DO As System.Windows.Forms.Label
    Friend WithEvents txtDO_MB_Starting_add_DO As System.Windows.Forms.TextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Panel79 As System.Windows.Forms.Panel
    Friend WithEvents Panel80 As System.Windows.Forms.Panel
    Friend WithEvents lblParityDO As System.Windows.Forms.Label
    Friend WithEvents txtParityDO As System.Windows.Forms.TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Panel81 As System.Windows.Forms.Panel
    Friend WithEvents lblAI_MB_Starting_add_DO As System.Windows.Forms.Label
    Friend WithEvents txtAI_MB_Starting_add_DO As System.Windows.Forms.TextBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Panel82 As System.Windows.Forms.Panel
    Friend WithEvents lblSB_ModeDO As System.Windows.Forms.Label
    Friend WithEvents txtSB_ModeDO As System.Windows.Forms.TextBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Panel83 As System.Windows.Forms.Panel
    Friend WithEvents lblAO_MB_Starting_add_DO As System.Windows.Forms.Label
    Friend WithEvents txtAO_MB_Starting_add_DO As System.Windows.Forms.TextBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Panel84 As System.Windows.Forms.Panel
    Friend WithEvents lblMB_AddressDO As System.Windows.Forms.Label
    Friend WithEvents txtMB_AddressDO As System.Windows.Forms.TextBox
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Panel86 As System.Windows.Forms.Panel
    Friend WithEvents lblDO_Ontime_pulse5 As System.Windows.Forms.Label
    Friend WithEvents txtDO_Ontime_pulse5 As System.Windows.Forms.TextBox
    Friend WithEvents label10005 As System.Windows.Forms.Label
    Friend WithEvents Panel87 As System.Windows.Forms.Panel
    Friend WithEvents lblDO_Ontime_pulse0 As System.Windows.Forms.Label
    Friend WithEvents txtDO_Ontime_pulse0 As System.Windows.Forms.TextBox
    Friend WithEvents Label110 As System.Windows.Forms.Label
End Class

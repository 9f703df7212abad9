' Left out of the build (<Compile Remove="frmDigitalOutput.Repeat.vb" />): a repeat moved here from
' frmDigitalOutput.LifecycleAndDrivers.vb. TotalItemCount is declared in frmDigitalOutput.vb:18 with its initializer
' (the count read from MainForm.lblDO), which is the copy built.
Partial Public Class frmDigitalOutput

    Dim TotalItemCount As Integer

End Class

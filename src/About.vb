''' <summary>The About box that MainForm's Help menu and toolbar open: the program's name and version.</summary>
Public Class About
    Inherits Form

    Friend WithEvents lblProduct As New Label With {.AutoSize = True, .Location = New Point(12, 15)}
    Friend WithEvents btnOK As New Button With {.Location = New Point(12, 45), .Text = "OK", .DialogResult = DialogResult.OK}

    Public Sub New()
        Text = "About"
        ClientSize = New Size(300, 80)
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterParent
        lblProduct.Text = "RTU Tester " & Splash.Version
        Controls.AddRange({lblProduct, btnOK})
        AcceptButton = btnOK
    End Sub

End Class

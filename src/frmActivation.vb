Imports System.IO

''' <summary>
''' The activation page that Splash opens when Activate\RTU_Tester.txt is missing or refused: it shows
''' this machine's product id and takes the activation file the user was given. It makes no key;
''' closing it without a file ends the program.
''' </summary>
Public Class frmActivation
    Inherits Form

    Friend WithEvents lblProductId As New Label With {.AutoSize = True, .Location = New Point(12, 15), .Text = "Product Id :"}
    Friend WithEvents txtProductId As New TextBox With {.ReadOnly = True, .Location = New Point(100, 12), .Width = 260}
    Friend WithEvents btnOpenFile As New Button With {.Location = New Point(12, 45), .Width = 170, .Text = "Open Activation File"}
    Friend WithEvents btnClose As New Button With {.Location = New Point(190, 45), .Width = 170, .Text = "Close"}
    Private _fileTaken As Boolean

    Public Sub New()
        Text = "Activation"
        ClientSize = New Size(375, 85)
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterScreen
        Controls.AddRange({lblProductId, txtProductId, btnOpenFile, btnClose})
        txtProductId.Text = Splash.ProductIdMain
    End Sub

    Private Sub btnOpenFile_Click(sender As Object, e As EventArgs) Handles btnOpenFile.Click
        Using dialog As New OpenFileDialog With {.Filter = "RTU_Tester.txt|RTU_Tester.txt|*.txt|*.txt"}
            If dialog.ShowDialog(Me) <> DialogResult.OK Then Return
            TakeActivationFile(dialog.FileName)
        End Using
        Close()
    End Sub

    ''' <summary>Copies the given activation file to Activate\RTU_Tester.txt, where Splash reads it.</summary>
    Public Sub TakeActivationFile(fileName As String)
        Dim folder As String = Directory.GetCurrentDirectory() & "\Activate\"
        Directory.CreateDirectory(folder)
        File.Copy(fileName, folder & "RTU_Tester.txt", True)
        _fileTaken = True
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Close()
    End Sub

    Private Sub frmActivation_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If Not _fileTaken Then End
    End Sub

End Class

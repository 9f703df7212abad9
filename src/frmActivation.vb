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
            If Not TakeActivationFile(dialog.FileName) Then
                MessageBox.Show("This activation file is not valid for this machine.")
                Return
            End If
        End Using
        Close()
    End Sub

    ''' <summary>
    ''' Copies the given activation file to Activate\RTU_Tester.txt, where Splash reads it, when it passes
    ''' Splash's check (AnalizeToStart): line 1 is the hash of the pack, the key and this machine's product id,
    ''' the pack is 21, 30 or 90 days, and the expiry date lies 1 to pack days ahead and within the day count.
    ''' </summary>
    Public Function TakeActivationFile(fileName As String) As Boolean
        Dim lines As String() = File.ReadAllLines(fileName)
        If lines.Length < 6 Then Return False
        Dim plain As String() = lines.Select(Function(line) Splash.passwordDecrypt(line, "Sat")).ToArray()
        Dim expiry As Date, dayCount As Integer
        If Not {"21", "30", "90"}.Contains(plain(5)) OrElse lines(1) <> Splash.passwordEncrypt(plain(5) & plain(0) & Splash.ProductIdMain, "Sat") OrElse
           Not Date.TryParse(plain(3), expiry) OrElse Not Integer.TryParse(plain(4), dayCount) Then Return False
        Dim daysLeft As Long = DateDiff(DateInterval.Day, Date.Today, expiry)
        If daysLeft <= 0 OrElse daysLeft > CInt(plain(5)) OrElse daysLeft > dayCount Then Return False
        Dim folder As String = Directory.GetCurrentDirectory() & "\Activate\"
        Directory.CreateDirectory(folder)
        File.Copy(fileName, folder & "RTU_Tester.txt", True)
        _fileTaken = True
        Return True
    End Function

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Close()
    End Sub

    Private Sub frmActivation_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If Not _fileTaken Then End
    End Sub

End Class

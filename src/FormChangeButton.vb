''' <summary>
''' A button that goes to another form: on a click it shows the form of type FormToOpen (the one
''' already open, else a new one) and closes the form that holds the button.
''' </summary>
Public Class FormChangeButton
    Inherits Button

    Public Property FormToOpen As Type
    Public Property ComComponent As Object
    Public Property KeypadWidth As Integer
    Public Property Passcode As String
    Public Property PasswordChar As Boolean
    Public Property PLCAddressVisible As String

    Protected Overrides Sub OnClick(e As EventArgs)
        MyBase.OnClick(e)
        If FormToOpen Is Nothing Then Return
        Dim target As Form = Application.OpenForms.OfType(Of Form)().FirstOrDefault(Function(f) f.GetType() Is FormToOpen)
        If target Is Nothing Then target = CType(Activator.CreateInstance(FormToOpen), Form)
        Dim owner As Form = FindForm()
        If owner Is target Then Return
        target.Show()
        target.Activate()
        If owner IsNot Nothing Then owner.Close()
    End Sub

End Class

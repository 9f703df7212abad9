Public Class SplashTests

    <Fact>
    Public Sub ConnectionChoiceFollowsTheRadioButtons()
        Using form As New Splash()
            Dim serial = CType(form.Controls.Find("rbSerial", True)(0), RadioButton)
            Dim tcp = CType(form.Controls.Find("rbTCP_IP", True)(0), RadioButton)
            Assert.Equal("TCP / IP", form.TypeOfConnection)
            serial.Checked = True
            Assert.Equal("Serial", form.TypeOfConnection)
            tcp.Checked = True
            Assert.Equal("TCP / IP", form.TypeOfConnection)
        End Using
    End Sub

End Class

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

    <Fact>
    Public Sub ActivationTakesNoFileThatSplashsCheckRefuses()
        Dim given = IO.Path.GetTempFileName()
        IO.File.WriteAllLines(given, {"key", "location", "product", Date.Today.AddDays(10).ToString(), "20", "30"})
        Dim target = IO.Path.Combine(IO.Directory.GetCurrentDirectory(), "Activate", "RTU_Tester.txt")
        Using form As New frmActivation()
            Assert.False(form.TakeActivationFile(given))
        End Using
        Assert.False(IO.File.Exists(target) AndAlso IO.File.ReadAllText(target).Contains("location"))
    End Sub

End Class

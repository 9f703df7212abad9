Imports System.IO
Imports System.Reflection

''' <summary>
''' The digital output pages: frmDigitalOutputLight as MainForm opens it (after the DO login: New, the
''' caller string GetString(12464), ShowDialog; it always connects to port 502 at MainForm's IP) and
''' frmDigitalOutput as frmSetting_Serial opens it (New, "settingForm", Show; MainForm's IP and port).
''' </summary>
Public Class DigitalOutputTests

    Private Const NamesFile As String = "Configuration/TestSteps.iniDO_Light_Curtain"

    ''' <summary>MainForm with the count of outputs its lblDO read from the device; the Light form's folder.</summary>
    Private Shared Function Main(outputs As String) As MainForm
        ' The folder the form's hidden-string paths (LanguageResource.Digit_Value/Dout) stand for.
        Directory.CreateDirectory("Configuration")
        Dim m = DefaultForm(Of MainForm)()
        m.Controls.Find("txtIP", True)(0).Text = "127.0.0.1"
        m.Controls.Find("lblDO", True)(0).Text = outputs
        Return m
    End Function

    ''' <summary>Opens frmDigitalOutputLight as MainForm does, runs body while it is shown, then closes it.</summary>
    Private Shared Sub WhileLightOpen(body As Action(Of frmDigitalOutputLight))
        Dim f As New frmDigitalOutputLight()
        f.SetingOrMainForm = StringTable.GetString(12464)
        Dim failure As Exception = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   If Not f.Visible Then Return
                                   timer.Stop()
                                   Try
                                       body(f)
                                   Catch ex As Exception
                                       failure = ex
                                   End Try
                                   If f.Visible Then f.Close()
                               End Sub
        timer.Start()
        f.ShowDialog()
        timer.Dispose()
        f.Dispose()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>A left click as the window gets it: the library button writes on the press, Click follows.</summary>
    Private Shared Sub Press(b As Control)
        Dim wndProc = GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)
        wndProc.Invoke(b, {Message.Create(b.Handle, &H201, New IntPtr(1), New IntPtr(5 + (5 << 16)))})
        wndProc.Invoke(b, {Message.Create(b.Handle, &H202, IntPtr.Zero, New IntPtr(5 + (5 << 16)))})
    End Sub

    Private Shared Sub TypeAndEnter(box As TextBox, text As String)
        box.Text = text
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {New KeyPressEventArgs(ChrW(13))})
    End Sub

    <Fact>
    Public Sub LightOpensOnMainFormsIpAndBlinksWhileTheDeviceAnswers()
        Using d As New TestDevice(502)
            Main("24")
            WhileLightOpen(Sub(f)
                               Dim driver = Find(Of AdvancedHMIControls.MomentaryButton)(f, "MomentaryButton24").ComComponent
                               Assert.Equal("127.0.0.1", CType(driver, AdvancedHMIDrivers.ModbusTCPCom).IPAddress)
                               Dim img = Find(Of PictureBox)(f, "imgConnect")
                               Dim before = img.Image
                               Assert.True(TestDevice.WaitFor(Function() img.Image IsNot before, 4000))
                           End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub LightPagesFollowTheOutputCount()
        Main("24")
        WhileLightOpen(Sub(f)
                           ' 24 outputs are two pages of 12, not three.
                           Assert.True(Find(Of Button)(f, "Button41").Visible)
                           Assert.False(Find(Of Button)(f, "Button42").Visible)
                           Find(Of Button)(f, "Button41").PerformClick()
                           Assert.Equal("2", Find(Of Label)(f, "lblNumperOfDigitalOutputPage").Text)
                           Assert.Equal("23", Find(Of Label)(f, "Label41").Text)
                           Assert.Equal("Y13", Find(Of AdvancedHMIControls.MomentaryButton)(f, "MomentaryButton2").PLCAddressClick)
                       End Sub)
    End Sub

    <Fact>
    Public Sub LightPressIsLoggedAndItsYAddressGoesNoFurtherThanTheDriver()
        Using d As New TestDevice(502)
            Main("24")
            WhileLightOpen(Sub(f)
                               Find(Of Button)(f, "Button41").PerformClick()
                               Press(Find(Of Control)(f, "MomentaryButton1"))
                               Assert.EndsWith("$Lang[Relay] 12", LogLines().Last())
                           End Sub)
            Assert.Equal("0", d.Read("00013"))
        End Using
    End Sub

    <Fact>
    Public Sub LightChannelNamesAreSavedAndReadBack()
        Main("24")
        File.Delete(NamesFile)
        WhileLightOpen(Sub(f)
                           Assert.Equal("O:001", Find(Of TextBox)(f, "TextBox101").Text)
                           TypeAndEnter(Find(Of TextBox)(f, "TextBox101"), "Pump")
                       End Sub)
        Assert.Equal("Pump", File.ReadAllLines(NamesFile)(1))
        WhileLightOpen(Sub(f) Assert.Equal("Pump", Find(Of TextBox)(f, "TextBox101").Text))
    End Sub

    <Fact>
    Public Sub LightHomeShowsMainFormAgainWithItsTimer()
        Dim m = Main("24")
        Dim timer = CType(GetType(MainForm).GetProperty("ConnectionTimer", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(m), Timer)
        m.Show()
        Try
            WhileLightOpen(Sub(f)
                               Assert.False(m.Visible)
                               Find(Of Button)(f, "btnBackToHome").PerformClick()
                               Assert.False(f.Visible)
                           End Sub)
            Assert.True(m.Visible)
            Assert.True(timer.Enabled)
        Finally
            timer.Stop()
            m.Hide()
        End Try
    End Sub

    <Fact>
    Public Sub LightSerialGoesToMainFormsPort()
        Dim m = Main("24")
        Dim ports = Find(Of ComboBox)(m, "cmbPorts")
        ports.SelectedIndex = ports.Items.Add("/dev/ttyNoSuchPort")
        For Each pair In {("cmbBaudRate", 1), ("cmbDatabits", 3), ("cmbParity", 0), ("cmbStopBits", 2)}
            Find(Of ComboBox)(m, pair.Item1).SelectedIndex = pair.Item2
        Next
        ' The branch the code takes when Splash's choice equals the hidden serial string.
        m.TypeOfConnection = StringTable.GetString(3136)
        Try
            WhileLightOpen(Sub(f)
                               Dim errors As New Concurrent.ConcurrentQueue(Of String)
                               Dim driver = CType(Find(Of AdvancedHMIControls.MomentaryButton)(f, "MomentaryButton24").ComComponent, AdvancedHMIDrivers.ModbusRTUCom)
                               AddHandler driver.ComError, Sub(s, e) errors.Enqueue(e.ErrorMessage)
                               Assert.True(TestDevice.WaitFor(Function() errors.Any(Function(x) x.Contains("/dev/ttyNoSuchPort")), 4000))
                               Assert.Equal(9600, driver.BaudRate)
                           End Sub)
        Finally
            m.TypeOfConnection = DefaultForm(Of Splash)().TypeOfConnection
            ports.Items.Clear()
        End Try
    End Sub

    <Fact>
    Public Sub PlainOpensOnMainFormsTcpConnection()
        Using d As New TestDevice(0, "400002=11", "400003=22")
            Dim m = Main("24")
            m.Controls.Find("txtPort", True)(0).Text = d.Port.ToString()
            Dim f As New frmDigitalOutput()
            f.SetingOrMainForm = "settingForm"
            Try
                f.Show()
                Dim img = Find(Of PictureBox)(f, "imgConnect")
                Dim before = img.Image
                Assert.True(TestDevice.WaitFor(Function() Find(Of Label)(f, "lbPasswordLevel1").Text = "11" AndAlso
                                                          Find(Of Label)(f, "lbPasswordLevel2").Text = "22" AndAlso img.Image IsNot before, 4000))
                Assert.Same(Find(Of AdvancedHMIControls.MomentaryButton)(f, "MomentaryButton1").ComComponent,
                            Find(Of AdvancedHMIControls.MomentaryButton)(f, "MomentaryButton24").ComComponent)
                Assert.True(Find(Of Button)(f, "Button41").Visible)
                Assert.False(Find(Of Button)(f, "Button42").Visible)
            Finally
                f.Close()
                m.Controls.Find("txtPort", True)(0).Text = "502"
            End Try
        End Using
    End Sub

End Class

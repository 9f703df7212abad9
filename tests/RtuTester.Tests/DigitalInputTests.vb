Imports System.Reflection
Imports MfgControl.AdvancedHMI
Imports MfgControl.AdvancedHMI.Drivers
Imports AdvancedHMIControls

''' <summary>
''' The digital input pages: frmDigitalInputLight as MainForm's DI button opens it (Modbus TCP, port 502, on
''' MainForm's IP), frmDigitalInput as the serial settings page's DI button opens it.
''' </summary>
Public Class DigitalInputTests
    Implements IDisposable

    Private ReadOnly _connection As String = DefaultForm(Of MainForm)().TypeOfConnection

    Public Sub Dispose() Implements IDisposable.Dispose
        DefaultForm(Of MainForm)().TypeOfConnection = _connection
    End Sub

    Private Shared Function MainTimer(main As MainForm) As Timer
        Return CType(GetType(MainForm).GetProperty("ConnectionTimer", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(main), Timer)
    End Function

    ''' <summary>MainForm shown, on TCP to 127.0.0.1 with the device's input count, in the view its connection sets (page buttons enabled).</summary>
    Private Shared Function ConnectedMain(inputs As String, Optional port As Integer = 502) As MainForm
        Dim main = DefaultForm(Of MainForm)()
        main.Show()
        Find(Of TextBox)(main, "txtIP").Text = "127.0.0.1"
        Find(Of TextBox)(main, "txtPort").Text = port.ToString()
        Find(Of BasicLabel)(main, "lblDI").Value = inputs
        Find(Of Label)(main, "lblSituationConnection").Text = StringTable.GetString(195466)
        Return main
    End Function

    ''' <summary>
    ''' Clicks MainForm's DI button and runs body on the page it opens (modal), then closes the page if body left it
    ''' open. Its Load stops at the first page, named by a hidden string; that error is caught as the program's handler would.
    ''' </summary>
    Private Shared Sub InLightPage(main As MainForm, body As Action(Of frmDigitalInputLight))
        Dim failure As Exception = Nothing
        Dim loadErrors As New List(Of Exception)
        Dim onError As Threading.ThreadExceptionEventHandler = Sub(s, e) loadErrors.Add(e.Exception)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim f = Application.OpenForms.OfType(Of frmDigitalInputLight)().FirstOrDefault()
                                   If f Is Nothing OrElse Not f.Visible Then Return
                                   timer.Stop()
                                   Try
                                       body(f)
                                   Catch ex As Exception
                                       failure = ex
                                   End Try
                                   If Not f.IsDisposed Then f.Close()
                               End Sub
        AddHandler Application.ThreadException, onError
        Try
            timer.Start()
            Find(Of Button)(main, "btnDigitalInput").PerformClick()
            Assert.True(TestDevice.WaitFor(Function() Not timer.Enabled), "the page did not open")
        Finally
            RemoveHandler Application.ThreadException, onError
            timer.Dispose()
        End Try
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
        Assert.True(loadErrors.All(Function(e) TypeOf e Is FormatException))
    End Sub

    Private Shared Sub PressEnter(box As TextBox, text As String)
        box.Text = text
        GetType(TextBox).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {New KeyPressEventArgs(ChrW(13))})
    End Sub

    <Fact>
    Public Sub LightPageOpensOnMainFormsConnectionWithAButtonPerSixteenInputs()
        Using d As New TestDevice(502)
            InLightPage(ConnectedMain("20"), Sub(f)
                                                 Dim driver = CType(Find(Of BasicLabel)(f, "BasicLabel1").ComComponent, ModbusTCP)
                                                 Assert.Equal("127.0.0.1", driver.IPAddress)
                                                 Assert.Equal(502, CInt(driver.TcpipPort))
                                                 Assert.True(Find(Of Button)(f, "Button101").Visible)
                                                 Assert.False(Find(Of Button)(f, "Button102").Visible)
                                             End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub LightPageButtonsShowTheirRowsAndAddresses()
        Using d As New TestDevice(502)
            InLightPage(ConnectedMain("200"), Sub(f)
                                                  Find(Of Button)(f, "Button111").PerformClick()
                                                  Assert.Equal("12", Find(Of Label)(f, "lblNumberOfPage").Text)
                                                  Assert.Equal("176", Find(Of Label)(f, "Label200").Text)
                                                  Assert.Equal("10177", Find(Of BasicLabel)(f, "BasicLabel1").PLCAddressValue)
                                                  Assert.False(Find(Of Button)(f, "Button113").Visible)
                                                  Find(Of Button)(f, "Button112").PerformClick()
                                                  Assert.Equal("199", Find(Of Label)(f, "Label207").Text)
                                                  Assert.True(Find(Of Panel)(f, "Panel1007").Visible)
                                                  Assert.False(Find(Of Panel)(f, "Panel1008").Visible)
                                                  Assert.Equal("0", Find(Of BasicLabel)(f, "BasicLabel9").PLCAddressValue)
                                              End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub LightPageShowsEachInputAndItsStatusAsTheDeviceHoldsThem()
        Dim device As New TestDevice(502, "10001=1", "10003=1", "10017=1", "40086=5", "40125=3")
        Try
            InLightPage(ConnectedMain("20"), Sub(f)
                                                 Dim value = Function(n As Integer) Find(Of BasicLabel)(f, "BasicLabel" & n).Text
                                                 Dim light = Find(Of PictureBox)(f, "PictureBox1")
                                                 Find(Of Button)(f, "Button100").PerformClick()
                                                 Assert.True(TestDevice.WaitFor(Function() value(1) = "1" AndAlso value(2) = "0" AndAlso value(3) = "1"))
                                                 Assert.Equal({"OFF", "ON", "OFF", "No Connect"}, {100, 101, 102, 103}.Select(Function(n) Find(Of Label)(f, "Label" & n).Text))
                                                 ' Input 16 is on as input 0 was: its light is set again on page 2.
                                                 Find(Of Button)(f, "Button101").PerformClick()
                                                 Dim cleared = light.Image
                                                 Assert.True(TestDevice.WaitFor(Function() value(1) = "1" AndAlso light.Image IsNot cleared))
                                                 device.Dispose()
                                                 device = New TestDevice(502, "10018=1")
                                                 Assert.True(TestDevice.WaitFor(Function() value(1) = "0" AndAlso value(2) = "1"))
                                             End Sub)
        Finally
            device.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub LightPagePollsAtTheChosenTime()
        Using d As New TestDevice(502)
            InLightPage(ConnectedMain("20"), Sub(f)
                                                 Dim driver = CType(Find(Of BasicLabel)(f, "BasicLabel1").ComComponent, DriverBase)
                                                 Find(Of ComboBox)(f, "cmbTime").SelectedIndex = 3
                                                 Assert.Equal(5000, driver.PollRateOverride)
                                                 Find(Of ComboBox)(f, "cmbTime").SelectedIndex = 0
                                                 Assert.Equal(2000, driver.PollRateOverride)
                                             End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub LightPageSavesChannelNamesAndReadsThemBack()
        Dim name = "DI17 " & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using d As New TestDevice(502)
            Dim main = ConnectedMain("40")
            InLightPage(main, Sub(f)
                                  Find(Of Button)(f, "Button101").PerformClick()
                                  PressEnter(Find(Of TextBox)(f, "TextBox101"), name)
                              End Sub)
            InLightPage(main, Sub(f)
                                  Find(Of Button)(f, "Button100").PerformClick()
                                  Assert.NotEqual(name, Find(Of TextBox)(f, "TextBox101").Text)
                                  Find(Of Button)(f, "Button101").PerformClick()
                                  Assert.Equal(name, Find(Of TextBox)(f, "TextBox101").Text)
                              End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub LightPageBlinksTheConnectionIconWhileTheDeviceAnswers()
        Using d As New TestDevice(502, "10001=1")
            InLightPage(ConnectedMain("20"), Sub(f)
                                                 Dim icon = Find(Of PictureBox)(f, "imgConnect")
                                                 Dim before = icon.Image
                                                 Find(Of Button)(f, "Button100").PerformClick()
                                                 Assert.True(TestDevice.WaitFor(Function() icon.Image IsNot before, 4000))
                                             End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub LightPageHomeGoesBackToMainForm()
        Using d As New TestDevice(502)
            Dim main = ConnectedMain("20")
            Dim page As frmDigitalInputLight = Nothing
            InLightPage(main, Sub(f)
                                  page = f
                                  Assert.False(MainTimer(main).Enabled)
                                  Find(Of Button)(f, "btnHome").PerformClick()
                              End Sub)
            Assert.False(page.Visible)
            Assert.True(main.Visible)
            Assert.True(MainTimer(main).Enabled)
        End Using
    End Sub

    ''' <summary>
    ''' frmSetting_Serial as MainForm opens it on Splash's serial choice, and frmDigitalInput from its DI button. On a
    ''' serial session the page reads through MainForm's port, which Mono can't open; on any other it reads the same
    ''' points through Modbus TCP on MainForm's address and port.
    ''' </summary>
    Private Shared Function OpenPlainPage(port As Integer, inputs As String, ByRef settings As frmSetting_Serial, Optional connection As String = "Serial") As frmDigitalInput
        Dim main = ConnectedMain(inputs, port)
        main.TypeOfConnection = connection
        settings = New frmSetting_Serial()
        settings.Show()
        Dim loadError As Exception = Nothing
        Dim onError As Threading.ThreadExceptionEventHandler = Sub(s, e) loadError = e.Exception
        AddHandler Application.ThreadException, onError
        Try
            Find(Of Button)(settings, "btnDigitalInput").PerformClick()
        Finally
            RemoveHandler Application.ThreadException, onError
        End Try
        Dim f = Application.OpenForms.OfType(Of frmDigitalInput)().Single()
        If loadError IsNot Nothing Then f.Close() : settings.Close() : Throw New Exception("the page failed to load", loadError)
        Return f
    End Function

    <Fact>
    Public Sub PlainPageOpensWithPagesRowsAndNames()
        Using d As New TestDevice(0)
            Dim settings As frmSetting_Serial = Nothing
            Dim logged = LogLines().Length
            Dim f = OpenPlainPage(d.Port, "60", settings)
            Try
                Assert.Contains(LogLines().Skip(logged), Function(l) l.EndsWith("Load Digtal Input Form OK ")) ' in the program's log
                Assert.True(Find(Of Button)(f, "Button101").Visible)
                Assert.False(Find(Of Button)(f, "Butto102").Visible)
                Assert.Equal("22", Find(Of TextBox)(f, "TextBox1").Text)
                Find(Of Button)(f, "Button101").PerformClick()
                Assert.Equal("48", Find(Of Label)(f, "Label200").Text)
                Assert.True(Find(Of Panel)(f, "Panel1011").Visible)
                Assert.False(Find(Of Panel)(f, "Panel1012").Visible)
                Assert.Equal("", Find(Of TextBox)(f, "TextBox1").Text)
            Finally
                f.Close()
                settings.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub PlainPageScansThePointsOfThePageAtTheChosenTime()
        Using d As New TestDevice(0, "10001=1", "10005=1")
            Dim settings As frmSetting_Serial = Nothing
            Dim f = OpenPlainPage(d.Port, "5", settings, "TCP / IP")
            Try
                ' Coming back to the page (activated again) keeps MainForm's address and port.
                Dim activate = GetType(Form).GetMethod("OnActivated", BindingFlags.NonPublic Or BindingFlags.Instance)
                activate.Invoke(f, {EventArgs.Empty})
                activate.Invoke(f, {EventArgs.Empty})
                Find(Of Button)(f, "Button100").PerformClick()
                Find(Of ComboBox)(f, "cmbTime").SelectedIndex = 0
                Dim reset = Enumerable.Range(1, 6).Select(Function(n) Find(Of PictureBox)(f, "PictureBox" & n).Image).ToList()
                Dim shown = Function(n As Integer) Find(Of PictureBox)(f, "PictureBox" & n).Image IsNot reset(n - 1)
                Assert.True(TestDevice.WaitFor(Function() Enumerable.Range(1, 5).All(shown), 4000))
                Assert.False(shown(6))
            Finally
                f.Close()
                settings.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub PlainPageHasNoHomeButtonAndClosesBackToTheSettingsPage()
        Using d As New TestDevice(0)
            Dim settings As frmSetting_Serial = Nothing
            Dim f = OpenPlainPage(d.Port, "20", settings)
            Try
                Assert.False(Find(Of Button)(f, "FormChangeButton1").Enabled)
                f.Close()
                Assert.True(f.IsDisposed)
                Assert.True(settings.Visible)
            Finally
                settings.Close()
            End Try
        End Using
    End Sub

End Class

Imports System.IO
Imports System.Linq
Imports System.Reflection
Imports MfgControl.AdvancedHMI.Drivers

''' <summary>frmCalibration's jobs, opened on MainForm's TCP settings against the device stand-in.</summary>
Public Class CalibrationTests

    ''' <summary>MainForm's default instance, whose connection boxes frmCalibration reads.</summary>
    Private Shared Function TheMainForm() As MainForm
        Return DefaultForm(Of MainForm)()
    End Function

    Private Shared Function C(owner As Control, name As String) As Object
        Return owner.Controls.Find(name, True)(0)
    End Function

    ''' <summary>As MainForm's Calibration entries do (New frmCalibration), with TCP/IP 127.0.0.1 and the device's port typed in MainForm.</summary>
    Private Shared Function Open(d As TestDevice) As frmCalibration
        C(TheMainForm(), "txtIP").Text = "127.0.0.1"
        C(TheMainForm(), "txtPort").Text = d.Port.ToString()
        Dim f As New frmCalibration()
        f.Show()
        Return f
    End Function

    ''' <summary>The Enter key, as a KeyboardInput (key down) or a TextBox's KeyPress handler gets it.</summary>
    Private Shared Sub Enter(box As Control, Optional text As String = Nothing)
        If text IsNot Nothing Then box.Text = text
        If TypeOf box Is AdvancedHMIControls.KeyboardInput Then
            GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {New KeyEventArgs(Keys.Enter)})
        Else
            GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {New KeyPressEventArgs(ChrW(13))})
        End If
    End Sub

    Private Shared Sub Click(c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>Answers the next dialogs in turn (message boxes; the folder browser picks folder) from a timer ticking in their modal loop.</summary>
    Private Shared Sub Answer(folder As String, ParamArray results As DialogResult())
        Dim left As New Queue(Of DialogResult)(results)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f In Application.OpenForms.Cast(Of Form)().ToArray()
                                   Dim kind = f.GetType().Name
                                   If kind = "DialogForm" Then CType(f.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), FolderBrowserDialog).SelectedPath = folder
                                   If kind = "MessageBoxForm" OrElse kind = "DialogForm" Then
                                       f.DialogResult = left.Dequeue()
                                       If left.Count = 0 Then t.Dispose()
                                       Return
                                   End If
                               Next
                           End Sub
        t.Start()
    End Sub

    ''' <summary>The device's inputs change: it is restarted on the same port with the new start values.</summary>
    Private Shared Function Replug(d As TestDevice, ParamArray startValues As String()) As TestDevice
        d.Dispose()
        Return New TestDevice(d.Port, startValues)
    End Function

    <Fact>
    Public Sub ModelChoiceSetsRowsAndRatioRegisters()
        Using d As New TestDevice(0, "40733=200", "40735=110"), f = Open(d)
            C(f, "rbSR300").Checked = True
            Assert.False(C(f, "panlRatio").Visible)
            Assert.True(C(f, "txtVoltageMin14").Visible)
            Assert.Equal("65536", C(f, "lblCTRatio").PLCAddressValue)
            C(f, "rbSR400").Checked = True
            Assert.True(C(f, "panlRatio").Visible)
            Assert.False(C(f, "txtVoltageMin14").Visible)
            Assert.True(TestDevice.WaitFor(Function() C(f, "lblCTRatio").Value = "200" AndAlso C(f, "lblVTRatio").Value = "110"))
        End Using
    End Sub

    <Fact>
    Public Sub ScansTheFifteenInputsAndHoldsTheirMaximum()
        Dim d As New TestDevice(0, "30001=100", "30015=-7")
        Try
            Using f = Open(d)
                C(f, "BtnStartScan1").PerformClick()
                Assert.True(TestDevice.WaitFor(Function() C(f, "lblAI0").Value = "100" AndAlso C(f, "lblAI14").Value = "-7"))
                C(f, "btnStart1").PerformClick()
                Assert.Equal("100", C(f, "lblholdMaxValue1").Text)
                Assert.False(C(f, "BtnStartScan1").Enabled)
                d = Replug(d, "30001=300", "30015=-7")
                Assert.True(TestDevice.WaitFor(Function() C(f, "lblholdMaxValue1").Text = "300"))
                Assert.Equal(Drawing.Color.Red, C(f, "lblholdMaxValue1").ForeColor)
                C(f, "btnStart1").PerformClick()
                Assert.Equal({"Start", ""}, {C(f, "btnStart1").Text, C(f, "lblholdMaxValue1").Text})
                Click(C(f, "lblHoldMax"))
                Assert.Equal("0", C(f, "lblholdMaxValue1").Text)
                C(f, "BtnStartScan1").PerformClick()
                Assert.Equal("", C(f, "lblAI0").Value)
            End Using
        Finally
            d.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub ReadsGainsAndOffsetsAndBlinksTheConnection()
        Using d As New TestDevice(0, "40685=1000", "40731=-12"), f = Open(d)
            Assert.True(TestDevice.WaitFor(Function() C(f, "lblGain0").Value = "1000" AndAlso C(f, "lblOffset14").Value = "-12"))
            Assert.True(TestDevice.WaitFor(Function() C(f, "imgConnect").Image IsNot Nothing))
            d.Write("40686", "1234")
            C(f, "btnScanOffsetAndGain").PerformClick()
            Assert.Equal("", C(f, "lblGain0").Value)
            Assert.True(TestDevice.WaitFor(Function() C(f, "lblGain1").Value = "1234"))
        End Using
    End Sub

    <Fact>
    Public Sub CalculatesAChannelsGainAndOffsetFromTwoReadingsAndWritesThem()
        Dim d As New TestDevice(0, "30001=100")
        Try
            Using f = Open(d)
                C(f, "BtnStartScan1").PerformClick()
                Assert.True(TestDevice.WaitFor(Function() C(f, "lblAI0").Value = "100"))
                Enter(C(f, "txtVoltageMin0"), "2")
                Assert.Equal("100", C(f, "lblMinDig0").Text)
                d = Replug(d, "30001=900")
                Assert.True(TestDevice.WaitFor(Function() C(f, "lblAI0").Value = "900"))
                Enter(C(f, "txtVoltageMax0"), "10")
                Assert.Equal("10", C(f, "txtSendToRTU0").Text)   ' (10 - 2) / (900 - 100) * 1000
                Assert.Equal("100", C(f, "txtOffset0").Text)     ' (2 - 0.01 * 100) * 100
                Enter(C(f, "txtSendToRTU0"))
                Enter(C(f, "txtOffset0"))
                Assert.Equal("10", d.Read("40685"))
                Assert.Equal("100", d.Read("40717"))
                ' The column heads clear their columns.
                For Each head In {"Label17", "Label18", "Label19", "Label20"}
                    Click(C(f, head))
                Next
                Assert.True({"txtVoltageMin0", "lblMinDig0", "txtVoltageMax0", "lblMaxDig0", "txtSendToRTU0", "txtOffset0"}.All(Function(n) C(f, n).Text = ""))
            End Using
        Finally
            d.Dispose()
        End Try
    End Sub

    ''' <summary>Each reset ends with SetCalibrationMode's write to "193742", which is no Modbus address: the driver refuses it.</summary>
    <Fact>
    Public Sub ResetsGainsAndOffsetsToDefaults()
        Using d As New TestDevice(0, "40685=1234", "40699=5", "40717=9", "40731=9"), f = Open(d)
            Answer(Nothing, DialogResult.No)
            C(f, "btnResetGain").PerformClick()
            Assert.Equal("1234", d.Read("40685"))
            Answer(Nothing, DialogResult.Yes)
            Assert.Contains("193742", Assert.Throws(Of DriverException)(Sub() C(f, "btnResetGain").PerformClick()).Message)
            Assert.Equal({"1000", "1000"}, {d.Read("40685"), d.Read("40699")})
            Assert.EndsWith("Writing('400698': 1000", File.ReadAllLines(f.LogFileName).Last()) ' the log names the value written
            Answer(Nothing, DialogResult.Yes)
            Assert.Throws(Of DriverException)(Sub() C(f, "btnResetOffset").PerformClick())
            Assert.Equal({"0", "0"}, {d.Read("40717"), d.Read("40731")})
        End Using
    End Sub

    <Fact>
    Public Sub ReadsDcOffsets()
        Using d As New TestDevice(0, "40701=12", "40714=-3"), f = Open(d)
            C(f, "btnScanDCOffset").PerformClick()
            Assert.False(C(f, "PanllblDCOffset").Enabled)
            Assert.True(TestDevice.WaitFor(Function() C(f, "lblDCOffset0").Value = "12" AndAlso C(f, "lblDCOffset13").Value = "-3" AndAlso C(f, "PanllblDCOffset").Enabled))
        End Using
    End Sub

    <Fact>
    Public Sub CalculatesAndAppliesDcOffsetsFromTheReadings()
        Using d As New TestDevice(0, "30001=40", "30002=-100", "40715=9"), f = Open(d)
            Answer(Nothing, DialogResult.OK)
            C(f, "btnCalculate").PerformClick()   ' no readings yet: refused
            Assert.Equal("", C(f, "txtDCOffset0").Text)
            C(f, "BtnStartScan1").PerformClick()
            Assert.True(TestDevice.WaitFor(Function() C(f, "lblAI1").Value = "-100"))
            C(f, "btnCalculate").PerformClick()
            Assert.Equal({"40", "65436", "0"}, {C(f, "txtDCOffset0").Text, C(f, "txtDCOffset1").Text, C(f, "txtDCOffset14").Text})
            Assert.Throws(Of DriverException)(Sub() C(f, "btnApply").PerformClick())
            Assert.Equal({"40", "-100", "0"}, {d.Read("40701"), d.Read("40702"), d.Read("40715")})
            Assert.Equal("", C(f, "txtDCOffset0").Text)
        End Using
    End Sub

    ''' <summary>The factory values CFAddress.ChannelN_dc_offset are hidden strings: their placeholder is no number, so nothing is written.</summary>
    <Fact>
    Public Sub FactoryDcOffsetsStopAtTheHiddenValues()
        Using d As New TestDevice(0, "40701=12"), f = Open(d)
            Answer(Nothing, DialogResult.Yes)
            Assert.Throws(Of FormatException)(Sub() C(f, "btnResetDCOffset1").PerformClick())
            Assert.Equal("12", d.Read("40701"))
        End Using
    End Sub

    <Fact>
    Public Sub LbsModeWritesItsSixGainsAndResetsItsSixOffsets()
        Using d As New TestDevice(0, "40717=5", "40722=5", "40723=5"), f = Open(d)
            Assert.Throws(Of DriverException)(Sub() C(f, "CheckBoxForSR300H").Checked = True)
            Assert.True(C(f, "panlLBSSettings").Visible)
            Assert.Equal("6417", d.Read("40735"))
            For i = 0 To 5
                C(f, "txtSendToRTU" & i).Text = (1000 + i).ToString()
            Next
            Assert.Throws(Of DriverException)(Sub() C(f, "btnWriteGainForLBS").PerformClick())
            Assert.Equal({"1000", "1005", ""}, {d.Read("40685"), d.Read("40690"), C(f, "txtSendToRTU5").Text})
            Answer(Nothing, DialogResult.Yes)
            Assert.Throws(Of DriverException)(Sub() C(f, "btnResetOffsetForLBS").PerformClick())
            Assert.Equal({"0", "0", "5"}, {d.Read("40717"), d.Read("40722"), d.Read("40723")})
        End Using
    End Sub

    <Fact>
    Public Sub WritesTheCtAndVtRatios()
        Using d As New TestDevice(0), f = Open(d)
            Enter(C(f, "txtCTRatio"), "250")
            Enter(C(f, "txtVTRatio"), "11")
            Assert.Equal({"250", "11"}, {d.Read("40733"), d.Read("40735")})
            Assert.True(TestDevice.WaitFor(Function() C(f, "lblCTRatio").Value = "250" AndAlso C(f, "lblVTRatio").Value = "11"))
        End Using
    End Sub

    ''' <summary>
    ''' No closes and shows MainForm again. Yes writes "38575", an input register: the driver refuses it,
    ''' the error ends the close, and the form stays open with MainForm hidden.
    ''' </summary>
    <Fact>
    Public Sub HardResetOffersTheReturnToOperatingModeOnClose()
        Dim refused As Exception = Nothing
        Dim onError As Threading.ThreadExceptionEventHandler = Sub(s, e) refused = e.Exception
        Using d As New TestDevice(0)
            For Each given In {DialogResult.No, DialogResult.Yes}
                d.Write("48417", "0")
                Using f = Open(d)
                    C(f, "BtnReset13").PerformClick()
                    Assert.Equal("1", d.Read("48417"))
                    Assert.EndsWith("Writing('4008416': Back To Init Calibration Value", File.ReadAllLines(f.LogFileName).Last())
                    AddHandler Application.ThreadException, onError
                    Answer(Nothing, given)
                    C(f, "btnHome").PerformClick()
                    RemoveHandler Application.ThreadException, onError
                    Assert.Equal(given = DialogResult.No, Not f.Visible AndAlso TheMainForm().Visible)
                End Using
            Next
        End Using
        Assert.IsType(Of DriverException)(refused)
        Assert.Contains("38575", refused.Message)
    End Sub

    <Fact>
    Public Sub SaveInDeviceIsLogged()
        Using d As New TestDevice(0), f = Open(d)
            C(f, "btnSave").PerformClick()
            Assert.EndsWith("Success write Registry to file", File.ReadAllLines(f.LogFileName).Last())
        End Using
    End Sub

    <Fact>
    Public Sub TakesAPictureOfTheFormIntoTheChosenFolder()
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "calpic" & Guid.NewGuid().ToString("N"))).FullName
        Using d As New TestDevice(0), f = Open(d)
            Answer(Nothing, DialogResult.OK)
            C(f, "btnTakePic").PerformClick()   ' no serial number: refused
            C(f, "txtSerialNumber").Text = "SN42"
            Answer(folder, DialogResult.OK, DialogResult.OK)
            C(f, "btnTakePic").PerformClick()
        End Using
        Dim png = File.ReadAllBytes(Path.Combine(folder, "SN42"))
        Assert.Equal({&H89, &H50, &H4E, &H47}, png.Take(4).Select(Function(b) CInt(b)))
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>
    ''' Serial: the connection type this test sets is the hidden string ConnectDevice tests (Splash sets
    ''' "Serial"); the controls then go to the RTU driver on MainForm's port, which Mono can't open.
    ''' </summary>
    <Fact>
    Public Sub SerialPathReachesMainFormsPort()
        Dim m = TheMainForm()
        m.TypeOfConnection = StringTable.GetString(3136)
        Try
            C(m, "cmbPorts").Items.Add("/dev/ttyCAL9")
            C(m, "cmbPorts").SelectedIndex = C(m, "cmbPorts").Items.Count - 1
            C(m, "cmbBaudRate").SelectedIndex = 1
            C(m, "cmbDatabits").SelectedIndex = 3
            Using f As New frmCalibration()
                f.Show()
                Dim rtu = CType(C(f, "txtCTRatio").ComComponent, AdvancedHMIDrivers.ModbusRTUCom)
                Assert.Equal({"/dev/ttyCAL9", "9600", "8", "247"}, {rtu.PortName, rtu.BaudRate.ToString(), rtu.DataBits.ToString(), rtu.StationAddress.ToString()})
                Assert.Same(rtu, C(f, "lblAI0").ComComponent)
                Assert.Contains("/dev/ttyCAL9", Assert.Throws(Of DriverException)(Sub() C(f, "BtnReset13").PerformClick()).Message)
            End Using
        Finally
            m.TypeOfConnection = "TCP / IP"
        End Try
    End Sub

    <Fact>
    Public Sub CalculationRulesAtTheirEdges()
        Using f As New frmCalibration()
            Assert.Equal("426", f.GetDCoffsetValue("40", 0.094))   ' SR300P's tolerance, rounded
            Answer(Nothing, DialogResult.OK, DialogResult.OK)
            Assert.Equal(0, f.MesuerGain(0, 10, 100, 900))          ' a zero reading: warned, no gain
            Assert.Equal(0, f.MesuerOffset(2, 100, 0))              ' no gain: warned, no offset
        End Using
    End Sub

End Class

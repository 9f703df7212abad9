Imports System.Drawing
Imports System.Reflection
Imports AdvancedHMIControls

''' <summary>
''' frmSetting_Serial, opened as MainForm opens it on a serial connection. Mono can't open a serial
''' line here, so each job runs up to its driver call: the RTU driver's settings, the registers the
''' controls are pointed at, what the form shows, and where a write meets the serial port.
''' </summary>
Public Class SettingSerialTests
    Implements IDisposable

    Private Const Port As String = "/dev/ttyRTU-none"
    Private ReadOnly _connection As String = Main().TypeOfConnection

    Public Sub Dispose() Implements IDisposable.Dispose
        Main().TypeOfConnection = _connection
    End Sub

    ''' <summary>The program's MainForm (its default instance, the one the settings form talks to).</summary>
    Private Shared Function Main() As MainForm
        Return DefaultForm(Of MainForm)()
    End Function

    ''' <summary>MainForm connected on the serial line as the user sets it up, then its settings form shown.</summary>
    Private Shared Function Open(Optional show As Boolean = True) As frmSetting_Serial
        Dim m = Main()
        m.TypeOfConnection = "Serial" ' Splash's serial choice
        Dim ports = CType(Pick(m, "cmbPorts"), ComboBox)
        If Not ports.Items.Contains(Port) Then ports.Items.Add(Port) ' as LoadComPorts lists the machine's ports
        ports.SelectedItem = Port
        Pick(m, "cmbBaudRate").Text = "19200"
        Pick(m, "cmbDatabits").Text = "8"
        m.PortName = ports.Text ' what Connect takes
        Dim f As New frmSetting_Serial()
        If show Then
            f.Show()
            Application.DoEvents()
        End If
        Return f
    End Function

    Private Shared Function Pick(form As Control, name As String) As Object
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Shared Sub Tab(f As frmSetting_Serial, caption As String)
        Dim tabs = CType(Pick(f, "TabControl1"), TabControl)
        For Each page As TabPage In tabs.TabPages
            If page.Text = caption Then tabs.SelectedTab = page
        Next
    End Sub

    Private Shared Function Bound(f As frmSetting_Serial, label As String) As String
        Return CType(Pick(f, label), BasicLabel).PLCAddressValue
    End Function

    Private Shared Function Target(f As frmSetting_Serial, input As String) As String
        Return CType(Pick(f, input), KeyboardInput).PLCAddressWriteValue.PLCAddress
    End Function

    ''' <summary>Raises a protected Control event method (OnMouseLeave, OnKeyDown...) as the user's action would.</summary>
    Private Shared Sub Raise(c As Object, method As String, e As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {e})
    End Sub

    <Fact>
    Public Sub StartsOnTheSerialLineMainFormConnectedWithAndGivesItBack()
        Dim m = Main()
        Dim f = Open(False)
        Dim rtu = CType(CType(Pick(f, "lblScan"), BasicLabel).ComComponent, AdvancedHMIDrivers.ModbusRTUCom)
        Dim failure As Exception = Nothing
        AddHandler f.Shown, Sub() f.BeginInvoke(Sub()
                                                    Try
                                                        Assert.Equal(Port, rtu.PortName)
                                                        Assert.Equal(19200, rtu.BaudRate)
                                                        Assert.Equal(8, rtu.DataBits)
                                                        Assert.Equal(m.setParity(Pick(m, "cmbParity").Text), rtu.Parity)
                                                        Assert.Equal(m.setStopBits(Pick(m, "cmbStopBits").Text), rtu.StopBits)
                                                        Assert.Equal(247, CInt(rtu.StationAddress))
                                                        Assert.Equal(1000, rtu.PollRateOverride)
                                                        Assert.False(m.Visible)
                                                        Assert.Equal("40736", Target(f, "KeyboardInput500"))
                                                    Catch ex As Exception
                                                        failure = ex
                                                    End Try
                                                    CType(Pick(f, "btnHome"), Button).PerformClick()
                                                End Sub)
        f.ShowDialog() ' as MainForm opens it
        If failure IsNot Nothing Then Throw failure
        Dim mainTimer = CType(GetType(MainForm).GetProperty("ConnectionTimer", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(m), Timer)
        Assert.True(m.Visible)
        Assert.True(mainTimer.Enabled)
        Assert.Equal("", rtu.PortName) ' the serial port is given back for MainForm's driver
        mainTimer.Stop()
        m.Hide()
        f.Dispose()
    End Sub

    <Fact>
    Public Sub EachTabReadsItsRegistersAndTheTabLeftIsParked()
        Using f = Open()
            Tab(f, "Communication")
            Assert.Equal("40017", Bound(f, "BasicLabel8"))
            Tab(f, "DNP Setting")
            Assert.Equal("40062", Bound(f, "lblDNPMasterAddress"))
            Assert.Equal("", Bound(f, "BasicLabel8")) ' the tab left stops reading
            Tab(f, "IEC870 Setting")
            Assert.Equal("40239", Bound(f, "lblIECLinkAddressSize"))
            Tab(f, "ModBus Setting")
            Assert.Equal("40262", Bound(f, "lblAddress"))
            Assert.Equal("40270", Bound(f, "lblRegisterTypeForReadingAI"))
            Tab(f, "Local & GSHI Device I/O")
            Assert.Equal("40001", Bound(f, "lblDI_DebounceTime"))
            Assert.Equal("40101", Bound(f, "lblDO_PulseDuration"))
            Tab(f, "Double Bit Status configuration")
            Assert.Equal("41878", Bound(f, "BasicLabel600"))
            Assert.Equal("41925", Bound(f, "BasicLabel647"))
            Tab(f, "Configuration")
            Assert.Equal("40001", Bound(f, "lblDefaultConfiguration"))
            Assert.Equal("40016", Bound(f, "lbConfigurationReserved5"))
            Assert.Equal("3001", Bound(f, "BasicLabel600")) ' the double-bit tab, left, stops reading its registers
        End Using
    End Sub

    <Fact>
    Public Sub EachSettingBoxWritesTheRegisterItsLabelReads()
        Using f = Open()
            Tab(f, "Communication")
            Assert.Equal(Bound(f, "BasicLabel31"), Target(f, "txtLanIP0"))
            Assert.Equal(Bound(f, "BasicLabel42"), Target(f, "txtCANADDRESS"))
            Tab(f, "IEC870 Setting")
            Assert.Equal(Bound(f, "BasicLabel61"), Target(f, "IEC_Reserved_4"))
            Tab(f, "Configuration")
            Assert.Equal(Bound(f, "BasicLabel6"), Target(f, "txtMaximumDigitalOutputs"))
            Assert.Equal(Bound(f, "lbConfigurationReserved2"), Target(f, "txtLCDType"))
            Dim box = CType(Pick(f, "txtDefault"), KeyboardInput)
            Assert.Equal("40001", box.PLCAddressWriteValue.PLCAddress)
            Dim entered = 0
            AddHandler box.EnterKeyPressed, Sub() entered += 1
            box.Text = "5"
            Raise(box, "OnKeyDown", New KeyEventArgs(Keys.Enter))
            Assert.Equal(0, entered) ' the write went to the RTU driver, which can't open the serial port here
        End Using
    End Sub

    <Fact>
    Public Sub PortSettingsGoToThePortsRegister()
        Using f = Open()
            Tab(f, "Communication")
            ' The register is a hidden name ($Lang placeholder); the write stops where it is made a number.
            Dim ex = Assert.Throws(Of InvalidCastException)(Sub() CType(Pick(f, "cmbBaudRate2"), ComboBox).SelectedItem = "38400")
            Assert.Contains("RM_RTUMaster_SerialPort2", ex.Message)
        End Using
    End Sub

    <Fact>
    Public Sub RemoteDeviceButtonsPointTheBoxesAtTheirDevice()
        Using f = Open()
            Tab(f, "Remote I/O Configuration")
            Assert.True(CType(Pick(f, "Panl1To17Slave"), Panel).Visible)
            Assert.Equal(Color.Green, CType(Pick(f, "Button2"), Button).BackColor)
            CType(Pick(f, "Button5"), Button).PerformClick() ' device 3
            Assert.Equal("40934", Target(f, "KeyboardInput500"))
            Assert.Equal("40999", Bound(f, "BasicLabel565"))
            Assert.Equal(Color.Silver, CType(Pick(f, "Button2"), Button).BackColor)
            CType(Pick(f, "Button19"), Button).PerformClick() ' device 17, on the second panel
            Assert.True(CType(Pick(f, "Panl18To27Slave"), Panel).Visible)
            Assert.Equal("41858", Target(f, "KeyboardInput180"))
            Assert.Equal("41859", Bound(f, "BasicLabel181"))
        End Using
    End Sub

    <Fact>
    Public Sub DeadBandChannelFollowsItsSelection()
        Using f = Open()
            Tab(f, "Dead Band Configuration")
            Assert.Equal("41017", Bound(f, "lblScan"))
            Assert.Equal("", Bound(f, "lblDeadBand3"))
            CType(Pick(f, "cmbDeadBand3"), ComboBox).SelectedIndex = 4
            Assert.Equal("41980", Bound(f, "lblDeadBand3"))
            Assert.Equal("41980", Target(f, "txtDeadBand3"))
        End Using
    End Sub

    <Fact>
    Public Sub AiScalingChannelFollowsItsSelection()
        Using f = Open()
            Tab(f, "AI Scaling Factor Configuration")
            Assert.Equal("- Not Set -", CType(Pick(f, "cmbAIScaling2"), ComboBox).Text)
            CType(Pick(f, "cmbAIScaling2"), ComboBox).SelectedIndex = 3
            Assert.Equal("42606", Bound(f, "lblAIScaling2"))
            Assert.Equal("42606", Target(f, "txtAIScaling2"))
        End Using
    End Sub

    <Fact>
    Public Sub DiAiTableShowsItsPagesAndClearsEveryChoice()
        Using f = Open()
            Tab(f, "Local & GSHI Device I/O Tabel/Description")
            Assert.True(CType(Pick(f, "panlDes_Bin"), Panel).Visible)
            CType(Pick(f, "btnDI"), Button).PerformClick()
            Assert.True(CType(Pick(f, "Button405"), Button).Visible) ' 6 DI pages
            Assert.False(CType(Pick(f, "Button406"), Button).Visible)
            Assert.Equal("111", CType(Pick(f, "Label711"), Label).Text)
            Assert.True(CType(Pick(f, "btnInv1"), Button).Visible)
            ' Enable channel 0 and invert channel 1: read-modify-writes of row 0's registers, which
            ' fail at the serial port here and leave the table as it was.
            CType(Pick(f, "RadioButton2"), RadioButton).Checked = True
            CType(Pick(f, "btnInv2"), Button).PerformClick()
            For Each n In {152, 220, 222, 224}
                CType(Pick(f, "RadioButton" & n), RadioButton).Checked = True
            Next
            CType(Pick(f, "btnAI"), Button).PerformClick()
            Assert.True(CType(Pick(f, "Button410"), Button).Visible) ' 11 AI pages
            Assert.False(CType(Pick(f, "btnInv1"), Button).Visible)
            Assert.False(CType(Pick(f, "PanelInv"), Panel).Visible)
            For Each n In {2, 152, 220, 222, 224}
                Assert.False(CType(Pick(f, "RadioButton" & n), RadioButton).Checked, "RadioButton" & n)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub DiPageThatCannotBeReadSaysSo()
        Using f = Open()
            Tab(f, "Local & GSHI Device I/O Tabel/Description")
            CType(Pick(f, "btnDI"), Button).PerformClick()
            Dim said = 0
            Dim t As New Timer With {.Interval = 50}
            AddHandler t.Tick, Sub()
                                   Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Modal AndAlso x.GetType().Name = "MessageBoxForm")
                                   If box Is Nothing Then Return
                                   said += 1
                                   box.DialogResult = DialogResult.OK
                               End Sub
            t.Start()
            CType(Pick(f, "Button400"), Button).PerformClick() ' page "LastPage": its reads meet the serial port, which can't open here
            t.Dispose()
            Assert.True(said > 0)
        End Using
    End Sub

    <Fact>
    Public Sub DoubleBitTakesAFreeBitAndRefusesATakenOne()
        Using f = Open()
            Tab(f, "Double Bit Status configuration")
            For i = 600 To 647 ' what the poll would show: every pair set to bits 0 and 1
                CType(Pick(f, "BasicLabel" & i), BasicLabel).Value = CStr(i Mod 2)
            Next
            Dim first = CType(Pick(f, "KeyboardInput100"), KeyboardInput)
            Dim status = CType(Pick(f, "LblText"), Label)
            CType(Pick(f, "ComboBox0"), ComboBox).SelectedItem = "5"
            Assert.Equal("5", first.Text)
            Assert.Equal(Color.Green, status.ForeColor)
            CType(Pick(f, "ComboBox0"), ComboBox).SelectedItem = "0"
            Assert.Equal("5", first.Text)
            Assert.Equal(Color.Red, status.ForeColor)
            ' Clearing the pair writes -1 to its two registers through the RTU driver: it gets as far as the port.
            Dim ex = Assert.Throws(Of MfgControl.AdvancedHMI.Drivers.DriverException)(Sub() CType(Pick(f, "chDoubleBit0"), CheckBox).Checked = True)
            Assert.Contains(Port, ex.Message)
        End Using
    End Sub

    <Fact>
    Public Sub LedTestNamesThePickedIndicator()
        Using f = Open()
            Tab(f, "LED Configuration")
            Assert.Equal("41017", Bound(f, "lblScan"))
            Assert.True(CType(Pick(f, "panlSR300DG"), Panel).Visible)
            Raise(Pick(f, "A"), "OnClick", EventArgs.Empty)
            Assert.Equal("A", CType(Pick(f, "lblLedText"), Label).Text)
            Assert.Equal("", CType(Pick(f, "lblValue"), Label).Text) ' its register is a hidden name: nothing is read
            Answer(DialogResult.OK) ' the write to that name fails and is shown
            CType(Pick(f, "btnDisable"), Button).PerformClick()
            Assert.Equal(Color.Green, CType(Pick(f, "btnDisable"), Button).BackColor)
            Assert.Equal(Color.Silver, CType(Pick(f, "btnInverse"), Button).BackColor)
            f.WriteLables(65535) ' what a disabled indicator reads back
            Assert.Equal("$Lang[RM_Disable]", CType(Pick(f, "lblLedState"), Label).Text)
            f.WriteLables(60005) ' an inverted one
            Assert.Equal("$Lang[RM_Invers]", CType(Pick(f, "lblLedState"), Label).Text)
        End Using
    End Sub

    <Fact>
    Public Sub MappingButtonShowsTheMappingAndItsResetWrites()
        Using f = Open()
            Tab(f, "AI to Q Mapping Configuration")
            Assert.False(CType(Pick(f, "panlMapping"), Panel).Visible)
            CType(Pick(f, "btnDIMapping"), Button).PerformClick()
            Assert.Equal(Color.Green, CType(Pick(f, "btnDIMapping"), Button).BackColor)
            Assert.Equal(Color.Silver, CType(Pick(f, "btnAIMapping"), Button).BackColor)
            Assert.True(CType(Pick(f, "panlMapping"), Panel).Visible)
            Answer(DialogResult.Yes)
            Dim ex = Assert.Throws(Of MfgControl.AdvancedHMI.Drivers.DriverException)(Sub() CType(Pick(f, "btnResetLocal_IO_Mapping"), Button).PerformClick())
            Assert.Contains(Port, ex.Message) ' after Yes, the write of 1 to 40001 reached the serial port
        End Using
    End Sub

    <Fact>
    Public Sub HelpTextFollowsThePointer()
        Using f = Open()
            Dim help = CType(Pick(f, "txtHelp"), TextBox)
            Raise(Pick(f, "txtDefault"), "OnMouseLeave", EventArgs.Empty)
            Assert.Equal("$Lang[4374]", help.Text)
            Raise(Pick(f, "txtDI"), "OnMouseEnter", EventArgs.Empty)
            Assert.Equal("", help.Text)
            Raise(Pick(f, "txtDNPMasterAddress"), "OnMouseLeave", EventArgs.Empty)
            Assert.Equal("$Lang[4374]", help.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PageButtonsOpenTheSerialPagesOnMainFormsPort()
        Using f = Open()
            CType(Pick(Main(), "lblDI"), BasicLabel).Value = "20" ' the DI and DO counts MainForm shows once connected
            CType(Pick(Main(), "lblDO"), BasicLabel).Value = "12"
            CType(Pick(f, "btnDigitalInput"), Button).PerformClick()
            Dim di = Application.OpenForms.OfType(Of frmDigitalInput)().Single()
            Dim diDriver = CType(GetType(frmDigitalInput).GetProperty("ModbusRTU", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(di), AdvancedHMIDrivers.ModbusRTUCom)
            Assert.Equal(Port, diDriver.PortName)
            CType(Pick(f, "btnDigitalOutput"), Button).PerformClick()
            Dim page = Application.OpenForms.OfType(Of frmDigitalOutput)().Single()
            Assert.Equal("settingForm", page.SetingOrMainForm)
            Assert.Equal(Color.Green, CType(Pick(f, "btnDigitalOutput"), Button).BackColor)
            Assert.Equal(Port, CType(CType(Pick(page, "MomentaryButton1"), MomentaryButton).ComComponent, AdvancedHMIDrivers.ModbusRTUCom).PortName)
            page.Close()
            di.Close()
        End Using
    End Sub

    ''' <summary>Answers the next message box as the user's click on that button would.</summary>
    Private Shared Sub Answer(result As DialogResult)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim box = Application.OpenForms.OfType(Of Form)().FirstOrDefault(Function(w) w.Modal AndAlso w.GetType().Name = "MessageBoxForm")
                               If box Is Nothing Then Return
                               t.Dispose()
                               box.DialogResult = result
                           End Sub
        t.Start()
    End Sub

End Class

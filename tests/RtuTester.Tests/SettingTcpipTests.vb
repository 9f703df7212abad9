Imports System.Reflection
Imports System.Drawing
Imports AdvancedHMIControls

''' <summary>frmSetting_TCPIP, opened as MainForm opens it (Settings menu, ShowDialog), against the device stand-in.</summary>
Public Class SettingTcpipTests

    Private Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance

    ''' <summary>Points MainForm at the device, opens the settings page from its Settings menu and runs body while it is open.</summary>
    Private Shared Sub WhileOpen(d As TestDevice, body As Action(Of frmSetting_TCPIP))
        Dim main = DefaultForm(Of MainForm)()
        Dim ip = main.Controls.Find("txtIP", True)(0), port = main.Controls.Find("txtPort", True)(0)
        Dim before = {main.TypeOfConnection, ip.Text, port.Text}
        main.TypeOfConnection = "TCP / IP" ' Splash's TCP/IP choice
        ip.Text = "127.0.0.1"
        port.Text = d.Port.ToString()
        Dim item = CType(main.GetType().GetProperty("SettingsToolStripMenuItem", Hidden).GetValue(main), ToolStripMenuItem)
        Dim failure As Exception = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim f = Application.OpenForms.OfType(Of frmSetting_TCPIP)().FirstOrDefault()
                                   If f Is Nothing OrElse Not f.Visible Then Return
                                   timer.Stop()
                                   Try
                                       body(f)
                                   Catch ex As Exception
                                       failure = ex
                                   End Try
                                   If f.DialogResult = DialogResult.None Then f.Close()
                               End Sub
        timer.Start()
        Try
            item.PerformClick()
        Finally
            timer.Dispose()
            main.TypeOfConnection = before(0) : ip.Text = before(1) : port.Text = before(2)
        End Try
        If failure IsNot Nothing Then Throw New Exception(failure.ToString(), failure)
    End Sub

    Private Shared Function C(Of T As Control)(f As Form, name As String) As T
        Return CType(f.Controls.Find(name, True)(0), T)
    End Function

    Private Shared Sub ChooseTab(f As Form, caption As String)
        Dim tabs = C(Of TabControl)(f, "TabControl1")
        tabs.SelectedTab = tabs.TabPages.Cast(Of TabPage)().First(Function(p) p.Text = caption)
    End Sub

    Private Shared Sub TypeAndEnter(f As Form, box As String, text As String)
        Dim k = C(Of KeyboardInput)(f, box)
        k.Text = text
        GetType(Control).GetMethod("OnKeyDown", Hidden).Invoke(k, {New KeyEventArgs(Keys.Enter)})
    End Sub

    Private Shared Sub Raise(c As Control, method As String)
        GetType(Control).GetMethod(method, Hidden).Invoke(c, {EventArgs.Empty})
    End Sub

    Private Shared Function Shows(f As Form, label As String, value As String) As Boolean
        Return TestDevice.WaitFor(Function() C(Of BasicLabel)(f, label).Value = value)
    End Function

    ''' <summary>Answers the message box the program shows within the next few seconds; the function returned tells whether one came.</summary>
    Private Shared Function Answer(result As DialogResult) As Func(Of Boolean)
        Dim t As New Timer With {.Interval = 50}
        Dim watch = Diagnostics.Stopwatch.StartNew()
        Dim answered = False
        AddHandler t.Tick, Sub()
                               Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Modal AndAlso x.GetType().Name = "MessageBoxForm")
                               If box Is Nothing AndAlso watch.ElapsedMilliseconds < 5000 Then Return
                               t.Dispose()
                               If box IsNot Nothing Then box.DialogResult = result : answered = True
                           End Sub
        t.Start()
        Return Function() answered
    End Function

    <Fact>
    Public Sub OpensOnMainFormsConnectionAndHandsBackOnHome()
        Using d As New TestDevice(0, "40001=11", "40016=33")
            Dim main = DefaultForm(Of MainForm)()
            Dim driver As AdvancedHMIDrivers.ModbusTCPCom = Nothing
            WhileOpen(d, Sub(f)
                             driver = CType(f.GetType().GetProperty("ModbusTCP_IP", Hidden).GetValue(f), AdvancedHMIDrivers.ModbusTCPCom)
                             Assert.Equal(CUShort(d.Port), driver.TcpipPort)
                             Assert.False(main.Visible)
                             Assert.True(Shows(f, "lblDefaultConfiguration", "11") AndAlso Shows(f, "lbConfigurationReserved5", "33"))
                             Assert.True(TestDevice.WaitFor(Function() C(Of PictureBox)(f, "imgConnect").Image IsNot Nothing))
                             C(Of Button)(f, "btnHome").PerformClick()
                         End Sub)
            Assert.True(main.Visible)
            Assert.Equal("", driver.IPAddress)
        End Using
    End Sub

    <Fact>
    Public Sub EachTabReadsItsRegistersWhenChosen()
        Using d As New TestDevice(0, "40017=17", "40062=62", "40239=239", "40262=262", "40736=736", "41878=78")
            WhileOpen(d, Sub(f)
                             For Each t In {"Communication Protocol:BasicLabel8:17", "DNP3:lblDNPMasterAddress:62", "IEC104:lblIECLinkAddressSize:239",
                                            "Modbus:lblAddress:262", "Remote I/O:BasicLabel500:736", "Double Bits Mapping:BasicLabel600:78"}
                                 Dim p = t.Split(":"c)
                                 ChooseTab(f, p(0))
                                 Assert.True(Shows(f, p(1), p(2)), t)
                             Next
                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub TypedSettingIsWrittenOnEnter()
        Using d As New TestDevice(0, "40012=1")
            WhileOpen(d, Sub(f)
                             Assert.True(Shows(f, "lbSettingsGroup", "1"))
                             TypeAndEnter(f, "txtSettingsGroup", "7")
                             Assert.Equal("7", d.Read("40012"))
                             Assert.True(Shows(f, "lbSettingsGroup", "7"))
                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub PortCombosWriteEachPortsBaudRateToTheRegisterItsLabelReads()
        Using d As New TestDevice(0)
            WhileOpen(d, Sub(f)
                             ChooseTab(f, "Communication Protocol")
                             C(Of ComboBox)(f, "cmbBaudRate1").SelectedIndex = 2
                             C(Of ComboBox)(f, "cmbBaudRate2").SelectedIndex = 1
                             C(Of ComboBox)(f, "cmbBaudRate3").SelectedIndex = 0
                             Assert.Equal({"19200", "9600", "1200"}, {d.Read("40026"), d.Read("40017"), d.Read("40022")})
                             Assert.True(Shows(f, "BasicLabel17", "19200") AndAlso Shows(f, "BasicLabel8", "9600") AndAlso Shows(f, "BasicLabel12", "1200"))
                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub ModbusSlaveChoosesItsBlockOfNine()
        Using d As New TestDevice(0, "40280=80")
            WhileOpen(d, Sub(f)
                             ChooseTab(f, "Modbus")
                             C(Of ComboBox)(f, "cmbSlave").SelectedIndex = 2
                             Assert.True(Shows(f, "lblAddress", "80"))
                             TypeAndEnter(f, "txtAddress", "5")
                             Assert.Equal("5", d.Read("40280"))
                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub LocalIoPairsBoxAndLabelAndShowsStatusUnsigned()
        Using d As New TestDevice(0)
            WhileOpen(d, Sub(f)
                             ChooseTab(f, "Local I/O")
                             C(Of ComboBox)(f, "cmbDO_CloseStatus").SelectedIndex = 3
                             Dim box = C(Of KeyboardInput)(f, "txtDO_CloseStatus"), label = C(Of BasicLabel)(f, "lblDO_CloseStatus")
                             ' The channel addresses are hidden strings: box and label share one, the driver reads none.
                             Assert.Equal("$Lang[174368]", label.PLCAddressValue)
                             Assert.Equal(label.PLCAddressValue, box.PLCAddressWriteValue.PLCAddress)
                             label.Value = "-1"
                             Assert.Equal("65535", label.Text)
                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub RemoteIoButtonsChooseTheBlock()
        Using d As New TestDevice(0, "40802=802")
            WhileOpen(d, Sub(f)
                             ChooseTab(f, "Remote I/O")
                             C(Of Button)(f, "Button3").PerformClick()
                             Assert.True(Shows(f, "BasicLabel500", "802"))
                             TypeAndEnter(f, "KeyboardInput501", "9")
                             Assert.Equal("9", d.Read("40803"))
                             C(Of Button)(f, "Button19").PerformClick()
                             Assert.True(C(Of Panel)(f, "Panl18To27Slave").Visible AndAlso Not C(Of Panel)(f, "Panl1To17Slave").Visible)
                             TypeAndEnter(f, "KeyboardInput180", "4")
                             Assert.Equal("4", d.Read("41858"))
                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub DeadBandAndScalingCombosChooseTheRegister()
        Using d As New TestDevice(0)
            WhileOpen(d, Sub(f)
                             ChooseTab(f, "Dead band")
                             C(Of ComboBox)(f, "cmbDeadBand2").SelectedIndex = 3
                             TypeAndEnter(f, "txtDeadBand2", "12")
                             Assert.Equal("12", d.Read("41954"))
                             Assert.True(Shows(f, "lblDeadBand2", "12"))
                             ChooseTab(f, "Remote I/O Scaling")
                             C(Of ComboBox)(f, "cmbAIScaling3").SelectedIndex = 4
                             TypeAndEnter(f, "txtAIScaling3", "3")
                             Assert.Equal("3", d.Read("42627"))
                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub DoubleBitSegmentTenTakesAPairAndClearsIt()
        Using d As New TestDevice(0)
            WhileOpen(d, Sub(f)
                             ChooseTab(f, "Double Bits Mapping")
                             ' CheckValue compares the pick with all the segments' readings, so they must be in.
                             Assert.True(TestDevice.WaitFor(Function() Enumerable.Range(600, 48).All(Function(n) C(Of BasicLabel)(f, "BasicLabel" & n).Value <> "")))
                             C(Of ComboBox)(f, "ComboBox10").SelectedItem = "40"
                             Assert.Equal("40", C(Of KeyboardInput)(f, "KeyboardInput120").Text)
                             C(Of ComboBox)(f, "ComboBox11").SelectedItem = "44" ' a pick in another segment leaves this one's pair alone
                             TypeAndEnter(f, "KeyboardInput120", "40")
                             Assert.Equal("41", C(Of KeyboardInput)(f, "KeyboardInput121").Text)
                             TypeAndEnter(f, "KeyboardInput121", "41")
                             Assert.Equal({"40", "41"}, {d.Read("41898"), d.Read("41899")})
                             Assert.Equal(Color.Green, C(Of Panel)(f, "Panel610").BackColor)
                             C(Of CheckBox)(f, "chDoubleBit10").Checked = True
                             Assert.Equal({"-1", "-1"}, {d.Read("41898"), d.Read("41899")})
                             Answer(DialogResult.No) ' the entry set the restart flag, so closing asks
                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub DiAiTableEnablesDisablesAndInvertsBits()
        Using d As New TestDevice(0, "40164=1")
            WhileOpen(d, Sub(f)
                             ChooseTab(f, "DI/AI Table")
                             C(Of Button)(f, "btnDI").PerformClick()
                             ' The DI caption is the hidden LStrings.Inv, not "Digital": page 0 is read from the AI block (40164).
                             Assert.Equal("Enable", C(Of Label)(f, "label400").Text)
                             Assert.True(C(Of Button)(f, "Button405").Visible AndAlso Not C(Of Button)(f, "Button406").Visible)
                             C(Of RadioButton)(f, "RadioButton2").Checked = True
                             Assert.Equal("1", d.Read("40086"))
                             Assert.Equal(Color.Green, C(Of Panel)(f, "Panel800").BackColor)
                             C(Of RadioButton)(f, "RadioButton1").Checked = True
                             Assert.Equal("0", d.Read("40086"))
                             C(Of Button)(f, "btnInv1").PerformClick()
                             Assert.Equal("1", d.Read("40125"))
                             C(Of Button)(f, "btnInv1").PerformClick()
                             Assert.Equal("0", d.Read("40125"))
                             C(Of Button)(f, "btnAI").PerformClick()
                             Assert.False(C(Of Button)(f, "btnInv1").Visible)
                             C(Of RadioButton)(f, "RadioButton4").Checked = True
                             Assert.Equal("3", d.Read("40164"))
                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub DiAiRowsThreeToFiveAndTheAddedItemsWriteTheirOwnRowAndBit()
        Using d As New TestDevice(0)
            WhileOpen(d, Sub(f)
                             ChooseTab(f, "DI/AI Table")
                             C(Of Button)(f, "btnDI").PerformClick()
                             ' item k: RadioButton(2k+2) sets bit k mod 16 of register 40086 + k \ 16
                             For Each k In {15, 22, 50, 55, 62, 71, 78, 85, 90, 94}
                                 C(Of RadioButton)(f, "RadioButton" & (2 * k + 2)).Checked = True
                             Next
                             Assert.Equal({"-32768", "64", "0", "16516", "16512", "17440", "0"},
                                          Enumerable.Range(0, 7).Select(Function(r) d.Read((40086 + r).ToString())).ToArray())
                             For Each k In {14, 54, 70}
                                 C(Of Button)(f, "btnInv" & (k + 1)).PerformClick()
                             Next
                             Assert.Equal({"16384", "0", "0", "64", "64"}, Enumerable.Range(0, 5).Select(Function(r) d.Read((40125 + r).ToString())).ToArray())
                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub DigitalCaptionReadsTheDiRegisters()
        Using d As New TestDevice(0, "40086=3", "40125=2")
            WhileOpen(d, Sub(f)
                             ChooseTab(f, "DI/AI Table")
                             ' What lies behind the hidden caption: the text upDateEachPage tests.
                             C(Of Button)(f, "btnDI").Text = "Digital"
                             C(Of Button)(f, "btnDI").PerformClick()
                             Assert.Equal({"EN", "ER", "DI"}, {C(Of Label)(f, "label400").Text, C(Of Label)(f, "label401").Text, C(Of Label)(f, "label402").Text})
                             Assert.Equal(Color.Red, C(Of Panel)(f, "Panel801").BackColor)
                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub DigitalPageThatCannotBeReadSaysSo()
        Using d As New TestDevice(0, "40086=3", "40125=2")
            WhileOpen(d, Sub(f)
                             ChooseTab(f, "DI/AI Table")
                             C(Of Button)(f, "btnDI").Text = "Digital"
                             ' The device goes off line: nothing answers on 127.0.0.2.
                             CType(f.GetType().GetProperty("ModbusTCP_IP", Hidden).GetValue(f), AdvancedHMIDrivers.ModbusTCPCom).IPAddress = "127.0.0.2"
                             Dim said = Answer(DialogResult.OK)
                             C(Of Button)(f, "btnDI").PerformClick()
                             Assert.True(said())
                             Assert.Equal("", C(Of Label)(f, "label400").Text)
                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub LoadDefaultsWrites40001ThenTheResetTagFails()
        Using d As New TestDevice(0, "40001=5")
            WhileOpen(d, Sub(f)
                             Answer(DialogResult.OK)
                             C(Of Button)(f, "btnSaveSitting").PerformClick() ' "Reset Device" is no address: nothing sent, no restart flag, the error shown
                             Answer(DialogResult.OK)
                             C(Of Button)(f, "btnLoad").PerformClick() ' "182416" is no address either
                             Answer(DialogResult.Yes)
                             Assert.Throws(Of MfgControl.AdvancedHMI.Drivers.DriverException)(Sub() C(Of Button)(f, "btnDefault").PerformClick())
                             Assert.Equal("1", d.Read("40001"))
                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub HelpFollowsTheMouse()
        Using d As New TestDevice(0)
            WhileOpen(d, Sub(f)
                             ChooseTab(f, "Local I/O")
                             Dim help = C(Of TextBox)(f, "txtHelp")
                             Raise(C(Of Control)(f, "txtVTRatio"), "OnMouseEnter")
                             Assert.Equal("$Lang[strHlpiTRANSVOLT]", help.Text)
                             Raise(C(Of Control)(f, "txtVTRatio"), "OnMouseLeave")
                             Assert.Equal("$Lang[CW_NONE]", help.Text)
                             ChooseTab(f, "Dead band")
                             Raise(C(Of Control)(f, "txtDeadBand3"), "OnMouseEnter")
                             Assert.Equal("$Lang[strHlpnDEADBAND]", help.Text)
                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub HiddenKeysStopMappingLampsAndPageButtons()
        Using d As New TestDevice(0, "40006=16")
            WhileOpen(d, Sub(f)
                             ChooseTab(f, "Mapping")
                             C(Of Button)(f, "btnDIMapping").PerformClick()
                             Assert.True(C(Of Panel)(f, "panlMapping").Visible)
                             Assert.Equal("", C(Of BasicLabel)(f, "BasicLabel2000").PLCAddressValue)
                             ChooseTab(f, "LED Mapping")
                             Raise(C(Of Control)(f, "A"), "OnClick")
                             Assert.Equal("A", C(Of Label)(f, "lblLedText").Text)
                             Assert.Equal("", C(Of Label)(f, "lblValue").Text)
                             C(Of Button)(f, "btnDigitalInput").PerformClick()
                             Assert.Equal(Color.Green, C(Of Button)(f, "btnDigitalInput").BackColor)
                             Assert.Empty(Application.OpenForms.OfType(Of frmDigitalInputLight)())
                         End Sub)
        End Using
    End Sub

End Class

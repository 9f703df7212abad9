Imports System.Drawing
Imports System.IO
Imports System.Reflection
Imports MfgControl.AdvancedHMI

''' <summary>
''' frmAVRModules and frmSettingPort: what runs without a serial port (Mono can't open one here).
''' </summary>
Public Class AvrModulesTests

    ''' <summary>
    ''' The program's default frmAVRModules (My.Forms), the one Splash opens and frmSettingPort writes to. It is
    ''' shown modeless and disposed: closing it would show Splash again, whose Load runs the licence check.
    ''' </summary>
    Private Shared Function OpenAvr() As frmAVRModules
        Dim f = DefaultForm(Of frmAVRModules)()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Private Shared Function C(f As Form, name As String) As Control
        Return f.Controls.Find(name, True)(0)
    End Function

    Private Shared Function Item(f As Form, strip As String, name As String) As ToolStripItem
        Return CType(C(f, strip), ToolStrip).Items(name)
    End Function

    ''' <summary>Raises a control's protected On... method, as the user's click or key would.</summary>
    Private Shared Sub Raise(ctl As Control, method As String, e As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctl, {e})
    End Sub

    Private Shared Sub Enter(f As Form, box As String, text As String)
        C(f, box).Text = text
        Raise(C(f, box), "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
    End Sub

    Private Shared Function Texts(f As Form, ParamArray names As String()) As String()
        Return names.Select(Function(n) C(f, n).Text).ToArray()
    End Function

    ''' <summary>Runs action, closing each message box it shows and handing any other dialog to answer; returns the number of message boxes.</summary>
    Private Shared Function Answering(action As Action, Optional answer As Action(Of Form) = Nothing) As Integer
        Dim boxes = 0
        Dim failure As Exception = Nothing
        Dim seen As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())     ' forms already open are not this action's
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each d In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Visible AndAlso Not TypeOf x Is frmAVRModules).ToList()
                                       If Not seen.Add(d) Then Continue For
                                       If d.GetType().Name.Contains("MessageBox") Then
                                           boxes += 1
                                           d.Close()
                                       Else
                                           Try
                                               answer(d)
                                           Catch ex As Exception
                                               failure = ex
                                               d.Close()
                                           End Try
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
            Application.DoEvents()
        Finally
            timer.Dispose()
        End Try
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
        Return boxes
    End Function

    <Fact>
    Public Sub PortSettingsEnableConnectAndAPortThatCannotOpenStaysClosed()
        Dim f = OpenAvr()
        Try
            Dim connect = Item(f, "toolStrip", "toolStripBtnConnect")
            Assert.Equal("ModulesAVR1.2.04", f.Text)
            Assert.False(connect.Enabled)
            Answering(Sub() Item(f, "toolStrip", "toolStripBtnSettingPort").PerformClick(),
                      Sub(d)
                          Dim ports = CType(C(d, "cmbPorts"), ComboBox)
                          ports.Items.Add("/dev/ttyAVR9")      ' as if the system listed it; nothing opens here
                          ports.SelectedItem = "/dev/ttyAVR9"
                          CType(C(d, "cmbBaudRate"), ComboBox).SelectedItem = "2400"
                          CType(C(d, "cmbParity"), ComboBox).SelectedItem = "2"
                          CType(C(d, "btnOK"), Button).PerformClick()
                      End Sub)
            Assert.Equal({"/dev/ttyAVR9", "2400", "8", "2", "2"}, {f.PortName, f.BaudRate, f.DataBits, f.StopBits, f.Parity})
            Assert.Equal("Port: /dev/ttyAVR9  Baudrate: 2400 / 8 / 2 / 2", Item(f, "statusStrip", "portStatus").Text)
            Assert.True(connect.Enabled)

            connect.PerformClick()
            Assert.Equal("Connect", Item(f, "statusStrip", "ConnectStatus").Text)
            Assert.False(C(f, "panlModel").Enabled)
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub ModelChoiceShowsItsPanel()
        Dim f = OpenAvr()
        Try
            Dim panels = {"panlPic", "panl310", "panl320", "panl330", "panl340"}
            Dim models = {"R3100", "4912", "4918", "PMU"}
            For i = 0 To 3
                Dim shown = i + 1
                CType(C(f, "cmbModem"), ComboBox).SelectedIndex = i
                Assert.Equal(panels.Select(Function(p, k) k = shown), panels.Select(Function(p) C(f, p).Visible))
                Assert.Equal(models(i), C(f, "lblModel").Text)
            Next
            Dim windows = CType(CType(C(f, "menuStrip"), MenuStrip).Items("windowsMenu"), ToolStripMenuItem)
            windows.Enabled = True      ' as Connect leaves it
            windows.DropDownItems("closeAllToolStripMenuItem").PerformClick()
            Assert.True(C(f, "panl330").Visible)
            Assert.Equal({"ST-18X", "1"}, Texts(f, "lblModel", "txtSlaveAddressSerial"))
            Assert.True(C(f, "mainPanel").Enabled)
            windows.DropDownItems("PictuerToolStripMenuItem").PerformClick()
            Assert.Equal(panels.Select(Function(p, k) k = 0), panels.Select(Function(p) C(f, p).Visible))
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub PanelButtonsShowTheirPanel()
        Dim f = OpenAvr()
        Try
            Dim cmb = CType(C(f, "cmbModem"), ComboBox)
            cmb.SelectedIndex = 1
            C(f, "txtSlaveAddressSerial").Text = "1"
            CType(C(f, "btnSettingDigitalInput320"), Button).PerformClick()
            Assert.Equal({False, True}, {C(f, "PanlDI320").Visible, C(f, "panlSetting320").Visible})
            cmb.SelectedIndex = 2
            CType(C(f, "btnDiditalInput"), Button).PerformClick()
            Assert.Equal({False, True, False}, {C(f, "PanlDO330").Visible, C(f, "panlDI330").Visible, C(f, "panlSettingAndAI330").Visible})
            cmb.SelectedIndex = 3
            C(f, "txtSlaveAddressSerial").Text = "1"
            CType(C(f, "btnSettinds340"), Button).PerformClick()
            Assert.Equal({False, True}, {C(f, "panlDO340").Visible, C(f, "panlSettings340").Visible})
            Assert.Equal({Color.Silver, Color.Green}, {C(f, "btnDigitalOutput340").BackColor, C(f, "btnSettinds340").BackColor})
            CType(C(f, "btnDigitalOutput340"), Button).PerformClick()
            Assert.Equal({True, False}, {C(f, "panlDO340").Visible, C(f, "panlSettings340").Visible})
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub TwoPointCalibrationGivesGainAndOffset()
        Dim f = OpenAvr()
        Try
            CType(C(f, "cmbModem"), ComboBox).SelectedIndex = 0
            C(f, "txtSlaveAddressSerial").Text = "1"
            Enter(f, "txtVoltageMin2", "1")     ' before the scan shows a reading, Enter is ignored
            C(f, "lblAI2").Text = "0.9"         ' the module's reading at the low point, as the scan shows it
            Enter(f, "txtVoltageMax2", "5 V")   ' and so is a meter reading that is not a number
            Assert.Equal({"", ""}, Texts(f, "lblRtuAiMin2", "lblRtuAiMax2"))
            Enter(f, "txtVoltageMin2", "1")
            C(f, "lblAI2").Text = "4.9"
            Enter(f, "txtVoltageMax2", "5")
            Assert.Equal({"0.9", "4.9", "10", "1000"}, Texts(f, "lblRtuAiMin2", "lblRtuAiMax2", "txtOffset2", "txtGain2"))
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub DcOffsetsCopyTheInputsAndResetToZero()
        Dim f = OpenAvr()
        Try
            CType(C(f, "cmbModem"), ComboBox).SelectedIndex = 0
            C(f, "txtSlaveAddressSerial").Text = "1"
            For i = 0 To 5
                C(f, "lblAI" & i).Text = CStr(100 + i)
            Next
            Dim boxes = Enumerable.Range(0, 6).Select(Function(i) "txtDCOffset" & i).ToArray()
            CType(C(f, "btnCalculate"), Button).PerformClick()
            Assert.Equal({"100", "101", "102", "103", "104", "105"}, Texts(f, boxes))
            CType(C(f, "btnResetDCOffset1"), Button).PerformClick()
            Assert.Equal(Enumerable.Repeat("0", 6), Texts(f, boxes))
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub HeaderClickClearsItsColumn()
        Dim f = OpenAvr()
        Try
            CType(C(f, "cmbModem"), ComboBox).SelectedIndex = 0
            C(f, "txtSlaveAddressSerial").Text = "1"
            Dim columns = {"lblGain", "lblOffset", "lblDC_Offset", "lblAI"}
            For Each col In columns
                For i = 0 To 5
                    C(f, col & i).Text = "7"
                Next
            Next
            Dim headers = {"lbGain", "lbOffset", "lblDCOffset", "lbValue"}
            For k = 0 To 3
                Raise(C(f, headers(k)), "OnClick", EventArgs.Empty)
                For n = 0 To 3
                    Dim col = columns(n)
                    Assert.Equal(Enumerable.Repeat(If(n <= k, "", "7"), 6), Enumerable.Range(0, 6).Select(Function(i) C(f, col & i).Text))
                Next
            Next
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub BatteryCalibrationPutsTheDifferenceInTheOffsetBox()
        Dim f = OpenAvr()
        Try
            CType(C(f, "cmbModem"), ComboBox).SelectedIndex = 2
            Enter(f, "txtMoltiMetrValue", "1240")        ' before the scan has read the battery, Enter is ignored
            Assert.Equal("", C(f, "txtOffsetPMU").Text)
            C(f, "lblBatteryvoltage").Text = "1210"      ' as the AI scan shows register 400
            Assert.Equal("1210", C(f, "lbBatteryvoltage").Text)
            Enter(f, "txtMoltiMetrValue", "1240")
            Assert.Equal("30", C(f, "txtOffsetPMU").Text)
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub PictureOfTheFormGoesToTheChosenFolder()
        Dim parent = Path.Combine(Path.GetTempPath(), "avr" & Guid.NewGuid().ToString("N"))
        Dim folder = Path.Combine(parent, "pics")
        Directory.CreateDirectory(folder)
        Dim f = OpenAvr()
        Try
            CType(C(f, "cmbModem"), ComboBox).SelectedIndex = 0
            C(f, "txtSlaveAddressSerial").Text = "1"
            C(f, "txtSerialNumber").Text = "SN42"
            Dim boxes = Answering(Sub() CType(C(f, "btnTakePic"), Button).PerformClick(),
                                  Sub(d) ChooseFolder(d, folder))
            Assert.Equal(1, boxes)      ' the message shown once the picture is saved
            Assert.Equal(folder, C(f, "lblLocation").Text)
            ' saved as folder & "\SN42.png": under Mono, GDI+ keeps the backslash, so the file sits beside the folder
            Assert.Single(Directory.GetFiles(parent, "*", SearchOption.AllDirectories), Function(p) p.EndsWith("SN42.png"))
        Finally
            f.Dispose()
            Directory.Delete(parent, True)
        End Try
    End Sub

    ''' <summary>Walks the folder dialog's tree from the file system root to folder, then presses OK.</summary>
    Private Shared Sub ChooseFolder(dialog As Form, folder As String)
        Dim tree = dialog.Controls.OfType(Of TreeView)().First()
        Dim nodes = tree.Nodes(0)
        nodes.Expand()
        Dim node = nodes.Nodes.Cast(Of TreeNode)().SelectMany(Function(n)
                                                                  n.Expand()
                                                                  Return n.Nodes.Cast(Of TreeNode)()
                                                              End Function).First(Function(n) CStr(n.Tag) = "/")
        For Each part In folder.Trim("/"c).Split("/"c)
            node.Expand()
            node = node.Nodes.Cast(Of TreeNode)().First(Function(n) CStr(n.Tag).TrimEnd("/"c).EndsWith("/" & part))
        Next
        tree.SelectedNode = node
        dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
    End Sub

    <Fact>
    Public Sub MissingInputsOnlyWarn()
        Dim f = OpenAvr()
        Try
            CType(C(f, "cmbModem"), ComboBox).SelectedIndex = 0
            C(f, "txtSlaveAddressSerial").Text = "1"
            ' the high point without the low one: both formulas refuse a zero
            C(f, "lblAI0").Text = "4.9"
            Assert.Equal(2, Answering(Sub() Enter(f, "txtVoltageMax0", "5")))
            Assert.Equal({"0", "0"}, Texts(f, "txtGain0", "txtOffset0"))
            ' equal multimeter readings, and an unchanged module reading: each divisor is zero, warned
            C(f, "lblAI1").Text = "0.9"
            Enter(f, "txtVoltageMin1", "5")
            C(f, "lblAI1").Text = "4.9"
            Assert.Equal(2, Answering(Sub() Enter(f, "txtVoltageMax1", "5")))
            Assert.Equal({"0", "0"}, Texts(f, "txtGain1", "txtOffset1"))
            C(f, "lblAI2").Text = "0.9"
            Enter(f, "txtVoltageMin2", "1")
            Assert.Equal(1, Answering(Sub() Enter(f, "txtVoltageMax2", "5")))
            Assert.Equal("0", C(f, "txtGain2").Text)
            ' a picture without a serial number
            Assert.Equal(1, Answering(Sub() CType(C(f, "btnTakePic"), Button).PerformClick(), Sub(d) Throw New Exception("no folder dialog expected")))
            Assert.Equal("", C(f, "lblLocation").Text)
        Finally
            f.Dispose()
        End Try
    End Sub

End Class

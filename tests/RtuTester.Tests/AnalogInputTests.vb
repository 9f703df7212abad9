Imports System.IO

''' <summary>
''' frmAnalogInputLight, opened from MainForm's analog input button (it opens its link on port 502, so
''' its device runs there), and frmAnalogInput, opened as frmSetting_Serial's AI button opens it.
''' </summary>
Public Class AnalogInputTests

    ''' <summary>MainForm shown and connected (TCP) to the device, which reports this many analog inputs.</summary>
    Private Shared Function ConnectedMain(port As Integer, inputs As Integer) As MainForm
        Dim main = DefaultForm(Of MainForm)()
        main.Show()
        Find(Of Control)(main, "txtIP").Text = "127.0.0.1"
        Find(Of Control)(main, "txtPort").Text = port.ToString()
        Find(Of Control)(main, "lblAI").Text = inputs.ToString()
        Find(Of Control)(main, "lblSituationConnection").Text = StringTable.GetString(195466)
        Return main
    End Function

    Private Shared Function Meter(f As Form, n As Integer) As AdvancedHMIControls.DigitalPanelMeter
        Return Find(Of AdvancedHMIControls.DigitalPanelMeter)(f, "DigitalPanelMeter" & n)
    End Function

    Private Shared Function PageButtons(f As Form) As Integer
        Return Find(Of Panel)(f, "panlButton").Controls.OfType(Of Button)().Count(Function(b) b.Visible)
    End Function

    ''' <summary>Clicks MainForm's analog input button and runs body on the page it opens (modal), then closes it.</summary>
    Private Shared Sub WithLight(main As MainForm, body As Action(Of frmAnalogInputLight))
        Dim failure As Exception = Nothing, ran As Boolean
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim f = Application.OpenForms.OfType(Of frmAnalogInputLight)().FirstOrDefault()
                                   If f Is Nothing OrElse Not f.Visible Then Return
                                   timer.Stop()
                                   ran = True
                                   Try
                                       body(f)
                                   Catch ex As Exception
                                       failure = ex
                                   End Try
                                   If f.Visible Then f.Close()
                               End Sub
        timer.Start()
        Find(Of Button)(main, "btnAnalogInput").PerformClick()
        timer.Dispose()
        Assert.True(ran, "the analog input page did not open")
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>frmAnalogInput as frmSetting_Serial's AI button opens it.</summary>
    Private Shared Function OpenFromSettings() As frmAnalogInput
        Dim f As New frmAnalogInput()
        f.SetingOrMainForm = StringTable.GetString(12548)
        f.Show()
        Return f
    End Function

    Private Shared Sub PressEnter(box As TextBox, text As String)
        box.Text = text
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {New KeyPressEventArgs(ChrW(13))})
    End Sub

    <Fact>
    Public Sub LightOpensOnMainFormsLinkWithAPageButtonPer16Inputs()
        Using d As New TestDevice(502, "30001=7", "30002=-2", "30016=16")
            Dim logged = LogLines().Length
            WithLight(ConnectedMain(d.Port, 20),
                Sub(f)
                    Assert.True(TestDevice.WaitFor(Function() Meter(f, 1).Value = 7 AndAlso Meter(f, 2).Value = -2 AndAlso Meter(f, 16).Value = 16))
                    Assert.Equal(2, PageButtons(f))
                    Assert.Contains(LogLines().Skip(logged), Function(l) l.EndsWith("Opened")) ' in the program's log
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub LightPageButtonBindsItsPage()
        ' 170 inputs: 11 pages, the 11th (channels 160-169) has 10 meters.
        Using d As New TestDevice(502, "30161=61", "30170=70")
            WithLight(ConnectedMain(d.Port, 170),
                Sub(f)
                    Assert.Equal(11, PageButtons(f))
                    Find(Of Button)(f, "Button410").PerformClick()
                    Assert.True(TestDevice.WaitFor(Function() Meter(f, 1).Value = 61 AndAlso Meter(f, 10).Value = 70))
                    Assert.Equal("11", Find(Of Label)(f, "lblNumberOfPageForAnalogInput").Text)
                    Assert.Equal("160", Find(Of Label)(f, "Label1").Text)
                    Assert.False(Meter(f, 11).Parent.Visible)
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub LightRefreshesAtTheChosenScanTime()
        Dim d As New TestDevice(502, "30001=1")
        WithLight(ConnectedMain(d.Port, 16),
            Sub(f)
                Find(Of ComboBox)(f, "cmbTime").SelectedIndex = 0
                Assert.Equal("2 S", Find(Of ComboBox)(f, "cmbTime").Text)
                Assert.True(TestDevice.WaitFor(Function() Meter(f, 1).Value = 1))
                d.Dispose()
                d = New TestDevice(502, "30001=2")
                Assert.True(TestDevice.WaitFor(Function() Meter(f, 1).Value = 2, 4500))
            End Sub)
        d.Dispose()
    End Sub

    <Fact>
    Public Sub LightStatusWordAndChannelNameBox()
        ' The bit texts and the box-name cases are hidden strings: every bit takes the placeholder's
        ' "not equal" text, and Enter keeps the names and rewrites their file.
        Dim names = Path.Combine("OperationsScreens", "OperationsScreen_AI_16.xlsx")
        If File.Exists(names) Then File.Delete(names)
        Using d As New TestDevice(502, "40164=0x8001")
            WithLight(ConnectedMain(d.Port, 16),
                Sub(f)
                    Assert.All(Enumerable.Range(1, 16), Sub(i) Assert.Equal(StringTable.GetString(1193), Meter(f, i).Text))
                    Dim box = Find(Of TextBox)(f, "TextBox10")
                    PressEnter(box, "Flow")
                    Assert.Equal(Drawing.Color.Green, box.BackColor)
                    Assert.Equal(1297, File.ReadAllLines(names).Length)
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub LightIndicatorBlinksWithTheLinkAndHomeGivesMainFormBack()
        Using d As New TestDevice(502, "30001=1")
            Dim main = ConnectedMain(d.Port, 16)
            WithLight(main,
                Sub(f)
                    Assert.False(main.Visible)
                    Dim img = Find(Of PictureBox)(f, "imgConnect")
                    Dim first = img.Image
                    Assert.True(TestDevice.WaitFor(Function() img.Image IsNot first))
                    Find(Of Button)(f, "btnHome").PerformClick()
                    Assert.False(f.Visible)
                End Sub)
            Assert.True(main.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub AnalogInputReadsItsPageShowingNegativesUnsigned()
        ' Two inputs: only 30001-30002 are read, one page button, the other 25 cells hidden.
        Using d As New TestDevice(0, "30001=7", "30002=-2", "30003=5")
            ConnectedMain(d.Port, 2)
            Dim logged = LogLines().Length
            Using f = OpenFromSettings()
                Assert.True(TestDevice.WaitFor(Function() Meter(f, 1).Value = 7 AndAlso Meter(f, 2).Value = 65534))
                Assert.Equal(0, Meter(f, 3).Value)
                Assert.False(Meter(f, 3).Parent.Visible)
                Assert.Equal(1, PageButtons(f))
                Assert.False(Find(Of Button)(f, "FormChangeButton1").Enabled)
                f.Close()
            End Using
            ' Opening and closing are logged in the program's log.
            Assert.Contains(LogLines().Skip(logged), Function(l) l.EndsWith("Modbus List Start: "))
            Assert.Contains(LogLines().Skip(logged), Function(l) l.EndsWith(StringTable.GetString(12484)))
        End Using
    End Sub

    <Fact>
    Public Sub AnalogInputRereadsAtTheChosenScanTime()
        Dim d As New TestDevice(0, "30001=1")
        ConnectedMain(d.Port, 30)
        Using f = OpenFromSettings()
            Assert.Equal("3 S", Find(Of ComboBox)(f, "cmbTime").Text)
            Find(Of ComboBox)(f, "cmbTime").SelectedIndex = 0
            Assert.True(TestDevice.WaitFor(Function() Meter(f, 1).Value = 1))
            d.Dispose()
            d = New TestDevice(d.Port, "30001=2")
            Assert.True(TestDevice.WaitFor(Function() Meter(f, 1).Value = 2, 4500))
        End Using
        d.Dispose()
    End Sub

    <Fact>
    Public Sub AnalogInputSavesAChannelNameAndReadsItBack()
        File.Delete("Firmware.txt512")
        Using d As New TestDevice(0)
            ConnectedMain(d.Port, 30)
            Using f = OpenFromSettings()
                PressEnter(Find(Of TextBox)(f, "TextBox2"), "Pressure")
            End Using
            Assert.Equal("Pressure", File.ReadAllLines("Firmware.txt512")(1))
            Using f = OpenFromSettings()
                Assert.Equal("Pressure", Find(Of TextBox)(f, "TextBox2").Text)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub AnalogInputIndicatorBlinksOnlyWithADevice()
        Dim port As Integer
        Using d As New TestDevice(0, "30001=1")
            port = d.Port
            ConnectedMain(d.Port, 1)
            Using f = OpenFromSettings()
                Dim img = Find(Of PictureBox)(f, "imgConnect")
                Dim first = img.Image
                Assert.True(TestDevice.WaitFor(Function() img.Image IsNot first))
            End Using
        End Using
        ConnectedMain(port, 1)
        Using f = OpenFromSettings()
            Dim img = Find(Of PictureBox)(f, "imgConnect")
            Dim first = img.Image
            Assert.False(TestDevice.WaitFor(Function() img.Image IsNot first, 2500))
        End Using
    End Sub

End Class

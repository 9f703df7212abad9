' Stand-in for the HMI library that can't be had: its controls (labels, input boxes, buttons, meters), written from the program's callers.

Namespace MfgControl.AdvancedHMI.Controls

    ''' <summary>Base of AdvancedHMIControls.MomentaryButton: its look and what it writes.</summary>
    Public Class MomemtaryButton
        Inherits Button

        Public Enum ButtonColors
            Red
            Green
            LightRed
            LightGreen
        End Enum

        Public Enum LegendPlates
            Blank
            Large
        End Enum

        ''' <summary>SetTrue writes 1, SetFalse writes 0; Clockwise / Counterclockwise write +1 / -1 while held, then 0.</summary>
        Public Enum OutputTypes
            SetTrue
            SetFalse
            Clockwise
            Counterclockwise
        End Enum

        Private _buttonColor As ButtonColors

        Public Property ButtonColor As ButtonColors
            Get
                Return _buttonColor
            End Get
            Set(value As ButtonColors)
                _buttonColor = value
                Select Case value
                    Case ButtonColors.Red : BackColor = Color.Red
                    Case ButtonColors.Green : BackColor = Color.Green
                    Case ButtonColors.LightRed : BackColor = Color.LightCoral
                    Case ButtonColors.LightGreen : BackColor = Color.LightGreen
                End Select
            End Set
        End Property

        Public Property LegendPlate As LegendPlates
        Public Property OutputType As OutputTypes
        ''' <summary>Milliseconds a Clockwise/Counterclockwise value stays written at least.</summary>
        Public Property MinimumHoldTime As Integer
        ''' <summary>Milliseconds after which a held Clockwise/Counterclockwise value is taken back.</summary>
        Public Property MaximumHoldTime As Integer
    End Class

End Namespace

Namespace AdvancedHMIControls

    ''' <summary>Shows a write error next to the control that made it.</summary>
    Friend Module ErrorDisplay
        Private _tip As ToolTip

        Friend Sub ShowError(owner As Control, message As String)
            If _tip Is Nothing Then _tip = New ToolTip()
            _tip.Show(message, owner, 0, owner.Height, 5000)
        End Sub
    End Module

    ''' <summary>The address a KeyboardInput writes to.</summary>
    Public Class PLCAddressItem
        Public Property PLCAddress As String = ""
    End Class

    ''' <summary>A label showing the value its ComComponent polls from PLCAddressValue.</summary>
    Public Class BasicLabel
        Inherits Label

        Public Enum BooleanDisplayOption
            TrueFalse
        End Enum

        Private _comComponent As IComComponent
        Private _value As String = ""

        Public Event ValueChanged As EventHandler

        Public Property ComComponent As IComComponent
            Get
                Return _comComponent
            End Get
            Set(value As IComComponent)
                DriverBase.Rebind(Me, _comComponent, value, Function() PLCAddressValue, AddressOf Polled)
                _comComponent = value
            End Set
        End Property

        ''' <summary>"" or an address the driver can't take: no readout. A new address drops the old readout.</summary>
        Public Property PLCAddressValue As String
            Get
                Return _plcAddressValue
            End Get
            Set(value As String)
                If value <> _plcAddressValue AndAlso _value <> "" Then Me.Value = ""
                _plcAddressValue = value
            End Set
        End Property
        Private _plcAddressValue As String = ""

        ''' <summary>The plain value; setting it sets Text (with prefix, scale, format, suffix).</summary>
        Public Property Value As String
            Get
                Return _value
            End Get
            Set(value As String)
                value = If(value, "")
                Dim changed = value <> _value
                _value = value
                Text = Shown(value)
                If changed Then RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property BooleanDisplay As BooleanDisplayOption
        Public Property ValuePrefix As String
        Public Property ValueSuffix As String
        Public Property NumericFormat As String
        Public Property ValueScaleFactor As Double = 1.0R

        ' Set by the designers; no effect here.
        Public Property PLCAddressKeypad As String = ""
        Public Property DisplayAsTime As Boolean
        Public Property Highlight As Boolean
        Public Property InterpretValueAsBCD As Boolean
        Public Property KeypadAlphaNumeric As Boolean
        Public Property KeypadShowCurrentValue As Boolean
        Public Property HighlightColor As Color = Color.Red
        Public Property HighlightForeColor As Color = Color.White
        Public Property KeypadFontColor As Color = Color.WhiteSmoke
        Public Property HighlightKeyCharacter As Char
        Public Property KeypadFont As Font
        Public Property KeypadMaxValue As Double
        Public Property KeypadMinValue As Double
        Public Property KeypadScaleFactor As Double = 1.0R
        Public Property KeypadText As String
        Public Property KeypadWidth As Integer = 300
        Public Property PollRate As Integer
        Public Property ValueLeftPadLength As Integer
        Public Property ValueLeftPadCharacter As Char = " "c
        Public Property ValueToSubtractFrom As Single

        Private Function Shown(value As String) As String
            If value = "" Then Return ""
            Dim number As Double
            If (ValueScaleFactor <> 1.0R OrElse Not String.IsNullOrEmpty(NumericFormat)) AndAlso
               Double.TryParse(value, NumberStyles.Float, CultureInfo.InvariantCulture, number) Then
                number *= ValueScaleFactor
                value = If(String.IsNullOrEmpty(NumericFormat), number.ToString(CultureInfo.InvariantCulture), number.ToString(NumericFormat))
            End If
            Return ValuePrefix & value & ValueSuffix
        End Function

        Private Sub Polled(value As String)
            If value <> _value Then Me.Value = value
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then DriverBase.Rebind(Me, _comComponent, Nothing, Nothing, Nothing)
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>A text box that writes its Text to PLCAddressWriteValue.PLCAddress when Enter is pressed.</summary>
    Public Class KeyboardInput
        Inherits TextBox

        Public Event EnterKeyPressed As EventHandler

        Public ReadOnly Property PLCAddressWriteValue As PLCAddressItem = New PLCAddressItem()
        Public Property ComComponent As IComComponent

        Protected Overrides Function IsInputKey(keyData As Keys) As Boolean
            If keyData = Keys.Enter Then Return True
            Return MyBase.IsInputKey(keyData)
        End Function

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode <> Keys.Enter Then Return
            e.SuppressKeyPress = True
            Dim address = PLCAddressWriteValue.PLCAddress
            If Text <> "" AndAlso ComComponent IsNot Nothing AndAlso Not String.IsNullOrEmpty(address) Then
                Try
                    ComComponent.Write(address, Text)
                Catch ex As Exception
                    ShowError(Me, ex.Message)
                    Return
                End Try
            End If
            RaiseEvent EnterKeyPressed(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>Writes to PLCAddressClick on mouse down (and, for Clockwise/Counterclockwise, 0 on release).</summary>
    Public Class MomentaryButton
        Inherits MfgControl.AdvancedHMI.Controls.MomemtaryButton

        Private ReadOnly _releaseTimer As New System.Windows.Forms.Timer()
        Private ReadOnly _held As New System.Diagnostics.Stopwatch()
        Private _holding As Boolean

        Public Property PLCAddressClick As String = ""
        Public Property ComComponent As IComComponent
        Public Property PLCAddressVisible As String = ""
        Public Property SuppressErrorDisplay As Boolean

        Public Sub New()
            AddHandler _releaseTimer.Tick, Sub() Release()
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button <> MouseButtons.Left Then Return
            Select Case OutputType
                Case OutputTypes.SetTrue
                    Send("1")
                Case OutputTypes.SetFalse
                    Send("0")
                Case OutputTypes.Clockwise, OutputTypes.Counterclockwise
                    Send(If(OutputType = OutputTypes.Clockwise, "1", "-1"))
                    _holding = True
                    _held.Restart()
                    _releaseTimer.Stop()
                    If MaximumHoldTime > 0 Then
                        _releaseTimer.Interval = MaximumHoldTime
                        _releaseTimer.Start()
                    End If
            End Select
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            If Not _holding Then Return
            Dim remaining = MinimumHoldTime - CInt(_held.ElapsedMilliseconds)
            If remaining > 0 Then
                _releaseTimer.Stop()
                _releaseTimer.Interval = remaining
                _releaseTimer.Start()
            Else
                Release()
            End If
        End Sub

        Private Sub Release()
            _releaseTimer.Stop()
            If Not _holding Then Return
            _holding = False
            Send("0")
        End Sub

        Private Sub Send(value As String)
            If ComComponent Is Nothing OrElse String.IsNullOrEmpty(PLCAddressClick) Then Return
            Try
                ComComponent.Write(PLCAddressClick, value)
            Catch ex As Exception
                If Not SuppressErrorDisplay Then ShowError(Me, ex.Message)
            End Try
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _releaseTimer.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>A panel meter painting its Value; polls PLCAddressValue through its ComComponent.</summary>
    Public Class DigitalPanelMeter
        Inherits Control

        Private _comComponent As IComComponent
        Private _value As Double

        Public Event ValueChanged As EventHandler

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property ComComponent As IComComponent
            Get
                Return _comComponent
            End Get
            Set(value As IComComponent)
                DriverBase.Rebind(Me, _comComponent, value, Function() PLCAddressValue, AddressOf Polled)
                _comComponent = value
            End Set
        End Property

        ''' <summary>"" or an address the driver can't take: no readout.</summary>
        Public Property PLCAddressValue As String = ""

        Public Property Value As Double
            Get
                Return _value
            End Get
            Set(value As Double)
                _value = value
                Invalidate()
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>Digits shown after the decimal point.</summary>
        Public Property DecimalPosition As Integer
        Public Property ValueScaleFactor As Decimal = 1D
        Public Property ValueScaleOffset As Decimal

        ' Set by the designers; no effect here.
        Public Property NumberOfDigits As Integer
        Public Property Resolution As Decimal = 1D
        Public Property PLCAddressKeypad As String = ""
        Public Property KeypadWidth As Integer = 300
        Public Property KeypadMaxValue As Double
        Public Property KeypadMinValue As Double
        Public Property KeypadScaleFactor As Double = 1.0R
        Public Property KeypadText As String
        Public Property KeypadFontColor As Color = Color.WhiteSmoke

        Private Sub Polled(value As String)
            Dim number As Double
            If Not Double.TryParse(value, NumberStyles.Float, CultureInfo.InvariantCulture, number) Then Return
            number = number * CDbl(ValueScaleFactor) + CDbl(ValueScaleOffset)
            If number <> _value Then Me.Value = number
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim shown = _value.ToString("F" & Math.Max(0, DecimalPosition), CultureInfo.CurrentCulture)
            TextRenderer.DrawText(e.Graphics, shown, Font, ClientRectangle, ForeColor, TextFormatFlags.Right Or TextFormatFlags.VerticalCenter)
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then DriverBase.Rebind(Me, _comComponent, Nothing, Nothing, Nothing)
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class BasicButton
        Inherits Button

        Public Property ComComponent As IComComponent
    End Class

End Namespace

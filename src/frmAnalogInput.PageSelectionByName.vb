' Turns a page name passed in as a string into one of fifty page numbers for the analog input
' form, and starts the background work that shows the analog inputs. SetPageFromName compares the
' name with the fifty values MainForm exposes as btn1P to btn50P. On a match it stores the number
' in _currentPage, hands that number to DefineVisibility and writes it into
' lblNumberOfPageForAnalogInput, in that order. OnFormLoad runs on the form's Load event and on
' every TimerForScan tick, and each run launches ShowAnalogInput on a new background thread.
Imports System.Threading
Imports MfgControl.AdvancedHMI.Drivers.Modbus
Imports MfgControl.AdvancedHMI.Drivers
Imports MfgControl.AdvancedHMI.Controls

Partial Public Class frmAnalogInput
    Inherits Form

    ''' <summary>
    ''' Holds only the thread started by the latest OnFormLoad run; each run assigns a new Thread
    ''' here, so a thread started by an earlier run is no longer referenced by this field.
    ''' </summary>
    Private ShowAnalogInputThread As System.Threading.Thread

#Region "Button Handler"

    ''' <summary>
    ''' Makes a page current if the name equals one of MainForm.btn1P through MainForm.btn50P. The
    ''' page number comes from the integer literal written in the matching case, not from the
    ''' string. For example, a name equal to MainForm.btn12P gives _currentPage 12,
    ''' DefineVisibility(12) and a label reading "12". A name matching none of the fifty values
    ''' leaves _currentPage, visibility and the label unchanged. Although lvl is ByRef, the method
    ''' never assigns it, so the caller's variable keeps its value.
    ''' </summary>
    Private Sub SetPageFromName(ByRef lvl As String)
        ' Select Case tests the cases from top to bottom and runs only the first one that matches.
        ' If two of the MainForm values were equal, the lower page number would win and the later
        ' case could never be reached. The string comparison follows the project's Option Compare
        ' setting.
        Select Case lvl
            ' Each case repeats the same three steps: set _currentPage, pass it to
            ' DefineVisibility, then show it with CStr. To add a page, add a case with its own
            ' MainForm value and literal number.
            Case MainForm.btn1P
                ' _currentPage is assigned before DefineVisibility is called, so the field already
                ' holds the new page while DefineVisibility runs.
                _currentPage = 1
                DefineVisibility(_currentPage)
                ' CStr turns the integer into its decimal text, so page 1 shows as "1" in the
                ' label, with no prefix or padding.
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)
            Case MainForm.btn2P
                _currentPage = 2
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)
            Case MainForm.btn3P
                _currentPage = 3
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)
            Case MainForm.btn4P
                _currentPage = 4
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)

            Case MainForm.btn5P
                _currentPage = 5
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)
            Case MainForm.btn6P
                _currentPage = 6
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)
            Case MainForm.btn7P
                _currentPage = 7
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)
            Case MainForm.btn8P
                _currentPage = 8
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)

            Case MainForm.btn9P
                _currentPage = 9
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)
            Case MainForm.btn10P
                _currentPage = 10
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)
            Case MainForm.btn11P
                _currentPage = 11
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)
            Case MainForm.btn12P
                _currentPage = 12
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)

            Case MainForm.btn13P
                _currentPage = 13
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)
            Case MainForm.btn14P
                _currentPage = 14
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)
            Case MainForm.btn15P
                _currentPage = 15
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)
            Case MainForm.btn16P
                _currentPage = 16
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)

            Case MainForm.btn17P
                _currentPage = 17
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)
            Case MainForm.btn18P
                _currentPage = 18
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)
            Case MainForm.btn19P
                _currentPage = 19
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)
            Case MainForm.btn20P
                _currentPage = 20
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)

            Case MainForm.btn21P
                _currentPage = 21
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)
            Case MainForm.btn22P
                _currentPage = 22
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)
            Case MainForm.btn23P
                _currentPage = 23
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)
            Case MainForm.btn24P
                _currentPage = 24
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)

            Case MainForm.btn25P
                _currentPage = 25
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)
            Case MainForm.btn26P
                _currentPage = 26
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)
            Case MainForm.btn27P
                _currentPage = 27
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)
            Case MainForm.btn28P
                _currentPage = 28
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)

            Case MainForm.btn29P
                _currentPage = 29
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)
            Case MainForm.btn30P
                _currentPage = 30
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)
            Case MainForm.btn31P
                _currentPage = 31
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)
            Case MainForm.btn32P
                _currentPage = 32
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)

            Case MainForm.btn33P
                _currentPage = 33
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)
            Case MainForm.btn34P
                _currentPage = 34
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)
            Case MainForm.btn35P
                _currentPage = 35
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)
            Case MainForm.btn36P
                _currentPage = 36
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)

            Case MainForm.btn37P
                _currentPage = 37
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)
            Case MainForm.btn38P
                _currentPage = 38
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)
            Case MainForm.btn39P
                _currentPage = 39
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)
            Case MainForm.btn40P
                _currentPage = 40
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)

            Case MainForm.btn41P
                _currentPage = 41
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)
            Case MainForm.btn42P
                _currentPage = 42
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)
            Case MainForm.btn43P
                _currentPage = 43
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)
            Case MainForm.btn44P
                _currentPage = 44
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)


            Case MainForm.btn45P
                _currentPage = 45
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)
            Case MainForm.btn46P
                _currentPage = 46
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)
            Case MainForm.btn47P
                _currentPage = 47
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)
            Case MainForm.btn48P
                _currentPage = 48
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)


            Case MainForm.btn49P
                _currentPage = 49
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)
            ' Page 50 is the last case and there is no Case Else, so this method can only select
            ' pages 1 through 50 and silently ignores any other name.
            Case MainForm.btn50P
                _currentPage = 50
                DefineVisibility(_currentPage)
                lblNumberOfPageForAnalogInput.Text = CStr(_currentPage)

        End Select


    End Sub

#End Region

    ''' <summary>
    ''' Handles both MyBase.Load and TimerForScan.Tick, so the body runs once when the form loads
    ''' and again on each tick while the timer is enabled. Each run starts a separate thread. The
    ''' sender and e arguments are not used.
    ''' </summary>
    Private Sub OnFormLoad(sender As System.Object, e As System.EventArgs) Handles MyBase.Load, TimerForScan.Tick
        ' CheckForIllegalCrossThreadCalls is a shared property of Control, so this turns off the
        ' cross-thread check for every control in the application from here on, not just this
        ' form. The thread itself hands its meter updates to the UI thread through Invoke.
        Control.CheckForIllegalCrossThreadCalls = False
        ' AddressOf ShowAnalogInput binds this form instance's ShowAnalogInput method as the
        ' thread's start delegate, so it is called with no arguments.
        ShowAnalogInputThread = New Threading.Thread(AddressOf ShowAnalogInput)
        ' A background thread does not keep the process alive: once the last foreground thread
        ' ends, the runtime stops this thread without waiting for ShowAnalogInput to finish.
        ShowAnalogInputThread.IsBackground = True
        ' Start returns at once, and ShowAnalogInput then runs alongside the UI thread; OnFormLoad
        ' neither waits for the thread nor joins it.
        ShowAnalogInputThread.Start()
    End Sub

End Class

Partial Public Class MainForm

    Friend Function GetModbusTcpCom() As AdvancedHMIDrivers.ModbusTCPCom
        Return ModbusTcpCom
    End Function

    Friend Function GetTimerForLabel() As Timer
        Return TimerForLabel
    End Function

    Friend Function GetPollTimer() As Timer
        Return PollTimer
    End Function

    ''' <summary>The event log's folder name, a hidden string the code reads as mainForm.KEPServerEX.FolderEventLogAI.</summary>
    Friend Class KEPServerEX
        Public Const FolderEventLogAI As String = "$Lang[FolderEventLogAI]"
    End Class

    ' The page names frmAnalogInput.SetPageFromName (.5.vb) compares a page button's caption with, hidden strings.
    Public Const btn1P As String = "$Lang[btn1P]"
    Public Const btn2P As String = "$Lang[btn2P]"
    Public Const btn3P As String = "$Lang[btn3P]"
    Public Const btn4P As String = "$Lang[btn4P]"
    Public Const btn5P As String = "$Lang[btn5P]"
    Public Const btn6P As String = "$Lang[btn6P]"
    Public Const btn7P As String = "$Lang[btn7P]"
    Public Const btn8P As String = "$Lang[btn8P]"
    Public Const btn9P As String = "$Lang[btn9P]"
    Public Const btn10P As String = "$Lang[btn10P]"
    Public Const btn11P As String = "$Lang[btn11P]"
    Public Const btn12P As String = "$Lang[btn12P]"
    Public Const btn13P As String = "$Lang[btn13P]"
    Public Const btn14P As String = "$Lang[btn14P]"
    Public Const btn15P As String = "$Lang[btn15P]"
    Public Const btn16P As String = "$Lang[btn16P]"
    Public Const btn17P As String = "$Lang[btn17P]"
    Public Const btn18P As String = "$Lang[btn18P]"
    Public Const btn19P As String = "$Lang[btn19P]"
    Public Const btn20P As String = "$Lang[btn20P]"
    Public Const btn21P As String = "$Lang[btn21P]"
    Public Const btn22P As String = "$Lang[btn22P]"
    Public Const btn23P As String = "$Lang[btn23P]"
    Public Const btn24P As String = "$Lang[btn24P]"
    Public Const btn25P As String = "$Lang[btn25P]"
    Public Const btn26P As String = "$Lang[btn26P]"
    Public Const btn27P As String = "$Lang[btn27P]"
    Public Const btn28P As String = "$Lang[btn28P]"
    Public Const btn29P As String = "$Lang[btn29P]"
    Public Const btn30P As String = "$Lang[btn30P]"
    Public Const btn31P As String = "$Lang[btn31P]"
    Public Const btn32P As String = "$Lang[btn32P]"
    Public Const btn33P As String = "$Lang[btn33P]"
    Public Const btn34P As String = "$Lang[btn34P]"
    Public Const btn35P As String = "$Lang[btn35P]"
    Public Const btn36P As String = "$Lang[btn36P]"
    Public Const btn37P As String = "$Lang[btn37P]"
    Public Const btn38P As String = "$Lang[btn38P]"
    Public Const btn39P As String = "$Lang[btn39P]"
    Public Const btn40P As String = "$Lang[btn40P]"
    Public Const btn41P As String = "$Lang[btn41P]"
    Public Const btn42P As String = "$Lang[btn42P]"
    Public Const btn43P As String = "$Lang[btn43P]"
    Public Const btn44P As String = "$Lang[btn44P]"
    Public Const btn45P As String = "$Lang[btn45P]"
    Public Const btn46P As String = "$Lang[btn46P]"
    Public Const btn47P As String = "$Lang[btn47P]"
    Public Const btn48P As String = "$Lang[btn48P]"
    Public Const btn49P As String = "$Lang[btn49P]"
    Public Const btn50P As String = "$Lang[btn50P]"

End Class

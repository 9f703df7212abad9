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

End Class

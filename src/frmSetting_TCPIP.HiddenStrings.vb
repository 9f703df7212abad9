' Names for hidden strings that the form's code uses and no file declares; each holds the code's own placeholder "$Lang[Name]".
Partial Public Class frmSetting_TCPIP
    Inherits Form

    Private Const FIX_2hUjf5LAE As String = "$Lang[FIX_2hUjf5LAE]"
    Private Const FIX_y0ZHSaBsh As String = "$Lang[FIX_y0ZHSaBsh]"
    Private Const FIX_GO32hetV As String = "$Lang[FIX_GO32hetV]"
    Private Const FIX_6eEXOtDadV As String = "$Lang[FIX_6eEXOtDadV]"
    Private Const FIX_dvLXXbC2qSY As String = "$Lang[FIX_dvLXXbC2qSY]"
    Private Const FIX_xkLMCvI6h42VCsk As String = "$Lang[FIX_xkLMCvI6h42VCsk]"
    Private Const FIX_fasHPGipAVNP As String = "$Lang[FIX_fasHPGipAVNP]"
    Private Const FIX_rxqjV4O1 As String = "$Lang[FIX_rxqjV4O1]"
    Private Const FIX_T9og07dGkb4 As String = "$Lang[FIX_T9og07dGkb4]"
    Private Const FIX_dqgeCCGWMEx As String = "$Lang[FIX_dqgeCCGWMEx]"
    Private Const FIX_AmomcqCpeFanfePl As String = "$Lang[FIX_AmomcqCpeFanfePl]"

    Private Function ComboValue(id As Integer, key As String) As String
        Return "$Lang[ComboValue(" & id & ")]"
    End Function

    ''' <summary>
    ''' The DI/AI page keys. The code hands the same page text to upDateEachPage and ShowPage
    ''' (Case TabelPage(i)) and to setPLCAddressForEachPage (Case LStrings.INV1...INV11), and calls
    ''' ShowPage with LStrings.INV1 for page 0, so pages 0 to 10 are the INV keys.
    ''' </summary>
    Private ReadOnly TabelPage() As String = {LStrings.INV1, LStrings.INV2, LStrings.INV3, LStrings.INV4, LStrings.INV5, LStrings.INV6,
                                              LStrings.INV7, LStrings.INV8, LStrings.INV9, LStrings.INV10, LStrings.INV11,
                                              "$Lang[TabelPage(11)]", "$Lang[TabelPage(12)]", "$Lang[TabelPage(13)]", "$Lang[TabelPage(14)]"}

    Friend Class LStrings
        Public Const Selected As String = "$Lang[Selected]"
        Public Const FirstSlave As String = "$Lang[FirstSlave]"
        Public Const LastSlave As String = "$Lang[LastSlave]"
        Public Const Inv As String = "$Lang[Inv]"
        Public Const PresError As String = "$Lang[PresError]"
        Public Const INV1 As String = "$Lang[INV1]"
        Public Const INV2 As String = "$Lang[INV2]"
        Public Const INV3 As String = "$Lang[INV3]"
        Public Const INV4 As String = "$Lang[INV4]"
        Public Const INV5 As String = "$Lang[INV5]"
        Public Const INV6 As String = "$Lang[INV6]"
        Public Const INV7 As String = "$Lang[INV7]"
        Public Const INV8 As String = "$Lang[INV8]"
        Public Const INV9 As String = "$Lang[INV9]"
        Public Const INV10 As String = "$Lang[INV10]"
        Public Const INV11 As String = "$Lang[INV11]"
    End Class

    Friend Class DO_HMI_Window
        Public Shared Function PLCDO_OpenStatus(index As Integer) As String
            Return "$Lang[PLCDO_OpenStatus(" & index & ")]"
        End Function

        Public Shared Function PLCAI_DeadBand(index As Integer) As String
            Return "$Lang[PLCAI_DeadBand(" & index & ")]"
        End Function
    End Class

    Friend Class LanguageModule
        Friend Class Alarm
            Public Const CW_NONE As String = "$Lang[CW_NONE]"
        End Class
    End Class

End Class

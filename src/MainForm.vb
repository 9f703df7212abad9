' Declares only fields for a designer-generated partial Windows Forms class, including a serial
' DF1 driver component.
#Region "All Imports"
Imports AdvancedHMIDrivers
#End Region
#Region "MainForm"
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Global Variable in MainFrom"

    Private _hasBeenShown As Boolean

#Region "Variable for edit setting menu by user"

    Private _parity As System.IO.Ports.Parity
    Private _stopBits As System.IO.Ports.StopBits

#End Region

#Region "Public Variable"

    Private _connectionLogMessage As String
    Public _ID As String

#End Region
    Private _connectionThread As System.Threading.Thread
#End Region

#Region "Controls"
    Private _components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets methods with Handles clauses in any part of this partial class receive this
    ''' driver's events, and reassigning the field moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents DF1ComWF1 As AdvancedHMIDrivers.SerialDF1forSLCMicroCom
#End Region

End Class
#End Region

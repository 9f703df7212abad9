' Holds the form's state, all set by field initializers when the form is built, and its disposal.
' Several initializers read values from the default instances of the Splash and MainForm forms, so
' those forms supply this form's log file name, version, connection type and input count.
Partial Public Class frmDigitalInputLight
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The timestamp is formatted once, when the form is constructed, and does not change while the
    ''' form stays open.
    ''' </summary>
    Private Timestamp As String = DateTime.Now.ToString(StringTable.GetString(3308))
    Public LogFileName As String = My.Forms.Splash.LogFileName
    Private ReadDelay As Integer = 100
    Private _currentPage As Integer = 1
    Private PageSize As Integer = 16
    ''' <summary>
    ''' Convert.ToInt32 throws while this form is being built if the label text is not an integer.
    ''' </summary>
    Private DigitalInputCount As Integer = Convert.ToInt32(My.Forms.MainForm.lblDI.Text)
    Private _connectionType As String = My.Forms.MainForm.TypeOfConnection
    Private _appVersion As String = My.Forms.Splash.Version
    Private ReconnectPending As Integer = 0
    Private BlinkStep As Integer = 0
    Private ConnectionStage As Integer = 0
    Private ConnectionState As String = ""
    ''' <summary>
    ''' Both paths are plain string concatenations onto the working directory at the moment the form
    ''' is built, so changing that directory later does not move them.
    ''' </summary>
    Private _dataFilePath As String = System.IO.Directory.GetCurrentDirectory() + StringTable.GetString(7042)
    Private DataFolderPath As String = System.IO.Directory.GetCurrentDirectory() + StringTable.GetString(7056)
    Private DataFileName As String = StringTable.GetString(12918)
    ''' <summary>
    ''' A bound of 624 gives 625 slots, indices 0 through 624, in each of these three arrays.
    ''' </summary>
    Private DisplayValues(624) As String
    Private _labelNames(624) As String
    Private FileValues(624) As String
    ''' <summary>
    ''' Holds 32 entries, far fewer than the 625 slots of the arrays above.
    ''' </summary>
    Private DefaultValues() As String = {StringTable.GetString(12936), StringTable.GetString(12970), StringTable.GetString(13004), StringTable.GetString(13038), StringTable.GetString(13072), StringTable.GetString(13106), StringTable.GetString(13140), StringTable.GetString(13174), StringTable.GetString(13208), StringTable.GetString(13242), StringTable.GetString(13276), StringTable.GetString(13312), StringTable.GetString(13348), StringTable.GetString(13384), StringTable.GetString(13420), StringTable.GetString(13456), StringTable.GetString(13492), StringTable.GetString(13528), StringTable.GetString(13564), StringTable.GetString(13600), StringTable.GetString(13636), StringTable.GetString(13672), StringTable.GetString(13708), StringTable.GetString(13744), StringTable.GetString(13780), StringTable.GetString(13816), StringTable.GetString(13852), StringTable.GetString(13888), StringTable.GetString(13924), StringTable.GetString(13960), StringTable.GetString(13996), StringTable.GetString(14032)}

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Clean up any resources being used.
    ''' </summary>
    ''' <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The components container is disposed only on an explicit Dispose, not from the
            ' finalizer path.
            If (disposing AndAlso _components IsNot Nothing) Then
                _components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base form is still disposed if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub


End Class 'frmDigitalInputLight

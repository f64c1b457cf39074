Imports System.IO
Imports System.Reflection.Emit
Imports System.Runtime.InteropServices.ComTypes
Partial Public Class CoreSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Title that appears when an F1 Runtime Application is shown.
    ''' </summary>
    Public UnsignedAppCrashTag As String = "F1 runtime Application"
    ''' <summary>
    ''' Fallback crash text, kept until other text is assigned.
    ''' </summary>
    Public unsignedAppCrashLog As String = "An error occurred but the exception was not received."
    Public secmate As Integer = 0
    Private alas As New ToolStripButton
    Private downloadedUpdateMd5 As String = "nothing"
    Public isMultiThreadedModeEnabled As Boolean = False
    ''' <summary>
    ''' Whether or not to enable debug mode.
    ''' </summary>
    Public debugModeOn As Boolean = False
    ''' <summary>
    ''' Path of the log to whhich debug information is appended.
    ''' </summary>
    Public debugModePath As String = "C:\cgui\programs\coresettings\cs.log"
    ''' <summary>
    ''' Path of the directory that all CSA's debug files live in.
    ''' </summary>
    Public debugModeDir As String = "C:\cgui\programs\coresettings"
    ''' <summary>
    ''' Do-Quietly Process - Used to utilize external command-line tools without them showing.
    ''' </summary>
    Private WithEvents dqp As New Process
    ''' <summary>
    ''' Do-Quietly Log - Shows output from <seealso cref="dqp"/>.
    ''' </summary>
    Private dqplog As New publog
    ''' <summary>
    ''' Whether or not there is an update for CoreSettings.
    ''' </summary>
    Public updateAvailable As Boolean = False
    ''' <summary>
    ''' Text displayed in the tooltip for the update button.
    ''' </summary>
    Public updateStatus As String = "Waiting for information..."
    ''' <summary>
    ''' Whether or not the update failed.
    ''' </summary>
    Public updateFailed As Object = False
    ''' <summary>
    ''' Reason the update failed.
    ''' </summary>
    Public updateFailureReason As String = ""

    ''' <summary>
    ''' InitializeComponent builds the controls, so code that reads them belongs after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' disposing is False on the finalizer path, where other managed objects may already be
            ' finalized, so components are released only on an explicit Dispose. It stays Nothing
            ' when no designer components exist.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Kept in Finally so the base form still releases its handle and controls even if
            ' disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class

Partial Public Class CoreSettingsRT1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'settings
    Public UnsignedAppCrashTag As String = "F1 runtime Application"
    Public unsignedAppCrashLog As String = "An error occurred but the exception was not received."
    Public secmate As Integer = 0

    Dim alas As New ToolStripButton
    Dim policypath_sowarn As String = "C:\CGUI\Programs\sowarn\policy.cgui"
    Dim storedupdate5 As String = "nothing"

    Public isMultiThreadedModeEnabled As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on an explicit Dispose call, and components
            ' stays Nothing when the designer created none.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base form is still disposed even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

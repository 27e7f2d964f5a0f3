Imports System.IO.Ports

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents LabelGetHistoryEndFrameNumber As System.Windows.Forms.Label
    Friend WithEvents LinkGetHistoryEndFrameNumber As System.Windows.Forms.LinkLabel
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents LabelGetHistoryStartFrameNumber As System.Windows.Forms.Label
    Friend WithEvents LinkGetHistoryStartFrameNumber As System.Windows.Forms.LinkLabel

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this constructor. The control fields above
    ''' are Nothing until InitializeComponent runs, so any code added here that touches them belongs
    ''' after the call.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base Form cleanup still runs if disposing the component
        ' container throws. Skipping it would leave the window handle and child controls
        ' undisposed.
        Try
            ' When disposing is False, the call comes from the finalizer, and other managed
            ' objects may already be finalized, so only the base cleanup runs. The container can
            ' be Nothing when the designer placed no components that need it, so the check keeps a
            ' form without such components from failing here.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Always runs. Disposing the form here also disposes every control in its Controls
            ' collection, including the tab pages and the controls on them.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class

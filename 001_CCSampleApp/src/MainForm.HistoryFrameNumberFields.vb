' Declares form controls for reading the history end and start frame numbers, each as a plain
' label, a value label and a clickable link.
Imports System.IO.Ports

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents LabelGetHistoryEndFrameNumber As System.Windows.Forms.Label
    ''' <summary>
    ''' WithEvents lets any method declared with Handles on this link respond to its events.
    ''' </summary>
    Friend WithEvents LinkGetHistoryEndFrameNumber As System.Windows.Forms.LinkLabel
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents LabelGetHistoryStartFrameNumber As System.Windows.Forms.Label
    Friend WithEvents LinkGetHistoryStartFrameNumber As System.Windows.Forms.LinkLabel
End Class

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents ConnectButton As System.Windows.Forms.Button
    Friend WithEvents CommandBarcodeTab As System.Windows.Forms.TabPage
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SerialConnectForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.ConnectButton = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.PortLabel = New System.Windows.Forms.Label
        Me.EndOfFrameLabel = New System.Windows.Forms.Label
        Me.SerialPortComboBox = New System.Windows.Forms.ComboBox
        Me.EndOfFrameComboBox = New System.Windows.Forms.ComboBox
        Me.BaudRateComboBox = New System.Windows.Forms.ComboBox
        Me.BaudRateLabel = New System.Windows.Forms.Label
        Me.DataBitsComboBox = New System.Windows.Forms.ComboBox
        Me.DataBitsLabel = New System.Windows.Forms.Label
        Me.ParityComboBox = New System.Windows.Forms.ComboBox
        Me.ParityLabel = New System.Windows.Forms.Label
        Me.StopBitsComboBox = New System.Windows.Forms.ComboBox
        Me.StopBitsLabel = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.ConnectButton, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(260, 265)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'ConnectButton
        '
        Me.ConnectButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ConnectButton.Location = New System.Drawing.Point(3, 3)
        Me.ConnectButton.Name = "ConnectButton"
        Me.ConnectButton.Size = New System.Drawing.Size(67, 23)
        Me.ConnectButton.TabIndex = 0
        Me.ConnectButton.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'PortLabel
        '
        Me.PortLabel.AutoSize = True
        Me.PortLabel.Location = New System.Drawing.Point(24, 23)
        Me.PortLabel.Name = "PortLabel"
        Me.PortLabel.Size = New System.Drawing.Size(58, 13)
        Me.PortLabel.TabIndex = 1
        Me.PortLabel.Text = "Serial Port:"
        Me.PortLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EndOfFrameLabel
        '
        Me.EndOfFrameLabel.AutoSize = True
        Me.EndOfFrameLabel.Location = New System.Drawing.Point(7, 23)
        Me.EndOfFrameLabel.Name = "EndOfFrameLabel"
        Me.EndOfFrameLabel.Size = New System.Drawing.Size(75, 13)
        Me.EndOfFrameLabel.TabIndex = 2
        Me.EndOfFrameLabel.Text = "End Of Frame:"
        Me.EndOfFrameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SerialPortComboBox
        '
        Me.SerialPortComboBox.FormattingEnabled = True
        Me.SerialPortComboBox.Location = New System.Drawing.Point(84, 19)
        Me.SerialPortComboBox.Name = "SerialPortComboBox"
        Me.SerialPortComboBox.Size = New System.Drawing.Size(121, 21)
        Me.SerialPortComboBox.Sorted = True
        Me.SerialPortComboBox.TabIndex = 3
        '
        'EndOfFrameComboBox
        '
        Me.EndOfFrameComboBox.FormattingEnabled = True
        Me.EndOfFrameComboBox.Location = New System.Drawing.Point(84, 19)
        Me.EndOfFrameComboBox.Name = "EndOfFrameComboBox"
        Me.EndOfFrameComboBox.Size = New System.Drawing.Size(84, 21)
        Me.EndOfFrameComboBox.TabIndex = 4
        '
        'BaudRateComboBox
        '
        Me.BaudRateComboBox.FormattingEnabled = True
        Me.BaudRateComboBox.Location = New System.Drawing.Point(84, 46)
        Me.BaudRateComboBox.Name = "BaudRateComboBox"
        Me.BaudRateComboBox.Size = New System.Drawing.Size(121, 21)
        Me.BaudRateComboBox.TabIndex = 6
        '
        'BaudRateLabel
        '
        Me.BaudRateLabel.AutoSize = True
        Me.BaudRateLabel.Location = New System.Drawing.Point(21, 50)
        Me.BaudRateLabel.Name = "BaudRateLabel"
        Me.BaudRateLabel.Size = New System.Drawing.Size(61, 13)
        Me.BaudRateLabel.TabIndex = 5
        Me.BaudRateLabel.Text = "Baud Rate:"
        Me.BaudRateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DataBitsComboBox
        '
        Me.DataBitsComboBox.FormattingEnabled = True
        Me.DataBitsComboBox.Location = New System.Drawing.Point(84, 73)
        Me.DataBitsComboBox.Name = "DataBitsComboBox"
        Me.DataBitsComboBox.Size = New System.Drawing.Size(121, 21)
        Me.DataBitsComboBox.TabIndex = 8
        '
        'DataBitsLabel
        '
        Me.DataBitsLabel.AutoSize = True
        Me.DataBitsLabel.Location = New System.Drawing.Point(28, 77)
        Me.DataBitsLabel.Name = "DataBitsLabel"
        Me.DataBitsLabel.Size = New System.Drawing.Size(53, 13)
        Me.DataBitsLabel.TabIndex = 7
        Me.DataBitsLabel.Text = "Data Bits:"
        Me.DataBitsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ParityComboBox
        '
        Me.ParityComboBox.FormattingEnabled = True
        Me.ParityComboBox.Location = New System.Drawing.Point(84, 100)
        Me.ParityComboBox.Name = "ParityComboBox"
        Me.ParityComboBox.Size = New System.Drawing.Size(121, 21)
        Me.ParityComboBox.TabIndex = 10
        '
        'ParityLabel
        '
        Me.ParityLabel.AutoSize = True
        Me.ParityLabel.Location = New System.Drawing.Point(45, 104)
        Me.ParityLabel.Name = "ParityLabel"
        Me.ParityLabel.Size = New System.Drawing.Size(36, 13)
        Me.ParityLabel.TabIndex = 9
        Me.ParityLabel.Text = "Parity:"
        Me.ParityLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'StopBitsComboBox
        '
        Me.StopBitsComboBox.FormattingEnabled = True
        Me.StopBitsComboBox.Location = New System.Drawing.Point(84, 127)
        Me.StopBitsComboBox.Name = "StopBitsComboBox"
        Me.StopBitsComboBox.Size = New System.Drawing.Size(121, 21)
        Me.StopBitsComboBox.TabIndex = 12
        '
        'StopBitsLabel
        '
        Me.StopBitsLabel.AutoSize = True
        Me.StopBitsLabel.Location = New System.Drawing.Point(29, 131)
        Me.StopBitsLabel.Name = "StopBitsLabel"
        Me.StopBitsLabel.Size = New System.Drawing.Size(52, 13)
        Me.StopBitsLabel.TabIndex = 11
        Me.StopBitsLabel.Text = "Stop Bits:"
        Me.StopBitsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(26, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(236, 18)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "1.) Verify serial cable is connected to sensor"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(49, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(302, 18)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "NOTE: Close other programs which use the selected port"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(26, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(302, 18)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "2.) Select the desired COM port from the drop down list"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(26, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(359, 18)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "3.) Match communication settings to the Sensor's Serial I/O Port Settings"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(26, 98)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(383, 18)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "4.) Match the End Of Frame delimiter to the Sensor's Serial I/O Delimiter values"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(26, 116)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(302, 18)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "5.) Press ""OK"" to establish a connection to the Sensor"
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(13, 7)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(246, 17)
        Me.Label61.TabIndex = 19
        Me.Label61.Text = "Instructions:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PortLabel)
        Me.GroupBox1.Controls.Add(Me.SerialPortComboBox)
        Me.GroupBox1.Controls.Add(Me.BaudRateLabel)
        Me.GroupBox1.Controls.Add(Me.BaudRateComboBox)
        Me.GroupBox1.Controls.Add(Me.DataBitsLabel)
        Me.GroupBox1.Controls.Add(Me.DataBitsComboBox)
        Me.GroupBox1.Controls.Add(Me.ParityLabel)
        Me.GroupBox1.Controls.Add(Me.ParityComboBox)
        Me.GroupBox1.Controls.Add(Me.StopBitsLabel)
        Me.GroupBox1.Controls.Add(Me.StopBitsComboBox)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 137)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(216, 164)
        Me.GroupBox1.TabIndex = 20
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Serial Port Setup"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.EndOfFrameComboBox)
        Me.GroupBox2.Controls.Add(Me.EndOfFrameLabel)
        Me.GroupBox2.Location = New System.Drawing.Point(234, 137)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(175, 54)
        Me.GroupBox2.TabIndex = 21
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Delimiters"
        '
        'SerialConnectForm
        '
        Me.AcceptButton = Me.ConnectButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(418, 306)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SerialConnectForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Connect To Sensor (via Serial Port)"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ConnectButton As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents PortLabel As System.Windows.Forms.Label
    Friend WithEvents EndOfFrameLabel As System.Windows.Forms.Label
    Friend WithEvents SerialPortComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents EndOfFrameComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BaudRateComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BaudRateLabel As System.Windows.Forms.Label
    Friend WithEvents DataBitsComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DataBitsLabel As System.Windows.Forms.Label
    Friend WithEvents ParityComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ParityLabel As System.Windows.Forms.Label
    Friend WithEvents StopBitsComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents StopBitsLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox

End Class

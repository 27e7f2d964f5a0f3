<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EthernetConnectForm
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
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.EndOfFrameComboBox = New System.Windows.Forms.ComboBox
        Me.EndOfFrameLabel = New System.Windows.Forms.Label
        Me.EthernetGroupBox = New System.Windows.Forms.GroupBox
        Me.IPAddressTextBox = New System.Windows.Forms.TextBox
        Me.PortUpDownBox = New System.Windows.Forms.NumericUpDown
        Me.IPAddressLabel = New System.Windows.Forms.Label
        Me.PortLabel = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.EthernetGroupBox.SuspendLayout()
        CType(Me.PortUpDownBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(259, 196)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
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
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.EndOfFrameComboBox)
        Me.GroupBox2.Controls.Add(Me.EndOfFrameLabel)
        Me.GroupBox2.Location = New System.Drawing.Point(234, 133)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(175, 54)
        Me.GroupBox2.TabIndex = 30
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Delimiters"
        '
        'EndOfFrameComboBox
        '
        Me.EndOfFrameComboBox.FormattingEnabled = True
        Me.EndOfFrameComboBox.Location = New System.Drawing.Point(84, 19)
        Me.EndOfFrameComboBox.Name = "EndOfFrameComboBox"
        Me.EndOfFrameComboBox.Size = New System.Drawing.Size(84, 21)
        Me.EndOfFrameComboBox.TabIndex = 4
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
        'EthernetGroupBox
        '
        Me.EthernetGroupBox.Controls.Add(Me.IPAddressTextBox)
        Me.EthernetGroupBox.Controls.Add(Me.PortUpDownBox)
        Me.EthernetGroupBox.Controls.Add(Me.IPAddressLabel)
        Me.EthernetGroupBox.Controls.Add(Me.PortLabel)
        Me.EthernetGroupBox.Location = New System.Drawing.Point(12, 133)
        Me.EthernetGroupBox.Name = "EthernetGroupBox"
        Me.EthernetGroupBox.Size = New System.Drawing.Size(189, 78)
        Me.EthernetGroupBox.TabIndex = 29
        Me.EthernetGroupBox.TabStop = False
        Me.EthernetGroupBox.Text = "Ethernet Setup"
        '
        'IPAddressTextBox
        '
        Me.IPAddressTextBox.Location = New System.Drawing.Point(84, 21)
        Me.IPAddressTextBox.Name = "IPAddressTextBox"
        Me.IPAddressTextBox.Size = New System.Drawing.Size(95, 20)
        Me.IPAddressTextBox.TabIndex = 8
        Me.IPAddressTextBox.Text = "192.168.0.1"
        '
        'PortUpDownBox
        '
        Me.PortUpDownBox.Location = New System.Drawing.Point(84, 48)
        Me.PortUpDownBox.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.PortUpDownBox.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PortUpDownBox.Name = "PortUpDownBox"
        Me.PortUpDownBox.Size = New System.Drawing.Size(95, 20)
        Me.PortUpDownBox.TabIndex = 7
        Me.PortUpDownBox.Value = New Decimal(New Integer() {32000, 0, 0, 0})
        '
        'IPAddressLabel
        '
        Me.IPAddressLabel.AutoSize = True
        Me.IPAddressLabel.Location = New System.Drawing.Point(21, 23)
        Me.IPAddressLabel.Name = "IPAddressLabel"
        Me.IPAddressLabel.Size = New System.Drawing.Size(61, 13)
        Me.IPAddressLabel.TabIndex = 1
        Me.IPAddressLabel.Text = "IP Address:"
        Me.IPAddressLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel
        '
        Me.PortLabel.AutoSize = True
        Me.PortLabel.Location = New System.Drawing.Point(52, 50)
        Me.PortLabel.Name = "PortLabel"
        Me.PortLabel.Size = New System.Drawing.Size(29, 13)
        Me.PortLabel.TabIndex = 5
        Me.PortLabel.Text = "Port:"
        Me.PortLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(13, 7)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(246, 17)
        Me.Label61.TabIndex = 28
        Me.Label61.Text = "Instructions:"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(26, 112)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(302, 18)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "6.) Press ""OK"" to establish a connection to the Sensor"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(26, 95)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(397, 18)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "5.) Match the End Of Frame delimiter to the Sensor's Command Channel settings"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(26, 61)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(394, 18)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "3.) Enter the IP Address of the Sensor (see Ethernet menu)"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(26, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(359, 18)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "2.) Verify proper ethernet cable connection between PC equipment and Sensor"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(26, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(394, 18)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "1.) Verify ethernet communications are properly configured on the PC"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(26, 78)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(394, 18)
        Me.Label7.TabIndex = 31
        Me.Label7.Text = "4.) Match the Port Number to the Sensor's Command Channel settings"
        '
        'EthernetConnectForm
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(417, 237)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.EthernetGroupBox)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EthernetConnectForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Connect To Sensor (Ethernet)"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.EthernetGroupBox.ResumeLayout(False)
        Me.EthernetGroupBox.PerformLayout()
        CType(Me.PortUpDownBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents EndOfFrameComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents EndOfFrameLabel As System.Windows.Forms.Label
    Friend WithEvents EthernetGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents IPAddressLabel As System.Windows.Forms.Label
    Friend WithEvents PortLabel As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PortUpDownBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents IPAddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label

End Class

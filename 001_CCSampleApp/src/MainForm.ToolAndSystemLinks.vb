Imports System.Drawing.Color
Imports System.ComponentModel
Imports System.Text.RegularExpressions


Partial Public Class MainForm
    Inherits System.Windows.Forms.Form


#Region "Get Blemish Result"
    ''' <summary>
    ''' Builds a blemish-result query for the minimum edge length from three parts: the command
    ''' label, an optional tool name, and the property label. For example, command label "Cmd", box
    ''' text "  B1 " and property label "P" give "Cmd &lt;B1&gt; P". A box that is empty or holds
    ''' only spaces gives "Cmd P".
    ''' </summary>
    Private Sub LinkGetBlemishResultMinEdgeLength_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetBlemishResultMinEdgeLength.LinkClicked
        Dim toolName As String

        ' Trimming first means a box holding only spaces counts as empty, so a blank name is never
        ' wrapped as "<  >". It also means stray spaces typed around a real name never end up
        ' inside the brackets.
        toolName = Trim(Me.TextBoxBlemishResultMinEdgeLengthToolName.Text)
        ' This test is the only choice in the handler: the tool segment is either added in full,
        ' with its brackets and spaces, or left out entirely.
        If toolName.Length > 0 Then
            ' Single spaces go on both sides of the bracketed name so the command word, the tool
            ' and the property word stay separate tokens.
            Me.CommandComboBox.Text = Me.LabelGetBlemishResult2.Text + " <" + toolName + "> " + Me.LabelBlemishResultMinEdgeLength.Text
        Else
            ' With no tool name, one space joins the command and property labels, so the query has
            ' no empty brackets in it.
            Me.CommandComboBox.Text = Me.LabelGetBlemishResult2.Text + " " + Me.LabelBlemishResultMinEdgeLength.Text
        End If
        ' HandleSendCommand's only argument is a Boolean, so the command can reach it only through
        ' CommandComboBox.Text. That is why the text is set before this call, and it has to stay
        ' that way.
        HandleSendCommand(False) 'Send cognex command to the Sample server
    End Sub

    ''' <summary>
    ''' Mirrors the minimum-edge handler but reads its own tool-name box and pairs
    ''' LabelGetBlemishResult3 with the maximum-edge label. The two links can therefore query
    ''' different tools without sharing input.
    ''' </summary>
    Private Sub LinkGetBlemishResultMaxEdgeLength_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetBlemishResultMaxEdgeLength.LinkClicked
        Dim toolName As String

        ' Reads the maximum-edge box, not the minimum one, so changing one box never affects the
        ' other link's command.
        toolName = Trim(Me.TextBoxBlemishResultMaxEdgeLengthToolName.Text)
        If toolName.Length > 0 Then
            Me.CommandComboBox.Text = Me.LabelGetBlemishResult3.Text + " <" + toolName + "> " + Me.LabelBlemishResultMaxEdgeLength.Text
        Else
            Me.CommandComboBox.Text = Me.LabelGetBlemishResult3.Text + " " + Me.LabelBlemishResultMaxEdgeLength.Text
        End If
        ' As in every handler here, the combo box text is overwritten just before sending.
        ' Whatever the user had typed into it is replaced by this query.
        HandleSendCommand(False) 'Send cognex command to the Sample server
    End Sub

#End Region

#Region "Get Match Result"
    ''' <summary>
    ''' Builds the match-count query. The shape is the same as the blemish queries: command label,
    ''' optional "&lt;tool&gt;", property label.
    ''' </summary>
    Private Sub LinkGetMatchResultCount_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetMatchResultCount.LinkClicked
        Dim toolName As String

        ' Only surrounding spaces are removed; inner spaces in a tool name are kept and sent
        ' inside the brackets.
        toolName = Trim(Me.TextBoxMatchResultCountName.Text)
        If toolName.Length > 0 Then
            Me.CommandComboBox.Text = Me.LabelGetMatchResult1.Text + " <" + toolName + "> " + Me.LabelMatchResultCount.Text
        Else
            Me.CommandComboBox.Text = Me.LabelGetMatchResult1.Text + " " + Me.LabelMatchResultCount.Text
        End If
        HandleSendCommand(False) 'Send cognex command to the Sample server
    End Sub

    ''' <summary>
    ''' Builds the minimum-percent-match query. The command word comes from LabelMatchResult2 and
    ''' the property word from LabelMatchResultMinPercentMatch.
    ''' </summary>
    Private Sub LinkGetMatchResultMinMatchPercent_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetMatchResultMinPercentMatch.LinkClicked
        Dim toolName As String
        ' An empty or all-space name takes the Else branch below and sends the query without a
        ' tool segment.
        toolName = Trim(Me.TextBoxMatchResultMinPercentMatchName.Text)
        If toolName.Length > 0 Then
            Me.CommandComboBox.Text = Me.LabelMatchResult2.Text + " <" + toolName + "> " + Me.LabelMatchResultMinPercentMatch.Text
        Else
            Me.CommandComboBox.Text = Me.LabelMatchResult2.Text + " " + Me.LabelMatchResultMinPercentMatch.Text
        End If
        HandleSendCommand(False) 'Send cognex command to the Sample server
    End Sub

    ''' <summary>
    ''' Builds the maximum-percent-match query from LabelGetMatchResult3, the optional name and
    ''' LabelMaxPercentMatch. Example: name "M2" gives "&lt;command&gt; &lt;M2&gt;
    ''' &lt;property&gt;".
    ''' </summary>
    Private Sub LinkGetMatchResultMaxMatchPercent_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetMatchResultMaxPercentMatch.LinkClicked
        Dim toolName As String

        toolName = Trim(Me.TextBoxMatchResultMaxPercentMatchName.Text)
        If toolName.Length > 0 Then
            Me.CommandComboBox.Text = Me.LabelGetMatchResult3.Text + " <" + toolName + "> " + Me.LabelMaxPercentMatch.Text
        Else
            Me.CommandComboBox.Text = Me.LabelGetMatchResult3.Text + " " + Me.LabelMaxPercentMatch.Text
        End If
        HandleSendCommand(False) 'Send cognex command to the Sample server
    End Sub

#End Region

#Region "Get Sort Result"
    ''' <summary>
    ''' Builds the sort-result count query. The name comes from TextBoxSortResultNameCount and is
    ''' bracketed only when something remains after trimming.
    ''' </summary>
    Private Sub LinkGetSortResultCount_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetSortResultCount.LinkClicked
        Dim toolName As String
        toolName = Trim(Me.TextBoxSortResultNameCount.Text)
        If toolName.Length > 0 Then
            Me.CommandComboBox.Text = Me.LabelGetSortResult1.Text + " <" + toolName + "> " + Me.LabelSortResultCount.Text
        Else
            Me.CommandComboBox.Text = Me.LabelGetSortResult1.Text + " " + Me.LabelSortResultCount.Text
        End If
        HandleSendCommand(False) 'Send cognex command to the Sample server
    End Sub

    ''' <summary>
    ''' Minimum-percent-match query for the sort tool. Each sort link has its own command label
    ''' (LabelGetSortResult1 to 5), so changing one label's text changes only that link's command.
    ''' </summary>
    Private Sub LinkGetSortResultMinPercentMatch_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetSortResultMinPercentMatch.LinkClicked
        Dim toolName As String

        toolName = Trim(Me.TextBoxSortResultNameMinPercentMatch.Text)
        If toolName.Length > 0 Then
            Me.CommandComboBox.Text = Me.LabelGetSortResult2.Text + " <" + toolName + "> " + Me.LabelSortResultsMinPercentMatch.Text
        Else
            Me.CommandComboBox.Text = Me.LabelGetSortResult2.Text + " " + Me.LabelSortResultsMinPercentMatch.Text
        End If
        HandleSendCommand(False) 'Send cognex command to the Sample server
    End Sub
    ''' <summary>
    ''' Maximum-percent-match query for the sort tool, built the same way from LabelGetSortResult3
    ''' and its own tool-name box.
    ''' </summary>
    Private Sub LinkGetSortResultMaxPercentMatch_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetSortResultMaxPercentMatch.LinkClicked
        Dim toolName As String

        toolName = Trim(Me.TextBoxSortResultNameMaxPercentMatch.Text)
        If toolName.Length > 0 Then
            Me.CommandComboBox.Text = Me.LabelGetSortResult3.Text + " <" + toolName + "> " + Me.LabelSortResultsMaxPercentMatch.Text
        Else
            Me.CommandComboBox.Text = Me.LabelGetSortResult3.Text + " " + Me.LabelSortResultsMaxPercentMatch.Text
        End If
        HandleSendCommand(False) 'Send cognex command to the Sample server

    End Sub

    ''' <summary>
    ''' Requests the sort tool's pattern numbers. The property word comes from
    ''' LabelSortResultPatternNumbers, after the optional bracketed tool name.
    ''' </summary>
    Private Sub LinkGetSortResultPatternNumbers_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetSortResultPatternNumbers.LinkClicked
        Dim toolName As String

        toolName = Trim(Me.TextBoxSortResultNamePatternNumbers.Text)
        If toolName.Length > 0 Then
            Me.CommandComboBox.Text = Me.LabelGetSortResult4.Text + " <" + toolName + "> " + Me.LabelSortResultPatternNumbers.Text
        Else
            Me.CommandComboBox.Text = Me.LabelGetSortResult4.Text + " " + Me.LabelSortResultPatternNumbers.Text
        End If
        HandleSendCommand(False) 'Send cognex command to the Sample server
    End Sub


    ''' <summary>
    ''' Requests the sort tool's pattern names. The name box here is TextBoxSortResultPatternNames,
    ''' and the command word is LabelGetSortResult5.
    ''' </summary>
    Private Sub LinkGetSortResultPatternNames_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetSortResultPatternNames.LinkClicked
        Dim toolName As String

        toolName = Trim(Me.TextBoxSortResultPatternNames.Text)
        ' For example, a name box holding " S1" becomes "S1", giving "<command> <S1> <property>".
        If toolName.Length > 0 Then
            Me.CommandComboBox.Text = Me.LabelGetSortResult5.Text + " <" + toolName + "> " + Me.LabelSortResultPatternNames.Text
        Else
            Me.CommandComboBox.Text = Me.LabelGetSortResult5.Text + " " + Me.LabelSortResultPatternNames.Text
        End If
        HandleSendCommand(False) 'Send cognex command to the Sample server

    End Sub
#End Region

#Region "Set/Get Commands"


    Private Sub LinkSetGateway_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkSetGateway.LinkClicked
        ' The value is appended without validation. An empty box still sends the label followed by
        ' two spaces.
        Me.CommandComboBox.Text = Me.LabelSetGateway.Text + " " + Me.TextBoxSetGateway.Text + " "
        HandleSendCommand(False) 'Send cognex command to the Sample server
    End Sub

    ''' <summary>
    ''' Set-subnet-mask command, same shape as the gateway one: label, one space, raw box text, one
    ''' trailing space.
    ''' </summary>
    Private Sub LinkSetSubnetMask_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkSetSubnetMask.LinkClicked
        Me.CommandComboBox.Text = Me.LabelSetSubnetMask.Text + " " + Me.TextBoxSetSubnetMask.Text + " "
        HandleSendCommand(False) 'Send cognex command to the Sample server

    End Sub

    Private Sub LinkSetIPAddress_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkSetIPAddress.LinkClicked
        Me.CommandComboBox.Text = Me.LabelSetIPAddress.Text + "  " + Me.TextBoxSetIPAddress.Text + "  "
        HandleSendCommand(False) 'Send cognex command to the Sample server


    End Sub


    ''' <summary>
    ''' The get commands take no parameter: the label text alone becomes the command, so editing
    ''' that label's text changes what is sent.
    ''' </summary>
    Private Sub LinkGetGateway_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetGateway.LinkClicked
        Me.CommandComboBox.Text = Me.LabelGetGateway.Text
        HandleSendCommand(False) 'Send cognex command to the Sample server
    End Sub
    ''' <summary>
    ''' Sends only the subnet-mask query label's text. No input box is read.
    ''' </summary>
    Private Sub LinkGetSubnetMask_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetSubnetMask.LinkClicked
        Me.CommandComboBox.Text = Me.LabelGetSubnetMask.Text
        HandleSendCommand(False) 'Send cognex command to the Sample server
    End Sub
    ''' <summary>
    ''' Sends only the IP-address query label's text. No input box is read.
    ''' </summary>
    Private Sub LinkGetIPAddress_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetIPAddress.LinkClicked
        Me.CommandComboBox.Text = Me.LabelGetIPAddress.Text
        HandleSendCommand(False) 'Send cognex command to the Sample server
    End Sub
#End Region

#Region "Get all results in 1 Area tab"
    ''' <summary>
    ''' Sends a fixed query taken from one label, with no tool name or parameter. All area results
    ''' are requested by a single command.
    ''' </summary>
    Private Sub LinkGetAreaResultAreaToolNameCount_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGetAreaResultAreaToolNameCount.LinkClicked
        Me.CommandComboBox.Text = Me.LabelGetAreaResultAreaToolNameCount.Text
        HandleSendCommand(False) 'Send cognex command to the Sample server
    End Sub
#End Region
#Region "Set BCR Input BCR ToolName CompareMask"
    ''' <summary>
    ''' Sends the compare-mask command label followed by the mask text.
    ''' </summary>
    Private Sub LinkSetBCRInputBCRToolNameCompareMask_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkSetBCRInputBCRToolNameCompareMask.LinkClicked
        ' Chr(34) is the double-quote character, so the mask is sent wrapped in quotes, with one
        ' space after the label. Example: label "S" and mask "12?4" give S "12?4". The mask text
        ' is not trimmed, so spaces inside the box end up inside the quotes.
        Me.CommandComboBox.Text = Me.LabelSetBCRInputBCRToolNameCompareMask.Text + " " + Chr(34) + Me.BCRInputCompareMaskTextBox.Text + Chr(34)
        HandleSendCommand(False) 'Send cognex command to the Sample server
    End Sub
#End Region


#Region "Communication Log"
    Private Sub CommunicationLogTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommunicationLogTextBox.TextChanged
    End Sub
#End Region

    Private Sub TabHistorySort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabHistorySort.Click

    End Sub

    Private Sub ToolsMatchTab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolsMatchTab.Click

    End Sub

    Private Sub ToolsSortTab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolsSortTab.Click

    End Sub

    ''' <summary>
    ''' Shared builder for the colour and histogram links below. It produces the same "command
    ''' &lt;tool&gt; property" or "command property" text that the hand-written handlers above build
    ''' inline. Every caller passes three control texts: the command label, the tool-name box and
    ''' the property label.
    ''' </summary>
    Private Sub ExecuteGetToolPropertyCommand(ByVal commandName As String, ByVal toolName As String, ByVal propertyName As String)
        Dim toolNameTrimmed As String

        CommandComboBox.Text = commandName & toolName & propertyName
        ' Only the tool name is trimmed. The command and property texts are joined exactly as
        ' their labels read, so any spaces in those labels reach the sent command.
        toolNameTrimmed = Trim(toolName)
        ' A tool name that is empty or only spaces drops the whole bracketed segment, not just the
        ' name.
        If toolNameTrimmed.Length > 0 Then
            ' Example: commandName "Cmd", toolName " T1 " and propertyName "P" give "Cmd <T1> P".
            CommandComboBox.Text = commandName & " <" & toolNameTrimmed & "> " & propertyName
        Else
            ' Example: commandName "Cmd", toolName "   " and propertyName "P" give "Cmd P".
            CommandComboBox.Text = commandName & " " & propertyName
        End If

        ' The text assigned just above is what gets sent, because HandleSendCommand receives no
        ' command argument of its own.
        HandleSendCommand(False) 'Send cognex command to the Sample server
    End Sub

    'Color Area Tool Link Labels
    Private Sub ColorAreaCountLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ColorAreaCountLinkLabel.LinkClicked
        ' Colour-area count query. The three arguments are the command label, the tool-name box
        ' and the property label, always in that order, because the builder places them
        ' positionally.
        ExecuteGetToolPropertyCommand(ColorAreaGetCountLabel.Text, ColorAreaCountTextBox.Text, ColorAreaCountLabel.Text)
    End Sub

    Private Sub ColorAreaMinAreaLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ColorAreaMinAreaLinkLabel.LinkClicked
        ' Same triple for the minimum area. Swapping the first and third argument would send the
        ' property word where the command word belongs.
        ExecuteGetToolPropertyCommand(ColorAreaGetMinAreaLabel.Text, ColorAreaMinAreaTextBox.Text, ColorAreaMinAreaLabel.Text)
    End Sub

    Private Sub ColorAreaMaxAreaLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ColorAreaMaxAreaLinkLabel.LinkClicked
        ' Maximum-area query for the colour-area tool. Its name box is separate from the count and
        ' minimum boxes.
        ExecuteGetToolPropertyCommand(ColorAreaGetMaxAreaLabel.Text, ColorAreaMaxAreaTextBox.Text, ColorAreaMaxAreaLabel.Text)
    End Sub

    'Color Compare Tool Link Labels
    Private Sub ColorCmpPerMatchLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ColorCmpPerMatchLinkLabel.LinkClicked
        ' Colour-compare percent-match query, built through the shared builder with this link's
        ' own label and box.
        ExecuteGetToolPropertyCommand(ColorCmpGetPerMatchLabel.Text, ColorCmpPerMatchTextBox.Text, ColorCmpPerMatchLabel.Text)
    End Sub

    Private Sub ColorCmpIntensityLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ColorCmpIntensityLinkLabel.LinkClicked
        ' Colour-compare intensity query. A blank name box sends the command without a tool
        ' segment.
        ExecuteGetToolPropertyCommand(ColorCmpGetIntensityLabel.Text, ColorCmpIntensityTextBox.Text, ColorCmpIntensityLabel.Text)
    End Sub

    'Average Color Tool Link Labels
    Private Sub AvgColorRedAvgLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles AvgColorRedAvgLinkLabel.LinkClicked
        ' Average-colour links come in pairs per channel, average then standard deviation, and
        ' each has its own command label, name box and property label. This one asks for the red
        ' average.
        ExecuteGetToolPropertyCommand(AvgColorGetRedAvgLabel.Text, AvgColorRedAvgTextBox.Text, AvgColorRedAvgLabel.Text)
    End Sub

    Private Sub AvgColorRedStdDivLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles AvgColorRedStdDivLinkLabel.LinkClicked
        ' Red standard deviation. The handler adds nothing of its own; all formatting happens in
        ' ExecuteGetToolPropertyCommand.
        ExecuteGetToolPropertyCommand(AvgColorGetRedStdDivLabel.Text, AvgColorRedStdDivTextBox.Text, AvgColorRedStdDivLabel.Text)
    End Sub

    Private Sub AvgColorGreenAvgLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles AvgColorGreenAvgLinkLabel.LinkClicked
        ' Green average, same triple pattern as red.
        ExecuteGetToolPropertyCommand(AvgColorGetGreenAvgLabel.Text, AvgColorGreenAvgTextBox.Text, AvgColorGreenAvgLabel.Text)
    End Sub

    Private Sub AvgColorGreenStdDivLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles AvgColorGreenStdDivLinkLabel.LinkClicked
        ExecuteGetToolPropertyCommand(AvgColorGetGreenStdDivLabel.Text, AvgColorGreenStdDivTextBox.Text, AvgColorGreenStdDivLabel.Text)
    End Sub

    Private Sub AvgColorBlueAvgLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles AvgColorBlueAvgLinkLabel.LinkClicked
        ' Blue average. Each channel's name box is read on its own, so the boxes may name
        ' different tools.
        ExecuteGetToolPropertyCommand(AvgColorGetBlueAvgLabel.Text, AvgColorBlueAvgTextBox.Text, AvgColorBlueAvgLabel.Text)
    End Sub

    Private Sub AvgColorBlueStdDivLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles AvgColorBlueStdDivLinkLabel.LinkClicked
        ExecuteGetToolPropertyCommand(AvgColorGetBlueStdDivLabel.Text, AvgColorBlueStdDivTextBox.Text, AvgColorBlueStdDivLabel.Text)
    End Sub

    Private Sub AvgColorHueAvgLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles AvgColorHueAvgLinkLabel.LinkClicked
        ' Hue average. It follows the same pairing as the RGB channels.
        ExecuteGetToolPropertyCommand(AvgColorGetHueAvgLabel.Text, AvgColorHueAvgTextBox.Text, AvgColorHueAvgLabel.Text)
    End Sub

    Private Sub AvgColorHueStdDivLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles AvgColorHueStdDivLinkLabel.LinkClicked
        ExecuteGetToolPropertyCommand(AvgColorGetHueStdDivLabel.Text, AvgColorHueStdDivTextBox.Text, AvgColorHueStdDivLabel.Text)
    End Sub

    Private Sub AvgColorSatAvgLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles AvgColorSatAvgLinkLabel.LinkClicked
        ' Saturation average query for the average-colour tool.
        ExecuteGetToolPropertyCommand(AvgColorGetSatAvgLabel.Text, AvgColorSatAvgTextBox.Text, AvgColorSatAvgLabel.Text)
    End Sub

    Private Sub AvgColorSatStdDivLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles AvgColorSatStdDivLinkLabel.LinkClicked
        ExecuteGetToolPropertyCommand(AvgColorGetSatStdDivLabel.Text, AvgColorSatStdDivTextBox.Text, AvgColorSatStdDivLabel.Text)
    End Sub

    Private Sub AvgColorIntAvgLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles AvgColorIntAvgLinkLabel.LinkClicked
        ' Intensity average, the last channel in the average-colour group. Its standard-deviation
        ' partner follows.
        ExecuteGetToolPropertyCommand(AvgColorGetIntAvgLabel.Text, AvgColorIntAvgTextBox.Text, AvgColorIntAvgLabel.Text)
    End Sub

    Private Sub AvgColorIntStdDivLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles AvgColorIntStdDivLinkLabel.LinkClicked
        ExecuteGetToolPropertyCommand(AvgColorGetIntStdDivLabel.Text, AvgColorIntStdDivTextBox.Text, AvgColorIntStdDivLabel.Text)
    End Sub

    'Histogram Average Color Tool Link Labels
    Private Sub HisAvgClrMinRedAvgLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HisAvgClrMinRedAvgLinkLabel.LinkClicked
        ' Histogram average-colour links cover, for each channel, a minimum and a maximum of both
        ' the average and the standard deviation, four links per channel. This one asks for the
        ' minimum red average.
        ExecuteGetToolPropertyCommand(HisAvgClrGetMinRedAvgLabel.Text, HisAvgClrMinRedAvgTextBox.Text, HisAvgClrMinRedAvgLabel.Text)
    End Sub

    Private Sub HisAvgClrMaxRedAvgLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HisAvgClrMaxRedAvgLinkLabel.LinkClicked
        ' Maximum red average. Every histogram link passes its own command label, so no two links
        ' can share command text by accident.
        ExecuteGetToolPropertyCommand(HisAvgClrGetMaxRedAvgLabel.Text, HisAvgClrMaxRedAvgTextBox.Text, HisAvgClrMaxRedAvgLabel.Text)
    End Sub

    Private Sub HisAvgClrMinRedSDLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HisAvgClrMinRedSDLinkLabel.LinkClicked
        ' Minimum red standard deviation for the histogram average-colour tool.
        ExecuteGetToolPropertyCommand(HisAvgClrGetMinRedSDLabel.Text, HisAvgClrMinRedSDTextBox.Text, HisAvgClrMinRedSDLabel.Text)
    End Sub

    Private Sub HisAvgClrMaxRedSDLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HisAvgClrMaxRedSDLinkLabel.LinkClicked
        ExecuteGetToolPropertyCommand(HisAvgClrGetMaxRedSDLabel.Text, HisAvgClrMaxRedSDTextBox.Text, HisAvgClrMaxRedSDLabel.Text)
    End Sub

    Private Sub HisAvgClrMinGrnAvgLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HisAvgClrMinGrnAvgLinkLabel.LinkClicked
        ' Green channel, minimum average. The four green links mirror the red ones.
        ExecuteGetToolPropertyCommand(HisAvgClrGetMinGrnAvgLabel.Text, HisAvgClrMinGrnAvgTextBox.Text, HisAvgClrMinGrnAvgLabel.Text)
    End Sub
    Private Sub HisAvgClrMaxGrnAvgLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HisAvgClrMaxGrnAvgLinkLabel.LinkClicked
        ExecuteGetToolPropertyCommand(HisAvgClrGetMaxGrnAvgLabel.Text, HisAvgClrMaxGrnAvgTextBox.Text, HisAvgClrMaxGrnAvgLabel.Text)
    End Sub

    Private Sub HisAvgClrMinGrnSDLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HisAvgClrMinGrnSDLinkLabel.LinkClicked
        ExecuteGetToolPropertyCommand(HisAvgClrGetMinGrnSDLabel.Text, HisAvgClrMinGrnSDTextBox.Text, HisAvgClrMinGrnSDLabel.Text)
    End Sub

    Private Sub HisAvgClrMaxGrnSDLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HisAvgClrMaxGrnSDLinkLabel.LinkClicked
        ExecuteGetToolPropertyCommand(HisAvgClrGetMaxGrnSDLabel.Text, HisAvgClrMaxGrnSDTextBox.Text, HisAvgClrMaxGrnSDLabel.Text)
    End Sub

    Private Sub HisAvgClrMinBlueAvgLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HisAvgClrMinBlueAvgLinkLabel.LinkClicked
        ' Blue channel, minimum average. The group order is min/max average, then min/max standard
        ' deviation.
        ExecuteGetToolPropertyCommand(HisAvgClrGetMinBlueAvgLabel.Text, HisAvgClrMinBlueAvgTextBox.Text, HisAvgClrMinBlueAvgLabel.Text)
    End Sub

    Private Sub HisAvgClrMaxBlueAvgLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HisAvgClrMaxBlueAvgLinkLabel.LinkClicked
        ExecuteGetToolPropertyCommand(HisAvgClrGetMaxBlueAvgLabel.Text, HisAvgClrMaxBlueAvgTextBox.Text, HisAvgClrMaxBlueAvgLabel.Text)
    End Sub

    Private Sub HisAvgClrMinBlueSDLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HisAvgClrMinBlueSDLinkLabel.LinkClicked
        ExecuteGetToolPropertyCommand(HisAvgClrGetMinBlueSDLabel.Text, HisAvgClrMinBlueSDTextBox.Text, HisAvgClrMinBlueSDLabel.Text)
    End Sub

    Private Sub HisAvgClrMaxBlueSDLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HisAvgClrMaxBlueSDLinkLabel.LinkClicked
        ExecuteGetToolPropertyCommand(HisAvgClrGetMaxBlueSDLabel.Text, HisAvgClrMaxBlueSDTextBox.Text, HisAvgClrMaxBlueSDLabel.Text)
    End Sub

    Private Sub HisAvgClrMinHueAvgLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HisAvgClrMinHueAvgLinkLabel.LinkClicked
        ' Hue channel, minimum average, with the same four-link layout.
        ExecuteGetToolPropertyCommand(HisAvgClrGetMinHueAvgLabel.Text, HisAvgClrMinHueAvgTextBox.Text, HisAvgClrMinHueAvgLabel.Text)
    End Sub

    Private Sub HisAvgClrMaxHueAvgLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HisAvgClrMaxHueAvgLinkLabel.LinkClicked
        ExecuteGetToolPropertyCommand(HisAvgClrGetMaxHueAvgLabel.Text, HisAvgClrMaxHueAvgTextBox.Text, HisAvgClrMaxHueAvgLabel.Text)
    End Sub

    Private Sub HisAvgClrMinHueSDLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HisAvgClrMinHueSDLinkLabel.LinkClicked
        ExecuteGetToolPropertyCommand(HisAvgClrGetMinHueSDLabel.Text, HisAvgClrMinHueSDTextBox.Text, HisAvgClrMinHueSDLabel.Text)
    End Sub


    Private Sub HisAvgClrMaxHueSDLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HisAvgClrMaxHueSDLinkLabel.LinkClicked
        ExecuteGetToolPropertyCommand(HisAvgClrGetMaxHueSDLabel.Text, HisAvgClrMaxHueSDTextBox.Text, HisAvgClrMaxHueSDLabel.Text)
    End Sub

    Private Sub HisAvgClrMinSatAvgLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HisAvgClrMinSatAvgLinkLabel.LinkClicked
        ' Saturation channel, minimum average.
        ExecuteGetToolPropertyCommand(HisAvgClrGetMinSatAvgLabel.Text, HisAvgClrMinSatAvgTextBox.Text, HisAvgClrMinSatAvgLabel.Text)
    End Sub

    Private Sub HisAvgClrMaxSatAvgLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HisAvgClrMaxSatAvgLinkLabel.LinkClicked
        ExecuteGetToolPropertyCommand(HisAvgClrGetMaxSatAvgLabel.Text, HisAvgClrMaxSatAvgTextBox.Text, HisAvgClrMaxSatAvgLabel.Text)
    End Sub

    Private Sub HisAvgClrMinSatSDLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HisAvgClrMinSatSDLinkLabel.LinkClicked
        ExecuteGetToolPropertyCommand(HisAvgClrGetMinSatSDLabel.Text, HisAvgClrMinSatSDTextBox.Text, HisAvgClrMinSatSDLabel.Text)
    End Sub

    Private Sub HisAvgClrMaxSatSDLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HisAvgClrMaxSatSDLinkLabel.LinkClicked
        ExecuteGetToolPropertyCommand(HisAvgClrGetMaxSatSDLabel.Text, HisAvgClrMaxSatSDTextBox.Text, HisAvgClrMaxSatSDLabel.Text)
    End Sub

    Private Sub HisAvgClrMinIntAvgLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HisAvgClrMinIntAvgLinkLabel.LinkClicked
        ' Intensity channel, minimum average. It begins the last four-link group.
        ExecuteGetToolPropertyCommand(HisAvgClrGetMinIntAvgLabel.Text, HisAvgClrMinIntAvgTextBox.Text, HisAvgClrMinIntAvgLabel.Text)
    End Sub

    Private Sub HisAvgClrMaxIntAvgLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HisAvgClrMaxIntAvgLinkLabel.LinkClicked
        ExecuteGetToolPropertyCommand(HisAvgClrGetMaxIntAvgLabel.Text, HisAvgClrMaxIntAvgTextBox.Text, HisAvgClrMaxIntAvgLabel.Text)
    End Sub

    Private Sub HisAvgClrMinIntSDLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HisAvgClrMinIntSDLinkLabel.LinkClicked
        ExecuteGetToolPropertyCommand(HisAvgClrGetMinIntSDLabel.Text, HisAvgClrMinIntSDTextBox.Text, HisAvgClrMinIntSDLabel.Text)
    End Sub

    Private Sub HisAvgClrMaxIntSDLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HisAvgClrMaxIntSDLinkLabel.LinkClicked
        ' Maximum intensity standard deviation, the final histogram average-colour query.
        ExecuteGetToolPropertyCommand(HisAvgClrGetMaxIntSDLabel.Text, HisAvgClrMaxIntSDTextBox.Text, HisAvgClrMaxIntSDLabel.Text)
    End Sub

    'Histogram Color Compare Tool Link Labels
    Private Sub HistColCmpMinPercentLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HistColCmpMinPercentLinkLabel.LinkClicked
        ' Histogram colour-compare minimum-percent query. Minimum and maximum links each read
        ' their own name box.
        ExecuteGetToolPropertyCommand(HistColCmpGetMinPercentLabel.Text, HistColCmpMinPercentTextBox.Text, HistColCmpMinPercentLabel.Text)
    End Sub

    Private Sub HistColCmpMaxPercentLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HistColCmpMaxPercentLinkLabel.LinkClicked
        ' Maximum-percent query for the histogram colour-compare tool.
        ExecuteGetToolPropertyCommand(HistColCmpGetMaxPercentLabel.Text, HistColCmpMaxPercentTextBox.Text, HistColCmpMaxPercentLabel.Text)
    End Sub

    Private Sub HistColCmpMinIntensityLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HistColCmpMinIntensityLinkLabel.LinkClicked
        ' Minimum-intensity query for the histogram colour-compare tool.
        ExecuteGetToolPropertyCommand(HistColCmpGetMinIntensityLabel.Text, HistColCmpMinIntensityTextBox.Text, HistColCmpMinIntensityLabel.Text)
    End Sub

    Private Sub HistColCmpMaxIntensityLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HistColCmpMaxIntensityLinkLabel.LinkClicked
        ExecuteGetToolPropertyCommand(HistColCmpGetMaxIntensityLabel.Text, HistColCmpMaxIntensityTextBox.Text, HistColCmpMaxIntensityLabel.Text)
    End Sub

    'Histogram Color Area Compare Tool Link Labels
    Private Sub HistColAreaMinCountLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HistColAreaMinCountLinkLabel.LinkClicked
        ' Histogram colour-area minimum-count query. Count and area each have min and max links
        ' built the same way.
        ExecuteGetToolPropertyCommand(HistColAreaGetMinCountLabel.Text, HistColAreaMinCountTextBox.Text, HistColAreaMinCountLabel.Text)
    End Sub

    Private Sub HistColAreaMaxCountLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HistColAreaMaxCountLinkLabel.LinkClicked
        ExecuteGetToolPropertyCommand(HistColAreaGetMaxCountLabel.Text, HistColAreaMaxCountTextBox.Text, HistColAreaMaxCountLabel.Text)
    End Sub
    Private Sub HistColAreaMinAreaLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HistColAreaMinAreaLinkLabel.LinkClicked
        ' Minimum-area query. It reads HistColAreaMinAreaTextBox for the optional tool name.
        ExecuteGetToolPropertyCommand(HistColAreaGetMinAreaLabel.Text, HistColAreaMinAreaTextBox.Text, HistColAreaMinAreaLabel.Text)
    End Sub

    Private Sub HistColAreaMaxAreaLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HistColAreaMaxAreaLinkLabel.LinkClicked
        ' Maximum-area query, the last link handler. As with the others, a blank name box sends
        ' the command without brackets.
        ExecuteGetToolPropertyCommand(HistColAreaGetMaxAreaLabel.Text, HistColAreaMaxAreaTextBox.Text, HistColAreaMaxAreaLabel.Text)
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even if disposing the component container
        ' throws.
        Try
            ' The components container is released only on an explicit dispose (disposing True)
            ' and only when it was created. On the finalizer path only the base class cleanup
            ' runs.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

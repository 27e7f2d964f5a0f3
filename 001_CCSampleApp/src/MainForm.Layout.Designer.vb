Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
        'It can be modified using the Windows Form Designer.  
        'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ConnectSerialButton = New System.Windows.Forms.Button
        Me.DisconnectButton = New System.Windows.Forms.Button
        Me.CommandTabControl = New System.Windows.Forms.TabControl
        Me.CommandHelpTab = New System.Windows.Forms.TabPage
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.CommandInfoTab = New System.Windows.Forms.TabPage
        Me.Label22 = New System.Windows.Forms.Label
        Me.LabelGetInfoRemoteModelNumber = New System.Windows.Forms.Label
        Me.LinkGetInfoRemoteModelNumber = New System.Windows.Forms.LinkLabel
        Me.Label20 = New System.Windows.Forms.Label
        Me.LabelGetInfoRemoteSerialNumber = New System.Windows.Forms.Label
        Me.LinkGetInfoRemoteSerialNumber = New System.Windows.Forms.LinkLabel
        Me.Label15 = New System.Windows.Forms.Label
        Me.LabelGetInfoRemoteConnected = New System.Windows.Forms.Label
        Me.LinkGetInfoRemoteConnected = New System.Windows.Forms.LinkLabel
        Me.Label13 = New System.Windows.Forms.Label
        Me.LabelGetInfoHourCount = New System.Windows.Forms.Label
        Me.LinkGetInfoHourCount = New System.Windows.Forms.LinkLabel
        Me.Label11 = New System.Windows.Forms.Label
        Me.LabelGetInfoUpTimer = New System.Windows.Forms.Label
        Me.LinkGetInfoUpTimer = New System.Windows.Forms.LinkLabel
        Me.Label9 = New System.Windows.Forms.Label
        Me.LabelGetInfoName = New System.Windows.Forms.Label
        Me.LinkGetInfoName = New System.Windows.Forms.LinkLabel
        Me.Label7 = New System.Windows.Forms.Label
        Me.LabelGetInfoBootNumber = New System.Windows.Forms.Label
        Me.LinkGetInfoBootNumber = New System.Windows.Forms.LinkLabel
        Me.Label5 = New System.Windows.Forms.Label
        Me.LabelGetInfoSerialNumber = New System.Windows.Forms.Label
        Me.LinkGetInfoSerialNumber = New System.Windows.Forms.LinkLabel
        Me.Label3 = New System.Windows.Forms.Label
        Me.LabelGetInfoFirmwareVersion = New System.Windows.Forms.Label
        Me.LinkGetInfoFirmwareVersion = New System.Windows.Forms.LinkLabel
        Me.Label2 = New System.Windows.Forms.Label
        Me.LabelGetInfoModelNumber = New System.Windows.Forms.Label
        Me.LinkGetInfoModelNumber = New System.Windows.Forms.LinkLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.LabelGetInfoCompanyName = New System.Windows.Forms.Label
        Me.LinkGetInfoCompanyName = New System.Windows.Forms.LinkLabel
        Me.CommandHistoryTab = New System.Windows.Forms.TabPage
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabHistoryMisc = New System.Windows.Forms.TabPage
        Me.LabelGetHistoryPassed = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.LabelDoHistoryClear = New System.Windows.Forms.Label
        Me.LinkDoHistoryClear = New System.Windows.Forms.LinkLabel
        Me.LinkGetHistoryPassed = New System.Windows.Forms.LinkLabel
        Me.LabelGetHistoryTotalFrames = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.LinkGetHistoryTotalFrames = New System.Windows.Forms.LinkLabel
        Me.LinkGetHistoryFailed = New System.Windows.Forms.LinkLabel
        Me.LabelGetHistoryFailed = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.LinkGetHistoryMissedTriggers = New System.Windows.Forms.LinkLabel
        Me.LabelGetHistoryMissedTriggers = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.LabelGetHistoryMaxInspectionTime = New System.Windows.Forms.Label
        Me.LinkGetHistoryMaxInspectionTime = New System.Windows.Forms.LinkLabel
        Me.LinkGetHistoryMinInspectionTime = New System.Windows.Forms.LinkLabel
        Me.Label34 = New System.Windows.Forms.Label
        Me.LabelGetHistoryMinInspectionTime = New System.Windows.Forms.Label
        Me.TabHistoryBarcode = New System.Windows.Forms.TabPage
        Me.LabelGetHistoryMinBarcodeCount = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.LinkGetHistoryMinBarcodeCount = New System.Windows.Forms.LinkLabel
        Me.LabelGetHistoryMaxBarcodeCount = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.LinkGetHistoryMaxBarcodeCount = New System.Windows.Forms.LinkLabel
        Me.TabHistoryArea = New System.Windows.Forms.TabPage
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.TextBoxAreaHistoryNameMaxArea = New System.Windows.Forms.TextBox
        Me.LabelHistoryMaxArea = New System.Windows.Forms.Label
        Me.TextBoxAreaHistoryNameMinArea = New System.Windows.Forms.TextBox
        Me.LabelHistoryMinArea = New System.Windows.Forms.Label
        Me.TextBoxAreaHistoryNameMaxCount = New System.Windows.Forms.TextBox
        Me.LabelHistoryMaxAreaCount = New System.Windows.Forms.Label
        Me.TextBoxAreaHistoryNameMinCount = New System.Windows.Forms.TextBox
        Me.LabelHistoryMinAreaCount = New System.Windows.Forms.Label
        Me.LabelGetAreaHistory3 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.LinkGetHistoryMinAreaRange = New System.Windows.Forms.LinkLabel
        Me.LabelGetAreaHistory4 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.LinkGetHistoryMaxAreaRange = New System.Windows.Forms.LinkLabel
        Me.LabelGetAreaHistory1 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.LinkGetHistoryMinAreaCount = New System.Windows.Forms.LinkLabel
        Me.LabelGetAreaHistory2 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.LinkGetHistoryMaxAreaCount = New System.Windows.Forms.LinkLabel
        Me.TabHistoryBlemish = New System.Windows.Forms.TabPage
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.TextBoxBlemishHistoryNameMaxEdgeLength = New System.Windows.Forms.TextBox
        Me.LabelBlemishHistoryMaxEdgeLength = New System.Windows.Forms.Label
        Me.TextBoxBlemishHistoryNameMinEdgeLength = New System.Windows.Forms.TextBox
        Me.LabelBlemishHistoryMinEdgeLength = New System.Windows.Forms.Label
        Me.TextBoxBlemishHistoryNameMaxCount = New System.Windows.Forms.TextBox
        Me.LabelBlemishHistoryMaxCount = New System.Windows.Forms.Label
        Me.TextBoxBlemishHistoryNameMinCount = New System.Windows.Forms.TextBox
        Me.LabelBlemishHistoryMinCount = New System.Windows.Forms.Label
        Me.LabelGetBlemishHistory3 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.LinkGetHistoryMinBlemishEdgeLength = New System.Windows.Forms.LinkLabel
        Me.LabelGetBlemishHistory4 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.LinkGetHistoryMaxBlemishEdgeLength = New System.Windows.Forms.LinkLabel
        Me.LabelGetBlemishHistory1 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.LinkGetHistoryMinBlemishCount = New System.Windows.Forms.LinkLabel
        Me.LabelGetBlemishHistory2 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.LinkGetHistoryMaxBlemishCount = New System.Windows.Forms.LinkLabel
        Me.TabHistoryMatch = New System.Windows.Forms.TabPage
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.TextBoxMatchHistoryNameMaxPercent = New System.Windows.Forms.TextBox
        Me.LabelMatchHistoryMaxPercent = New System.Windows.Forms.Label
        Me.TextBoxMatchHistoryNameMinPercent = New System.Windows.Forms.TextBox
        Me.LabelMatchHistoryMinPercent = New System.Windows.Forms.Label
        Me.TextBoxMatchHistoryNameMaxCount = New System.Windows.Forms.TextBox
        Me.LabelMatchHistoryMaxCount = New System.Windows.Forms.Label
        Me.TextBoxMatchHistoryNameMinCount = New System.Windows.Forms.TextBox
        Me.LabelMatchHistoryMinCount = New System.Windows.Forms.Label
        Me.LabelGetMatchHistory3 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.LinkGetHistoryMinMatchPercent = New System.Windows.Forms.LinkLabel
        Me.LabelGetMatchHistory4 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.LinkGetHistoryMaxMatchPercent = New System.Windows.Forms.LinkLabel
        Me.LabelGetMatchHistory1 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.LinkGetHistoryMinMatchCount = New System.Windows.Forms.LinkLabel
        Me.LabelGetMatchHistory2 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.LinkGetHistoryMaxMatchCount = New System.Windows.Forms.LinkLabel
        Me.TabHistorySort = New System.Windows.Forms.TabPage
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.TextBoxSortHistoryNameMaxPercent = New System.Windows.Forms.TextBox
        Me.Label136 = New System.Windows.Forms.Label
        Me.LabelSortHistoryMaxPercent = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.TextBoxSortHistoryNameMinPercent = New System.Windows.Forms.TextBox
        Me.LabelSortHistoryMinPercent = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.TextBoxSortHistoryNameMaxCount = New System.Windows.Forms.TextBox
        Me.LabelSortHistoryMaxCount = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.TextBoxSortHistoryNameMinCount = New System.Windows.Forms.TextBox
        Me.LabelSortHistoryMinCount = New System.Windows.Forms.Label
        Me.LabelGetSortHistory3 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.LinkGetHistoryMinSortPercent = New System.Windows.Forms.LinkLabel
        Me.LabelGetSortHistory4 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.LinkGetHistoryMaxSortPercent = New System.Windows.Forms.LinkLabel
        Me.LabelGetSortHistory1 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.LinkGetHistoryMinSortCount = New System.Windows.Forms.LinkLabel
        Me.LabelGetSortHistory2 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.LinkGetHistoryMaxSortCount = New System.Windows.Forms.LinkLabel
        Me.TabHistoryAvgColor = New System.Windows.Forms.TabPage
        Me.HisAvgClrMaxIntSDLabel = New System.Windows.Forms.Label
        Me.Label336 = New System.Windows.Forms.Label
        Me.HisAvgClrMaxIntSDTextBox = New System.Windows.Forms.TextBox
        Me.Label337 = New System.Windows.Forms.Label
        Me.HisAvgClrGetMaxIntSDLabel = New System.Windows.Forms.Label
        Me.Label339 = New System.Windows.Forms.Label
        Me.HisAvgClrMaxIntSDLinkLabel = New System.Windows.Forms.LinkLabel
        Me.HisAvgClrMinIntSDLabel = New System.Windows.Forms.Label
        Me.Label331 = New System.Windows.Forms.Label
        Me.HisAvgClrMinIntSDTextBox = New System.Windows.Forms.TextBox
        Me.Label332 = New System.Windows.Forms.Label
        Me.HisAvgClrGetMinIntSDLabel = New System.Windows.Forms.Label
        Me.Label334 = New System.Windows.Forms.Label
        Me.HisAvgClrMinIntSDLinkLabel = New System.Windows.Forms.LinkLabel
        Me.HisAvgClrMaxIntAvgLabel = New System.Windows.Forms.Label
        Me.Label326 = New System.Windows.Forms.Label
        Me.HisAvgClrMaxIntAvgTextBox = New System.Windows.Forms.TextBox
        Me.Label327 = New System.Windows.Forms.Label
        Me.HisAvgClrGetMaxIntAvgLabel = New System.Windows.Forms.Label
        Me.Label329 = New System.Windows.Forms.Label
        Me.HisAvgClrMaxIntAvgLinkLabel = New System.Windows.Forms.LinkLabel
        Me.HisAvgClrMinIntAvgLabel = New System.Windows.Forms.Label
        Me.Label321 = New System.Windows.Forms.Label
        Me.HisAvgClrMinIntAvgTextBox = New System.Windows.Forms.TextBox
        Me.Label322 = New System.Windows.Forms.Label
        Me.HisAvgClrGetMinIntAvgLabel = New System.Windows.Forms.Label
        Me.Label324 = New System.Windows.Forms.Label
        Me.HisAvgClrMinIntAvgLinkLabel = New System.Windows.Forms.LinkLabel
        Me.HisAvgClrMaxSatSDLabel = New System.Windows.Forms.Label
        Me.Label316 = New System.Windows.Forms.Label
        Me.HisAvgClrMaxSatSDTextBox = New System.Windows.Forms.TextBox
        Me.Label317 = New System.Windows.Forms.Label
        Me.HisAvgClrGetMaxSatSDLabel = New System.Windows.Forms.Label
        Me.Label319 = New System.Windows.Forms.Label
        Me.HisAvgClrMaxSatSDLinkLabel = New System.Windows.Forms.LinkLabel
        Me.HisAvgClrMinSatSDLabel = New System.Windows.Forms.Label
        Me.Label311 = New System.Windows.Forms.Label
        Me.HisAvgClrMinSatSDTextBox = New System.Windows.Forms.TextBox
        Me.Label312 = New System.Windows.Forms.Label
        Me.HisAvgClrGetMinSatSDLabel = New System.Windows.Forms.Label
        Me.Label314 = New System.Windows.Forms.Label
        Me.HisAvgClrMinSatSDLinkLabel = New System.Windows.Forms.LinkLabel
        Me.HisAvgClrMaxSatAvgLabel = New System.Windows.Forms.Label
        Me.Label306 = New System.Windows.Forms.Label
        Me.HisAvgClrMaxSatAvgTextBox = New System.Windows.Forms.TextBox
        Me.Label307 = New System.Windows.Forms.Label
        Me.HisAvgClrGetMaxSatAvgLabel = New System.Windows.Forms.Label
        Me.Label309 = New System.Windows.Forms.Label
        Me.HisAvgClrMaxSatAvgLinkLabel = New System.Windows.Forms.LinkLabel
        Me.HisAvgClrMinSatAvgLabel = New System.Windows.Forms.Label
        Me.Label301 = New System.Windows.Forms.Label
        Me.HisAvgClrMinSatAvgTextBox = New System.Windows.Forms.TextBox
        Me.Label302 = New System.Windows.Forms.Label
        Me.HisAvgClrGetMinSatAvgLabel = New System.Windows.Forms.Label
        Me.Label304 = New System.Windows.Forms.Label
        Me.HisAvgClrMinSatAvgLinkLabel = New System.Windows.Forms.LinkLabel
        Me.HisAvgClrMaxHueSDLabel = New System.Windows.Forms.Label
        Me.Label296 = New System.Windows.Forms.Label
        Me.HisAvgClrMaxHueSDTextBox = New System.Windows.Forms.TextBox
        Me.Label297 = New System.Windows.Forms.Label
        Me.HisAvgClrGetMaxHueSDLabel = New System.Windows.Forms.Label
        Me.Label299 = New System.Windows.Forms.Label
        Me.HisAvgClrMaxHueSDLinkLabel = New System.Windows.Forms.LinkLabel
        Me.HisAvgClrMinHueSDLabel = New System.Windows.Forms.Label
        Me.Label291 = New System.Windows.Forms.Label
        Me.HisAvgClrMinHueSDTextBox = New System.Windows.Forms.TextBox
        Me.Label292 = New System.Windows.Forms.Label
        Me.HisAvgClrGetMinHueSDLabel = New System.Windows.Forms.Label
        Me.Label294 = New System.Windows.Forms.Label
        Me.HisAvgClrMinHueSDLinkLabel = New System.Windows.Forms.LinkLabel
        Me.HisAvgClrMaxHueAvgLabel = New System.Windows.Forms.Label
        Me.Label286 = New System.Windows.Forms.Label
        Me.HisAvgClrMaxHueAvgTextBox = New System.Windows.Forms.TextBox
        Me.Label287 = New System.Windows.Forms.Label
        Me.HisAvgClrGetMaxHueAvgLabel = New System.Windows.Forms.Label
        Me.Label289 = New System.Windows.Forms.Label
        Me.HisAvgClrMaxHueAvgLinkLabel = New System.Windows.Forms.LinkLabel
        Me.HisAvgClrMinHueAvgLabel = New System.Windows.Forms.Label
        Me.Label281 = New System.Windows.Forms.Label
        Me.HisAvgClrMinHueAvgTextBox = New System.Windows.Forms.TextBox
        Me.Label282 = New System.Windows.Forms.Label
        Me.HisAvgClrGetMinHueAvgLabel = New System.Windows.Forms.Label
        Me.Label284 = New System.Windows.Forms.Label
        Me.HisAvgClrMinHueAvgLinkLabel = New System.Windows.Forms.LinkLabel
        Me.HisAvgClrMaxBlueSDLabel = New System.Windows.Forms.Label
        Me.Label276 = New System.Windows.Forms.Label
        Me.HisAvgClrMaxBlueSDTextBox = New System.Windows.Forms.TextBox
        Me.Label277 = New System.Windows.Forms.Label
        Me.HisAvgClrGetMaxBlueSDLabel = New System.Windows.Forms.Label
        Me.Label279 = New System.Windows.Forms.Label
        Me.HisAvgClrMaxBlueSDLinkLabel = New System.Windows.Forms.LinkLabel
        Me.HisAvgClrMinBlueSDLabel = New System.Windows.Forms.Label
        Me.Label271 = New System.Windows.Forms.Label
        Me.HisAvgClrMinBlueSDTextBox = New System.Windows.Forms.TextBox
        Me.Label272 = New System.Windows.Forms.Label
        Me.HisAvgClrGetMinBlueSDLabel = New System.Windows.Forms.Label
        Me.Label274 = New System.Windows.Forms.Label
        Me.HisAvgClrMinBlueSDLinkLabel = New System.Windows.Forms.LinkLabel
        Me.HisAvgClrMaxBlueAvgLabel = New System.Windows.Forms.Label
        Me.Label266 = New System.Windows.Forms.Label
        Me.HisAvgClrMaxBlueAvgTextBox = New System.Windows.Forms.TextBox
        Me.Label267 = New System.Windows.Forms.Label
        Me.HisAvgClrGetMaxBlueAvgLabel = New System.Windows.Forms.Label
        Me.Label269 = New System.Windows.Forms.Label
        Me.HisAvgClrMaxBlueAvgLinkLabel = New System.Windows.Forms.LinkLabel
        Me.HisAvgClrMinBlueAvgLabel = New System.Windows.Forms.Label
        Me.Label261 = New System.Windows.Forms.Label
        Me.HisAvgClrMinBlueAvgTextBox = New System.Windows.Forms.TextBox
        Me.Label262 = New System.Windows.Forms.Label
        Me.HisAvgClrGetMinBlueAvgLabel = New System.Windows.Forms.Label
        Me.Label264 = New System.Windows.Forms.Label
        Me.HisAvgClrMinBlueAvgLinkLabel = New System.Windows.Forms.LinkLabel
        Me.HisAvgClrMaxGrnSDLabel = New System.Windows.Forms.Label
        Me.Label256 = New System.Windows.Forms.Label
        Me.HisAvgClrMaxGrnSDTextBox = New System.Windows.Forms.TextBox
        Me.Label257 = New System.Windows.Forms.Label
        Me.HisAvgClrGetMaxGrnSDLabel = New System.Windows.Forms.Label
        Me.Label259 = New System.Windows.Forms.Label
        Me.HisAvgClrMaxGrnSDLinkLabel = New System.Windows.Forms.LinkLabel
        Me.HisAvgClrMinGrnSDLabel = New System.Windows.Forms.Label
        Me.Label247 = New System.Windows.Forms.Label
        Me.HisAvgClrMinGrnSDTextBox = New System.Windows.Forms.TextBox
        Me.Label249 = New System.Windows.Forms.Label
        Me.HisAvgClrGetMinGrnSDLabel = New System.Windows.Forms.Label
        Me.Label254 = New System.Windows.Forms.Label
        Me.HisAvgClrMinGrnSDLinkLabel = New System.Windows.Forms.LinkLabel
        Me.HisAvgClrMaxGrnAvgLabel = New System.Windows.Forms.Label
        Me.Label234 = New System.Windows.Forms.Label
        Me.HisAvgClrMaxGrnAvgTextBox = New System.Windows.Forms.TextBox
        Me.Label237 = New System.Windows.Forms.Label
        Me.HisAvgClrGetMaxGrnAvgLabel = New System.Windows.Forms.Label
        Me.Label242 = New System.Windows.Forms.Label
        Me.HisAvgClrMaxGrnAvgLinkLabel = New System.Windows.Forms.LinkLabel
        Me.HisAvgClrMinGrnAvgLabel = New System.Windows.Forms.Label
        Me.Label222 = New System.Windows.Forms.Label
        Me.HisAvgClrMinGrnAvgTextBox = New System.Windows.Forms.TextBox
        Me.Label224 = New System.Windows.Forms.Label
        Me.HisAvgClrGetMinGrnAvgLabel = New System.Windows.Forms.Label
        Me.Label229 = New System.Windows.Forms.Label
        Me.HisAvgClrMinGrnAvgLinkLabel = New System.Windows.Forms.LinkLabel
        Me.HisAvgClrMaxRedSDLabel = New System.Windows.Forms.Label
        Me.Label209 = New System.Windows.Forms.Label
        Me.HisAvgClrMaxRedSDTextBox = New System.Windows.Forms.TextBox
        Me.Label212 = New System.Windows.Forms.Label
        Me.HisAvgClrGetMaxRedSDLabel = New System.Windows.Forms.Label
        Me.Label217 = New System.Windows.Forms.Label
        Me.HisAvgClrMaxRedSDLinkLabel = New System.Windows.Forms.LinkLabel
        Me.HisAvgClrMinRedSDLabel = New System.Windows.Forms.Label
        Me.Label197 = New System.Windows.Forms.Label
        Me.HisAvgClrMinRedSDTextBox = New System.Windows.Forms.TextBox
        Me.Label199 = New System.Windows.Forms.Label
        Me.HisAvgClrGetMinRedSDLabel = New System.Windows.Forms.Label
        Me.Label204 = New System.Windows.Forms.Label
        Me.HisAvgClrMinRedSDLinkLabel = New System.Windows.Forms.LinkLabel
        Me.HisAvgClrMaxRedAvgLabel = New System.Windows.Forms.Label
        Me.Label184 = New System.Windows.Forms.Label
        Me.HisAvgClrMaxRedAvgTextBox = New System.Windows.Forms.TextBox
        Me.Label187 = New System.Windows.Forms.Label
        Me.HisAvgClrGetMaxRedAvgLabel = New System.Windows.Forms.Label
        Me.Label192 = New System.Windows.Forms.Label
        Me.HisAvgClrMaxRedAvgLinkLabel = New System.Windows.Forms.LinkLabel
        Me.HisAvgClrMinRedAvgLabel = New System.Windows.Forms.Label
        Me.Label173 = New System.Windows.Forms.Label
        Me.HisAvgClrMinRedAvgTextBox = New System.Windows.Forms.TextBox
        Me.Label174 = New System.Windows.Forms.Label
        Me.HisAvgClrGetMinRedAvgLabel = New System.Windows.Forms.Label
        Me.Label179 = New System.Windows.Forms.Label
        Me.HisAvgClrMinRedAvgLinkLabel = New System.Windows.Forms.LinkLabel
        Me.TabHistoryColorCmp = New System.Windows.Forms.TabPage
        Me.HistColCmpMaxIntensityLabel = New System.Windows.Forms.Label
        Me.Label260 = New System.Windows.Forms.Label
        Me.HistColCmpMaxIntensityTextBox = New System.Windows.Forms.TextBox
        Me.Label263 = New System.Windows.Forms.Label
        Me.HistColCmpGetMaxIntensityLabel = New System.Windows.Forms.Label
        Me.Label268 = New System.Windows.Forms.Label
        Me.HistColCmpMaxIntensityLinkLabel = New System.Windows.Forms.LinkLabel
        Me.HistColCmpMinIntensityLabel = New System.Windows.Forms.Label
        Me.Label239 = New System.Windows.Forms.Label
        Me.HistColCmpMinIntensityTextBox = New System.Windows.Forms.TextBox
        Me.Label244 = New System.Windows.Forms.Label
        Me.HistColCmpGetMinIntensityLabel = New System.Windows.Forms.Label
        Me.Label255 = New System.Windows.Forms.Label
        Me.HistColCmpMinIntensityLinkLabel = New System.Windows.Forms.LinkLabel
        Me.HistColCmpMaxPercentLabel = New System.Windows.Forms.Label
        Me.Label207 = New System.Windows.Forms.Label
        Me.HistColCmpMaxPercentTextBox = New System.Windows.Forms.TextBox
        Me.Label214 = New System.Windows.Forms.Label
        Me.HistColCmpGetMaxPercentLabel = New System.Windows.Forms.Label
        Me.Label227 = New System.Windows.Forms.Label
        Me.HistColCmpMaxPercentLinkLabel = New System.Windows.Forms.LinkLabel
        Me.HistColCmpMinPercentLabel = New System.Windows.Forms.Label
        Me.Label177 = New System.Windows.Forms.Label
        Me.HistColCmpMinPercentTextBox = New System.Windows.Forms.TextBox
        Me.Label182 = New System.Windows.Forms.Label
        Me.HistColCmpGetMinPercentLabel = New System.Windows.Forms.Label
        Me.Label194 = New System.Windows.Forms.Label
        Me.HistColCmpMinPercentLinkLabel = New System.Windows.Forms.LinkLabel
        Me.TabHistoryColorArea = New System.Windows.Forms.TabPage
        Me.HistColAreaMaxAreaLabel = New System.Windows.Forms.Label
        Me.Label290 = New System.Windows.Forms.Label
        Me.HistColAreaMaxAreaTextBox = New System.Windows.Forms.TextBox
        Me.Label293 = New System.Windows.Forms.Label
        Me.HistColAreaGetMaxAreaLabel = New System.Windows.Forms.Label
        Me.Label298 = New System.Windows.Forms.Label
        Me.HistColAreaMaxAreaLinkLabel = New System.Windows.Forms.LinkLabel
        Me.HistColAreaMinAreaLabel = New System.Windows.Forms.Label
        Me.Label278 = New System.Windows.Forms.Label
        Me.HistColAreaMinAreaTextBox = New System.Windows.Forms.TextBox
        Me.Label280 = New System.Windows.Forms.Label
        Me.HistColAreaGetMinAreaLabel = New System.Windows.Forms.Label
        Me.Label285 = New System.Windows.Forms.Label
        Me.HistColAreaMinAreaLinkLabel = New System.Windows.Forms.LinkLabel
        Me.HistColAreaMaxCountLabel = New System.Windows.Forms.Label
        Me.Label258 = New System.Windows.Forms.Label
        Me.HistColAreaMaxCountTextBox = New System.Windows.Forms.TextBox
        Me.Label265 = New System.Windows.Forms.Label
        Me.HistColAreaGetMaxCountLabel = New System.Windows.Forms.Label
        Me.Label273 = New System.Windows.Forms.Label
        Me.HistColAreaMaxCountLinkLabel = New System.Windows.Forms.LinkLabel
        Me.HistColAreaMinCountLabel = New System.Windows.Forms.Label
        Me.Label189 = New System.Windows.Forms.Label
        Me.HistColAreaMinCountTextBox = New System.Windows.Forms.TextBox
        Me.Label202 = New System.Windows.Forms.Label
        Me.HistColAreaGetMinCountLabel = New System.Windows.Forms.Label
        Me.Label232 = New System.Windows.Forms.Label
        Me.HistColAreaMinCountLinkLabel = New System.Windows.Forms.LinkLabel
        Me.CommandStatusTab = New System.Windows.Forms.TabPage
        Me.Label18 = New System.Windows.Forms.Label
        Me.LabelDoStatusClearSystemError = New System.Windows.Forms.Label
        Me.LinkDoStatusClearSystemError = New System.Windows.Forms.LinkLabel
        Me.Label21 = New System.Windows.Forms.Label
        Me.LabelGetStatusSystemError = New System.Windows.Forms.Label
        Me.LinkGetStatusSystemError = New System.Windows.Forms.LinkLabel
        Me.Label23 = New System.Windows.Forms.Label
        Me.LabelGetStatusReady = New System.Windows.Forms.Label
        Me.LinkGetStatusReady = New System.Windows.Forms.LinkLabel
        Me.CommandSystemTab = New System.Windows.Forms.TabPage
        Me.TextBoxSetGateway = New System.Windows.Forms.TextBox
        Me.TextBoxSetIPAddress = New System.Windows.Forms.TextBox
        Me.TextBoxSetSubnetMask = New System.Windows.Forms.TextBox
        Me.Label98 = New System.Windows.Forms.Label
        Me.LabelSetGateway = New System.Windows.Forms.Label
        Me.LinkSetGateway = New System.Windows.Forms.LinkLabel
        Me.Label102 = New System.Windows.Forms.Label
        Me.LabelSetSubnetMask = New System.Windows.Forms.Label
        Me.LinkSetSubnetMask = New System.Windows.Forms.LinkLabel
        Me.Label106 = New System.Windows.Forms.Label
        Me.LabelSetIPAddress = New System.Windows.Forms.Label
        Me.LinkSetIPAddress = New System.Windows.Forms.LinkLabel
        Me.Label94 = New System.Windows.Forms.Label
        Me.LabelGetGateway = New System.Windows.Forms.Label
        Me.LinkGetGateway = New System.Windows.Forms.LinkLabel
        Me.Label92 = New System.Windows.Forms.Label
        Me.LabelGetSubnetMask = New System.Windows.Forms.Label
        Me.LinkGetSubnetMask = New System.Windows.Forms.LinkLabel
        Me.Label26 = New System.Windows.Forms.Label
        Me.LabelGetIPAddress = New System.Windows.Forms.Label
        Me.LinkGetIPAddress = New System.Windows.Forms.LinkLabel
        Me.Label16 = New System.Windows.Forms.Label
        Me.LabelDoSystemReboot = New System.Windows.Forms.Label
        Me.LinkDoSystemReboot = New System.Windows.Forms.LinkLabel
        Me.Label19 = New System.Windows.Forms.Label
        Me.LabelDoSystemSave = New System.Windows.Forms.Label
        Me.LinkDoSystemSave = New System.Windows.Forms.LinkLabel
        Me.CommandImagerTab = New System.Windows.Forms.TabPage
        Me.ImagerExposureNumericBox = New System.Windows.Forms.NumericUpDown
        Me.ImagerGainNumericBox = New System.Windows.Forms.NumericUpDown
        Me.Label64 = New System.Windows.Forms.Label
        Me.LabelSetImagerExposure = New System.Windows.Forms.Label
        Me.LinkSetImagerExposure = New System.Windows.Forms.LinkLabel
        Me.Label66 = New System.Windows.Forms.Label
        Me.LabelGetImagerExposure = New System.Windows.Forms.Label
        Me.LinkGetImagerExposure = New System.Windows.Forms.LinkLabel
        Me.Label68 = New System.Windows.Forms.Label
        Me.LabelSetImagerGain = New System.Windows.Forms.Label
        Me.LinkSetImagerGain = New System.Windows.Forms.LinkLabel
        Me.Label70 = New System.Windows.Forms.Label
        Me.LabelGetImagerGain = New System.Windows.Forms.Label
        Me.LinkGetImagerGain = New System.Windows.Forms.LinkLabel
        Me.CommandTriggerTab = New System.Windows.Forms.TabPage
        Me.Label17 = New System.Windows.Forms.Label
        Me.LabelDoTriggerAbortGated = New System.Windows.Forms.Label
        Me.LinkDoTriggerAbortGated = New System.Windows.Forms.LinkLabel
        Me.Label14 = New System.Windows.Forms.Label
        Me.LabelDoTriggerGated = New System.Windows.Forms.Label
        Me.LinkDoTriggerGated = New System.Windows.Forms.LinkLabel
        Me.Label12 = New System.Windows.Forms.Label
        Me.LabelDoTrigger = New System.Windows.Forms.Label
        Me.LinkDoTrigger = New System.Windows.Forms.LinkLabel
        Me.TriggerModeComboBox = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.LabelSetTriggerMode = New System.Windows.Forms.Label
        Me.LinkSetTriggerMode = New System.Windows.Forms.LinkLabel
        Me.Label8 = New System.Windows.Forms.Label
        Me.LabelGetTriggerMode = New System.Windows.Forms.Label
        Me.LinkGetTriggerMode = New System.Windows.Forms.LinkLabel
        Me.CommandProductChangeTab = New System.Windows.Forms.TabPage
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.DoProductChangeTextBox = New System.Windows.Forms.TextBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.LabelDoProductChange = New System.Windows.Forms.Label
        Me.LinkDoProductChange = New System.Windows.Forms.LinkLabel
        Me.Label72 = New System.Windows.Forms.Label
        Me.LabelGetProductChangeInspectionNames = New System.Windows.Forms.Label
        Me.LinkGetProductChangeInspectionNames = New System.Windows.Forms.LinkLabel
        Me.CommandTeachTab = New System.Windows.Forms.TabPage
        Me.Label27 = New System.Windows.Forms.Label
        Me.LabelDoTeach = New System.Windows.Forms.Label
        Me.LinkDoTeach = New System.Windows.Forms.LinkLabel
        Me.CommandInspectionTab = New System.Windows.Forms.TabPage
        Me.Label67 = New System.Windows.Forms.Label
        Me.LabelGetInspectionName = New System.Windows.Forms.Label
        Me.LinkGetInspectionName = New System.Windows.Forms.LinkLabel
        Me.Label29 = New System.Windows.Forms.Label
        Me.LabelGetInspectionExecutionTime = New System.Windows.Forms.Label
        Me.LinkGetInspectionExecutionTime = New System.Windows.Forms.LinkLabel
        Me.Label33 = New System.Windows.Forms.Label
        Me.LabelGetInspectionFrameNumber = New System.Windows.Forms.Label
        Me.LinkGetInspectionFrameNumber = New System.Windows.Forms.LinkLabel
        Me.Label37 = New System.Windows.Forms.Label
        Me.LabelGetInspectionReadNoRead = New System.Windows.Forms.Label
        Me.LinkGetInspectionReadNoRead = New System.Windows.Forms.LinkLabel
        Me.Label41 = New System.Windows.Forms.Label
        Me.LabelGetInspectionStatus = New System.Windows.Forms.Label
        Me.LinkGetInspectionStatus = New System.Windows.Forms.LinkLabel
        Me.CommandToolsTab = New System.Windows.Forms.TabPage
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.ToolsBarcodeTab = New System.Windows.Forms.TabPage
        Me.LabelGetBCRResultCount = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.LinkGetBCRResultCount = New System.Windows.Forms.LinkLabel
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.BCRInputCompareMaskTextBox = New System.Windows.Forms.TextBox
        Me.LinkGetBCRResultData = New System.Windows.Forms.LinkLabel
        Me.Label48 = New System.Windows.Forms.Label
        Me.LabelGetBCRResultData = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.BCRInputCompareDataTextBox = New System.Windows.Forms.TextBox
        Me.LinkGetBCRResultType = New System.Windows.Forms.LinkLabel
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.LabelSetBCRInputCompareMask = New System.Windows.Forms.Label
        Me.LabelGetBCRResultType = New System.Windows.Forms.Label
        Me.LinkSetBCRInputCompareMask = New System.Windows.Forms.LinkLabel
        Me.LinkSetBCRInputBCRToolNameCompareMask = New System.Windows.Forms.LinkLabel
        Me.Label96 = New System.Windows.Forms.Label
        Me.LabelSetBCRInputBCRToolNameCompareMask = New System.Windows.Forms.Label
        Me.LabelGetBCRInputCompareData = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.LinkGetBCRInputCompareData = New System.Windows.Forms.LinkLabel
        Me.LabelGetBCRInputCompareMask = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.LinkGetBCRInputCompareMask = New System.Windows.Forms.LinkLabel
        Me.LinkSetBCRInputCompareData = New System.Windows.Forms.LinkLabel
        Me.Label45 = New System.Windows.Forms.Label
        Me.LabelSetBCRInputCompareData = New System.Windows.Forms.Label
        Me.ToolsAreaTab = New System.Windows.Forms.TabPage
        Me.Label144 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.TextBoxAreaResultMaxAreaToolName = New System.Windows.Forms.TextBox
        Me.TextBoxAreaResultMinAreaToolName = New System.Windows.Forms.TextBox
        Me.LabelGetAreaResult3 = New System.Windows.Forms.Label
        Me.LabelGetAreaResult2 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label142 = New System.Windows.Forms.Label
        Me.LabelArea_Result_MaxArea = New System.Windows.Forms.Label
        Me.LabelArea_Result_MinArea = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.TextBoxAreaResultCountToolName = New System.Windows.Forms.TextBox
        Me.LabelArea_Result_Count = New System.Windows.Forms.Label
        Me.LabelGetAreaResult1 = New System.Windows.Forms.Label
        Me.LinkGetAreaResultCount = New System.Windows.Forms.LinkLabel
        Me.Label74 = New System.Windows.Forms.Label
        Me.LinkGetAreaResultMinArea = New System.Windows.Forms.LinkLabel
        Me.Label76 = New System.Windows.Forms.Label
        Me.LinkGetAreaResultMaxArea = New System.Windows.Forms.LinkLabel
        Me.Label77 = New System.Windows.Forms.Label
        Me.LinkGetAreaResultAreaToolNameCount = New System.Windows.Forms.LinkLabel
        Me.Label340 = New System.Windows.Forms.Label
        Me.LabelGetAreaResultAreaToolNameCount = New System.Windows.Forms.Label
        Me.ToolsBlemishTab = New System.Windows.Forms.TabPage
        Me.TextBoxBlemishResultMaxEdgeLengthToolName = New System.Windows.Forms.TextBox
        Me.Label152 = New System.Windows.Forms.Label
        Me.Label149 = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.LabelBlemishResultMaxEdgeLength = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.TextBoxBlemishResultMinEdgeLengthToolName = New System.Windows.Forms.TextBox
        Me.Label150 = New System.Windows.Forms.Label
        Me.LabelBlemishResultMinEdgeLength = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.TextBoxBlemishResultCountToolName = New System.Windows.Forms.TextBox
        Me.LabelBlemishResultCount = New System.Windows.Forms.Label
        Me.LabelGetBlemishResult1 = New System.Windows.Forms.Label
        Me.LinkGetBlemishResultCount = New System.Windows.Forms.LinkLabel
        Me.Label75 = New System.Windows.Forms.Label
        Me.LinkGetBlemishResultMinEdgeLength = New System.Windows.Forms.LinkLabel
        Me.LabelGetBlemishResult2 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.LinkGetBlemishResultMaxEdgeLength = New System.Windows.Forms.LinkLabel
        Me.Label80 = New System.Windows.Forms.Label
        Me.LabelGetBlemishResult3 = New System.Windows.Forms.Label
        Me.ToolsMatchTab = New System.Windows.Forms.TabPage
        Me.TextBoxMatchResultMaxPercentMatchName = New System.Windows.Forms.TextBox
        Me.Label158 = New System.Windows.Forms.Label
        Me.Label155 = New System.Windows.Forms.Label
        Me.Label157 = New System.Windows.Forms.Label
        Me.LabelMaxPercentMatch = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.TextBoxMatchResultMinPercentMatchName = New System.Windows.Forms.TextBox
        Me.Label156 = New System.Windows.Forms.Label
        Me.LabelMatchResultMinPercentMatch = New System.Windows.Forms.Label
        Me.Label153 = New System.Windows.Forms.Label
        Me.TextBoxMatchResultCountName = New System.Windows.Forms.TextBox
        Me.LabelMatchResultCount = New System.Windows.Forms.Label
        Me.LabelGetMatchResult1 = New System.Windows.Forms.Label
        Me.LinkGetMatchResultCount = New System.Windows.Forms.LinkLabel
        Me.Label78 = New System.Windows.Forms.Label
        Me.LinkGetMatchResultMinPercentMatch = New System.Windows.Forms.LinkLabel
        Me.LabelMatchResult2 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.LinkGetMatchResultMaxPercentMatch = New System.Windows.Forms.LinkLabel
        Me.Label83 = New System.Windows.Forms.Label
        Me.LabelGetMatchResult3 = New System.Windows.Forms.Label
        Me.ToolsSortTab = New System.Windows.Forms.TabPage
        Me.Label168 = New System.Windows.Forms.Label
        Me.Label163 = New System.Windows.Forms.Label
        Me.LabelSortResultPatternNames = New System.Windows.Forms.Label
        Me.Label167 = New System.Windows.Forms.Label
        Me.Label162 = New System.Windows.Forms.Label
        Me.TextBoxSortResultPatternNames = New System.Windows.Forms.TextBox
        Me.LabelSortResultPatternNumbers = New System.Windows.Forms.Label
        Me.TextBoxSortResultNamePatternNumbers = New System.Windows.Forms.TextBox
        Me.Label166 = New System.Windows.Forms.Label
        Me.Label161 = New System.Windows.Forms.Label
        Me.TextBoxSortResultNameMaxPercentMatch = New System.Windows.Forms.TextBox
        Me.LabelSortResultsMaxPercentMatch = New System.Windows.Forms.Label
        Me.Label165 = New System.Windows.Forms.Label
        Me.Label160 = New System.Windows.Forms.Label
        Me.TextBoxSortResultNameMinPercentMatch = New System.Windows.Forms.TextBox
        Me.LabelSortResultsMinPercentMatch = New System.Windows.Forms.Label
        Me.Label164 = New System.Windows.Forms.Label
        Me.Label159 = New System.Windows.Forms.Label
        Me.TextBoxSortResultNameCount = New System.Windows.Forms.TextBox
        Me.LabelSortResultCount = New System.Windows.Forms.Label
        Me.LinkGetSortResultPatternNumbers = New System.Windows.Forms.LinkLabel
        Me.LabelGetSortResult4 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.LinkGetSortResultPatternNames = New System.Windows.Forms.LinkLabel
        Me.Label84 = New System.Windows.Forms.Label
        Me.LabelGetSortResult5 = New System.Windows.Forms.Label
        Me.LabelGetSortResult1 = New System.Windows.Forms.Label
        Me.LinkGetSortResultCount = New System.Windows.Forms.LinkLabel
        Me.Label81 = New System.Windows.Forms.Label
        Me.LinkGetSortResultMinPercentMatch = New System.Windows.Forms.LinkLabel
        Me.LabelGetSortResult2 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.LinkGetSortResultMaxPercentMatch = New System.Windows.Forms.LinkLabel
        Me.Label86 = New System.Windows.Forms.Label
        Me.LabelGetSortResult3 = New System.Windows.Forms.Label
        Me.ToolsAvgColor = New System.Windows.Forms.TabPage
        Me.AvgColorIntStdDivLabel = New System.Windows.Forms.Label
        Me.Label225 = New System.Windows.Forms.Label
        Me.AvgColorIntStdDivTextBox = New System.Windows.Forms.TextBox
        Me.Label226 = New System.Windows.Forms.Label
        Me.AvgColorGetIntStdDivLabel = New System.Windows.Forms.Label
        Me.Label228 = New System.Windows.Forms.Label
        Me.AvgColorIntStdDivLinkLabel = New System.Windows.Forms.LinkLabel
        Me.AvgColorIntAvgLabel = New System.Windows.Forms.Label
        Me.Label220 = New System.Windows.Forms.Label
        Me.AvgColorIntAvgTextBox = New System.Windows.Forms.TextBox
        Me.Label221 = New System.Windows.Forms.Label
        Me.AvgColorGetIntAvgLabel = New System.Windows.Forms.Label
        Me.Label223 = New System.Windows.Forms.Label
        Me.AvgColorIntAvgLinkLabel = New System.Windows.Forms.LinkLabel
        Me.AvgColorSatStdDivLabel = New System.Windows.Forms.Label
        Me.Label215 = New System.Windows.Forms.Label
        Me.AvgColorSatStdDivTextBox = New System.Windows.Forms.TextBox
        Me.Label216 = New System.Windows.Forms.Label
        Me.AvgColorGetSatStdDivLabel = New System.Windows.Forms.Label
        Me.Label218 = New System.Windows.Forms.Label
        Me.AvgColorSatStdDivLinkLabel = New System.Windows.Forms.LinkLabel
        Me.AvgColorSatAvgLabel = New System.Windows.Forms.Label
        Me.Label210 = New System.Windows.Forms.Label
        Me.AvgColorSatAvgTextBox = New System.Windows.Forms.TextBox
        Me.Label211 = New System.Windows.Forms.Label
        Me.AvgColorGetSatAvgLabel = New System.Windows.Forms.Label
        Me.Label213 = New System.Windows.Forms.Label
        Me.AvgColorSatAvgLinkLabel = New System.Windows.Forms.LinkLabel
        Me.AvgColorHueStdDivLabel = New System.Windows.Forms.Label
        Me.Label205 = New System.Windows.Forms.Label
        Me.AvgColorHueStdDivTextBox = New System.Windows.Forms.TextBox
        Me.Label206 = New System.Windows.Forms.Label
        Me.AvgColorGetHueStdDivLabel = New System.Windows.Forms.Label
        Me.Label208 = New System.Windows.Forms.Label
        Me.AvgColorHueStdDivLinkLabel = New System.Windows.Forms.LinkLabel
        Me.AvgColorHueAvgLabel = New System.Windows.Forms.Label
        Me.Label200 = New System.Windows.Forms.Label
        Me.AvgColorHueAvgTextBox = New System.Windows.Forms.TextBox
        Me.Label201 = New System.Windows.Forms.Label
        Me.AvgColorGetHueAvgLabel = New System.Windows.Forms.Label
        Me.Label203 = New System.Windows.Forms.Label
        Me.AvgColorHueAvgLinkLabel = New System.Windows.Forms.LinkLabel
        Me.AvgColorBlueStdDivLabel = New System.Windows.Forms.Label
        Me.Label195 = New System.Windows.Forms.Label
        Me.AvgColorBlueStdDivTextBox = New System.Windows.Forms.TextBox
        Me.Label196 = New System.Windows.Forms.Label
        Me.AvgColorGetBlueStdDivLabel = New System.Windows.Forms.Label
        Me.Label198 = New System.Windows.Forms.Label
        Me.AvgColorBlueStdDivLinkLabel = New System.Windows.Forms.LinkLabel
        Me.AvgColorBlueAvgLabel = New System.Windows.Forms.Label
        Me.Label190 = New System.Windows.Forms.Label
        Me.AvgColorBlueAvgTextBox = New System.Windows.Forms.TextBox
        Me.Label191 = New System.Windows.Forms.Label
        Me.AvgColorGetBlueAvgLabel = New System.Windows.Forms.Label
        Me.Label193 = New System.Windows.Forms.Label
        Me.AvgColorBlueAvgLinkLabel = New System.Windows.Forms.LinkLabel
        Me.AvgColorGreenStdDivLabel = New System.Windows.Forms.Label
        Me.Label185 = New System.Windows.Forms.Label
        Me.AvgColorGreenStdDivTextBox = New System.Windows.Forms.TextBox
        Me.Label186 = New System.Windows.Forms.Label
        Me.AvgColorGetGreenStdDivLabel = New System.Windows.Forms.Label
        Me.Label188 = New System.Windows.Forms.Label
        Me.AvgColorGreenStdDivLinkLabel = New System.Windows.Forms.LinkLabel
        Me.AvgColorGreenAvgLabel = New System.Windows.Forms.Label
        Me.Label180 = New System.Windows.Forms.Label
        Me.AvgColorGreenAvgTextBox = New System.Windows.Forms.TextBox
        Me.Label181 = New System.Windows.Forms.Label
        Me.AvgColorGetGreenAvgLabel = New System.Windows.Forms.Label
        Me.Label183 = New System.Windows.Forms.Label
        Me.AvgColorGreenAvgLinkLabel = New System.Windows.Forms.LinkLabel
        Me.AvgColorRedStdDivLabel = New System.Windows.Forms.Label
        Me.Label175 = New System.Windows.Forms.Label
        Me.AvgColorRedStdDivTextBox = New System.Windows.Forms.TextBox
        Me.Label176 = New System.Windows.Forms.Label
        Me.AvgColorGetRedStdDivLabel = New System.Windows.Forms.Label
        Me.Label178 = New System.Windows.Forms.Label
        Me.AvgColorRedStdDivLinkLabel = New System.Windows.Forms.LinkLabel
        Me.AvgColorRedAvgLabel = New System.Windows.Forms.Label
        Me.Label172 = New System.Windows.Forms.Label
        Me.AvgColorRedAvgTextBox = New System.Windows.Forms.TextBox
        Me.Label171 = New System.Windows.Forms.Label
        Me.AvgColorGetRedAvgLabel = New System.Windows.Forms.Label
        Me.Label169 = New System.Windows.Forms.Label
        Me.AvgColorRedAvgLinkLabel = New System.Windows.Forms.LinkLabel
        Me.ToolsColorComp = New System.Windows.Forms.TabPage
        Me.ColorCmpIntensityLabel = New System.Windows.Forms.Label
        Me.Label235 = New System.Windows.Forms.Label
        Me.ColorCmpIntensityTextBox = New System.Windows.Forms.TextBox
        Me.Label236 = New System.Windows.Forms.Label
        Me.ColorCmpGetIntensityLabel = New System.Windows.Forms.Label
        Me.Label238 = New System.Windows.Forms.Label
        Me.ColorCmpIntensityLinkLabel = New System.Windows.Forms.LinkLabel
        Me.ColorCmpPerMatchLabel = New System.Windows.Forms.Label
        Me.Label230 = New System.Windows.Forms.Label
        Me.ColorCmpPerMatchTextBox = New System.Windows.Forms.TextBox
        Me.Label231 = New System.Windows.Forms.Label
        Me.ColorCmpGetPerMatchLabel = New System.Windows.Forms.Label
        Me.Label233 = New System.Windows.Forms.Label
        Me.ColorCmpPerMatchLinkLabel = New System.Windows.Forms.LinkLabel
        Me.ToolsColorArea = New System.Windows.Forms.TabPage
        Me.ColorAreaMaxAreaLabel = New System.Windows.Forms.Label
        Me.Label250 = New System.Windows.Forms.Label
        Me.ColorAreaMaxAreaTextBox = New System.Windows.Forms.TextBox
        Me.Label251 = New System.Windows.Forms.Label
        Me.ColorAreaGetMaxAreaLabel = New System.Windows.Forms.Label
        Me.Label253 = New System.Windows.Forms.Label
        Me.ColorAreaMaxAreaLinkLabel = New System.Windows.Forms.LinkLabel
        Me.ColorAreaMinAreaLabel = New System.Windows.Forms.Label
        Me.Label245 = New System.Windows.Forms.Label
        Me.ColorAreaMinAreaTextBox = New System.Windows.Forms.TextBox
        Me.Label246 = New System.Windows.Forms.Label
        Me.ColorAreaGetMinAreaLabel = New System.Windows.Forms.Label
        Me.Label248 = New System.Windows.Forms.Label
        Me.ColorAreaMinAreaLinkLabel = New System.Windows.Forms.LinkLabel
        Me.ColorAreaCountLabel = New System.Windows.Forms.Label
        Me.Label240 = New System.Windows.Forms.Label
        Me.ColorAreaCountTextBox = New System.Windows.Forms.TextBox
        Me.Label241 = New System.Windows.Forms.Label
        Me.ColorAreaGetCountLabel = New System.Windows.Forms.Label
        Me.Label243 = New System.Windows.Forms.Label
        Me.ColorAreaCountLinkLabel = New System.Windows.Forms.LinkLabel
        Me.CommandComboBox = New System.Windows.Forms.ComboBox
        Me.CommandSendButton = New System.Windows.Forms.Button
        Me.CommunicationLogTextBox = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.LinkClearCommunicationLog = New System.Windows.Forms.LinkLabel
        Me.Label52 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.ConnectEthernetButton = New System.Windows.Forms.Button
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.CommandTabControl.SuspendLayout()
        Me.CommandHelpTab.SuspendLayout()
        Me.CommandInfoTab.SuspendLayout()
        Me.CommandHistoryTab.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabHistoryMisc.SuspendLayout()
        Me.TabHistoryBarcode.SuspendLayout()
        Me.TabHistoryArea.SuspendLayout()
        Me.TabHistoryBlemish.SuspendLayout()
        Me.TabHistoryMatch.SuspendLayout()
        Me.TabHistorySort.SuspendLayout()
        Me.TabHistoryAvgColor.SuspendLayout()
        Me.TabHistoryColorCmp.SuspendLayout()
        Me.TabHistoryColorArea.SuspendLayout()
        Me.CommandStatusTab.SuspendLayout()
        Me.CommandSystemTab.SuspendLayout()
        Me.CommandImagerTab.SuspendLayout()
        CType(Me.ImagerExposureNumericBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagerGainNumericBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CommandTriggerTab.SuspendLayout()
        Me.CommandProductChangeTab.SuspendLayout()
        Me.CommandTeachTab.SuspendLayout()
        Me.CommandInspectionTab.SuspendLayout()
        Me.CommandToolsTab.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.ToolsBarcodeTab.SuspendLayout()
        Me.ToolsAreaTab.SuspendLayout()
        Me.ToolsBlemishTab.SuspendLayout()
        Me.ToolsMatchTab.SuspendLayout()
        Me.ToolsSortTab.SuspendLayout()
        Me.ToolsAvgColor.SuspendLayout()
        Me.ToolsColorComp.SuspendLayout()
        Me.ToolsColorArea.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ConnectSerialButton
        '
        Me.ConnectSerialButton.Location = New System.Drawing.Point(51, 12)
        Me.ConnectSerialButton.Name = "ConnectSerialButton"
        Me.ConnectSerialButton.Size = New System.Drawing.Size(112, 23)
        Me.ConnectSerialButton.TabIndex = 0
        Me.ConnectSerialButton.Text = "Connect (Serial)"
        Me.ConnectSerialButton.UseVisualStyleBackColor = True
        '
        'DisconnectButton
        '
        Me.DisconnectButton.Location = New System.Drawing.Point(385, 12)
        Me.DisconnectButton.Name = "DisconnectButton"
        Me.DisconnectButton.Size = New System.Drawing.Size(112, 23)
        Me.DisconnectButton.TabIndex = 1
        Me.DisconnectButton.Text = "Disconnect"
        Me.DisconnectButton.UseVisualStyleBackColor = True
        '
        'CommandTabControl
        '
        Me.CommandTabControl.Controls.Add(Me.CommandHelpTab)
        Me.CommandTabControl.Controls.Add(Me.CommandInfoTab)
        Me.CommandTabControl.Controls.Add(Me.CommandHistoryTab)
        Me.CommandTabControl.Controls.Add(Me.CommandStatusTab)
        Me.CommandTabControl.Controls.Add(Me.CommandSystemTab)
        Me.CommandTabControl.Controls.Add(Me.CommandImagerTab)
        Me.CommandTabControl.Controls.Add(Me.CommandTriggerTab)
        Me.CommandTabControl.Controls.Add(Me.CommandProductChangeTab)
        Me.CommandTabControl.Controls.Add(Me.CommandTeachTab)
        Me.CommandTabControl.Controls.Add(Me.CommandInspectionTab)
        Me.CommandTabControl.Controls.Add(Me.CommandToolsTab)
        Me.CommandTabControl.Location = New System.Drawing.Point(12, 243)
        Me.CommandTabControl.Name = "CommandTabControl"
        Me.CommandTabControl.SelectedIndex = 0
        Me.CommandTabControl.Size = New System.Drawing.Size(735, 371)
        Me.CommandTabControl.TabIndex = 2
        '
        'CommandHelpTab
        '
        Me.CommandHelpTab.Controls.Add(Me.Label62)
        Me.CommandHelpTab.Controls.Add(Me.Label61)
        Me.CommandHelpTab.Controls.Add(Me.Label60)
        Me.CommandHelpTab.Controls.Add(Me.Label59)
        Me.CommandHelpTab.Controls.Add(Me.Label58)
        Me.CommandHelpTab.Controls.Add(Me.Label57)
        Me.CommandHelpTab.Controls.Add(Me.Label56)
        Me.CommandHelpTab.Controls.Add(Me.Label55)
        Me.CommandHelpTab.Controls.Add(Me.Label54)
        Me.CommandHelpTab.Controls.Add(Me.Label53)
        Me.CommandHelpTab.Location = New System.Drawing.Point(4, 22)
        Me.CommandHelpTab.Name = "CommandHelpTab"
        Me.CommandHelpTab.Size = New System.Drawing.Size(727, 345)
        Me.CommandHelpTab.TabIndex = 8
        Me.CommandHelpTab.Text = "Help"
        Me.CommandHelpTab.UseVisualStyleBackColor = True
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(8, 95)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(246, 17)
        Me.Label62.TabIndex = 9
        Me.Label62.Text = "Example Command Instructions:"
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(8, 6)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(246, 17)
        Me.Label61.TabIndex = 8
        Me.Label61.Text = "Manual Command Instructions:"
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(46, 147)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(317, 17)
        Me.Label60.TabIndex = 7
        Me.Label60.Text = "NOTE: Examples requiring values have input fields"
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(22, 163)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(412, 17)
        Me.Label59.TabIndex = 6
        Me.Label59.Text = "3.) Review the ""Communication Log"" list box to verify the command was sucessful"
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(22, 130)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(412, 17)
        Me.Label58.TabIndex = 5
        Me.Label58.Text = "2.) Press the ""send"" link next to each desired command example"
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(22, 113)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(412, 17)
        Me.Label57.TabIndex = 4
        Me.Label57.Text = "1.) Select the tab which corresponds to the desired Command Group"
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(22, 74)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(412, 17)
        Me.Label56.TabIndex = 3
        Me.Label56.Text = "4.) Review the ""Communication Log"" list box to verify the command was sucessful"
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(22, 57)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(428, 17)
        Me.Label55.TabIndex = 2
        Me.Label55.Text = "3.) Press ""Send"" button to send command to sensor (End Of Frame added automatical" & _
            "ly)"
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(22, 41)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(412, 17)
        Me.Label54.TabIndex = 1
        Me.Label54.Text = "2.) Enter commands using the ""Command Line"" edit field above"
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(22, 24)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(412, 17)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
    End Sub

End Class

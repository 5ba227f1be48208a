Partial Class swlog
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(swlog))
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.lblClockLocal = New System.Windows.Forms.Label()
        Me.lblClockUTC = New System.Windows.Forms.Label()
        Me.lblClockWorld = New System.Windows.Forms.Label()
        Me.lblClock1 = New System.Windows.Forms.Label()
        Me.lblClock2 = New System.Windows.Forms.Label()
        Me.lblClock3 = New System.Windows.Forms.Label()
        Me.cbxClockWorld = New System.Windows.Forms.ComboBox()
        Me.but1224 = New System.Windows.Forms.Button()
        Me.timMain = New System.Windows.Forms.Timer(Me.components)
        Me.lblZoneLocal = New System.Windows.Forms.Label()
        Me.lblDateLocal = New System.Windows.Forms.Label()
        Me.lblDateUTC = New System.Windows.Forms.Label()
        Me.lblDateWorld = New System.Windows.Forms.Label()
        Me.lblUTC = New System.Windows.Forms.Label()
        Me.butExit = New System.Windows.Forms.Button()
        Me.lvLogswl = New System.Windows.Forms.ListView()
        Me.colFreqswl = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colStationswl = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colCityswl = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colCountryswl = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colBandswl = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colModeswl = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colSinposwl = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colLDate = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colL12Start = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colL12End = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colL24Start = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colL24End = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colUDate = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colU12Start = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colU12End = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colU24Start = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colU24End = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.grpUStimes = New System.Windows.Forms.GroupBox()
        Me.grpUTCtime = New System.Windows.Forms.GroupBox()
        Me.grpWorldtime = New System.Windows.Forms.GroupBox()
        Me.grpEdit = New System.Windows.Forms.GroupBox()
        Me.butEditCancel = New System.Windows.Forms.Button()
        Me.grpEditSinpo = New System.Windows.Forms.GroupBox()
        Me.lblEditO = New System.Windows.Forms.Label()
        Me.lblEditP = New System.Windows.Forms.Label()
        Me.lblEditN = New System.Windows.Forms.Label()
        Me.lblEditI = New System.Windows.Forms.Label()
        Me.lblEditS = New System.Windows.Forms.Label()
        Me.cbxEditI = New System.Windows.Forms.ComboBox()
        Me.cbxEditS = New System.Windows.Forms.ComboBox()
        Me.cbxEditN = New System.Windows.Forms.ComboBox()
        Me.cbxEditP = New System.Windows.Forms.ComboBox()
        Me.cbxEditO = New System.Windows.Forms.ComboBox()
        Me.grpEditBM = New System.Windows.Forms.GroupBox()
        Me.cbxEditMode = New System.Windows.Forms.ComboBox()
        Me.cbxEditBand = New System.Windows.Forms.ComboBox()
        Me.grpEditCS = New System.Windows.Forms.GroupBox()
        Me.tbxEditCountry = New System.Windows.Forms.TextBox()
        Me.tbxEditCity = New System.Windows.Forms.TextBox()
        Me.grpEditFS = New System.Windows.Forms.GroupBox()
        Me.tbxEditStation = New System.Windows.Forms.TextBox()
        Me.tbxEditFreq = New System.Windows.Forms.TextBox()
        Me.butEditSave = New System.Windows.Forms.Button()
        Me.butBeeps = New System.Windows.Forms.Button()
        Me.butLocalUTC = New System.Windows.Forms.Button()
        Me.butPrint = New System.Windows.Forms.Button()
        Me.butPreview = New System.Windows.Forms.Button()
        Me.grpLog = New System.Windows.Forms.GroupBox()
        Me.butSaveSWL = New System.Windows.Forms.Button()
        Me.butEntryCancel = New System.Windows.Forms.Button()
        Me.grpSinpo = New System.Windows.Forms.GroupBox()
        Me.lblEntryO = New System.Windows.Forms.Label()
        Me.lblEntryP = New System.Windows.Forms.Label()
        Me.lblEntryN = New System.Windows.Forms.Label()
        Me.lblEntryI = New System.Windows.Forms.Label()
        Me.lblEntryS = New System.Windows.Forms.Label()
        Me.lblOverall = New System.Windows.Forms.Label()
        Me.lblPropagation = New System.Windows.Forms.Label()
        Me.lblNoise = New System.Windows.Forms.Label()
        Me.lblInterference = New System.Windows.Forms.Label()
        Me.lblSignal = New System.Windows.Forms.Label()
        Me.cbxInterference = New System.Windows.Forms.ComboBox()
        Me.cbxSignal = New System.Windows.Forms.ComboBox()
        Me.cbxNoise = New System.Windows.Forms.ComboBox()
        Me.cbxPropagation = New System.Windows.Forms.ComboBox()
        Me.cbxOverall = New System.Windows.Forms.ComboBox()
        Me.grpModeBand = New System.Windows.Forms.GroupBox()
        Me.lblEntryMode = New System.Windows.Forms.Label()
        Me.lblEntryBand = New System.Windows.Forms.Label()
        Me.cbxMode = New System.Windows.Forms.ComboBox()
        Me.cbxBand = New System.Windows.Forms.ComboBox()
        Me.grpTransmitter = New System.Windows.Forms.GroupBox()
        Me.lblEntryCountry = New System.Windows.Forms.Label()
        Me.lblEntryCity = New System.Windows.Forms.Label()
        Me.cbxCity = New System.Windows.Forms.ComboBox()
        Me.cbxCountry = New System.Windows.Forms.ComboBox()
        Me.grpFreqStation = New System.Windows.Forms.GroupBox()
        Me.lblEntryStatons = New System.Windows.Forms.Label()
        Me.butEnterFreq = New System.Windows.Forms.Button()
        Me.cbxStation = New System.Windows.Forms.ComboBox()
        Me.cbxFreq = New System.Windows.Forms.ComboBox()
        Me.cbxFreqAll = New System.Windows.Forms.ComboBox()
        Me.cbxFreq5dig = New System.Windows.Forms.ComboBox()
        Me.cbxFreq4dig = New System.Windows.Forms.ComboBox()
        Me.cbxFreq3dig = New System.Windows.Forms.ComboBox()
        Me.cbxFreq2dig = New System.Windows.Forms.ComboBox()
        Me.butEntryEnd = New System.Windows.Forms.Button()
        Me.butEntryStart = New System.Windows.Forms.Button()
        Me.butEntryDelete = New System.Windows.Forms.Button()
        Me.lblLogStartTag = New System.Windows.Forms.Label()
        Me.grpInfo = New System.Windows.Forms.GroupBox()
        Me.pnlLogging = New System.Windows.Forms.Panel()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.lblLogRun = New System.Windows.Forms.Label()
        Me.lblInfoEnd = New System.Windows.Forms.Label()
        Me.lblEndTag = New System.Windows.Forms.Label()
        Me.lblInfoTimer = New System.Windows.Forms.Label()
        Me.lblInfoStart = New System.Windows.Forms.Label()
        Me.lblCurrentTag = New System.Windows.Forms.Label()
        Me.lblInfoCurrent = New System.Windows.Forms.Label()
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog2 = New System.Windows.Forms.PrintDialog()
        Me.PrintPreviewDialog2 = New System.Windows.Forms.PrintPreviewDialog()
        Me.TimerInfo = New System.Windows.Forms.Timer(Me.components)
        Me.lblSideOther = New System.Windows.Forms.Label()
        Me.lblSideSettings = New System.Windows.Forms.Label()
        Me.lblInfo1224 = New System.Windows.Forms.Label()
        Me.lblInfoMode = New System.Windows.Forms.Label()
        Me.grpInfoMode = New System.Windows.Forms.GroupBox()
        Me.grpLogCount = New System.Windows.Forms.GroupBox()
        Me.lblCount = New System.Windows.Forms.Label()
        Me.lblCurrentTotal = New System.Windows.Forms.Label()
        Me.FormLogClockBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.grpUStimes.SuspendLayout()
        Me.grpUTCtime.SuspendLayout()
        Me.grpWorldtime.SuspendLayout()
        Me.grpEdit.SuspendLayout()
        Me.grpEditSinpo.SuspendLayout()
        Me.grpEditBM.SuspendLayout()
        Me.grpEditCS.SuspendLayout()
        Me.grpEditFS.SuspendLayout()
        Me.grpLog.SuspendLayout()
        Me.grpSinpo.SuspendLayout()
        Me.grpModeBand.SuspendLayout()
        Me.grpTransmitter.SuspendLayout()
        Me.grpFreqStation.SuspendLayout()
        Me.grpInfo.SuspendLayout()
        Me.pnlLogging.SuspendLayout()
        Me.grpInfoMode.SuspendLayout()
        Me.grpLogCount.SuspendLayout()
        CType(Me.FormLogClockBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblHeader
        '
        Me.lblHeader.BackColor = System.Drawing.Color.Transparent
        Me.lblHeader.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.ForeColor = System.Drawing.Color.White
        Me.lblHeader.Location = New System.Drawing.Point(136, 9)
        Me.lblHeader.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(1276, 51)
        Me.lblHeader.TabIndex = 0
        Me.lblHeader.Text = "SHORTWAVE LISTENER'S LOG"
        Me.lblHeader.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblClockLocal
        '
        Me.lblClockLocal.Font = New System.Drawing.Font("Tahoma", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClockLocal.ForeColor = System.Drawing.Color.Lime
        Me.lblClockLocal.Location = New System.Drawing.Point(13, 50)
        Me.lblClockLocal.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblClockLocal.Name = "lblClockLocal"
        Me.lblClockLocal.Size = New System.Drawing.Size(300, 54)
        Me.lblClockLocal.TabIndex = 1
        Me.lblClockLocal.Text = "lblClockLocal"
        Me.lblClockLocal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblClockUTC
        '
        Me.lblClockUTC.Font = New System.Drawing.Font("Tahoma", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClockUTC.ForeColor = System.Drawing.Color.Yellow
        Me.lblClockUTC.Location = New System.Drawing.Point(22, 50)
        Me.lblClockUTC.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblClockUTC.Name = "lblClockUTC"
        Me.lblClockUTC.Size = New System.Drawing.Size(300, 54)
        Me.lblClockUTC.TabIndex = 2
        Me.lblClockUTC.Text = "lblClockUTC"
        Me.lblClockUTC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblClockWorld
        '
        Me.lblClockWorld.Font = New System.Drawing.Font("Tahoma", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClockWorld.ForeColor = System.Drawing.Color.Orange
        Me.lblClockWorld.Location = New System.Drawing.Point(19, 50)
        Me.lblClockWorld.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblClockWorld.Name = "lblClockWorld"
        Me.lblClockWorld.Size = New System.Drawing.Size(300, 54)
        Me.lblClockWorld.TabIndex = 3
        Me.lblClockWorld.Text = "lblClockWorld"
        Me.lblClockWorld.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblClock1
        '
        Me.lblClock1.BackColor = System.Drawing.Color.Transparent
        Me.lblClock1.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClock1.ForeColor = System.Drawing.Color.Black
        Me.lblClock1.Location = New System.Drawing.Point(14, 70)
        Me.lblClock1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblClock1.Name = "lblClock1"
        Me.lblClock1.Size = New System.Drawing.Size(110, 50)
        Me.lblClock1.TabIndex = 201
        Me.lblClock1.Text = "lblClock1"
        Me.lblClock1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblClock2
        '
        Me.lblClock2.BackColor = System.Drawing.Color.Transparent
        Me.lblClock2.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClock2.ForeColor = System.Drawing.Color.Black
        Me.lblClock2.Location = New System.Drawing.Point(14, 138)
        Me.lblClock2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblClock2.Name = "lblClock2"
        Me.lblClock2.Size = New System.Drawing.Size(110, 50)
        Me.lblClock2.TabIndex = 202
        Me.lblClock2.Text = "lblClock2"
        Me.lblClock2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblClock3
        '
        Me.lblClock3.BackColor = System.Drawing.Color.Transparent
        Me.lblClock3.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClock3.ForeColor = System.Drawing.Color.Black
        Me.lblClock3.Location = New System.Drawing.Point(14, 206)
        Me.lblClock3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblClock3.Name = "lblClock3"
        Me.lblClock3.Size = New System.Drawing.Size(110, 50)
        Me.lblClock3.TabIndex = 203
        Me.lblClock3.Text = "lblClock3"
        Me.lblClock3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbxClockWorld
        '
        Me.cbxClockWorld.BackColor = System.Drawing.Color.Black
        Me.cbxClockWorld.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxClockWorld.ForeColor = System.Drawing.Color.Orange
        Me.cbxClockWorld.FormattingEnabled = True
        Me.cbxClockWorld.Location = New System.Drawing.Point(23, 26)
        Me.cbxClockWorld.Name = "cbxClockWorld"
        Me.cbxClockWorld.Size = New System.Drawing.Size(296, 27)
        Me.cbxClockWorld.TabIndex = 0
        '
        'but1224
        '
        Me.but1224.BackColor = System.Drawing.Color.Transparent
        Me.but1224.Cursor = System.Windows.Forms.Cursors.Hand
        Me.but1224.FlatAppearance.BorderSize = 0
        Me.but1224.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.but1224.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.but1224.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.but1224.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.but1224.ForeColor = System.Drawing.Color.White
        Me.but1224.Location = New System.Drawing.Point(17, 372)
        Me.but1224.Name = "but1224"
        Me.but1224.Size = New System.Drawing.Size(113, 36)
        Me.but1224.TabIndex = 34
        Me.but1224.Text = "but1224"
        Me.but1224.UseVisualStyleBackColor = False
        '
        'timMain
        '
        Me.timMain.Enabled = True
        Me.timMain.Interval = 500
        '
        'lblZoneLocal
        '
        Me.lblZoneLocal.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZoneLocal.ForeColor = System.Drawing.Color.Lime
        Me.lblZoneLocal.Location = New System.Drawing.Point(7, 23)
        Me.lblZoneLocal.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblZoneLocal.Name = "lblZoneLocal"
        Me.lblZoneLocal.Size = New System.Drawing.Size(319, 30)
        Me.lblZoneLocal.TabIndex = 10
        Me.lblZoneLocal.Text = "lblZoneLocal"
        Me.lblZoneLocal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDateLocal
        '
        Me.lblDateLocal.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateLocal.ForeColor = System.Drawing.Color.Lime
        Me.lblDateLocal.Location = New System.Drawing.Point(16, 100)
        Me.lblDateLocal.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblDateLocal.Name = "lblDateLocal"
        Me.lblDateLocal.Size = New System.Drawing.Size(300, 30)
        Me.lblDateLocal.TabIndex = 11
        Me.lblDateLocal.Text = "lblDateLocal"
        Me.lblDateLocal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDateUTC
        '
        Me.lblDateUTC.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateUTC.ForeColor = System.Drawing.Color.Yellow
        Me.lblDateUTC.Location = New System.Drawing.Point(25, 100)
        Me.lblDateUTC.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblDateUTC.Name = "lblDateUTC"
        Me.lblDateUTC.Size = New System.Drawing.Size(297, 30)
        Me.lblDateUTC.TabIndex = 12
        Me.lblDateUTC.Text = "lblDateUTC"
        Me.lblDateUTC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDateWorld
        '
        Me.lblDateWorld.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateWorld.ForeColor = System.Drawing.Color.Orange
        Me.lblDateWorld.Location = New System.Drawing.Point(19, 100)
        Me.lblDateWorld.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblDateWorld.Name = "lblDateWorld"
        Me.lblDateWorld.Size = New System.Drawing.Size(300, 30)
        Me.lblDateWorld.TabIndex = 13
        Me.lblDateWorld.Text = "lblDateWorld"
        Me.lblDateWorld.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUTC
        '
        Me.lblUTC.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUTC.ForeColor = System.Drawing.Color.Yellow
        Me.lblUTC.Location = New System.Drawing.Point(7, 23)
        Me.lblUTC.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblUTC.Name = "lblUTC"
        Me.lblUTC.Size = New System.Drawing.Size(345, 30)
        Me.lblUTC.TabIndex = 15
        Me.lblUTC.Text = "Coordinated Universal Time (UTC)"
        Me.lblUTC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'butExit
        '
        Me.butExit.BackColor = System.Drawing.Color.Black
        Me.butExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butExit.FlatAppearance.BorderSize = 0
        Me.butExit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butExit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.butExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butExit.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butExit.ForeColor = System.Drawing.Color.White
        Me.butExit.Location = New System.Drawing.Point(1310, 743)
        Me.butExit.Name = "butExit"
        Me.butExit.Size = New System.Drawing.Size(128, 35)
        Me.butExit.TabIndex = 40
        Me.butExit.Text = "CLOSE"
        Me.butExit.UseVisualStyleBackColor = False
        '
        'lvLogswl
        '
        Me.lvLogswl.BackColor = System.Drawing.Color.Black
        Me.lvLogswl.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colFreqswl, Me.colStationswl, Me.colCityswl, Me.colCountryswl, Me.colBandswl, Me.colModeswl, Me.colSinposwl, Me.colLDate, Me.colL12Start, Me.colL12End, Me.colL24Start, Me.colL24End, Me.colUDate, Me.colU12Start, Me.colU12End, Me.colU24Start, Me.colU24End})
        Me.lvLogswl.ForeColor = System.Drawing.Color.White
        Me.lvLogswl.FullRowSelect = True
        Me.lvLogswl.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lvLogswl.HideSelection = False
        Me.lvLogswl.Location = New System.Drawing.Point(155, 328)
        Me.lvLogswl.Name = "lvLogswl"
        Me.lvLogswl.Size = New System.Drawing.Size(1036, 390)
        Me.lvLogswl.TabIndex = 19
        Me.lvLogswl.UseCompatibleStateImageBehavior = False
        Me.lvLogswl.View = System.Windows.Forms.View.Details
        '
        'colFreqswl
        '
        Me.colFreqswl.Text = "Frequency"
        Me.colFreqswl.Width = 110
        '
        'colStationswl
        '
        Me.colStationswl.Text = "Station"
        Me.colStationswl.Width = 150
        '
        'colCityswl
        '
        Me.colCityswl.Text = "City"
        Me.colCityswl.Width = 150
        '
        'colCountryswl
        '
        Me.colCountryswl.Text = "Country/State"
        Me.colCountryswl.Width = 130
        '
        'colBandswl
        '
        Me.colBandswl.Text = "Band"
        Me.colBandswl.Width = 80
        '
        'colModeswl
        '
        Me.colModeswl.Text = "Mode"
        Me.colModeswl.Width = 70
        '
        'colSinposwl
        '
        Me.colSinposwl.Text = "SINPO"
        Me.colSinposwl.Width = 70
        '
        'colLDate
        '
        Me.colLDate.Text = "Local Date"
        Me.colLDate.Width = 90
        '
        'colL12Start
        '
        Me.colL12Start.Text = "Start"
        Me.colL12Start.Width = 80
        '
        'colL12End
        '
        Me.colL12End.Text = "End"
        Me.colL12End.Width = 80
        '
        'colL24Start
        '
        Me.colL24Start.Text = "Start"
        Me.colL24Start.Width = 80
        '
        'colL24End
        '
        Me.colL24End.Text = "End"
        Me.colL24End.Width = 80
        '
        'colUDate
        '
        Me.colUDate.Text = "UTC Date"
        Me.colUDate.Width = 90
        '
        'colU12Start
        '
        Me.colU12Start.Text = "Start"
        Me.colU12Start.Width = 80
        '
        'colU12End
        '
        Me.colU12End.Text = "End"
        Me.colU12End.Width = 80
        '
        'colU24Start
        '
        Me.colU24Start.Text = "Start"
        Me.colU24Start.Width = 80
        '
        'colU24End
        '
        Me.colU24End.Text = "End"
        Me.colU24End.Width = 80
        '
        'grpUStimes
        '
        Me.grpUStimes.Controls.Add(Me.lblZoneLocal)
        Me.grpUStimes.Controls.Add(Me.lblClockLocal)
        Me.grpUStimes.Controls.Add(Me.lblDateLocal)
        Me.grpUStimes.ForeColor = System.Drawing.Color.Lime
        Me.grpUStimes.Location = New System.Drawing.Point(155, 76)
        Me.grpUStimes.Name = "grpUStimes"
        Me.grpUStimes.Size = New System.Drawing.Size(333, 141)
        Me.grpUStimes.TabIndex = 101
        Me.grpUStimes.TabStop = False
        Me.grpUStimes.Text = "US Times"
        '
        'grpUTCtime
        '
        Me.grpUTCtime.Controls.Add(Me.lblClockUTC)
        Me.grpUTCtime.Controls.Add(Me.lblDateUTC)
        Me.grpUTCtime.Controls.Add(Me.lblUTC)
        Me.grpUTCtime.ForeColor = System.Drawing.Color.Yellow
        Me.grpUTCtime.Location = New System.Drawing.Point(494, 77)
        Me.grpUTCtime.Name = "grpUTCtime"
        Me.grpUTCtime.Size = New System.Drawing.Size(359, 141)
        Me.grpUTCtime.TabIndex = 102
        Me.grpUTCtime.TabStop = False
        Me.grpUTCtime.Text = "UTC Time"
        '
        'grpWorldtime
        '
        Me.grpWorldtime.Controls.Add(Me.lblClockWorld)
        Me.grpWorldtime.Controls.Add(Me.cbxClockWorld)
        Me.grpWorldtime.Controls.Add(Me.lblDateWorld)
        Me.grpWorldtime.ForeColor = System.Drawing.Color.Orange
        Me.grpWorldtime.Location = New System.Drawing.Point(859, 76)
        Me.grpWorldtime.Name = "grpWorldtime"
        Me.grpWorldtime.Size = New System.Drawing.Size(332, 142)
        Me.grpWorldtime.TabIndex = 103
        Me.grpWorldtime.TabStop = False
        Me.grpWorldtime.Text = "World Time"
        '
        'grpEdit
        '
        Me.grpEdit.BackColor = System.Drawing.Color.OrangeRed
        Me.grpEdit.Controls.Add(Me.butEditCancel)
        Me.grpEdit.Controls.Add(Me.grpEditSinpo)
        Me.grpEdit.Controls.Add(Me.grpEditBM)
        Me.grpEdit.Controls.Add(Me.grpEditCS)
        Me.grpEdit.Controls.Add(Me.grpEditFS)
        Me.grpEdit.Controls.Add(Me.butEditSave)
        Me.grpEdit.ForeColor = System.Drawing.Color.White
        Me.grpEdit.Location = New System.Drawing.Point(0, 1)
        Me.grpEdit.Name = "grpEdit"
        Me.grpEdit.Size = New System.Drawing.Size(229, 641)
        Me.grpEdit.TabIndex = 34
        Me.grpEdit.TabStop = False
        Me.grpEdit.Text = "Edit Entry"
        Me.grpEdit.Visible = False
        '
        'butEditCancel
        '
        Me.butEditCancel.BackColor = System.Drawing.Color.Black
        Me.butEditCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butEditCancel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butEditCancel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.butEditCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butEditCancel.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butEditCancel.ForeColor = System.Drawing.Color.Yellow
        Me.butEditCancel.Location = New System.Drawing.Point(14, 569)
        Me.butEditCancel.Name = "butEditCancel"
        Me.butEditCancel.Size = New System.Drawing.Size(96, 39)
        Me.butEditCancel.TabIndex = 13
        Me.butEditCancel.Text = "CANCEL"
        Me.butEditCancel.UseVisualStyleBackColor = False
        '
        'grpEditSinpo
        '
        Me.grpEditSinpo.Controls.Add(Me.lblEditO)
        Me.grpEditSinpo.Controls.Add(Me.lblEditP)
        Me.grpEditSinpo.Controls.Add(Me.lblEditN)
        Me.grpEditSinpo.Controls.Add(Me.lblEditI)
        Me.grpEditSinpo.Controls.Add(Me.lblEditS)
        Me.grpEditSinpo.Controls.Add(Me.cbxEditI)
        Me.grpEditSinpo.Controls.Add(Me.cbxEditS)
        Me.grpEditSinpo.Controls.Add(Me.cbxEditN)
        Me.grpEditSinpo.Controls.Add(Me.cbxEditP)
        Me.grpEditSinpo.Controls.Add(Me.cbxEditO)
        Me.grpEditSinpo.ForeColor = System.Drawing.Color.White
        Me.grpEditSinpo.Location = New System.Drawing.Point(14, 360)
        Me.grpEditSinpo.Name = "grpEditSinpo"
        Me.grpEditSinpo.Size = New System.Drawing.Size(200, 198)
        Me.grpEditSinpo.TabIndex = 33
        Me.grpEditSinpo.TabStop = False
        Me.grpEditSinpo.Text = "SINPO"
        '
        'lblEditO
        '
        Me.lblEditO.AutoSize = True
        Me.lblEditO.Location = New System.Drawing.Point(7, 166)
        Me.lblEditO.Name = "lblEditO"
        Me.lblEditO.Size = New System.Drawing.Size(59, 19)
        Me.lblEditO.TabIndex = 11
        Me.lblEditO.Text = "Overall"
        '
        'lblEditP
        '
        Me.lblEditP.AutoSize = True
        Me.lblEditP.Location = New System.Drawing.Point(7, 130)
        Me.lblEditP.Name = "lblEditP"
        Me.lblEditP.Size = New System.Drawing.Size(94, 19)
        Me.lblEditP.TabIndex = 10
        Me.lblEditP.Text = "Propagation"
        '
        'lblEditN
        '
        Me.lblEditN.AutoSize = True
        Me.lblEditN.Location = New System.Drawing.Point(7, 97)
        Me.lblEditN.Name = "lblEditN"
        Me.lblEditN.Size = New System.Drawing.Size(48, 19)
        Me.lblEditN.TabIndex = 9
        Me.lblEditN.Text = "Noise"
        '
        'lblEditI
        '
        Me.lblEditI.AutoSize = True
        Me.lblEditI.Location = New System.Drawing.Point(7, 64)
        Me.lblEditI.Name = "lblEditI"
        Me.lblEditI.Size = New System.Drawing.Size(94, 19)
        Me.lblEditI.TabIndex = 8
        Me.lblEditI.Text = "Interference"
        '
        'lblEditS
        '
        Me.lblEditS.AutoSize = True
        Me.lblEditS.Location = New System.Drawing.Point(7, 29)
        Me.lblEditS.Name = "lblEditS"
        Me.lblEditS.Size = New System.Drawing.Size(52, 19)
        Me.lblEditS.TabIndex = 7
        Me.lblEditS.Text = "Signal"
        '
        'cbxEditI
        '
        Me.cbxEditI.BackColor = System.Drawing.Color.Black
        Me.cbxEditI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxEditI.ForeColor = System.Drawing.Color.White
        Me.cbxEditI.FormattingEnabled = True
        Me.cbxEditI.Items.AddRange(New Object() {"5", "4", "3", "2", "1"})
        Me.cbxEditI.Location = New System.Drawing.Point(121, 59)
        Me.cbxEditI.Name = "cbxEditI"
        Me.cbxEditI.Size = New System.Drawing.Size(60, 27)
        Me.cbxEditI.TabIndex = 8
        '
        'cbxEditS
        '
        Me.cbxEditS.BackColor = System.Drawing.Color.Black
        Me.cbxEditS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxEditS.ForeColor = System.Drawing.Color.White
        Me.cbxEditS.FormattingEnabled = True
        Me.cbxEditS.Items.AddRange(New Object() {"5", "4", "3", "2", "1"})
        Me.cbxEditS.Location = New System.Drawing.Point(121, 26)
        Me.cbxEditS.Name = "cbxEditS"
        Me.cbxEditS.Size = New System.Drawing.Size(60, 27)
        Me.cbxEditS.TabIndex = 7
        '
        'cbxEditN
        '
        Me.cbxEditN.BackColor = System.Drawing.Color.Black
        Me.cbxEditN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxEditN.ForeColor = System.Drawing.Color.White
        Me.cbxEditN.FormattingEnabled = True
        Me.cbxEditN.Items.AddRange(New Object() {"5", "4", "3", "2", "1"})
        Me.cbxEditN.Location = New System.Drawing.Point(121, 92)
        Me.cbxEditN.Name = "cbxEditN"
        Me.cbxEditN.Size = New System.Drawing.Size(60, 27)
        Me.cbxEditN.TabIndex = 9
        '
        'cbxEditP
        '
        Me.cbxEditP.BackColor = System.Drawing.Color.Black
        Me.cbxEditP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxEditP.ForeColor = System.Drawing.Color.White
        Me.cbxEditP.FormattingEnabled = True
        Me.cbxEditP.Items.AddRange(New Object() {"5", "4", "3", "2", "1"})
        Me.cbxEditP.Location = New System.Drawing.Point(121, 125)
        Me.cbxEditP.Name = "cbxEditP"
        Me.cbxEditP.Size = New System.Drawing.Size(60, 27)
        Me.cbxEditP.TabIndex = 10
        '
        'cbxEditO
        '
        Me.cbxEditO.BackColor = System.Drawing.Color.Black
        Me.cbxEditO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxEditO.ForeColor = System.Drawing.Color.White
        Me.cbxEditO.FormattingEnabled = True
        Me.cbxEditO.Items.AddRange(New Object() {"5", "4", "3", "2", "1"})
        Me.cbxEditO.Location = New System.Drawing.Point(121, 158)
        Me.cbxEditO.Name = "cbxEditO"
        Me.cbxEditO.Size = New System.Drawing.Size(60, 27)
        Me.cbxEditO.TabIndex = 11
        '
        'grpEditBM
        '
        Me.grpEditBM.Controls.Add(Me.cbxEditMode)
        Me.grpEditBM.Controls.Add(Me.cbxEditBand)
        Me.grpEditBM.ForeColor = System.Drawing.Color.White
        Me.grpEditBM.Location = New System.Drawing.Point(14, 247)
        Me.grpEditBM.Name = "grpEditBM"
        Me.grpEditBM.Size = New System.Drawing.Size(200, 108)
        Me.grpEditBM.TabIndex = 15
        Me.grpEditBM.TabStop = False
        Me.grpEditBM.Text = "Band-Mode"
        '
        'cbxEditMode
        '
        Me.cbxEditMode.BackColor = System.Drawing.Color.Black
        Me.cbxEditMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxEditMode.ForeColor = System.Drawing.Color.White
        Me.cbxEditMode.FormattingEnabled = True
        Me.cbxEditMode.Items.AddRange(New Object() {"AM", "LSB", "USB", "CW", "RTTY", "NFM", "DRM", "FAX", "SSTV", "OTHER"})
        Me.cbxEditMode.Location = New System.Drawing.Point(6, 59)
        Me.cbxEditMode.Name = "cbxEditMode"
        Me.cbxEditMode.Size = New System.Drawing.Size(175, 27)
        Me.cbxEditMode.TabIndex = 6
        '
        'cbxEditBand
        '
        Me.cbxEditBand.BackColor = System.Drawing.Color.Black
        Me.cbxEditBand.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxEditBand.ForeColor = System.Drawing.Color.White
        Me.cbxEditBand.FormattingEnabled = True
        Me.cbxEditBand.Items.AddRange(New Object() {"Band"})
        Me.cbxEditBand.Location = New System.Drawing.Point(6, 26)
        Me.cbxEditBand.Name = "cbxEditBand"
        Me.cbxEditBand.Size = New System.Drawing.Size(175, 27)
        Me.cbxEditBand.TabIndex = 5
        '
        'grpEditCS
        '
        Me.grpEditCS.Controls.Add(Me.tbxEditCountry)
        Me.grpEditCS.Controls.Add(Me.tbxEditCity)
        Me.grpEditCS.ForeColor = System.Drawing.Color.White
        Me.grpEditCS.Location = New System.Drawing.Point(14, 133)
        Me.grpEditCS.Name = "grpEditCS"
        Me.grpEditCS.Size = New System.Drawing.Size(200, 108)
        Me.grpEditCS.TabIndex = 32
        Me.grpEditCS.TabStop = False
        Me.grpEditCS.Text = "City-Country/State"
        '
        'tbxEditCountry
        '
        Me.tbxEditCountry.BackColor = System.Drawing.Color.Black
        Me.tbxEditCountry.ForeColor = System.Drawing.Color.White
        Me.tbxEditCountry.Location = New System.Drawing.Point(11, 59)
        Me.tbxEditCountry.MaxLength = 0
        Me.tbxEditCountry.Name = "tbxEditCountry"
        Me.tbxEditCountry.Size = New System.Drawing.Size(170, 27)
        Me.tbxEditCountry.TabIndex = 4
        '
        'tbxEditCity
        '
        Me.tbxEditCity.BackColor = System.Drawing.Color.Black
        Me.tbxEditCity.ForeColor = System.Drawing.Color.White
        Me.tbxEditCity.Location = New System.Drawing.Point(11, 26)
        Me.tbxEditCity.MaxLength = 0
        Me.tbxEditCity.Name = "tbxEditCity"
        Me.tbxEditCity.Size = New System.Drawing.Size(170, 27)
        Me.tbxEditCity.TabIndex = 3
        '
        'grpEditFS
        '
        Me.grpEditFS.BackColor = System.Drawing.Color.OrangeRed
        Me.grpEditFS.Controls.Add(Me.tbxEditStation)
        Me.grpEditFS.Controls.Add(Me.tbxEditFreq)
        Me.grpEditFS.ForeColor = System.Drawing.Color.White
        Me.grpEditFS.Location = New System.Drawing.Point(14, 26)
        Me.grpEditFS.Name = "grpEditFS"
        Me.grpEditFS.Size = New System.Drawing.Size(200, 108)
        Me.grpEditFS.TabIndex = 31
        Me.grpEditFS.TabStop = False
        Me.grpEditFS.Text = "Freq-Station"
        '
        'tbxEditStation
        '
        Me.tbxEditStation.BackColor = System.Drawing.Color.Black
        Me.tbxEditStation.ForeColor = System.Drawing.Color.White
        Me.tbxEditStation.Location = New System.Drawing.Point(11, 60)
        Me.tbxEditStation.MaxLength = 0
        Me.tbxEditStation.Name = "tbxEditStation"
        Me.tbxEditStation.Size = New System.Drawing.Size(170, 27)
        Me.tbxEditStation.TabIndex = 2
        '
        'tbxEditFreq
        '
        Me.tbxEditFreq.BackColor = System.Drawing.Color.Black
        Me.tbxEditFreq.ForeColor = System.Drawing.Color.White
        Me.tbxEditFreq.Location = New System.Drawing.Point(11, 27)
        Me.tbxEditFreq.MaxLength = 9
        Me.tbxEditFreq.Name = "tbxEditFreq"
        Me.tbxEditFreq.Size = New System.Drawing.Size(170, 27)
        Me.tbxEditFreq.TabIndex = 1
        '
        'butEditSave
        '
        Me.butEditSave.BackColor = System.Drawing.Color.Black
        Me.butEditSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butEditSave.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butEditSave.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.butEditSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butEditSave.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butEditSave.ForeColor = System.Drawing.Color.Aqua
        Me.butEditSave.Location = New System.Drawing.Point(118, 569)
        Me.butEditSave.Name = "butEditSave"
        Me.butEditSave.Size = New System.Drawing.Size(96, 39)
        Me.butEditSave.TabIndex = 12
        Me.butEditSave.Text = "SAVE"
        Me.butEditSave.UseVisualStyleBackColor = False
        '
        'butBeeps
        '
        Me.butBeeps.BackColor = System.Drawing.Color.Transparent
        Me.butBeeps.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butBeeps.FlatAppearance.BorderSize = 0
        Me.butBeeps.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butBeeps.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.butBeeps.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butBeeps.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butBeeps.ForeColor = System.Drawing.Color.White
        Me.butBeeps.Location = New System.Drawing.Point(17, 476)
        Me.butBeeps.Name = "butBeeps"
        Me.butBeeps.Size = New System.Drawing.Size(113, 36)
        Me.butBeeps.TabIndex = 36
        Me.butBeeps.Text = "butBeeps"
        Me.butBeeps.UseVisualStyleBackColor = False
        '
        'butLocalUTC
        '
        Me.butLocalUTC.BackColor = System.Drawing.Color.Transparent
        Me.butLocalUTC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butLocalUTC.FlatAppearance.BorderSize = 0
        Me.butLocalUTC.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butLocalUTC.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.butLocalUTC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butLocalUTC.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butLocalUTC.ForeColor = System.Drawing.Color.White
        Me.butLocalUTC.Location = New System.Drawing.Point(17, 424)
        Me.butLocalUTC.Name = "butLocalUTC"
        Me.butLocalUTC.Size = New System.Drawing.Size(113, 36)
        Me.butLocalUTC.TabIndex = 35
        Me.butLocalUTC.Text = "butLocal"
        Me.butLocalUTC.UseVisualStyleBackColor = False
        '
        'butPrint
        '
        Me.butPrint.BackColor = System.Drawing.Color.Transparent
        Me.butPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butPrint.Enabled = False
        Me.butPrint.FlatAppearance.BorderSize = 0
        Me.butPrint.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butPrint.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.butPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butPrint.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butPrint.ForeColor = System.Drawing.Color.Lime
        Me.butPrint.Location = New System.Drawing.Point(18, 680)
        Me.butPrint.Name = "butPrint"
        Me.butPrint.Size = New System.Drawing.Size(113, 36)
        Me.butPrint.TabIndex = 39
        Me.butPrint.Text = "PRINT"
        Me.butPrint.UseVisualStyleBackColor = False
        '
        'butPreview
        '
        Me.butPreview.BackColor = System.Drawing.Color.Transparent
        Me.butPreview.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butPreview.Enabled = False
        Me.butPreview.FlatAppearance.BorderSize = 0
        Me.butPreview.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butPreview.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.butPreview.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butPreview.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butPreview.ForeColor = System.Drawing.Color.Lime
        Me.butPreview.Location = New System.Drawing.Point(18, 629)
        Me.butPreview.Name = "butPreview"
        Me.butPreview.Size = New System.Drawing.Size(113, 36)
        Me.butPreview.TabIndex = 38
        Me.butPreview.Text = "PREVIEW"
        Me.butPreview.UseVisualStyleBackColor = False
        '
        'grpLog
        '
        Me.grpLog.Controls.Add(Me.grpEdit)
        Me.grpLog.Controls.Add(Me.butSaveSWL)
        Me.grpLog.Controls.Add(Me.butEntryCancel)
        Me.grpLog.Controls.Add(Me.grpSinpo)
        Me.grpLog.Controls.Add(Me.grpModeBand)
        Me.grpLog.Controls.Add(Me.grpTransmitter)
        Me.grpLog.Controls.Add(Me.grpFreqStation)
        Me.grpLog.Controls.Add(Me.butEntryEnd)
        Me.grpLog.Controls.Add(Me.butEntryStart)
        Me.grpLog.Controls.Add(Me.butEntryDelete)
        Me.grpLog.ForeColor = System.Drawing.Color.White
        Me.grpLog.Location = New System.Drawing.Point(1197, 76)
        Me.grpLog.Name = "grpLog"
        Me.grpLog.Size = New System.Drawing.Size(229, 642)
        Me.grpLog.TabIndex = 1
        Me.grpLog.TabStop = False
        Me.grpLog.Text = "Log Entry"
        '
        'butSaveSWL
        '
        Me.butSaveSWL.BackColor = System.Drawing.Color.Transparent
        Me.butSaveSWL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butSaveSWL.Enabled = False
        Me.butSaveSWL.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butSaveSWL.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.butSaveSWL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butSaveSWL.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butSaveSWL.ForeColor = System.Drawing.Color.Cyan
        Me.butSaveSWL.Location = New System.Drawing.Point(153, 604)
        Me.butSaveSWL.Name = "butSaveSWL"
        Me.butSaveSWL.Size = New System.Drawing.Size(66, 32)
        Me.butSaveSWL.TabIndex = 30
        Me.butSaveSWL.Text = "SAVE"
        Me.butSaveSWL.UseVisualStyleBackColor = False
        '
        'butEntryCancel
        '
        Me.butEntryCancel.BackColor = System.Drawing.Color.Transparent
        Me.butEntryCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butEntryCancel.Enabled = False
        Me.butEntryCancel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butEntryCancel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.butEntryCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butEntryCancel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butEntryCancel.ForeColor = System.Drawing.Color.Gold
        Me.butEntryCancel.Location = New System.Drawing.Point(8, 604)
        Me.butEntryCancel.Name = "butEntryCancel"
        Me.butEntryCancel.Size = New System.Drawing.Size(66, 32)
        Me.butEntryCancel.TabIndex = 31
        Me.butEntryCancel.Text = "CANCEL"
        Me.butEntryCancel.UseVisualStyleBackColor = False
        '
        'grpSinpo
        '
        Me.grpSinpo.Controls.Add(Me.lblEntryO)
        Me.grpSinpo.Controls.Add(Me.lblEntryP)
        Me.grpSinpo.Controls.Add(Me.lblEntryN)
        Me.grpSinpo.Controls.Add(Me.lblEntryI)
        Me.grpSinpo.Controls.Add(Me.lblEntryS)
        Me.grpSinpo.Controls.Add(Me.lblOverall)
        Me.grpSinpo.Controls.Add(Me.lblPropagation)
        Me.grpSinpo.Controls.Add(Me.lblNoise)
        Me.grpSinpo.Controls.Add(Me.lblInterference)
        Me.grpSinpo.Controls.Add(Me.lblSignal)
        Me.grpSinpo.Controls.Add(Me.cbxInterference)
        Me.grpSinpo.Controls.Add(Me.cbxSignal)
        Me.grpSinpo.Controls.Add(Me.cbxNoise)
        Me.grpSinpo.Controls.Add(Me.cbxPropagation)
        Me.grpSinpo.Controls.Add(Me.cbxOverall)
        Me.grpSinpo.ForeColor = System.Drawing.Color.White
        Me.grpSinpo.Location = New System.Drawing.Point(14, 360)
        Me.grpSinpo.Name = "grpSinpo"
        Me.grpSinpo.Size = New System.Drawing.Size(200, 198)
        Me.grpSinpo.TabIndex = 17
        Me.grpSinpo.TabStop = False
        Me.grpSinpo.Text = "SINPO"
        '
        'lblEntryO
        '
        Me.lblEntryO.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEntryO.ForeColor = System.Drawing.Color.LightGray
        Me.lblEntryO.Location = New System.Drawing.Point(129, 160)
        Me.lblEntryO.Name = "lblEntryO"
        Me.lblEntryO.Size = New System.Drawing.Size(40, 21)
        Me.lblEntryO.TabIndex = 22
        Me.lblEntryO.Text = "O"
        Me.lblEntryO.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEntryP
        '
        Me.lblEntryP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEntryP.ForeColor = System.Drawing.Color.LightGray
        Me.lblEntryP.Location = New System.Drawing.Point(129, 128)
        Me.lblEntryP.Name = "lblEntryP"
        Me.lblEntryP.Size = New System.Drawing.Size(40, 21)
        Me.lblEntryP.TabIndex = 21
        Me.lblEntryP.Text = "P"
        Me.lblEntryP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEntryN
        '
        Me.lblEntryN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEntryN.ForeColor = System.Drawing.Color.LightGray
        Me.lblEntryN.Location = New System.Drawing.Point(129, 95)
        Me.lblEntryN.Name = "lblEntryN"
        Me.lblEntryN.Size = New System.Drawing.Size(40, 21)
        Me.lblEntryN.TabIndex = 20
        Me.lblEntryN.Text = "N"
        Me.lblEntryN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEntryI
        '
        Me.lblEntryI.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEntryI.ForeColor = System.Drawing.Color.LightGray
        Me.lblEntryI.Location = New System.Drawing.Point(129, 62)
        Me.lblEntryI.Name = "lblEntryI"
        Me.lblEntryI.Size = New System.Drawing.Size(40, 21)
        Me.lblEntryI.TabIndex = 19
        Me.lblEntryI.Text = "I"
        Me.lblEntryI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEntryS
        '
        Me.lblEntryS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEntryS.ForeColor = System.Drawing.Color.LightGray
        Me.lblEntryS.Location = New System.Drawing.Point(129, 29)
        Me.lblEntryS.Name = "lblEntryS"
        Me.lblEntryS.Size = New System.Drawing.Size(40, 21)
        Me.lblEntryS.TabIndex = 18
        Me.lblEntryS.Text = "S"
        Me.lblEntryS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOverall
        '
        Me.lblOverall.AutoSize = True
        Me.lblOverall.Location = New System.Drawing.Point(7, 166)
        Me.lblOverall.Name = "lblOverall"
        Me.lblOverall.Size = New System.Drawing.Size(59, 19)
        Me.lblOverall.TabIndex = 11
        Me.lblOverall.Text = "Overall"
        '
        'lblPropagation
        '
        Me.lblPropagation.AutoSize = True
        Me.lblPropagation.Location = New System.Drawing.Point(7, 130)
        Me.lblPropagation.Name = "lblPropagation"
        Me.lblPropagation.Size = New System.Drawing.Size(94, 19)
        Me.lblPropagation.TabIndex = 10
        Me.lblPropagation.Text = "Propagation"
        '
        'lblNoise
        '
        Me.lblNoise.AutoSize = True
        Me.lblNoise.Location = New System.Drawing.Point(7, 97)
        Me.lblNoise.Name = "lblNoise"
        Me.lblNoise.Size = New System.Drawing.Size(48, 19)
        Me.lblNoise.TabIndex = 9
        Me.lblNoise.Text = "Noise"
        '
        'lblInterference
        '
        Me.lblInterference.AutoSize = True
        Me.lblInterference.Location = New System.Drawing.Point(7, 64)
        Me.lblInterference.Name = "lblInterference"
        Me.lblInterference.Size = New System.Drawing.Size(94, 19)
        Me.lblInterference.TabIndex = 8
        Me.lblInterference.Text = "Interference"
        '
        'lblSignal
        '
        Me.lblSignal.AutoSize = True
        Me.lblSignal.Location = New System.Drawing.Point(7, 29)
        Me.lblSignal.Name = "lblSignal"
        Me.lblSignal.Size = New System.Drawing.Size(52, 19)
        Me.lblSignal.TabIndex = 7
        Me.lblSignal.Text = "Signal"
        '
        'cbxInterference
        '
        Me.cbxInterference.BackColor = System.Drawing.Color.Black
        Me.cbxInterference.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxInterference.Enabled = False
        Me.cbxInterference.ForeColor = System.Drawing.Color.White
        Me.cbxInterference.FormattingEnabled = True
        Me.cbxInterference.Items.AddRange(New Object() {"5", "4", "3", "2", "1"})
        Me.cbxInterference.Location = New System.Drawing.Point(127, 59)
        Me.cbxInterference.Name = "cbxInterference"
        Me.cbxInterference.Size = New System.Drawing.Size(60, 27)
        Me.cbxInterference.TabIndex = 24
        '
        'cbxSignal
        '
        Me.cbxSignal.BackColor = System.Drawing.Color.Black
        Me.cbxSignal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxSignal.Enabled = False
        Me.cbxSignal.ForeColor = System.Drawing.Color.White
        Me.cbxSignal.FormattingEnabled = True
        Me.cbxSignal.Items.AddRange(New Object() {"5", "4", "3", "2", "1"})
        Me.cbxSignal.Location = New System.Drawing.Point(127, 26)
        Me.cbxSignal.Name = "cbxSignal"
        Me.cbxSignal.Size = New System.Drawing.Size(60, 27)
        Me.cbxSignal.TabIndex = 23
        '
        'cbxNoise
        '
        Me.cbxNoise.BackColor = System.Drawing.Color.Black
        Me.cbxNoise.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxNoise.Enabled = False
        Me.cbxNoise.ForeColor = System.Drawing.Color.White
        Me.cbxNoise.FormattingEnabled = True
        Me.cbxNoise.Items.AddRange(New Object() {"5", "4", "3", "2", "1"})
        Me.cbxNoise.Location = New System.Drawing.Point(127, 92)
        Me.cbxNoise.Name = "cbxNoise"
        Me.cbxNoise.Size = New System.Drawing.Size(60, 27)
        Me.cbxNoise.TabIndex = 25
        '
        'cbxPropagation
        '
        Me.cbxPropagation.BackColor = System.Drawing.Color.Black
        Me.cbxPropagation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxPropagation.Enabled = False
        Me.cbxPropagation.ForeColor = System.Drawing.Color.White
        Me.cbxPropagation.FormattingEnabled = True
        Me.cbxPropagation.Items.AddRange(New Object() {"5", "4", "3", "2", "1"})
        Me.cbxPropagation.Location = New System.Drawing.Point(127, 125)
        Me.cbxPropagation.Name = "cbxPropagation"
        Me.cbxPropagation.Size = New System.Drawing.Size(60, 27)
        Me.cbxPropagation.TabIndex = 26
        '
        'cbxOverall
        '
        Me.cbxOverall.BackColor = System.Drawing.Color.Black
        Me.cbxOverall.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxOverall.Enabled = False
        Me.cbxOverall.ForeColor = System.Drawing.Color.White
        Me.cbxOverall.FormattingEnabled = True
        Me.cbxOverall.Items.AddRange(New Object() {"5", "4", "3", "2", "1"})
        Me.cbxOverall.Location = New System.Drawing.Point(127, 158)
        Me.cbxOverall.Name = "cbxOverall"
        Me.cbxOverall.Size = New System.Drawing.Size(60, 27)
        Me.cbxOverall.TabIndex = 27
        '
        'grpModeBand
        '
        Me.grpModeBand.Controls.Add(Me.lblEntryMode)
        Me.grpModeBand.Controls.Add(Me.lblEntryBand)
        Me.grpModeBand.Controls.Add(Me.cbxMode)
        Me.grpModeBand.Controls.Add(Me.cbxBand)
        Me.grpModeBand.ForeColor = System.Drawing.Color.White
        Me.grpModeBand.Location = New System.Drawing.Point(14, 247)
        Me.grpModeBand.Name = "grpModeBand"
        Me.grpModeBand.Size = New System.Drawing.Size(200, 108)
        Me.grpModeBand.TabIndex = 12
        Me.grpModeBand.TabStop = False
        Me.grpModeBand.Text = "Band-Mode"
        '
        'lblEntryMode
        '
        Me.lblEntryMode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEntryMode.ForeColor = System.Drawing.Color.LightGray
        Me.lblEntryMode.Location = New System.Drawing.Point(14, 63)
        Me.lblEntryMode.Name = "lblEntryMode"
        Me.lblEntryMode.Size = New System.Drawing.Size(154, 21)
        Me.lblEntryMode.TabIndex = 14
        Me.lblEntryMode.Text = "Mode"
        Me.lblEntryMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEntryBand
        '
        Me.lblEntryBand.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEntryBand.ForeColor = System.Drawing.Color.LightGray
        Me.lblEntryBand.Location = New System.Drawing.Point(14, 30)
        Me.lblEntryBand.Name = "lblEntryBand"
        Me.lblEntryBand.Size = New System.Drawing.Size(154, 21)
        Me.lblEntryBand.TabIndex = 13
        Me.lblEntryBand.Text = "Band"
        Me.lblEntryBand.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbxMode
        '
        Me.cbxMode.BackColor = System.Drawing.Color.Black
        Me.cbxMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxMode.Enabled = False
        Me.cbxMode.ForeColor = System.Drawing.Color.White
        Me.cbxMode.FormattingEnabled = True
        Me.cbxMode.Items.AddRange(New Object() {"Mode"})
        Me.cbxMode.Location = New System.Drawing.Point(12, 60)
        Me.cbxMode.Name = "cbxMode"
        Me.cbxMode.Size = New System.Drawing.Size(175, 27)
        Me.cbxMode.TabIndex = 16
        '
        'cbxBand
        '
        Me.cbxBand.BackColor = System.Drawing.Color.Black
        Me.cbxBand.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxBand.Enabled = False
        Me.cbxBand.ForeColor = System.Drawing.Color.White
        Me.cbxBand.FormattingEnabled = True
        Me.cbxBand.Items.AddRange(New Object() {"Band"})
        Me.cbxBand.Location = New System.Drawing.Point(12, 27)
        Me.cbxBand.Name = "cbxBand"
        Me.cbxBand.Size = New System.Drawing.Size(175, 27)
        Me.cbxBand.TabIndex = 15
        '
        'grpTransmitter
        '
        Me.grpTransmitter.Controls.Add(Me.lblEntryCountry)
        Me.grpTransmitter.Controls.Add(Me.lblEntryCity)
        Me.grpTransmitter.Controls.Add(Me.cbxCity)
        Me.grpTransmitter.Controls.Add(Me.cbxCountry)
        Me.grpTransmitter.ForeColor = System.Drawing.Color.White
        Me.grpTransmitter.Location = New System.Drawing.Point(14, 134)
        Me.grpTransmitter.Name = "grpTransmitter"
        Me.grpTransmitter.Size = New System.Drawing.Size(200, 108)
        Me.grpTransmitter.TabIndex = 7
        Me.grpTransmitter.TabStop = False
        Me.grpTransmitter.Text = "City-Country/State"
        '
        'lblEntryCountry
        '
        Me.lblEntryCountry.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEntryCountry.ForeColor = System.Drawing.Color.LightGray
        Me.lblEntryCountry.Location = New System.Drawing.Point(14, 65)
        Me.lblEntryCountry.Name = "lblEntryCountry"
        Me.lblEntryCountry.Size = New System.Drawing.Size(154, 21)
        Me.lblEntryCountry.TabIndex = 9
        Me.lblEntryCountry.Text = "Country or State"
        Me.lblEntryCountry.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEntryCity
        '
        Me.lblEntryCity.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEntryCity.ForeColor = System.Drawing.Color.LightGray
        Me.lblEntryCity.Location = New System.Drawing.Point(14, 32)
        Me.lblEntryCity.Name = "lblEntryCity"
        Me.lblEntryCity.Size = New System.Drawing.Size(154, 21)
        Me.lblEntryCity.TabIndex = 8
        Me.lblEntryCity.Text = "City"
        Me.lblEntryCity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbxCity
        '
        Me.cbxCity.BackColor = System.Drawing.Color.Black
        Me.cbxCity.Enabled = False
        Me.cbxCity.ForeColor = System.Drawing.Color.White
        Me.cbxCity.FormattingEnabled = True
        Me.cbxCity.ItemHeight = 19
        Me.cbxCity.Items.AddRange(New Object() {"Unknown"})
        Me.cbxCity.Location = New System.Drawing.Point(12, 29)
        Me.cbxCity.Name = "cbxCity"
        Me.cbxCity.Size = New System.Drawing.Size(175, 27)
        Me.cbxCity.Sorted = True
        Me.cbxCity.TabIndex = 10
        '
        'cbxCountry
        '
        Me.cbxCountry.BackColor = System.Drawing.Color.Black
        Me.cbxCountry.Enabled = False
        Me.cbxCountry.ForeColor = System.Drawing.Color.White
        Me.cbxCountry.FormattingEnabled = True
        Me.cbxCountry.Items.AddRange(New Object() {"Unknown"})
        Me.cbxCountry.Location = New System.Drawing.Point(12, 62)
        Me.cbxCountry.Name = "cbxCountry"
        Me.cbxCountry.Size = New System.Drawing.Size(175, 27)
        Me.cbxCountry.Sorted = True
        Me.cbxCountry.TabIndex = 11
        '
        'grpFreqStation
        '
        Me.grpFreqStation.Controls.Add(Me.lblEntryStatons)
        Me.grpFreqStation.Controls.Add(Me.butEnterFreq)
        Me.grpFreqStation.Controls.Add(Me.cbxStation)
        Me.grpFreqStation.Controls.Add(Me.cbxFreq)
        Me.grpFreqStation.Controls.Add(Me.cbxFreqAll)
        Me.grpFreqStation.Controls.Add(Me.cbxFreq5dig)
        Me.grpFreqStation.Controls.Add(Me.cbxFreq4dig)
        Me.grpFreqStation.Controls.Add(Me.cbxFreq3dig)
        Me.grpFreqStation.Controls.Add(Me.cbxFreq2dig)
        Me.grpFreqStation.ForeColor = System.Drawing.Color.White
        Me.grpFreqStation.Location = New System.Drawing.Point(14, 22)
        Me.grpFreqStation.Name = "grpFreqStation"
        Me.grpFreqStation.Size = New System.Drawing.Size(200, 108)
        Me.grpFreqStation.TabIndex = 2
        Me.grpFreqStation.TabStop = False
        Me.grpFreqStation.Text = "Freq-Station"
        '
        'lblEntryStatons
        '
        Me.lblEntryStatons.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEntryStatons.ForeColor = System.Drawing.Color.LightGray
        Me.lblEntryStatons.Location = New System.Drawing.Point(14, 65)
        Me.lblEntryStatons.Name = "lblEntryStatons"
        Me.lblEntryStatons.Size = New System.Drawing.Size(154, 21)
        Me.lblEntryStatons.TabIndex = 4
        Me.lblEntryStatons.Text = "Station"
        Me.lblEntryStatons.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'butEnterFreq
        '
        Me.butEnterFreq.BackColor = System.Drawing.Color.Black
        Me.butEnterFreq.ForeColor = System.Drawing.Color.Lime
        Me.butEnterFreq.Location = New System.Drawing.Point(11, 26)
        Me.butEnterFreq.Name = "butEnterFreq"
        Me.butEnterFreq.Size = New System.Drawing.Size(176, 30)
        Me.butEnterFreq.TabIndex = 3
        Me.butEnterFreq.Text = "Enter a Freq in KHz"
        Me.butEnterFreq.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.butEnterFreq.UseVisualStyleBackColor = False
        '
        'cbxStation
        '
        Me.cbxStation.BackColor = System.Drawing.Color.Black
        Me.cbxStation.Enabled = False
        Me.cbxStation.ForeColor = System.Drawing.Color.White
        Me.cbxStation.FormattingEnabled = True
        Me.cbxStation.Items.AddRange(New Object() {"Unknown"})
        Me.cbxStation.Location = New System.Drawing.Point(12, 62)
        Me.cbxStation.Name = "cbxStation"
        Me.cbxStation.Size = New System.Drawing.Size(175, 27)
        Me.cbxStation.Sorted = True
        Me.cbxStation.TabIndex = 6
        '
        'cbxFreq
        '
        Me.cbxFreq.BackColor = System.Drawing.Color.Black
        Me.cbxFreq.ForeColor = System.Drawing.Color.White
        Me.cbxFreq.FormatString = "###00.###"
        Me.cbxFreq.FormattingEnabled = True
        Me.cbxFreq.ItemHeight = 19
        Me.cbxFreq.Location = New System.Drawing.Point(12, 28)
        Me.cbxFreq.MaxLength = 10
        Me.cbxFreq.Name = "cbxFreq"
        Me.cbxFreq.Size = New System.Drawing.Size(175, 27)
        Me.cbxFreq.TabIndex = 5
        '
        'cbxFreqAll
        '
        Me.cbxFreqAll.BackColor = System.Drawing.Color.Black
        Me.cbxFreqAll.ForeColor = System.Drawing.Color.White
        Me.cbxFreqAll.FormatString = "###00.###"
        Me.cbxFreqAll.FormattingEnabled = True
        Me.cbxFreqAll.Location = New System.Drawing.Point(12, 28)
        Me.cbxFreqAll.MaxLength = 10
        Me.cbxFreqAll.Name = "cbxFreqAll"
        Me.cbxFreqAll.Size = New System.Drawing.Size(175, 27)
        Me.cbxFreqAll.Sorted = True
        Me.cbxFreqAll.TabIndex = 6
        Me.cbxFreqAll.TabStop = False
        Me.cbxFreqAll.Visible = False
        '
        'cbxFreq5dig
        '
        Me.cbxFreq5dig.BackColor = System.Drawing.Color.Black
        Me.cbxFreq5dig.ForeColor = System.Drawing.Color.White
        Me.cbxFreq5dig.FormatString = "00000.###"
        Me.cbxFreq5dig.FormattingEnabled = True
        Me.cbxFreq5dig.Location = New System.Drawing.Point(12, 29)
        Me.cbxFreq5dig.MaxLength = 10
        Me.cbxFreq5dig.Name = "cbxFreq5dig"
        Me.cbxFreq5dig.Size = New System.Drawing.Size(175, 27)
        Me.cbxFreq5dig.Sorted = True
        Me.cbxFreq5dig.TabIndex = 5
        Me.cbxFreq5dig.TabStop = False
        Me.cbxFreq5dig.Visible = False
        '
        'cbxFreq4dig
        '
        Me.cbxFreq4dig.BackColor = System.Drawing.Color.Black
        Me.cbxFreq4dig.ForeColor = System.Drawing.Color.White
        Me.cbxFreq4dig.FormatString = "0000.###"
        Me.cbxFreq4dig.FormattingEnabled = True
        Me.cbxFreq4dig.Location = New System.Drawing.Point(12, 28)
        Me.cbxFreq4dig.MaxLength = 10
        Me.cbxFreq4dig.Name = "cbxFreq4dig"
        Me.cbxFreq4dig.Size = New System.Drawing.Size(175, 27)
        Me.cbxFreq4dig.Sorted = True
        Me.cbxFreq4dig.TabIndex = 4
        Me.cbxFreq4dig.TabStop = False
        Me.cbxFreq4dig.Visible = False
        '
        'cbxFreq3dig
        '
        Me.cbxFreq3dig.BackColor = System.Drawing.Color.Black
        Me.cbxFreq3dig.ForeColor = System.Drawing.Color.White
        Me.cbxFreq3dig.FormatString = "000.###"
        Me.cbxFreq3dig.FormattingEnabled = True
        Me.cbxFreq3dig.Location = New System.Drawing.Point(12, 29)
        Me.cbxFreq3dig.MaxLength = 10
        Me.cbxFreq3dig.Name = "cbxFreq3dig"
        Me.cbxFreq3dig.Size = New System.Drawing.Size(175, 27)
        Me.cbxFreq3dig.Sorted = True
        Me.cbxFreq3dig.TabIndex = 3
        Me.cbxFreq3dig.TabStop = False
        Me.cbxFreq3dig.Visible = False
        '
        'cbxFreq2dig
        '
        Me.cbxFreq2dig.BackColor = System.Drawing.Color.Black
        Me.cbxFreq2dig.ForeColor = System.Drawing.Color.White
        Me.cbxFreq2dig.FormatString = "00.###"
        Me.cbxFreq2dig.FormattingEnabled = True
        Me.cbxFreq2dig.Location = New System.Drawing.Point(12, 29)
        Me.cbxFreq2dig.MaxLength = 10
        Me.cbxFreq2dig.Name = "cbxFreq2dig"
        Me.cbxFreq2dig.Size = New System.Drawing.Size(175, 27)
        Me.cbxFreq2dig.Sorted = True
        Me.cbxFreq2dig.TabIndex = 2
        Me.cbxFreq2dig.TabStop = False
        Me.cbxFreq2dig.Visible = False
        '
        'butEntryEnd
        '
        Me.butEntryEnd.BackColor = System.Drawing.Color.Transparent
        Me.butEntryEnd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butEntryEnd.Enabled = False
        Me.butEntryEnd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butEntryEnd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.butEntryEnd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butEntryEnd.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butEntryEnd.ForeColor = System.Drawing.Color.Red
        Me.butEntryEnd.Location = New System.Drawing.Point(119, 565)
        Me.butEntryEnd.Name = "butEntryEnd"
        Me.butEntryEnd.Size = New System.Drawing.Size(100, 32)
        Me.butEntryEnd.TabIndex = 29
        Me.butEntryEnd.Text = "END"
        Me.butEntryEnd.UseVisualStyleBackColor = False
        '
        'butEntryStart
        '
        Me.butEntryStart.BackColor = System.Drawing.Color.Transparent
        Me.butEntryStart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butEntryStart.Enabled = False
        Me.butEntryStart.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butEntryStart.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.butEntryStart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butEntryStart.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butEntryStart.ForeColor = System.Drawing.Color.Lime
        Me.butEntryStart.Location = New System.Drawing.Point(8, 565)
        Me.butEntryStart.Name = "butEntryStart"
        Me.butEntryStart.Size = New System.Drawing.Size(100, 32)
        Me.butEntryStart.TabIndex = 28
        Me.butEntryStart.Text = "START"
        Me.butEntryStart.UseVisualStyleBackColor = False
        '
        'butEntryDelete
        '
        Me.butEntryDelete.BackColor = System.Drawing.Color.Transparent
        Me.butEntryDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butEntryDelete.Enabled = False
        Me.butEntryDelete.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butEntryDelete.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.butEntryDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butEntryDelete.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butEntryDelete.ForeColor = System.Drawing.Color.Orange
        Me.butEntryDelete.Location = New System.Drawing.Point(81, 604)
        Me.butEntryDelete.Name = "butEntryDelete"
        Me.butEntryDelete.Size = New System.Drawing.Size(66, 32)
        Me.butEntryDelete.TabIndex = 32
        Me.butEntryDelete.Text = "DELETE"
        Me.butEntryDelete.UseVisualStyleBackColor = False
        '
        'lblLogStartTag
        '
        Me.lblLogStartTag.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLogStartTag.ForeColor = System.Drawing.Color.Lime
        Me.lblLogStartTag.Location = New System.Drawing.Point(320, 6)
        Me.lblLogStartTag.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLogStartTag.Name = "lblLogStartTag"
        Me.lblLogStartTag.Size = New System.Drawing.Size(70, 24)
        Me.lblLogStartTag.TabIndex = 25
        Me.lblLogStartTag.Text = "Start:"
        Me.lblLogStartTag.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpInfo
        '
        Me.grpInfo.Controls.Add(Me.pnlLogging)
        Me.grpInfo.ForeColor = System.Drawing.Color.White
        Me.grpInfo.Location = New System.Drawing.Point(264, 223)
        Me.grpInfo.Name = "grpInfo"
        Me.grpInfo.Size = New System.Drawing.Size(589, 88)
        Me.grpInfo.TabIndex = 26
        Me.grpInfo.TabStop = False
        Me.grpInfo.Text = "Information"
        '
        'pnlLogging
        '
        Me.pnlLogging.Controls.Add(Me.lblInfo)
        Me.pnlLogging.Controls.Add(Me.lblLogRun)
        Me.pnlLogging.Controls.Add(Me.lblInfoEnd)
        Me.pnlLogging.Controls.Add(Me.lblEndTag)
        Me.pnlLogging.Controls.Add(Me.lblInfoTimer)
        Me.pnlLogging.Controls.Add(Me.lblLogStartTag)
        Me.pnlLogging.Controls.Add(Me.lblInfoStart)
        Me.pnlLogging.Controls.Add(Me.lblCurrentTag)
        Me.pnlLogging.Controls.Add(Me.lblInfoCurrent)
        Me.pnlLogging.Location = New System.Drawing.Point(6, 20)
        Me.pnlLogging.Name = "pnlLogging"
        Me.pnlLogging.Size = New System.Drawing.Size(577, 66)
        Me.pnlLogging.TabIndex = 29
        '
        'lblInfo
        '
        Me.lblInfo.BackColor = System.Drawing.Color.White
        Me.lblInfo.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo.ForeColor = System.Drawing.Color.Black
        Me.lblInfo.Location = New System.Drawing.Point(0, 2)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(577, 52)
        Me.lblInfo.TabIndex = 31
        Me.lblInfo.Text = "lblInfo"
        Me.lblInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblInfo.Visible = False
        '
        'lblLogRun
        '
        Me.lblLogRun.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLogRun.ForeColor = System.Drawing.Color.Yellow
        Me.lblLogRun.Location = New System.Drawing.Point(476, 10)
        Me.lblLogRun.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLogRun.Name = "lblLogRun"
        Me.lblLogRun.Size = New System.Drawing.Size(100, 19)
        Me.lblLogRun.TabIndex = 27
        Me.lblLogRun.Text = "Run Timer:"
        Me.lblLogRun.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInfoEnd
        '
        Me.lblInfoEnd.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfoEnd.ForeColor = System.Drawing.Color.Gold
        Me.lblInfoEnd.Location = New System.Drawing.Point(398, 29)
        Me.lblInfoEnd.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblInfoEnd.Name = "lblInfoEnd"
        Me.lblInfoEnd.Size = New System.Drawing.Size(70, 25)
        Me.lblInfoEnd.TabIndex = 30
        Me.lblInfoEnd.Text = "Waiting"
        Me.lblInfoEnd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEndTag
        '
        Me.lblEndTag.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEndTag.ForeColor = System.Drawing.Color.Gold
        Me.lblEndTag.Location = New System.Drawing.Point(398, 9)
        Me.lblEndTag.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblEndTag.Name = "lblEndTag"
        Me.lblEndTag.Size = New System.Drawing.Size(70, 22)
        Me.lblEndTag.TabIndex = 29
        Me.lblEndTag.Text = "End:"
        Me.lblEndTag.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInfoTimer
        '
        Me.lblInfoTimer.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfoTimer.ForeColor = System.Drawing.Color.Yellow
        Me.lblInfoTimer.Location = New System.Drawing.Point(476, 29)
        Me.lblInfoTimer.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblInfoTimer.Name = "lblInfoTimer"
        Me.lblInfoTimer.Size = New System.Drawing.Size(100, 25)
        Me.lblInfoTimer.TabIndex = 28
        Me.lblInfoTimer.Text = "Waiting"
        Me.lblInfoTimer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInfoStart
        '
        Me.lblInfoStart.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfoStart.ForeColor = System.Drawing.Color.Lime
        Me.lblInfoStart.Location = New System.Drawing.Point(320, 29)
        Me.lblInfoStart.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblInfoStart.Name = "lblInfoStart"
        Me.lblInfoStart.Size = New System.Drawing.Size(70, 25)
        Me.lblInfoStart.TabIndex = 26
        Me.lblInfoStart.Text = "Waiting"
        Me.lblInfoStart.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCurrentTag
        '
        Me.lblCurrentTag.ForeColor = System.Drawing.Color.White
        Me.lblCurrentTag.Location = New System.Drawing.Point(5, 4)
        Me.lblCurrentTag.Name = "lblCurrentTag"
        Me.lblCurrentTag.Size = New System.Drawing.Size(308, 25)
        Me.lblCurrentTag.TabIndex = 32
        Me.lblCurrentTag.Text = "Currently Logging:"
        Me.lblCurrentTag.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInfoCurrent
        '
        Me.lblInfoCurrent.ForeColor = System.Drawing.Color.White
        Me.lblInfoCurrent.Location = New System.Drawing.Point(5, 29)
        Me.lblInfoCurrent.Name = "lblInfoCurrent"
        Me.lblInfoCurrent.Size = New System.Drawing.Size(308, 25)
        Me.lblInfoCurrent.TabIndex = 31
        Me.lblInfoCurrent.Text = "Waiting"
        Me.lblInfoCurrent.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PrintDialog2
        '
        Me.PrintDialog2.AllowSomePages = True
        Me.PrintDialog2.Document = Me.PrintDocument2
        Me.PrintDialog2.UseEXDialog = True
        '
        'PrintPreviewDialog2
        '
        Me.PrintPreviewDialog2.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog2.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog2.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog2.Document = Me.PrintDocument2
        Me.PrintPreviewDialog2.Enabled = True
        Me.PrintPreviewDialog2.Icon = CType(resources.GetObject("PrintPreviewDialog2.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog2.Name = "PrintPreviewDialog2"
        Me.PrintPreviewDialog2.Visible = False
        '
        'TimerInfo
        '
        Me.TimerInfo.Interval = 5000
        '
        'lblSideOther
        '
        Me.lblSideOther.BackColor = System.Drawing.Color.Transparent
        Me.lblSideOther.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSideOther.ForeColor = System.Drawing.Color.White
        Me.lblSideOther.Location = New System.Drawing.Point(18, 579)
        Me.lblSideOther.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSideOther.Name = "lblSideOther"
        Me.lblSideOther.Size = New System.Drawing.Size(113, 36)
        Me.lblSideOther.TabIndex = 37
        Me.lblSideOther.Text = "Other"
        Me.lblSideOther.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSideSettings
        '
        Me.lblSideSettings.BackColor = System.Drawing.Color.Transparent
        Me.lblSideSettings.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSideSettings.ForeColor = System.Drawing.Color.White
        Me.lblSideSettings.Location = New System.Drawing.Point(17, 319)
        Me.lblSideSettings.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSideSettings.Name = "lblSideSettings"
        Me.lblSideSettings.Size = New System.Drawing.Size(113, 36)
        Me.lblSideSettings.TabIndex = 33
        Me.lblSideSettings.Text = "Settings"
        Me.lblSideSettings.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInfo1224
        '
        Me.lblInfo1224.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo1224.ForeColor = System.Drawing.Color.White
        Me.lblInfo1224.Location = New System.Drawing.Point(7, 25)
        Me.lblInfo1224.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblInfo1224.Name = "lblInfo1224"
        Me.lblInfo1224.Size = New System.Drawing.Size(89, 24)
        Me.lblInfo1224.TabIndex = 33
        Me.lblInfo1224.Text = "1224"
        Me.lblInfo1224.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInfoMode
        '
        Me.lblInfoMode.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfoMode.ForeColor = System.Drawing.Color.White
        Me.lblInfoMode.Location = New System.Drawing.Point(7, 49)
        Me.lblInfoMode.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblInfoMode.Name = "lblInfoMode"
        Me.lblInfoMode.Size = New System.Drawing.Size(89, 25)
        Me.lblInfoMode.TabIndex = 34
        Me.lblInfoMode.Text = "Mode"
        Me.lblInfoMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpInfoMode
        '
        Me.grpInfoMode.Controls.Add(Me.lblInfo1224)
        Me.grpInfoMode.Controls.Add(Me.lblInfoMode)
        Me.grpInfoMode.ForeColor = System.Drawing.Color.White
        Me.grpInfoMode.Location = New System.Drawing.Point(155, 223)
        Me.grpInfoMode.Name = "grpInfoMode"
        Me.grpInfoMode.Size = New System.Drawing.Size(103, 88)
        Me.grpInfoMode.TabIndex = 37
        Me.grpInfoMode.TabStop = False
        Me.grpInfoMode.Text = "Mode"
        '
        'grpLogCount
        '
        Me.grpLogCount.Controls.Add(Me.lblCount)
        Me.grpLogCount.Controls.Add(Me.lblCurrentTotal)
        Me.grpLogCount.ForeColor = System.Drawing.Color.White
        Me.grpLogCount.Location = New System.Drawing.Point(859, 224)
        Me.grpLogCount.Name = "grpLogCount"
        Me.grpLogCount.Size = New System.Drawing.Size(332, 85)
        Me.grpLogCount.TabIndex = 39
        Me.grpLogCount.TabStop = False
        Me.grpLogCount.Text = "Log Count"
        '
        'lblCount
        '
        Me.lblCount.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCount.Location = New System.Drawing.Point(163, 39)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(146, 28)
        Me.lblCount.TabIndex = 1
        Me.lblCount.Text = "0"
        Me.lblCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCurrentTotal
        '
        Me.lblCurrentTotal.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentTotal.Location = New System.Drawing.Point(25, 39)
        Me.lblCurrentTotal.Name = "lblCurrentTotal"
        Me.lblCurrentTotal.Size = New System.Drawing.Size(146, 28)
        Me.lblCurrentTotal.TabIndex = 0
        Me.lblCurrentTotal.Text = "Current Total:"
        Me.lblCurrentTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormLogClockBindingSource
        '
        Me.FormLogClockBindingSource.DataSource = GetType(RALLAVO.FormLogClock)
        '
        'swlog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = Global.RALLAVO.My.Resources.Resources.swllogbg1440x800d
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1464, 801)
        Me.Controls.Add(Me.grpLogCount)
        Me.Controls.Add(Me.grpInfoMode)
        Me.Controls.Add(Me.lblSideSettings)
        Me.Controls.Add(Me.lblSideOther)
        Me.Controls.Add(Me.butPreview)
        Me.Controls.Add(Me.butPrint)
        Me.Controls.Add(Me.butBeeps)
        Me.Controls.Add(Me.butLocalUTC)
        Me.Controls.Add(Me.but1224)
        Me.Controls.Add(Me.grpLog)
        Me.Controls.Add(Me.lblClock3)
        Me.Controls.Add(Me.lblClock2)
        Me.Controls.Add(Me.lblClock1)
        Me.Controls.Add(Me.grpWorldtime)
        Me.Controls.Add(Me.grpUTCtime)
        Me.Controls.Add(Me.grpUStimes)
        Me.Controls.Add(Me.lvLogswl)
        Me.Controls.Add(Me.butExit)
        Me.Controls.Add(Me.lblHeader)
        Me.Controls.Add(Me.grpInfo)
        Me.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "swlog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RALLAVO Shortwave Listener's Log"
        Me.grpUStimes.ResumeLayout(False)
        Me.grpUTCtime.ResumeLayout(False)
        Me.grpWorldtime.ResumeLayout(False)
        Me.grpEdit.ResumeLayout(False)
        Me.grpEditSinpo.ResumeLayout(False)
        Me.grpEditSinpo.PerformLayout()
        Me.grpEditBM.ResumeLayout(False)
        Me.grpEditCS.ResumeLayout(False)
        Me.grpEditCS.PerformLayout()
        Me.grpEditFS.ResumeLayout(False)
        Me.grpEditFS.PerformLayout()
        Me.grpLog.ResumeLayout(False)
        Me.grpSinpo.ResumeLayout(False)
        Me.grpSinpo.PerformLayout()
        Me.grpModeBand.ResumeLayout(False)
        Me.grpTransmitter.ResumeLayout(False)
        Me.grpFreqStation.ResumeLayout(False)
        Me.grpInfo.ResumeLayout(False)
        Me.pnlLogging.ResumeLayout(False)
        Me.grpInfoMode.ResumeLayout(False)
        Me.grpLogCount.ResumeLayout(False)
        CType(Me.FormLogClockBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents lblClockLocal As System.Windows.Forms.Label
    Friend WithEvents lblClockUTC As System.Windows.Forms.Label
    Friend WithEvents lblClockWorld As System.Windows.Forms.Label
    Friend WithEvents lblClock1 As System.Windows.Forms.Label
    Friend WithEvents lblClock2 As System.Windows.Forms.Label
    Friend WithEvents lblClock3 As System.Windows.Forms.Label
    Friend WithEvents cbxClockWorld As System.Windows.Forms.ComboBox
    Friend WithEvents but1224 As System.Windows.Forms.Button
    Friend WithEvents timMain As System.Windows.Forms.Timer
    Friend WithEvents lblZoneLocal As System.Windows.Forms.Label
    Friend WithEvents lblDateLocal As System.Windows.Forms.Label
    Friend WithEvents lblDateUTC As System.Windows.Forms.Label
    Friend WithEvents lblDateWorld As System.Windows.Forms.Label
    Friend WithEvents lblUTC As System.Windows.Forms.Label
    Friend WithEvents butExit As System.Windows.Forms.Button
    Friend WithEvents lvLogswl As System.Windows.Forms.ListView
    Friend WithEvents colFreqswl As System.Windows.Forms.ColumnHeader
    Friend WithEvents colStationswl As System.Windows.Forms.ColumnHeader
    Friend WithEvents colCityswl As System.Windows.Forms.ColumnHeader
    Friend WithEvents colCountryswl As System.Windows.Forms.ColumnHeader
    Friend WithEvents colModeswl As System.Windows.Forms.ColumnHeader
    Friend WithEvents colBandswl As System.Windows.Forms.ColumnHeader
    Friend WithEvents colSinposwl As System.Windows.Forms.ColumnHeader
    Friend WithEvents colLDate As System.Windows.Forms.ColumnHeader
    Friend WithEvents colL12Start As System.Windows.Forms.ColumnHeader
    Friend WithEvents colL12End As System.Windows.Forms.ColumnHeader
    Friend WithEvents colUDate As System.Windows.Forms.ColumnHeader
    Friend WithEvents colU12Start As System.Windows.Forms.ColumnHeader
    Friend WithEvents colU12End As System.Windows.Forms.ColumnHeader
    Friend WithEvents grpUStimes As System.Windows.Forms.GroupBox
    Friend WithEvents grpUTCtime As System.Windows.Forms.GroupBox
    Friend WithEvents grpWorldtime As System.Windows.Forms.GroupBox
    Friend WithEvents butPrint As System.Windows.Forms.Button
    Friend WithEvents butPreview As System.Windows.Forms.Button
    Friend WithEvents butLocalUTC As System.Windows.Forms.Button
    Friend WithEvents grpLog As System.Windows.Forms.GroupBox
    Friend WithEvents butEntryStart As System.Windows.Forms.Button
    Friend WithEvents cbxOverall As System.Windows.Forms.ComboBox
    Friend WithEvents cbxPropagation As System.Windows.Forms.ComboBox
    Friend WithEvents cbxNoise As System.Windows.Forms.ComboBox
    Friend WithEvents cbxInterference As System.Windows.Forms.ComboBox
    Friend WithEvents cbxSignal As System.Windows.Forms.ComboBox
    Friend WithEvents cbxStation As System.Windows.Forms.ComboBox
    Friend WithEvents butBeeps As System.Windows.Forms.Button
    Friend WithEvents grpTransmitter As System.Windows.Forms.GroupBox
    Friend WithEvents cbxCity As System.Windows.Forms.ComboBox
    Friend WithEvents cbxCountry As System.Windows.Forms.ComboBox
    Friend WithEvents grpFreqStation As System.Windows.Forms.GroupBox
    Friend WithEvents grpSinpo As System.Windows.Forms.GroupBox
    Friend WithEvents lblOverall As System.Windows.Forms.Label
    Friend WithEvents lblPropagation As System.Windows.Forms.Label
    Friend WithEvents lblNoise As System.Windows.Forms.Label
    Friend WithEvents lblInterference As System.Windows.Forms.Label

    Friend WithEvents lblSignal As System.Windows.Forms.Label
    Friend WithEvents grpModeBand As System.Windows.Forms.GroupBox
    Friend WithEvents cbxMode As System.Windows.Forms.ComboBox
    Friend WithEvents butEntryEnd As System.Windows.Forms.Button
    Friend WithEvents colL24Start As System.Windows.Forms.ColumnHeader
    Friend WithEvents colL24End As System.Windows.Forms.ColumnHeader
    Friend WithEvents colU24Start As System.Windows.Forms.ColumnHeader
    Friend WithEvents colU24End As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblLogStartTag As System.Windows.Forms.Label
    Friend WithEvents grpInfo As System.Windows.Forms.GroupBox
    Friend WithEvents lblInfoTimer As System.Windows.Forms.Label
    Friend WithEvents lblLogRun As System.Windows.Forms.Label
    Friend WithEvents lblInfoStart As System.Windows.Forms.Label
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDocument2 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog2 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintPreviewDialog2 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents lblInfoEnd As System.Windows.Forms.Label
    Friend WithEvents lblEndTag As System.Windows.Forms.Label
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents lblInfoCurrent As System.Windows.Forms.Label
    Friend WithEvents lblCurrentTag As System.Windows.Forms.Label
    Friend WithEvents TimerInfo As System.Windows.Forms.Timer
    Friend WithEvents lblInfo1224 As System.Windows.Forms.Label
    Friend WithEvents lblInfoMode As System.Windows.Forms.Label
    Friend WithEvents lblSideOther As System.Windows.Forms.Label
    Friend WithEvents lblSideSettings As System.Windows.Forms.Label
    Friend WithEvents pnlLogging As System.Windows.Forms.Panel
    Friend WithEvents grpInfoMode As System.Windows.Forms.GroupBox
    Friend WithEvents butSaveSWL As System.Windows.Forms.Button
    Friend WithEvents cbxBand As System.Windows.Forms.ComboBox
    Friend WithEvents cbxFreq As System.Windows.Forms.ComboBox
    Friend WithEvents FormLogClockBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents grpLogCount As System.Windows.Forms.GroupBox
    Friend WithEvents lblCount As System.Windows.Forms.Label
    Friend WithEvents lblCurrentTotal As System.Windows.Forms.Label
    Friend WithEvents cbxFreq2dig As System.Windows.Forms.ComboBox
    Friend WithEvents cbxFreq5dig As System.Windows.Forms.ComboBox
    Friend WithEvents cbxFreq4dig As System.Windows.Forms.ComboBox
    Friend WithEvents cbxFreq3dig As System.Windows.Forms.ComboBox
    Friend WithEvents cbxFreqAll As System.Windows.Forms.ComboBox
    Friend WithEvents grpEdit As System.Windows.Forms.GroupBox
    Friend WithEvents butEditCancel As System.Windows.Forms.Button
    Friend WithEvents grpEditSinpo As System.Windows.Forms.GroupBox
    Friend WithEvents lblEditO As System.Windows.Forms.Label
    Friend WithEvents lblEditP As System.Windows.Forms.Label
    Friend WithEvents lblEditN As System.Windows.Forms.Label
    Friend WithEvents lblEditI As System.Windows.Forms.Label
    Friend WithEvents lblEditS As System.Windows.Forms.Label
    Friend WithEvents cbxEditI As System.Windows.Forms.ComboBox
    Friend WithEvents cbxEditS As System.Windows.Forms.ComboBox
    Friend WithEvents cbxEditN As System.Windows.Forms.ComboBox
    Friend WithEvents cbxEditP As System.Windows.Forms.ComboBox
    Friend WithEvents cbxEditO As System.Windows.Forms.ComboBox
    Friend WithEvents grpEditBM As System.Windows.Forms.GroupBox
End Class

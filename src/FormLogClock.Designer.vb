Partial Class FormLogClock
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormLogClock))
        Me.ButLogID = New System.Windows.Forms.Button()
        Me.ButExit = New System.Windows.Forms.Button()
        Me.lblLeftID = New System.Windows.Forms.Label()
        Me.labLogTimeLeft = New System.Windows.Forms.Label()
        Me.labLogTimeDue = New System.Windows.Forms.Label()
        Me.lblCallsign = New System.Windows.Forms.Label()
        Me.TimerRemain = New System.Windows.Forms.Timer(Me.components)
        Me.ButTimerClr = New System.Windows.Forms.Button()
        Me.lblStatOp = New System.Windows.Forms.Label()
        Me.lblNextID = New System.Windows.Forms.Label()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.lblStatusOpTag = New System.Windows.Forms.Label()
        Me.lblStatusNumIDtag = New System.Windows.Forms.Label()
        Me.lblStatNumIDs = New System.Windows.Forms.Label()
        Me.lblPastIDsLogged = New System.Windows.Forms.Label()
        Me.OverTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ButHrMode = New System.Windows.Forms.Button()
        Me.ButLogMode = New System.Windows.Forms.Button()
        Me.ButVoice = New System.Windows.Forms.Button()
        Me.ButMorse = New System.Windows.Forms.Button()
        Me.ButSounds = New System.Windows.Forms.Button()
        Me.labPSID = New System.Windows.Forms.Label()
        Me.TimerBotLab = New System.Windows.Forms.Timer(Me.components)
        Me.ButCS = New System.Windows.Forms.Button()
        Me.ProgressBarTE = New System.Windows.Forms.ProgressBar()
        Me.TimerPB = New System.Windows.Forms.Timer(Me.components)
        Me.TimerLogButLock = New System.Windows.Forms.Timer(Me.components)
        Me.TmrZones = New System.Windows.Forms.Timer(Me.components)
        Me.lblHeaderID = New System.Windows.Forms.Label()
        Me.lblExZone1 = New System.Windows.Forms.Label()
        Me.lblExZone2 = New System.Windows.Forms.Label()
        Me.lblExZone3 = New System.Windows.Forms.Label()
        Me.ButBeeps = New System.Windows.Forms.Button()
        Me.lblLastID = New System.Windows.Forms.Label()
        Me.labLogTimeLast = New System.Windows.Forms.Label()
        Me.lblProgressStatus = New System.Windows.Forms.Label()
        Me.tbxBottomStatus = New System.Windows.Forms.TextBox()
        Me.lblTopZone = New System.Windows.Forms.Label()
        Me.lblTopTime = New System.Windows.Forms.Label()
        Me.lblTopDate = New System.Windows.Forms.Label()
        Me.lblBottomZone = New System.Windows.Forms.Label()
        Me.lblBottomTime = New System.Windows.Forms.Label()
        Me.lblBottomDate = New System.Windows.Forms.Label()
        Me.lblCurrentTime = New System.Windows.Forms.Label()
        Me.lblTimerStatus = New System.Windows.Forms.Label()
        Me.rb160 = New System.Windows.Forms.RadioButton()
        Me.rb80 = New System.Windows.Forms.RadioButton()
        Me.rb60 = New System.Windows.Forms.RadioButton()
        Me.rb40 = New System.Windows.Forms.RadioButton()
        Me.rb20 = New System.Windows.Forms.RadioButton()
        Me.rb10 = New System.Windows.Forms.RadioButton()
        Me.rb2m = New System.Windows.Forms.RadioButton()
        Me.rb70cm = New System.Windows.Forms.RadioButton()
        Me.rbOther = New System.Windows.Forms.RadioButton()
        Me.gbxSoundOpts = New System.Windows.Forms.GroupBox()
        Me.gbxBands = New System.Windows.Forms.GroupBox()
        Me.rb6m = New System.Windows.Forms.RadioButton()
        Me.gbxNote = New System.Windows.Forms.GroupBox()
        Me.lbxContact = New System.Windows.Forms.ListBox()
        Me.ButContactAdd = New System.Windows.Forms.Button()
        Me.tbxContact = New System.Windows.Forms.TextBox()
        Me.colDateLocal = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colTimeLocal12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colTimeLocal24 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colDateUTC = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colTimeUTC12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colTimeUTC24 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lvLog = New System.Windows.Forms.ListView()
        Me.colFreq = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colMode = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colBand = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colContacts = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.gbxFreq = New System.Windows.Forms.GroupBox()
        Me.ButFreqAdd = New System.Windows.Forms.Button()
        Me.lbxOther = New System.Windows.Forms.ListBox()
        Me.lbx70cm = New System.Windows.Forms.ListBox()
        Me.lbx2m = New System.Windows.Forms.ListBox()
        Me.lbx6m = New System.Windows.Forms.ListBox()
        Me.lbx10 = New System.Windows.Forms.ListBox()
        Me.lbx20 = New System.Windows.Forms.ListBox()
        Me.lbx40 = New System.Windows.Forms.ListBox()
        Me.lbx60 = New System.Windows.Forms.ListBox()
        Me.lbx80 = New System.Windows.Forms.ListBox()
        Me.lbx160 = New System.Windows.Forms.ListBox()
        Me.lblKHz = New System.Windows.Forms.Label()
        Me.tbxFreq = New System.Windows.Forms.TextBox()
        Me.cmbFreq = New System.Windows.Forms.ComboBox()
        Me.gbxModeType = New System.Windows.Forms.GroupBox()
        Me.rbModeOther = New System.Windows.Forms.RadioButton()
        Me.rbModeRTTY = New System.Windows.Forms.RadioButton()
        Me.rbModeDig = New System.Windows.Forms.RadioButton()
        Me.rbModeCW = New System.Windows.Forms.RadioButton()
        Me.rbModeSSB = New System.Windows.Forms.RadioButton()
        Me.gbxOtherOpts = New System.Windows.Forms.GroupBox()
        Me.ButFCC = New System.Windows.Forms.Button()
        Me.ButPreview = New System.Windows.Forms.Button()
        Me.ButPrint = New System.Windows.Forms.Button()
        Me.gbxTimeOpts = New System.Windows.Forms.GroupBox()
        Me.lblBandPlan = New System.Windows.Forms.Label()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.lblLicName = New System.Windows.Forms.Label()
        Me.FormLogClockBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FormLogClockBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.gbxSoundOpts.SuspendLayout()
        Me.gbxBands.SuspendLayout()
        Me.gbxNote.SuspendLayout()
        Me.gbxFreq.SuspendLayout()
        Me.gbxModeType.SuspendLayout()
        Me.gbxOtherOpts.SuspendLayout()
        Me.gbxTimeOpts.SuspendLayout()
        CType(Me.FormLogClockBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormLogClockBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButLogID
        '
        Me.ButLogID.BackColor = System.Drawing.Color.Transparent
        Me.ButLogID.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButLogID.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.ButLogID.FlatAppearance.BorderSize = 0
        Me.ButLogID.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ButLogID.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.ButLogID.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButLogID.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButLogID.ForeColor = System.Drawing.Color.White
        Me.ButLogID.Location = New System.Drawing.Point(29, 421)
        Me.ButLogID.Name = "ButLogID"
        Me.ButLogID.Size = New System.Drawing.Size(103, 50)
        Me.ButLogID.TabIndex = 0
        Me.ButLogID.Text = "LOG ID NOW"
        Me.ButLogID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButLogID.UseVisualStyleBackColor = False
        '
        'ButExit
        '
        Me.ButExit.BackColor = System.Drawing.Color.Transparent
        Me.ButExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButExit.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.ButExit.FlatAppearance.BorderSize = 0
        Me.ButExit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.ButExit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.ButExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButExit.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButExit.ForeColor = System.Drawing.Color.White
        Me.ButExit.Location = New System.Drawing.Point(1341, 758)
        Me.ButExit.Name = "ButExit"
        Me.ButExit.Size = New System.Drawing.Size(110, 26)
        Me.ButExit.TabIndex = 41
        Me.ButExit.Text = "CLOSE"
        Me.ButExit.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButExit.UseVisualStyleBackColor = False
        '
        'lblLeftID
        '
        Me.lblLeftID.BackColor = System.Drawing.Color.Transparent
        Me.lblLeftID.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLeftID.ForeColor = System.Drawing.Color.White
        Me.lblLeftID.Location = New System.Drawing.Point(780, 252)
        Me.lblLeftID.Name = "lblLeftID"
        Me.lblLeftID.Size = New System.Drawing.Size(92, 54)
        Me.lblLeftID.TabIndex = 114
        Me.lblLeftID.Text = "OVERDUE IN"
        Me.lblLeftID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLeftID.Visible = False
        '
        'labLogTimeLeft
        '
        Me.labLogTimeLeft.Font = New System.Drawing.Font("Tahoma", 42.0!)
        Me.labLogTimeLeft.ForeColor = System.Drawing.Color.LawnGreen
        Me.labLogTimeLeft.Location = New System.Drawing.Point(904, 252)
        Me.labLogTimeLeft.Name = "labLogTimeLeft"
        Me.labLogTimeLeft.Size = New System.Drawing.Size(527, 66)
        Me.labLogTimeLeft.TabIndex = 118
        Me.labLogTimeLeft.Text = "LogTimeLeft"
        Me.labLogTimeLeft.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.labLogTimeLeft.Visible = False
        '
        'labLogTimeDue
        '
        Me.labLogTimeDue.Font = New System.Drawing.Font("Tahoma", 42.0!)
        Me.labLogTimeDue.ForeColor = System.Drawing.Color.Lime
        Me.labLogTimeDue.Location = New System.Drawing.Point(904, 117)
        Me.labLogTimeDue.Name = "labLogTimeDue"
        Me.labLogTimeDue.Size = New System.Drawing.Size(527, 66)
        Me.labLogTimeDue.TabIndex = 116
        Me.labLogTimeDue.Text = "LogTimeDue"
        Me.labLogTimeDue.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.labLogTimeDue.Visible = False
        '
        'lblCallsign
        '
        Me.lblCallsign.BackColor = System.Drawing.Color.Transparent
        Me.lblCallsign.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCallsign.Font = New System.Drawing.Font("Tahoma", 32.0!)
        Me.lblCallsign.ForeColor = System.Drawing.Color.White
        Me.lblCallsign.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblCallsign.Location = New System.Drawing.Point(883, 40)
        Me.lblCallsign.Name = "lblCallsign"
        Me.lblCallsign.Size = New System.Drawing.Size(272, 57)
        Me.lblCallsign.TabIndex = 101
        Me.lblCallsign.Text = "HAM"
        Me.lblCallsign.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TimerRemain
        '
        Me.TimerRemain.Interval = 1000
        '
        'ButTimerClr
        '
        Me.ButTimerClr.BackColor = System.Drawing.Color.Transparent
        Me.ButTimerClr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButTimerClr.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.ButTimerClr.FlatAppearance.BorderSize = 0
        Me.ButTimerClr.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ButTimerClr.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.ButTimerClr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButTimerClr.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButTimerClr.ForeColor = System.Drawing.Color.White
        Me.ButTimerClr.Location = New System.Drawing.Point(29, 497)
        Me.ButTimerClr.Name = "ButTimerClr"
        Me.ButTimerClr.Size = New System.Drawing.Size(103, 50)
        Me.ButTimerClr.TabIndex = 1
        Me.ButTimerClr.Text = "CLEAR  TIMER"
        Me.ButTimerClr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButTimerClr.UseVisualStyleBackColor = False
        Me.ButTimerClr.Visible = False
        '
        'lblStatOp
        '
        Me.lblStatOp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStatOp.BackColor = System.Drawing.Color.Transparent
        Me.lblStatOp.CausesValidation = False
        Me.lblStatOp.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatOp.ForeColor = System.Drawing.Color.Gold
        Me.lblStatOp.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblStatOp.Location = New System.Drawing.Point(970, 450)
        Me.lblStatOp.MinimumSize = New System.Drawing.Size(50, 20)
        Me.lblStatOp.Name = "lblStatOp"
        Me.lblStatOp.Size = New System.Drawing.Size(142, 30)
        Me.lblStatOp.TabIndex = 127
        Me.lblStatOp.Text = "HAM"
        Me.lblStatOp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNextID
        '
        Me.lblNextID.BackColor = System.Drawing.Color.Transparent
        Me.lblNextID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNextID.ForeColor = System.Drawing.Color.White
        Me.lblNextID.Location = New System.Drawing.Point(780, 121)
        Me.lblNextID.Name = "lblNextID"
        Me.lblNextID.Size = New System.Drawing.Size(92, 54)
        Me.lblNextID.TabIndex = 112
        Me.lblNextID.Text = "NEXT ID DUE BY"
        Me.lblNextID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblNextID.Visible = False
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblStatus.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.ForeColor = System.Drawing.Color.White
        Me.lblStatus.Location = New System.Drawing.Point(563, 421)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(214, 19)
        Me.lblStatus.TabIndex = 123
        Me.lblStatus.Text = "Current Operating Status"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatusOpTag
        '
        Me.lblStatusOpTag.BackColor = System.Drawing.Color.Black
        Me.lblStatusOpTag.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusOpTag.Location = New System.Drawing.Point(863, 450)
        Me.lblStatusOpTag.Name = "lblStatusOpTag"
        Me.lblStatusOpTag.Size = New System.Drawing.Size(113, 30)
        Me.lblStatusOpTag.TabIndex = 126
        Me.lblStatusOpTag.Text = "OPERATOR:"
        Me.lblStatusOpTag.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStatusNumIDtag
        '
        Me.lblStatusNumIDtag.BackColor = System.Drawing.Color.Black
        Me.lblStatusNumIDtag.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusNumIDtag.Location = New System.Drawing.Point(1118, 450)
        Me.lblStatusNumIDtag.Name = "lblStatusNumIDtag"
        Me.lblStatusNumIDtag.Size = New System.Drawing.Size(90, 30)
        Me.lblStatusNumIDtag.TabIndex = 128
        Me.lblStatusNumIDtag.Text = "# of IDs:"
        Me.lblStatusNumIDtag.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStatNumIDs
        '
        Me.lblStatNumIDs.BackColor = System.Drawing.Color.Transparent
        Me.lblStatNumIDs.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatNumIDs.ForeColor = System.Drawing.Color.Gold
        Me.lblStatNumIDs.Location = New System.Drawing.Point(1203, 450)
        Me.lblStatNumIDs.Name = "lblStatNumIDs"
        Me.lblStatNumIDs.Size = New System.Drawing.Size(63, 30)
        Me.lblStatNumIDs.TabIndex = 129
        Me.lblStatNumIDs.Text = "0"
        Me.lblStatNumIDs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPastIDsLogged
        '
        Me.lblPastIDsLogged.AutoSize = True
        Me.lblPastIDsLogged.BackColor = System.Drawing.Color.Transparent
        Me.lblPastIDsLogged.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPastIDsLogged.ForeColor = System.Drawing.Color.White
        Me.lblPastIDsLogged.Location = New System.Drawing.Point(862, 421)
        Me.lblPastIDsLogged.Name = "lblPastIDsLogged"
        Me.lblPastIDsLogged.Size = New System.Drawing.Size(141, 19)
        Me.lblPastIDsLogged.TabIndex = 124
        Me.lblPastIDsLogged.Text = "Past IDs Logged"
        Me.lblPastIDsLogged.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OverTimer
        '
        Me.OverTimer.Interval = 1000
        '
        'ButHrMode
        '
        Me.ButHrMode.BackColor = System.Drawing.Color.Transparent
        Me.ButHrMode.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButHrMode.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButHrMode.FlatAppearance.BorderSize = 2
        Me.ButHrMode.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.ButHrMode.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LawnGreen
        Me.ButHrMode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButHrMode.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButHrMode.ForeColor = System.Drawing.Color.White
        Me.ButHrMode.Location = New System.Drawing.Point(8, 26)
        Me.ButHrMode.Name = "ButHrMode"
        Me.ButHrMode.Size = New System.Drawing.Size(96, 26)
        Me.ButHrMode.TabIndex = 5
        Me.ButHrMode.Text = "12-24 HOUR"
        Me.ButHrMode.UseVisualStyleBackColor = False
        '
        'ButLogMode
        '
        Me.ButLogMode.BackColor = System.Drawing.Color.Transparent
        Me.ButLogMode.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButLogMode.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButLogMode.FlatAppearance.BorderSize = 2
        Me.ButLogMode.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.ButLogMode.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LawnGreen
        Me.ButLogMode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButLogMode.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButLogMode.ForeColor = System.Drawing.Color.White
        Me.ButLogMode.Location = New System.Drawing.Point(8, 62)
        Me.ButLogMode.Name = "ButLogMode"
        Me.ButLogMode.Size = New System.Drawing.Size(96, 26)
        Me.ButLogMode.TabIndex = 6
        Me.ButLogMode.Text = "LOCAL - UTC"
        Me.ButLogMode.UseVisualStyleBackColor = False
        '
        'ButVoice
        '
        Me.ButVoice.BackColor = System.Drawing.Color.Transparent
        Me.ButVoice.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButVoice.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButVoice.FlatAppearance.BorderSize = 2
        Me.ButVoice.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.ButVoice.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LawnGreen
        Me.ButVoice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButVoice.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButVoice.ForeColor = System.Drawing.Color.White
        Me.ButVoice.Location = New System.Drawing.Point(8, 68)
        Me.ButVoice.Name = "ButVoice"
        Me.ButVoice.Size = New System.Drawing.Size(96, 26)
        Me.ButVoice.TabIndex = 9
        Me.ButVoice.Text = "VOICE"
        Me.ButVoice.UseVisualStyleBackColor = False
        '
        'ButMorse
        '
        Me.ButMorse.BackColor = System.Drawing.Color.Transparent
        Me.ButMorse.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButMorse.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButMorse.FlatAppearance.BorderSize = 2
        Me.ButMorse.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.ButMorse.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LawnGreen
        Me.ButMorse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButMorse.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButMorse.ForeColor = System.Drawing.Color.White
        Me.ButMorse.Location = New System.Drawing.Point(8, 140)
        Me.ButMorse.Name = "ButMorse"
        Me.ButMorse.Size = New System.Drawing.Size(96, 26)
        Me.ButMorse.TabIndex = 11
        Me.ButMorse.Text = "MORSE"
        Me.ButMorse.UseVisualStyleBackColor = False
        '
        'ButSounds
        '
        Me.ButSounds.BackColor = System.Drawing.Color.Transparent
        Me.ButSounds.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButSounds.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButSounds.FlatAppearance.BorderSize = 2
        Me.ButSounds.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.ButSounds.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LawnGreen
        Me.ButSounds.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButSounds.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButSounds.ForeColor = System.Drawing.Color.White
        Me.ButSounds.Location = New System.Drawing.Point(8, 32)
        Me.ButSounds.Name = "ButSounds"
        Me.ButSounds.Size = New System.Drawing.Size(96, 26)
        Me.ButSounds.TabIndex = 8
        Me.ButSounds.Text = "SOUNDS"
        Me.ButSounds.UseVisualStyleBackColor = False
        '
        'labPSID
        '
        Me.labPSID.BackColor = System.Drawing.Color.Transparent
        Me.labPSID.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labPSID.Location = New System.Drawing.Point(1305, 450)
        Me.labPSID.Name = "labPSID"
        Me.labPSID.Size = New System.Drawing.Size(135, 30)
        Me.labPSID.TabIndex = 72
        Me.labPSID.Text = "12-HR LOCAL"
        Me.labPSID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TimerBotLab
        '
        Me.TimerBotLab.Interval = 3000
        '
        'ButCS
        '
        Me.ButCS.BackColor = System.Drawing.Color.Transparent
        Me.ButCS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButCS.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.ButCS.FlatAppearance.BorderSize = 0
        Me.ButCS.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ButCS.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.ButCS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButCS.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButCS.ForeColor = System.Drawing.Color.White
        Me.ButCS.Location = New System.Drawing.Point(29, 644)
        Me.ButCS.Name = "ButCS"
        Me.ButCS.Size = New System.Drawing.Size(103, 50)
        Me.ButCS.TabIndex = 2
        Me.ButCS.Text = "ENTER A CALLSIGN"
        Me.ButCS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButCS.UseVisualStyleBackColor = False
        '
        'ProgressBarTE
        '
        Me.ProgressBarTE.BackColor = System.Drawing.Color.Lime
        Me.ProgressBarTE.ForeColor = System.Drawing.Color.Gold
        Me.ProgressBarTE.Location = New System.Drawing.Point(932, 318)
        Me.ProgressBarTE.Name = "ProgressBarTE"
        Me.ProgressBarTE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ProgressBarTE.RightToLeftLayout = True
        Me.ProgressBarTE.Size = New System.Drawing.Size(460, 15)
        Me.ProgressBarTE.Step = 1
        Me.ProgressBarTE.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBarTE.TabIndex = 119
        Me.ProgressBarTE.Visible = False
        '
        'TimerPB
        '
        Me.TimerPB.Enabled = True
        Me.TimerPB.Interval = 6000
        '
        'TimerLogButLock
        '
        Me.TimerLogButLock.Interval = 10000
        '
        'TmrZones
        '
        Me.TmrZones.Enabled = True
        Me.TmrZones.Interval = 500
        '
        'lblHeaderID
        '
        Me.lblHeaderID.BackColor = System.Drawing.Color.Transparent
        Me.lblHeaderID.Font = New System.Drawing.Font("Tahoma", 32.0!)
        Me.lblHeaderID.Location = New System.Drawing.Point(1148, 42)
        Me.lblHeaderID.Name = "lblHeaderID"
        Me.lblHeaderID.Size = New System.Drawing.Size(258, 57)
        Me.lblHeaderID.TabIndex = 102
        Me.lblHeaderID.Text = "STATION ID CLOCK"
        '
        'lblExZone1
        '
        Me.lblExZone1.BackColor = System.Drawing.Color.Transparent
        Me.lblExZone1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExZone1.Location = New System.Drawing.Point(25, 120)
        Me.lblExZone1.Name = "lblExZone1"
        Me.lblExZone1.Size = New System.Drawing.Size(99, 54)
        Me.lblExZone1.TabIndex = 103
        Me.lblExZone1.Text = "lblExZone1"
        Me.lblExZone1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblExZone2
        '
        Me.lblExZone2.BackColor = System.Drawing.Color.Transparent
        Me.lblExZone2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExZone2.Location = New System.Drawing.Point(25, 196)
        Me.lblExZone2.Name = "lblExZone2"
        Me.lblExZone2.Size = New System.Drawing.Size(99, 54)
        Me.lblExZone2.TabIndex = 104
        Me.lblExZone2.Text = "lblExZone2"
        Me.lblExZone2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblExZone3
        '
        Me.lblExZone3.BackColor = System.Drawing.Color.Transparent
        Me.lblExZone3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExZone3.Location = New System.Drawing.Point(25, 270)
        Me.lblExZone3.Name = "lblExZone3"
        Me.lblExZone3.Size = New System.Drawing.Size(99, 54)
        Me.lblExZone3.TabIndex = 105
        Me.lblExZone3.Text = "lblExZone3"
        Me.lblExZone3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ButBeeps
        '
        Me.ButBeeps.BackColor = System.Drawing.Color.Transparent
        Me.ButBeeps.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButBeeps.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButBeeps.FlatAppearance.BorderSize = 2
        Me.ButBeeps.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.ButBeeps.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LawnGreen
        Me.ButBeeps.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButBeeps.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButBeeps.ForeColor = System.Drawing.Color.White
        Me.ButBeeps.Location = New System.Drawing.Point(8, 104)
        Me.ButBeeps.Name = "ButBeeps"
        Me.ButBeeps.Size = New System.Drawing.Size(96, 26)
        Me.ButBeeps.TabIndex = 10
        Me.ButBeeps.Text = "BEEPS"
        Me.ButBeeps.UseVisualStyleBackColor = False
        '
        'lblLastID
        '
        Me.lblLastID.BackColor = System.Drawing.Color.Transparent
        Me.lblLastID.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLastID.ForeColor = System.Drawing.Color.White
        Me.lblLastID.Location = New System.Drawing.Point(780, 186)
        Me.lblLastID.Name = "lblLastID"
        Me.lblLastID.Size = New System.Drawing.Size(92, 54)
        Me.lblLastID.TabIndex = 113
        Me.lblLastID.Text = "LAST ID LOGGED"
        Me.lblLastID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLastID.Visible = False
        '
        'labLogTimeLast
        '
        Me.labLogTimeLast.Font = New System.Drawing.Font("Tahoma", 42.0!)
        Me.labLogTimeLast.ForeColor = System.Drawing.Color.White
        Me.labLogTimeLast.Location = New System.Drawing.Point(904, 185)
        Me.labLogTimeLast.Name = "labLogTimeLast"
        Me.labLogTimeLast.Size = New System.Drawing.Size(527, 66)
        Me.labLogTimeLast.TabIndex = 117
        Me.labLogTimeLast.Text = "LogTimeLast"
        Me.labLogTimeLast.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.labLogTimeLast.Visible = False
        '
        'lblProgressStatus
        '
        Me.lblProgressStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblProgressStatus.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgressStatus.ForeColor = System.Drawing.Color.White
        Me.lblProgressStatus.Location = New System.Drawing.Point(780, 318)
        Me.lblProgressStatus.Name = "lblProgressStatus"
        Me.lblProgressStatus.Size = New System.Drawing.Size(92, 54)
        Me.lblProgressStatus.TabIndex = 115
        Me.lblProgressStatus.Text = "PROGRESS STATUS"
        Me.lblProgressStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblProgressStatus.Visible = False
        '
        'tbxBottomStatus
        '
        Me.tbxBottomStatus.BackColor = System.Drawing.Color.Black
        Me.tbxBottomStatus.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbxBottomStatus.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbxBottomStatus.ForeColor = System.Drawing.Color.Lime
        Me.tbxBottomStatus.Location = New System.Drawing.Point(904, 337)
        Me.tbxBottomStatus.Multiline = True
        Me.tbxBottomStatus.Name = "tbxBottomStatus"
        Me.tbxBottomStatus.Size = New System.Drawing.Size(527, 41)
        Me.tbxBottomStatus.TabIndex = 120
        Me.tbxBottomStatus.TabStop = False
        Me.tbxBottomStatus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblTopZone
        '
        Me.lblTopZone.AutoSize = True
        Me.lblTopZone.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTopZone.ForeColor = System.Drawing.Color.White
        Me.lblTopZone.Location = New System.Drawing.Point(172, 218)
        Me.lblTopZone.Name = "lblTopZone"
        Me.lblTopZone.Size = New System.Drawing.Size(50, 25)
        Me.lblTopZone.TabIndex = 107
        Me.lblTopZone.Text = "TZN"
        Me.lblTopZone.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTopTime
        '
        Me.lblTopTime.Font = New System.Drawing.Font("Tahoma", 63.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTopTime.ForeColor = System.Drawing.Color.White
        Me.lblTopTime.Location = New System.Drawing.Point(157, 113)
        Me.lblTopTime.Name = "lblTopTime"
        Me.lblTopTime.Size = New System.Drawing.Size(595, 100)
        Me.lblTopTime.TabIndex = 106
        Me.lblTopTime.Text = "Top Time"
        Me.lblTopTime.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblTopDate
        '
        Me.lblTopDate.AutoSize = True
        Me.lblTopDate.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTopDate.ForeColor = System.Drawing.Color.White
        Me.lblTopDate.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTopDate.Location = New System.Drawing.Point(623, 218)
        Me.lblTopDate.Name = "lblTopDate"
        Me.lblTopDate.Size = New System.Drawing.Size(97, 25)
        Me.lblTopDate.TabIndex = 108
        Me.lblTopDate.Text = "Top Date"
        Me.lblTopDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBottomZone
        '
        Me.lblBottomZone.AutoSize = True
        Me.lblBottomZone.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBottomZone.ForeColor = System.Drawing.Color.Turquoise
        Me.lblBottomZone.Location = New System.Drawing.Point(173, 350)
        Me.lblBottomZone.Name = "lblBottomZone"
        Me.lblBottomZone.Size = New System.Drawing.Size(51, 25)
        Me.lblBottomZone.TabIndex = 110
        Me.lblBottomZone.Text = "BZN"
        Me.lblBottomZone.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBottomTime
        '
        Me.lblBottomTime.Font = New System.Drawing.Font("Tahoma", 63.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBottomTime.ForeColor = System.Drawing.Color.Turquoise
        Me.lblBottomTime.Location = New System.Drawing.Point(157, 247)
        Me.lblBottomTime.Name = "lblBottomTime"
        Me.lblBottomTime.Size = New System.Drawing.Size(595, 100)
        Me.lblBottomTime.TabIndex = 109
        Me.lblBottomTime.Text = "Bottom Time"
        Me.lblBottomTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBottomDate
        '
        Me.lblBottomDate.AutoSize = True
        Me.lblBottomDate.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBottomDate.ForeColor = System.Drawing.Color.Turquoise
        Me.lblBottomDate.Location = New System.Drawing.Point(623, 350)
        Me.lblBottomDate.Name = "lblBottomDate"
        Me.lblBottomDate.Size = New System.Drawing.Size(129, 25)
        Me.lblBottomDate.TabIndex = 111
        Me.lblBottomDate.Text = "Bottom Date"
        Me.lblBottomDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCurrentTime
        '
        Me.lblCurrentTime.AutoSize = True
        Me.lblCurrentTime.BackColor = System.Drawing.Color.Transparent
        Me.lblCurrentTime.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentTime.ForeColor = System.Drawing.Color.White
        Me.lblCurrentTime.Location = New System.Drawing.Point(660, 386)
        Me.lblCurrentTime.Name = "lblCurrentTime"
        Me.lblCurrentTime.Size = New System.Drawing.Size(117, 19)
        Me.lblCurrentTime.TabIndex = 121
        Me.lblCurrentTime.Text = "Current Time"
        Me.lblCurrentTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTimerStatus
        '
        Me.lblTimerStatus.AutoSize = True
        Me.lblTimerStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblTimerStatus.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimerStatus.ForeColor = System.Drawing.Color.White
        Me.lblTimerStatus.Location = New System.Drawing.Point(862, 386)
        Me.lblTimerStatus.Name = "lblTimerStatus"
        Me.lblTimerStatus.Size = New System.Drawing.Size(114, 19)
        Me.lblTimerStatus.TabIndex = 122
        Me.lblTimerStatus.Text = "Timer Status"
        Me.lblTimerStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rb160
        '
        Me.rb160.AutoSize = True
        Me.rb160.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb160.Location = New System.Drawing.Point(6, 25)
        Me.rb160.Name = "rb160"
        Me.rb160.Size = New System.Drawing.Size(46, 20)
        Me.rb160.TabIndex = 23
        Me.rb160.TabStop = True
        Me.rb160.Text = "160"
        Me.rb160.UseVisualStyleBackColor = True
        '
        'rb80
        '
        Me.rb80.AutoSize = True
        Me.rb80.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb80.Location = New System.Drawing.Point(6, 49)
        Me.rb80.Name = "rb80"
        Me.rb80.Size = New System.Drawing.Size(39, 20)
        Me.rb80.TabIndex = 24
        Me.rb80.TabStop = True
        Me.rb80.Text = "80"
        Me.rb80.UseVisualStyleBackColor = True
        '
        'rb60
        '
        Me.rb60.AutoSize = True
        Me.rb60.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb60.Location = New System.Drawing.Point(6, 73)
        Me.rb60.Name = "rb60"
        Me.rb60.Size = New System.Drawing.Size(39, 20)
        Me.rb60.TabIndex = 25
        Me.rb60.TabStop = True
        Me.rb60.Text = "60"
        Me.rb60.UseVisualStyleBackColor = True
        '
        'rb40
        '
        Me.rb40.AutoSize = True
        Me.rb40.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb40.Location = New System.Drawing.Point(6, 97)
        Me.rb40.Name = "rb40"
        Me.rb40.Size = New System.Drawing.Size(39, 20)
        Me.rb40.TabIndex = 26
        Me.rb40.TabStop = True
        Me.rb40.Text = "40"
        Me.rb40.UseVisualStyleBackColor = True
        '
        'rb20
        '
        Me.rb20.AutoSize = True
        Me.rb20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb20.Location = New System.Drawing.Point(6, 121)
        Me.rb20.Name = "rb20"
        Me.rb20.Size = New System.Drawing.Size(39, 20)
        Me.rb20.TabIndex = 27
        Me.rb20.TabStop = True
        Me.rb20.Text = "20"
        Me.rb20.UseVisualStyleBackColor = True
        '
        'rb10
        '
        Me.rb10.AutoSize = True
        Me.rb10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb10.Location = New System.Drawing.Point(6, 145)
        Me.rb10.Name = "rb10"
        Me.rb10.Size = New System.Drawing.Size(39, 20)
        Me.rb10.TabIndex = 28
        Me.rb10.TabStop = True
        Me.rb10.Text = "10"
        Me.rb10.UseVisualStyleBackColor = True
        '
        'rb2m
        '
        Me.rb2m.AutoSize = True
        Me.rb2m.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb2m.Location = New System.Drawing.Point(6, 193)
        Me.rb2m.Name = "rb2m"
        Me.rb2m.Size = New System.Drawing.Size(43, 20)
        Me.rb2m.TabIndex = 30
        Me.rb2m.TabStop = True
        Me.rb2m.Text = "2m"
        Me.rb2m.UseVisualStyleBackColor = True
        '
        'rb70cm
        '
        Me.rb70cm.AutoSize = True
        Me.rb70cm.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb70cm.Location = New System.Drawing.Point(6, 217)
        Me.rb70cm.Name = "rb70cm"
        Me.rb70cm.Size = New System.Drawing.Size(56, 20)
        Me.rb70cm.TabIndex = 31
        Me.rb70cm.TabStop = True
        Me.rb70cm.Text = "70cm"
        Me.rb70cm.UseVisualStyleBackColor = True
        '
        'rbOther
        '
        Me.rbOther.AutoSize = True
        Me.rbOther.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbOther.Location = New System.Drawing.Point(7, 241)
        Me.rbOther.Name = "rbOther"
        Me.rbOther.Size = New System.Drawing.Size(57, 20)
        Me.rbOther.TabIndex = 32
        Me.rbOther.TabStop = True
        Me.rbOther.Text = "Other"
        Me.rbOther.UseVisualStyleBackColor = True
        '
        'gbxSoundOpts
        '
        Me.gbxSoundOpts.Controls.Add(Me.ButMorse)
        Me.gbxSoundOpts.Controls.Add(Me.ButSounds)
        Me.gbxSoundOpts.Controls.Add(Me.ButVoice)
        Me.gbxSoundOpts.Controls.Add(Me.ButBeeps)
        Me.gbxSoundOpts.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxSoundOpts.ForeColor = System.Drawing.Color.White
        Me.gbxSoundOpts.Location = New System.Drawing.Point(153, 560)
        Me.gbxSoundOpts.Name = "gbxSoundOpts"
        Me.gbxSoundOpts.Size = New System.Drawing.Size(114, 182)
        Me.gbxSoundOpts.TabIndex = 7
        Me.gbxSoundOpts.TabStop = False
        Me.gbxSoundOpts.Text = "Sound Options"
        '
        'gbxBands
        '
        Me.gbxBands.Controls.Add(Me.rb6m)
        Me.gbxBands.Controls.Add(Me.rb160)
        Me.gbxBands.Controls.Add(Me.rb2m)
        Me.gbxBands.Controls.Add(Me.rbOther)
        Me.gbxBands.Controls.Add(Me.rb20)
        Me.gbxBands.Controls.Add(Me.rb80)
        Me.gbxBands.Controls.Add(Me.rb10)
        Me.gbxBands.Controls.Add(Me.rb70cm)
        Me.gbxBands.Controls.Add(Me.rb40)
        Me.gbxBands.Controls.Add(Me.rb60)
        Me.gbxBands.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxBands.ForeColor = System.Drawing.Color.White
        Me.gbxBands.Location = New System.Drawing.Point(533, 450)
        Me.gbxBands.Name = "gbxBands"
        Me.gbxBands.Size = New System.Drawing.Size(68, 292)
        Me.gbxBands.TabIndex = 22
        Me.gbxBands.TabStop = False
        Me.gbxBands.Text = "Band"
        '
        'rb6m
        '
        Me.rb6m.AutoSize = True
        Me.rb6m.Location = New System.Drawing.Point(6, 169)
        Me.rb6m.Name = "rb6m"
        Me.rb6m.Size = New System.Drawing.Size(43, 20)
        Me.rb6m.TabIndex = 29
        Me.rb6m.TabStop = True
        Me.rb6m.Text = "6m"
        Me.rb6m.UseVisualStyleBackColor = True
        '
        'gbxNote
        '
        Me.gbxNote.Controls.Add(Me.lbxContact)
        Me.gbxNote.Controls.Add(Me.ButContactAdd)
        Me.gbxNote.Controls.Add(Me.tbxContact)
        Me.gbxNote.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxNote.ForeColor = System.Drawing.Color.White
        Me.gbxNote.Location = New System.Drawing.Point(609, 450)
        Me.gbxNote.Name = "gbxNote"
        Me.gbxNote.Size = New System.Drawing.Size(175, 292)
        Me.gbxNote.TabIndex = 33
        Me.gbxNote.TabStop = False
        Me.gbxNote.Text = "Contact"
        '
        'lbxContact
        '
        Me.lbxContact.BackColor = System.Drawing.Color.Black
        Me.lbxContact.ForeColor = System.Drawing.Color.White
        Me.lbxContact.FormattingEnabled = True
        Me.lbxContact.ItemHeight = 16
        Me.lbxContact.Location = New System.Drawing.Point(10, 97)
        Me.lbxContact.Name = "lbxContact"
        Me.lbxContact.Size = New System.Drawing.Size(157, 180)
        Me.lbxContact.TabIndex = 36
        '
        'ButContactAdd
        '
        Me.ButContactAdd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButContactAdd.Location = New System.Drawing.Point(10, 58)
        Me.ButContactAdd.Name = "ButContactAdd"
        Me.ButContactAdd.Size = New System.Drawing.Size(157, 30)
        Me.ButContactAdd.TabIndex = 35
        Me.ButContactAdd.Text = "Enter Contact"
        Me.ButContactAdd.UseVisualStyleBackColor = True
        '
        'tbxContact
        '
        Me.tbxContact.BackColor = System.Drawing.Color.Black
        Me.tbxContact.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbxContact.ForeColor = System.Drawing.Color.White
        Me.tbxContact.Location = New System.Drawing.Point(10, 28)
        Me.tbxContact.MaxLength = 10
        Me.tbxContact.Name = "tbxContact"
        Me.tbxContact.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.tbxContact.Size = New System.Drawing.Size(157, 23)
        Me.tbxContact.TabIndex = 34
        Me.tbxContact.Text = "CQ"
        '
        'colDateLocal
        '
        Me.colDateLocal.Text = "LDATE"
        Me.colDateLocal.Width = 100
        '
        'colTimeLocal12
        '
        Me.colTimeLocal12.Text = "L12HR"
        Me.colTimeLocal12.Width = 110
        '
        'colTimeLocal24
        '
        Me.colTimeLocal24.Text = "L24HR"
        Me.colTimeLocal24.Width = 110
        '
        'colDateUTC
        '
        Me.colDateUTC.Text = "UDATE"
        Me.colDateUTC.Width = 100
        '
        'colTimeUTC12
        '
        Me.colTimeUTC12.Text = "U12HR"
        Me.colTimeUTC12.Width = 110
        '
        'colTimeUTC24
        '
        Me.colTimeUTC24.Text = "U24HR"
        Me.colTimeUTC24.Width = 110
        '
        'lvLog
        '
        Me.lvLog.AutoArrange = False
        Me.lvLog.BackColor = System.Drawing.Color.Black
        Me.lvLog.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvLog.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colDateLocal, Me.colTimeLocal12, Me.colTimeLocal24, Me.colDateUTC, Me.colTimeUTC12, Me.colTimeUTC24, Me.colFreq, Me.colMode, Me.colBand, Me.colContacts})
        Me.lvLog.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvLog.ForeColor = System.Drawing.Color.Yellow
        Me.lvLog.FullRowSelect = True
        Me.lvLog.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lvLog.HideSelection = False
        Me.lvLog.LabelWrap = False
        Me.lvLog.Location = New System.Drawing.Point(866, 483)
        Me.lvLog.MultiSelect = False
        Me.lvLog.Name = "lvLog"
        Me.lvLog.Size = New System.Drawing.Size(585, 259)
        Me.lvLog.TabIndex = 130
        Me.lvLog.TabStop = False
        Me.lvLog.UseCompatibleStateImageBehavior = False
        Me.lvLog.View = System.Windows.Forms.View.Details
        '
        'colFreq
        '
        Me.colFreq.Text = "FREQ"
        Me.colFreq.Width = 105
        '
        'colMode
        '
        Me.colMode.Text = "MODE"
        '
        'colBand
        '
        Me.colBand.Text = "BAND"
        Me.colBand.Width = 55
        '
        'colContacts
        '
        Me.colContacts.Text = "CONTACT"
        Me.colContacts.Width = 135
        '
        'gbxFreq
        '
        Me.gbxFreq.Controls.Add(Me.ButFreqAdd)
        Me.gbxFreq.Controls.Add(Me.lbxOther)
        Me.gbxFreq.Controls.Add(Me.lbx70cm)
        Me.gbxFreq.Controls.Add(Me.lbx2m)
        Me.gbxFreq.Controls.Add(Me.lbx6m)
        Me.gbxFreq.Controls.Add(Me.lbx10)
        Me.gbxFreq.Controls.Add(Me.lbx20)
        Me.gbxFreq.Controls.Add(Me.lbx40)
        Me.gbxFreq.Controls.Add(Me.lbx60)
        Me.gbxFreq.Controls.Add(Me.lbx80)
        Me.gbxFreq.Controls.Add(Me.lbx160)
        Me.gbxFreq.Controls.Add(Me.lblKHz)
        Me.gbxFreq.Controls.Add(Me.tbxFreq)
        Me.gbxFreq.Controls.Add(Me.cmbFreq)
        Me.gbxFreq.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxFreq.ForeColor = System.Drawing.Color.White
        Me.gbxFreq.Location = New System.Drawing.Point(273, 450)
        Me.gbxFreq.Name = "gbxFreq"
        Me.gbxFreq.Size = New System.Drawing.Size(147, 292)
        Me.gbxFreq.TabIndex = 12
        Me.gbxFreq.TabStop = False
        Me.gbxFreq.Text = "Frequency"
        '
        'ButFreqAdd
        '
        Me.ButFreqAdd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButFreqAdd.Location = New System.Drawing.Point(10, 58)
        Me.ButFreqAdd.Name = "ButFreqAdd"
        Me.ButFreqAdd.Size = New System.Drawing.Size(106, 30)
        Me.ButFreqAdd.TabIndex = 14
        Me.ButFreqAdd.Text = "Enter Freq"
        Me.ButFreqAdd.UseVisualStyleBackColor = True
        '
        'lbxOther
        '
        Me.lbxOther.BackColor = System.Drawing.Color.Black
        Me.lbxOther.ForeColor = System.Drawing.Color.White
        Me.lbxOther.FormattingEnabled = True
        Me.lbxOther.ItemHeight = 16
        Me.lbxOther.Items.AddRange(New Object() {"902000", "928000"})
        Me.lbxOther.Location = New System.Drawing.Point(10, 97)
        Me.lbxOther.Name = "lbxOther"
        Me.lbxOther.Size = New System.Drawing.Size(106, 180)
        Me.lbxOther.Sorted = True
        Me.lbxOther.TabIndex = 15
        Me.lbxOther.Visible = False
        '
        'lbx70cm
        '
        Me.lbx70cm.BackColor = System.Drawing.Color.Black
        Me.lbx70cm.ForeColor = System.Drawing.Color.White
        Me.lbx70cm.FormattingEnabled = True
        Me.lbx70cm.ItemHeight = 16
        Me.lbx70cm.Items.AddRange(New Object() {"420000", "450000"})
        Me.lbx70cm.Location = New System.Drawing.Point(10, 97)
        Me.lbx70cm.Name = "lbx70cm"
        Me.lbx70cm.Size = New System.Drawing.Size(100, 180)
        Me.lbx70cm.Sorted = True
        Me.lbx70cm.TabIndex = 24
        Me.lbx70cm.Visible = False
        '
        'lbx2m
        '
        Me.lbx2m.BackColor = System.Drawing.Color.Black
        Me.lbx2m.ForeColor = System.Drawing.Color.White
        Me.lbx2m.FormattingEnabled = True
        Me.lbx2m.ItemHeight = 16
        Me.lbx2m.Items.AddRange(New Object() {"144000", "148000"})
        Me.lbx2m.Location = New System.Drawing.Point(10, 97)
        Me.lbx2m.Name = "lbx2m"
        Me.lbx2m.Size = New System.Drawing.Size(100, 180)
        Me.lbx2m.Sorted = True
        Me.lbx2m.TabIndex = 23
        Me.lbx2m.Visible = False
        '
        'lbx6m
        '
        Me.lbx6m.BackColor = System.Drawing.Color.Black
        Me.lbx6m.ForeColor = System.Drawing.Color.White
        Me.lbx6m.FormattingEnabled = True
        Me.lbx6m.ItemHeight = 16
        Me.lbx6m.Items.AddRange(New Object() {"50000", "54000"})
        Me.lbx6m.Location = New System.Drawing.Point(10, 97)
        Me.lbx6m.Name = "lbx6m"
        Me.lbx6m.Size = New System.Drawing.Size(100, 180)
        Me.lbx6m.Sorted = True
        Me.lbx6m.TabIndex = 22
        Me.lbx6m.Visible = False
        '
        'lbx10
        '
        Me.lbx10.BackColor = System.Drawing.Color.Black
        Me.lbx10.ForeColor = System.Drawing.Color.White
        Me.lbx10.FormattingEnabled = True
        Me.lbx10.ItemHeight = 16
        Me.lbx10.Items.AddRange(New Object() {"28000", "29700"})
        Me.lbx10.Location = New System.Drawing.Point(10, 97)
        Me.lbx10.Name = "lbx10"
        Me.lbx10.Size = New System.Drawing.Size(100, 180)
        Me.lbx10.Sorted = True
        Me.lbx10.TabIndex = 21
        Me.lbx10.Visible = False
        '
        'lbx20
        '
        Me.lbx20.BackColor = System.Drawing.Color.Black
        Me.lbx20.ForeColor = System.Drawing.Color.White
        Me.lbx20.FormattingEnabled = True
        Me.lbx20.ItemHeight = 16
        Me.lbx20.Items.AddRange(New Object() {"14000", "14350"})
        Me.lbx20.Location = New System.Drawing.Point(10, 97)
        Me.lbx20.Name = "lbx20"
        Me.lbx20.Size = New System.Drawing.Size(100, 180)
        Me.lbx20.Sorted = True
        Me.lbx20.TabIndex = 20
        Me.lbx20.Visible = False
        '
        'lbx40
        '
        Me.lbx40.BackColor = System.Drawing.Color.Black
        Me.lbx40.ForeColor = System.Drawing.Color.White
        Me.lbx40.FormattingEnabled = True
        Me.lbx40.ItemHeight = 16
        Me.lbx40.Items.AddRange(New Object() {"7000", "7300"})
        Me.lbx40.Location = New System.Drawing.Point(10, 97)
        Me.lbx40.Name = "lbx40"
        Me.lbx40.Size = New System.Drawing.Size(100, 180)
        Me.lbx40.Sorted = True
        Me.lbx40.TabIndex = 19
        Me.lbx40.Visible = False
        '
        'lbx60
        '
        Me.lbx60.BackColor = System.Drawing.Color.Black
        Me.lbx60.ForeColor = System.Drawing.Color.White
        Me.lbx60.FormattingEnabled = True
        Me.lbx60.ItemHeight = 16
        Me.lbx60.Items.AddRange(New Object() {"5332", "5405"})
        Me.lbx60.Location = New System.Drawing.Point(10, 97)
        Me.lbx60.Name = "lbx60"
        Me.lbx60.Size = New System.Drawing.Size(100, 180)
        Me.lbx60.Sorted = True
        Me.lbx60.TabIndex = 18
        Me.lbx60.Visible = False
        '
        'lbx80
        '
        Me.lbx80.BackColor = System.Drawing.Color.Black
        Me.lbx80.ForeColor = System.Drawing.Color.White
        Me.lbx80.FormattingEnabled = True
        Me.lbx80.ItemHeight = 16
        Me.lbx80.Items.AddRange(New Object() {"3500", "4000"})
        Me.lbx80.Location = New System.Drawing.Point(10, 97)
        Me.lbx80.Name = "lbx80"
        Me.lbx80.Size = New System.Drawing.Size(100, 180)
        Me.lbx80.Sorted = True
        Me.lbx80.TabIndex = 17
        Me.lbx80.Visible = False
        '
        'lbx160
        '
        Me.lbx160.BackColor = System.Drawing.Color.Black
        Me.lbx160.ForeColor = System.Drawing.Color.White
        Me.lbx160.FormattingEnabled = True
        Me.lbx160.ItemHeight = 16
        Me.lbx160.Items.AddRange(New Object() {"1800", "2000"})
        Me.lbx160.Location = New System.Drawing.Point(10, 97)
        Me.lbx160.Name = "lbx160"
        Me.lbx160.Size = New System.Drawing.Size(100, 180)
        Me.lbx160.Sorted = True
        Me.lbx160.TabIndex = 16
        Me.lbx160.Visible = False
        '
        'lblKHz
        '
        Me.lblKHz.AutoSize = True
        Me.lblKHz.Location = New System.Drawing.Point(117, 32)
        Me.lblKHz.Name = "lblKHz"
        Me.lblKHz.Size = New System.Drawing.Size(28, 16)
        Me.lblKHz.TabIndex = 3
        Me.lblKHz.Text = "KHz"
        '
        'tbxFreq
        '
        Me.tbxFreq.BackColor = System.Drawing.Color.Black
        Me.tbxFreq.ForeColor = System.Drawing.Color.White
        Me.tbxFreq.Location = New System.Drawing.Point(10, 28)
        Me.tbxFreq.MaxLength = 10
        Me.tbxFreq.Name = "tbxFreq"
        Me.tbxFreq.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.tbxFreq.Size = New System.Drawing.Size(106, 23)
        Me.tbxFreq.TabIndex = 13
        '
        'cmbFreq
        '
        Me.cmbFreq.BackColor = System.Drawing.Color.Black
        Me.cmbFreq.DropDownHeight = 60
        Me.cmbFreq.ForeColor = System.Drawing.Color.White
        Me.cmbFreq.FormattingEnabled = True
        Me.cmbFreq.IntegralHeight = False
        Me.cmbFreq.Items.AddRange(New Object() {"14000", "14350", "144000", "148000", "1800", "2000", "28000", "29700", "3500", "4000", "420000", "450000", "50000", "5332", "54000", "5405", "7000", "7300", "902000", "928000"})
        Me.cmbFreq.Location = New System.Drawing.Point(16, 28)
        Me.cmbFreq.MaxLength = 11
        Me.cmbFreq.Name = "cmbFreq"
        Me.cmbFreq.Size = New System.Drawing.Size(100, 24)
        Me.cmbFreq.TabIndex = 2
        Me.cmbFreq.Tag = ""
        '
        'gbxModeType
        '
        Me.gbxModeType.BackColor = System.Drawing.Color.Black
        Me.gbxModeType.Controls.Add(Me.rbModeOther)
        Me.gbxModeType.Controls.Add(Me.rbModeRTTY)
        Me.gbxModeType.Controls.Add(Me.rbModeDig)
        Me.gbxModeType.Controls.Add(Me.rbModeCW)
        Me.gbxModeType.Controls.Add(Me.rbModeSSB)
        Me.gbxModeType.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxModeType.ForeColor = System.Drawing.Color.White
        Me.gbxModeType.Location = New System.Drawing.Point(426, 450)
        Me.gbxModeType.Name = "gbxModeType"
        Me.gbxModeType.Size = New System.Drawing.Size(101, 155)
        Me.gbxModeType.TabIndex = 16
        Me.gbxModeType.TabStop = False
        Me.gbxModeType.Text = "Mode"
        '
        'rbModeOther
        '
        Me.rbModeOther.Location = New System.Drawing.Point(13, 120)
        Me.rbModeOther.Name = "rbModeOther"
        Me.rbModeOther.Size = New System.Drawing.Size(69, 21)
        Me.rbModeOther.TabIndex = 21
        Me.rbModeOther.TabStop = True
        Me.rbModeOther.Text = "Other"
        Me.rbModeOther.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbModeOther.UseVisualStyleBackColor = True
        '
        'rbModeRTTY
        '
        Me.rbModeRTTY.Location = New System.Drawing.Point(13, 73)
        Me.rbModeRTTY.Name = "rbModeRTTY"
        Me.rbModeRTTY.Size = New System.Drawing.Size(64, 21)
        Me.rbModeRTTY.TabIndex = 19
        Me.rbModeRTTY.TabStop = True
        Me.rbModeRTTY.Text = "RTTY"
        Me.rbModeRTTY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbModeRTTY.UseVisualStyleBackColor = True
        '
        'rbModeDig
        '
        Me.rbModeDig.Location = New System.Drawing.Point(13, 96)
        Me.rbModeDig.Name = "rbModeDig"
        Me.rbModeDig.Size = New System.Drawing.Size(64, 21)
        Me.rbModeDig.TabIndex = 20
        Me.rbModeDig.TabStop = True
        Me.rbModeDig.Text = "Dig"
        Me.rbModeDig.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbModeDig.UseVisualStyleBackColor = True
        '
        'rbModeCW
        '
        Me.rbModeCW.Location = New System.Drawing.Point(13, 49)
        Me.rbModeCW.Name = "rbModeCW"
        Me.rbModeCW.Size = New System.Drawing.Size(64, 21)
        Me.rbModeCW.TabIndex = 18
        Me.rbModeCW.TabStop = True
        Me.rbModeCW.Text = "CW"
        Me.rbModeCW.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbModeCW.UseVisualStyleBackColor = True
        '
        'rbModeSSB
        '
        Me.rbModeSSB.Location = New System.Drawing.Point(13, 25)
        Me.rbModeSSB.Name = "rbModeSSB"
        Me.rbModeSSB.Size = New System.Drawing.Size(64, 21)
        Me.rbModeSSB.TabIndex = 17
        Me.rbModeSSB.TabStop = True
        Me.rbModeSSB.Text = "SSB"
        Me.rbModeSSB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbModeSSB.UseVisualStyleBackColor = True
        '
        'gbxOtherOpts
        '
        Me.gbxOtherOpts.Controls.Add(Me.ButFCC)
        Me.gbxOtherOpts.Controls.Add(Me.ButPreview)
        Me.gbxOtherOpts.Controls.Add(Me.ButPrint)
        Me.gbxOtherOpts.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxOtherOpts.ForeColor = System.Drawing.Color.White
        Me.gbxOtherOpts.Location = New System.Drawing.Point(429, 611)
        Me.gbxOtherOpts.Name = "gbxOtherOpts"
        Me.gbxOtherOpts.Size = New System.Drawing.Size(101, 131)
        Me.gbxOtherOpts.TabIndex = 37
        Me.gbxOtherOpts.TabStop = False
        Me.gbxOtherOpts.Text = "Other"
        '
        'ButFCC
        '
        Me.ButFCC.BackColor = System.Drawing.Color.White
        Me.ButFCC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButFCC.Enabled = False
        Me.ButFCC.ForeColor = System.Drawing.Color.Black
        Me.ButFCC.Location = New System.Drawing.Point(6, 80)
        Me.ButFCC.Name = "ButFCC"
        Me.ButFCC.Size = New System.Drawing.Size(85, 45)
        Me.ButFCC.TabIndex = 40
        Me.ButFCC.Text = "FCC NAME LOOKUP"
        Me.ButFCC.UseVisualStyleBackColor = False
        '
        'ButPreview
        '
        Me.ButPreview.BackColor = System.Drawing.Color.White
        Me.ButPreview.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButPreview.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButPreview.Enabled = False
        Me.ButPreview.ForeColor = System.Drawing.Color.Black
        Me.ButPreview.Location = New System.Drawing.Point(6, 50)
        Me.ButPreview.Name = "ButPreview"
        Me.ButPreview.Size = New System.Drawing.Size(85, 24)
        Me.ButPreview.TabIndex = 39
        Me.ButPreview.Text = "Preview"
        Me.ButPreview.UseVisualStyleBackColor = False
        '
        'ButPrint
        '
        Me.ButPrint.BackColor = System.Drawing.Color.White
        Me.ButPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButPrint.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButPrint.Enabled = False
        Me.ButPrint.ForeColor = System.Drawing.Color.Black
        Me.ButPrint.Location = New System.Drawing.Point(6, 20)
        Me.ButPrint.Name = "ButPrint"
        Me.ButPrint.Size = New System.Drawing.Size(85, 24)
        Me.ButPrint.TabIndex = 38
        Me.ButPrint.Text = "Print"
        Me.ButPrint.UseVisualStyleBackColor = False
        '
        'gbxTimeOpts
        '
        Me.gbxTimeOpts.Controls.Add(Me.ButLogMode)
        Me.gbxTimeOpts.Controls.Add(Me.ButHrMode)
        Me.gbxTimeOpts.ForeColor = System.Drawing.Color.White
        Me.gbxTimeOpts.Location = New System.Drawing.Point(153, 450)
        Me.gbxTimeOpts.Name = "gbxTimeOpts"
        Me.gbxTimeOpts.Size = New System.Drawing.Size(114, 100)
        Me.gbxTimeOpts.TabIndex = 4
        Me.gbxTimeOpts.TabStop = False
        Me.gbxTimeOpts.Text = "Time Options"
        '
        'lblBandPlan
        '
        Me.lblBandPlan.BackColor = System.Drawing.Color.Transparent
        Me.lblBandPlan.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBandPlan.ForeColor = System.Drawing.Color.White
        Me.lblBandPlan.Location = New System.Drawing.Point(160, 755)
        Me.lblBandPlan.Name = "lblBandPlan"
        Me.lblBandPlan.Size = New System.Drawing.Size(247, 25)
        Me.lblBandPlan.TabIndex = 125
        Me.lblBandPlan.Text = "BAND PLAN:"
        Me.lblBandPlan.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PrintDialog1
        '
        Me.PrintDialog1.AllowSomePages = True
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'lblLicName
        '
        Me.lblLicName.BackColor = System.Drawing.Color.Transparent
        Me.lblLicName.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLicName.ForeColor = System.Drawing.Color.White
        Me.lblLicName.Location = New System.Drawing.Point(413, 755)
        Me.lblLicName.Name = "lblLicName"
        Me.lblLicName.Size = New System.Drawing.Size(375, 25)
        Me.lblLicName.TabIndex = 132
        Me.lblLicName.Text = "CONTACT:"
        Me.lblLicName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FormLogClockBindingSource
        '
        Me.FormLogClockBindingSource.DataSource = GetType(FormLogClock)
        '
        'FormLogClockBindingSource1
        '
        Me.FormLogClockBindingSource1.DataSource = GetType(FormLogClock)
        '
        'FormLogClock
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = My.Resources.Resources.clockbg1440x800f
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1464, 801)
        Me.Controls.Add(Me.lblLicName)
        Me.Controls.Add(Me.lblBandPlan)
        Me.Controls.Add(Me.gbxTimeOpts)
        Me.Controls.Add(Me.gbxOtherOpts)
        Me.Controls.Add(Me.gbxFreq)
        Me.Controls.Add(Me.gbxModeType)
        Me.Controls.Add(Me.gbxNote)
        Me.Controls.Add(Me.gbxBands)
        Me.Controls.Add(Me.gbxSoundOpts)
        Me.Controls.Add(Me.lblTimerStatus)
        Me.Controls.Add(Me.lblCurrentTime)
        Me.Controls.Add(Me.lblBottomZone)
        Me.Controls.Add(Me.lblBottomDate)
        Me.Controls.Add(Me.lblTopZone)
        Me.Controls.Add(Me.lblTopTime)
        Me.Controls.Add(Me.lblTopDate)
        Me.Controls.Add(Me.tbxBottomStatus)
        Me.Controls.Add(Me.lblProgressStatus)
        Me.Controls.Add(Me.labLogTimeLast)
        Me.Controls.Add(Me.lblLastID)
        Me.Controls.Add(Me.lblExZone3)
        Me.Controls.Add(Me.lblExZone2)
        Me.Controls.Add(Me.lblExZone1)
        Me.Controls.Add(Me.lblHeaderID)
        Me.Controls.Add(Me.ProgressBarTE)
        Me.Controls.Add(Me.ButCS)
        Me.Controls.Add(Me.lblPastIDsLogged)
        Me.Controls.Add(Me.lblStatNumIDs)
        Me.Controls.Add(Me.lblStatusNumIDtag)
        Me.Controls.Add(Me.lblStatusOpTag)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.lblStatOp)
        Me.Controls.Add(Me.ButExit)
        Me.Controls.Add(Me.ButLogID)
        Me.Controls.Add(Me.lblCallsign)
        Me.Controls.Add(Me.ButTimerClr)
        Me.Controls.Add(Me.labLogTimeDue)
        Me.Controls.Add(Me.labPSID)
        Me.Controls.Add(Me.lblLeftID)
        Me.Controls.Add(Me.labLogTimeLeft)
        Me.Controls.Add(Me.lblNextID)
        Me.Controls.Add(Me.lblBottomTime)
        Me.Controls.Add(Me.lvLog)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FormLogClock"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RALLAVO Station Log"
        Me.gbxSoundOpts.ResumeLayout(False)
        Me.gbxBands.ResumeLayout(False)
        Me.gbxBands.PerformLayout()
        Me.gbxNote.ResumeLayout(False)
        Me.gbxNote.PerformLayout()
        Me.gbxFreq.ResumeLayout(False)
        Me.gbxFreq.PerformLayout()
        Me.gbxModeType.ResumeLayout(False)
        Me.gbxOtherOpts.ResumeLayout(False)
        Me.gbxTimeOpts.ResumeLayout(False)
        CType(Me.FormLogClockBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormLogClockBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ButExit As Button
    Friend WithEvents ButLogID As Button
    Friend WithEvents labLogTimeLeft As Label
    Friend WithEvents lblLeftID As Label
    Friend WithEvents labLogTimeDue As Label
    Friend WithEvents lblCallsign As Label
    Friend WithEvents TimerRemain As Timer
    Friend WithEvents ButTimerClr As Button
    Friend WithEvents lblStatOp As Label
    Friend WithEvents lblNextID As Label
    Friend WithEvents lblStatus As Label
    Friend WithEvents lblStatusOpTag As Label
    Friend WithEvents lblStatusNumIDtag As Label
    Friend WithEvents lblStatNumIDs As Label
    Friend WithEvents lblPastIDsLogged As Label
    Friend WithEvents OverTimer As Timer
    Friend WithEvents ButHrMode As Button
    Friend WithEvents ButLogMode As Button
    Friend WithEvents ButVoice As Button
    Friend WithEvents ButMorse As Button
    Friend WithEvents ButSounds As Button
    Friend WithEvents labPSID As Label
    Friend WithEvents TimerBotLab As Timer
    Friend WithEvents ButCS As Button
    Friend WithEvents ProgressBarTE As ProgressBar
    Friend WithEvents TimerPB As Timer
    Friend WithEvents TimerLogButLock As Timer
    Friend WithEvents TmrZones As Timer
    Friend WithEvents lblHeaderID As Label
    Friend WithEvents lblExZone1 As Label
    Friend WithEvents lblExZone2 As Label
    Friend WithEvents lblExZone3 As Label
    Friend WithEvents ButBeeps As Button
    Friend WithEvents lblLastID As Label
    Friend WithEvents labLogTimeLast As Label
    Friend WithEvents lblProgressStatus As Label
    Friend WithEvents tbxBottomStatus As TextBox
    Friend WithEvents lblTopZone As Label
    Friend WithEvents lblTopTime As Label
    Friend WithEvents lblTopDate As Label
    Friend WithEvents lblBottomZone As Label
    Friend WithEvents lblBottomTime As Label
    Friend WithEvents lblBottomDate As Label
    Friend WithEvents lblCurrentTime As Label
    Friend WithEvents lblTimerStatus As Label
    Friend WithEvents rb160 As RadioButton
    Friend WithEvents rb80 As RadioButton
    Friend WithEvents rb60 As RadioButton
    Friend WithEvents rb40 As RadioButton
    Friend WithEvents rb20 As RadioButton
    Friend WithEvents rb10 As RadioButton
    Friend WithEvents rb2m As RadioButton
    Friend WithEvents rb70cm As RadioButton
    Friend WithEvents rbOther As RadioButton
    Friend WithEvents gbxSoundOpts As GroupBox
    Friend WithEvents gbxBands As GroupBox
    Friend WithEvents gbxNote As GroupBox
    Friend WithEvents colDateLocal As ColumnHeader
    Friend WithEvents colTimeLocal12 As ColumnHeader
    Friend WithEvents colTimeLocal24 As ColumnHeader

    Friend WithEvents colDateUTC As System.Windows.Forms.ColumnHeader
    Friend WithEvents colTimeUTC12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents colTimeUTC24 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvLog As System.Windows.Forms.ListView
    Friend WithEvents gbxFreq As System.Windows.Forms.GroupBox
    Friend WithEvents cmbFreq As System.Windows.Forms.ComboBox
    Friend WithEvents gbxModeType As System.Windows.Forms.GroupBox
    Friend WithEvents rbModeOther As RadioButton
    Friend WithEvents rbModeRTTY As RadioButton
    Friend WithEvents rbModeDig As RadioButton
    Friend WithEvents rbModeCW As RadioButton
    Friend WithEvents rbModeSSB As RadioButton
    Friend WithEvents gbxOtherOpts As GroupBox
    Friend WithEvents ButPrint As Button
    Friend WithEvents FormLogClockBindingSource As BindingSource
    Friend WithEvents FormLogClockBindingSource1 As BindingSource
    Friend WithEvents colFreq As ColumnHeader
    Friend WithEvents colMode As ColumnHeader
    Friend WithEvents colBand As ColumnHeader
    Friend WithEvents colContacts As ColumnHeader
    Friend WithEvents lblKHz As Label
    Friend WithEvents gbxTimeOpts As GroupBox
    Friend WithEvents lblBandPlan As Label
    Friend WithEvents rb6m As RadioButton
    Friend WithEvents lbx160 As ListBox
    Friend WithEvents lbx80 As ListBox
    Friend WithEvents lbx60 As ListBox
    Friend WithEvents lbx10 As ListBox
    Friend WithEvents lbx20 As ListBox
    Friend WithEvents lbx40 As ListBox
    Friend WithEvents lbx70cm As ListBox
    Friend WithEvents lbx2m As ListBox
    Friend WithEvents lbx6m As ListBox
    Friend WithEvents lbxOther As ListBox
    Friend WithEvents ButFreqAdd As Button
    Friend WithEvents tbxFreq As TextBox
    Friend WithEvents lbxContact As ListBox
    Friend WithEvents ButContactAdd As Button
    Friend WithEvents tbxContact As TextBox
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As PrintDialog
    Friend WithEvents PrintPreviewDialog1 As PrintPreviewDialog
    Friend WithEvents ButPreview As Button
    Friend WithEvents lblLicName As Label
    Friend WithEvents ButFCC As Button
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StopWatch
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StopWatch))
        Me.labSplitButs = New System.Windows.Forms.Label()
        Me.labStopButs = New System.Windows.Forms.Label()
        Me.lsvwSplit = New System.Windows.Forms.ListView()
        Me.colSplitCount = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colSplitTimes = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lsvwStop = New System.Windows.Forms.ListView()
        Me.colStopCount = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colStopTimes = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.labStopWatch = New System.Windows.Forms.Label()
        Me.butELstart = New System.Windows.Forms.Button()
        Me.butSplitSave = New System.Windows.Forms.Button()
        Me.butELreset = New System.Windows.Forms.Button()
        Me.butStopClear = New System.Windows.Forms.Button()
        Me.butSplitClear = New System.Windows.Forms.Button()
        Me.butELsplit = New System.Windows.Forms.Button()
        Me.butELstop = New System.Windows.Forms.Button()
        Me.butStopSave = New System.Windows.Forms.Button()
        Me.butClose = New System.Windows.Forms.Button()
        Me.lblHeaderSW = New System.Windows.Forms.Label()
        Me.lblSplitClrSv = New System.Windows.Forms.Label()
        Me.lblStopClrSv = New System.Windows.Forms.Label()
        Me.TimerElapse = New System.Windows.Forms.Timer(Me.components)
        Me.grpSplit = New System.Windows.Forms.GroupBox()
        Me.butSplitCopy = New System.Windows.Forms.Button()
        Me.grpStop = New System.Windows.Forms.GroupBox()
        Me.butStopCopy = New System.Windows.Forms.Button()
        Me.grpAll = New System.Windows.Forms.GroupBox()
        Me.butAllCopy = New System.Windows.Forms.Button()
        Me.butAllSave = New System.Windows.Forms.Button()
        Me.butAllClear = New System.Windows.Forms.Button()
        Me.grpPrint = New System.Windows.Forms.GroupBox()
        Me.butPrint = New System.Windows.Forms.Button()
        Me.butPreview = New System.Windows.Forms.Button()
        Me.lblAll = New System.Windows.Forms.Label()
        Me.lblPrint = New System.Windows.Forms.Label()
        Me.lblLastTime = New System.Windows.Forms.Label()
        Me.lsvwSplitCop = New System.Windows.Forms.ListView()
        Me.colSplitCountCop = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colSplitTimesCop = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lsvwStopCop = New System.Windows.Forms.ListView()
        Me.colStopCountCop = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colStopTimesCop = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.grpCurrent = New System.Windows.Forms.GroupBox()
        Me.grpCopied = New System.Windows.Forms.GroupBox()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.grpSplit.SuspendLayout()
        Me.grpStop.SuspendLayout()
        Me.grpAll.SuspendLayout()
        Me.grpPrint.SuspendLayout()
        Me.grpCurrent.SuspendLayout()
        Me.grpCopied.SuspendLayout()
        Me.SuspendLayout()
        '
        'labSplitButs
        '
        Me.labSplitButs.BackColor = System.Drawing.Color.Transparent
        Me.labSplitButs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.labSplitButs.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labSplitButs.ForeColor = System.Drawing.Color.Black
        Me.labSplitButs.Location = New System.Drawing.Point(785, 85)
        Me.labSplitButs.Name = "labSplitButs"
        Me.labSplitButs.Size = New System.Drawing.Size(201, 25)
        Me.labSplitButs.TabIndex = 41
        Me.labSplitButs.Text = "SPLIT TIMES"
        Me.labSplitButs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labStopButs
        '
        Me.labStopButs.BackColor = System.Drawing.Color.Transparent
        Me.labStopButs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.labStopButs.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labStopButs.ForeColor = System.Drawing.Color.Black
        Me.labStopButs.Location = New System.Drawing.Point(571, 85)
        Me.labStopButs.Name = "labStopButs"
        Me.labStopButs.Size = New System.Drawing.Size(201, 25)
        Me.labStopButs.TabIndex = 40
        Me.labStopButs.Text = "STOP TIMES"
        Me.labStopButs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lsvwSplit
        '
        Me.lsvwSplit.BackColor = System.Drawing.Color.Black
        Me.lsvwSplit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lsvwSplit.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colSplitCount, Me.colSplitTimes})
        Me.lsvwSplit.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lsvwSplit.ForeColor = System.Drawing.Color.Yellow
        Me.lsvwSplit.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lsvwSplit.HideSelection = False
        Me.lsvwSplit.Location = New System.Drawing.Point(220, 21)
        Me.lsvwSplit.Name = "lsvwSplit"
        Me.lsvwSplit.Size = New System.Drawing.Size(191, 173)
        Me.lsvwSplit.TabIndex = 38
        Me.lsvwSplit.TabStop = False
        Me.lsvwSplit.UseCompatibleStateImageBehavior = False
        Me.lsvwSplit.View = System.Windows.Forms.View.Details
        '
        'colSplitCount
        '
        Me.colSplitCount.Text = "SplitCount"
        Me.colSplitCount.Width = 40
        '
        'colSplitTimes
        '
        Me.colSplitTimes.Text = "SplitTimes"
        Me.colSplitTimes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.colSplitTimes.Width = 120
        '
        'lsvwStop
        '
        Me.lsvwStop.BackColor = System.Drawing.Color.Black
        Me.lsvwStop.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lsvwStop.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colStopCount, Me.colStopTimes})
        Me.lsvwStop.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lsvwStop.ForeColor = System.Drawing.Color.LightSalmon
        Me.lsvwStop.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lsvwStop.HideSelection = False
        Me.lsvwStop.Location = New System.Drawing.Point(6, 21)
        Me.lsvwStop.Name = "lsvwStop"
        Me.lsvwStop.Size = New System.Drawing.Size(196, 173)
        Me.lsvwStop.TabIndex = 39
        Me.lsvwStop.TabStop = False
        Me.lsvwStop.UseCompatibleStateImageBehavior = False
        Me.lsvwStop.View = System.Windows.Forms.View.Details
        '
        'colStopCount
        '
        Me.colStopCount.Text = "StopCount"
        Me.colStopCount.Width = 40
        '
        'colStopTimes
        '
        Me.colStopTimes.Text = "StopTimes"
        Me.colStopTimes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.colStopTimes.Width = 120
        '
        'labStopWatch
        '
        Me.labStopWatch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.labStopWatch.Font = New System.Drawing.Font("Tahoma", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labStopWatch.ForeColor = System.Drawing.Color.Lime
        Me.labStopWatch.Location = New System.Drawing.Point(88, 121)
        Me.labStopWatch.Name = "labStopWatch"
        Me.labStopWatch.Size = New System.Drawing.Size(413, 80)
        Me.labStopWatch.TabIndex = 36
        Me.labStopWatch.Text = "00:00:00.000"
        Me.labStopWatch.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'butELstart
        '
        Me.butELstart.BackColor = System.Drawing.Color.Transparent
        Me.butELstart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butELstart.FlatAppearance.BorderColor = System.Drawing.Color.Yellow
        Me.butELstart.FlatAppearance.BorderSize = 0
        Me.butELstart.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butELstart.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.butELstart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butELstart.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butELstart.ForeColor = System.Drawing.Color.White
        Me.butELstart.Location = New System.Drawing.Point(9, 122)
        Me.butELstart.Name = "butELstart"
        Me.butELstart.Size = New System.Drawing.Size(73, 28)
        Me.butELstart.TabIndex = 1
        Me.butELstart.Text = "START"
        Me.butELstart.UseVisualStyleBackColor = False
        '
        'butSplitSave
        '
        Me.butSplitSave.BackColor = System.Drawing.Color.Transparent
        Me.butSplitSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butSplitSave.FlatAppearance.BorderColor = System.Drawing.Color.PaleTurquoise
        Me.butSplitSave.FlatAppearance.BorderSize = 0
        Me.butSplitSave.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butSplitSave.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.butSplitSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butSplitSave.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butSplitSave.ForeColor = System.Drawing.Color.White
        Me.butSplitSave.Location = New System.Drawing.Point(296, 12)
        Me.butSplitSave.Name = "butSplitSave"
        Me.butSplitSave.Size = New System.Drawing.Size(96, 31)
        Me.butSplitSave.TabIndex = 12
        Me.butSplitSave.Text = "SAVE"
        Me.butSplitSave.UseVisualStyleBackColor = False
        '
        'butELreset
        '
        Me.butELreset.BackColor = System.Drawing.Color.Transparent
        Me.butELreset.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butELreset.Enabled = False
        Me.butELreset.FlatAppearance.BorderColor = System.Drawing.Color.Yellow
        Me.butELreset.FlatAppearance.BorderSize = 0
        Me.butELreset.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butELreset.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.butELreset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butELreset.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butELreset.ForeColor = System.Drawing.Color.White
        Me.butELreset.Location = New System.Drawing.Point(9, 243)
        Me.butELreset.Name = "butELreset"
        Me.butELreset.Size = New System.Drawing.Size(73, 28)
        Me.butELreset.TabIndex = 4
        Me.butELreset.Text = "RESET"
        Me.butELreset.UseVisualStyleBackColor = False
        '
        'butStopClear
        '
        Me.butStopClear.BackColor = System.Drawing.Color.Transparent
        Me.butStopClear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butStopClear.FlatAppearance.BorderColor = System.Drawing.Color.MistyRose
        Me.butStopClear.FlatAppearance.BorderSize = 0
        Me.butStopClear.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butStopClear.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.butStopClear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butStopClear.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butStopClear.ForeColor = System.Drawing.Color.White
        Me.butStopClear.Location = New System.Drawing.Point(59, 18)
        Me.butStopClear.Name = "butStopClear"
        Me.butStopClear.Size = New System.Drawing.Size(96, 26)
        Me.butStopClear.TabIndex = 6
        Me.butStopClear.Text = "CLEAR"
        Me.butStopClear.UseVisualStyleBackColor = False
        '
        'butSplitClear
        '
        Me.butSplitClear.BackColor = System.Drawing.Color.Transparent
        Me.butSplitClear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butSplitClear.FlatAppearance.BorderColor = System.Drawing.Color.PaleTurquoise
        Me.butSplitClear.FlatAppearance.BorderSize = 0
        Me.butSplitClear.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butSplitClear.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.butSplitClear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butSplitClear.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butSplitClear.ForeColor = System.Drawing.Color.White
        Me.butSplitClear.Location = New System.Drawing.Point(59, 13)
        Me.butSplitClear.Name = "butSplitClear"
        Me.butSplitClear.Size = New System.Drawing.Size(96, 31)
        Me.butSplitClear.TabIndex = 10
        Me.butSplitClear.Text = "CLEAR"
        Me.butSplitClear.UseVisualStyleBackColor = False
        '
        'butELsplit
        '
        Me.butELsplit.BackColor = System.Drawing.Color.Transparent
        Me.butELsplit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butELsplit.Enabled = False
        Me.butELsplit.FlatAppearance.BorderColor = System.Drawing.Color.Yellow
        Me.butELsplit.FlatAppearance.BorderSize = 0
        Me.butELsplit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butELsplit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.butELsplit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butELsplit.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butELsplit.ForeColor = System.Drawing.Color.White
        Me.butELsplit.Location = New System.Drawing.Point(9, 203)
        Me.butELsplit.Name = "butELsplit"
        Me.butELsplit.Size = New System.Drawing.Size(73, 28)
        Me.butELsplit.TabIndex = 3
        Me.butELsplit.Text = "SPLIT"
        Me.butELsplit.UseVisualStyleBackColor = False
        '
        'butELstop
        '
        Me.butELstop.BackColor = System.Drawing.Color.Transparent
        Me.butELstop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butELstop.Enabled = False
        Me.butELstop.FlatAppearance.BorderColor = System.Drawing.Color.Yellow
        Me.butELstop.FlatAppearance.BorderSize = 0
        Me.butELstop.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butELstop.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.butELstop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butELstop.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butELstop.ForeColor = System.Drawing.Color.White
        Me.butELstop.Location = New System.Drawing.Point(9, 163)
        Me.butELstop.Name = "butELstop"
        Me.butELstop.Size = New System.Drawing.Size(73, 28)
        Me.butELstop.TabIndex = 2
        Me.butELstop.Text = "STOP"
        Me.butELstop.UseVisualStyleBackColor = False
        '
        'butStopSave
        '
        Me.butStopSave.BackColor = System.Drawing.Color.Transparent
        Me.butStopSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butStopSave.FlatAppearance.BorderColor = System.Drawing.Color.MistyRose
        Me.butStopSave.FlatAppearance.BorderSize = 0
        Me.butStopSave.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butStopSave.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.butStopSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butStopSave.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butStopSave.ForeColor = System.Drawing.Color.White
        Me.butStopSave.Location = New System.Drawing.Point(296, 18)
        Me.butStopSave.Name = "butStopSave"
        Me.butStopSave.Size = New System.Drawing.Size(96, 26)
        Me.butStopSave.TabIndex = 8
        Me.butStopSave.Text = "SAVE"
        Me.butStopSave.UseVisualStyleBackColor = False
        '
        'butClose
        '
        Me.butClose.BackColor = System.Drawing.Color.Transparent
        Me.butClose.FlatAppearance.BorderColor = System.Drawing.Color.Aquamarine
        Me.butClose.FlatAppearance.BorderSize = 0
        Me.butClose.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.butClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butClose.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butClose.ForeColor = System.Drawing.Color.White
        Me.butClose.Location = New System.Drawing.Point(926, 591)
        Me.butClose.Name = "butClose"
        Me.butClose.Size = New System.Drawing.Size(69, 34)
        Me.butClose.TabIndex = 20
        Me.butClose.Text = "CLOSE"
        Me.butClose.UseVisualStyleBackColor = False
        '
        'lblHeaderSW
        '
        Me.lblHeaderSW.BackColor = System.Drawing.Color.Transparent
        Me.lblHeaderSW.Font = New System.Drawing.Font("Tahoma", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeaderSW.ForeColor = System.Drawing.Color.White
        Me.lblHeaderSW.Location = New System.Drawing.Point(342, 42)
        Me.lblHeaderSW.Name = "lblHeaderSW"
        Me.lblHeaderSW.Size = New System.Drawing.Size(409, 39)
        Me.lblHeaderSW.TabIndex = 43
        Me.lblHeaderSW.Text = "RALLAVO STOPWATCH"
        Me.lblHeaderSW.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSplitClrSv
        '
        Me.lblSplitClrSv.BackColor = System.Drawing.Color.Transparent
        Me.lblSplitClrSv.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSplitClrSv.ForeColor = System.Drawing.Color.White
        Me.lblSplitClrSv.Location = New System.Drawing.Point(13, 398)
        Me.lblSplitClrSv.Name = "lblSplitClrSv"
        Me.lblSplitClrSv.Size = New System.Drawing.Size(70, 45)
        Me.lblSplitClrSv.TabIndex = 9
        Me.lblSplitClrSv.Text = "Split"
        Me.lblSplitClrSv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStopClrSv
        '
        Me.lblStopClrSv.BackColor = System.Drawing.Color.Transparent
        Me.lblStopClrSv.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopClrSv.ForeColor = System.Drawing.Color.White
        Me.lblStopClrSv.Location = New System.Drawing.Point(13, 337)
        Me.lblStopClrSv.Name = "lblStopClrSv"
        Me.lblStopClrSv.Size = New System.Drawing.Size(70, 45)
        Me.lblStopClrSv.TabIndex = 5
        Me.lblStopClrSv.Text = "Stop"
        Me.lblStopClrSv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TimerElapse
        '
        Me.TimerElapse.Interval = 1000
        '
        'grpSplit
        '
        Me.grpSplit.Controls.Add(Me.butSplitCopy)
        Me.grpSplit.Controls.Add(Me.butSplitClear)
        Me.grpSplit.Controls.Add(Me.butSplitSave)
        Me.grpSplit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpSplit.ForeColor = System.Drawing.Color.White
        Me.grpSplit.Location = New System.Drawing.Point(92, 396)
        Me.grpSplit.Name = "grpSplit"
        Me.grpSplit.Size = New System.Drawing.Size(410, 50)
        Me.grpSplit.TabIndex = 46
        Me.grpSplit.TabStop = False
        Me.grpSplit.Text = "Split Options"
        Me.grpSplit.Visible = False
        '
        'butSplitCopy
        '
        Me.butSplitCopy.BackColor = System.Drawing.Color.Transparent
        Me.butSplitCopy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butSplitCopy.FlatAppearance.BorderColor = System.Drawing.Color.MistyRose
        Me.butSplitCopy.FlatAppearance.BorderSize = 0
        Me.butSplitCopy.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butSplitCopy.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.butSplitCopy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butSplitCopy.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butSplitCopy.ForeColor = System.Drawing.Color.White
        Me.butSplitCopy.Location = New System.Drawing.Point(175, 14)
        Me.butSplitCopy.Name = "butSplitCopy"
        Me.butSplitCopy.Size = New System.Drawing.Size(96, 26)
        Me.butSplitCopy.TabIndex = 11
        Me.butSplitCopy.Text = "COPY"
        Me.butSplitCopy.UseVisualStyleBackColor = False
        '
        'grpStop
        '
        Me.grpStop.Controls.Add(Me.butStopCopy)
        Me.grpStop.Controls.Add(Me.butStopClear)
        Me.grpStop.Controls.Add(Me.butStopSave)
        Me.grpStop.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpStop.ForeColor = System.Drawing.Color.White
        Me.grpStop.Location = New System.Drawing.Point(92, 335)
        Me.grpStop.Name = "grpStop"
        Me.grpStop.Size = New System.Drawing.Size(410, 50)
        Me.grpStop.TabIndex = 47
        Me.grpStop.TabStop = False
        Me.grpStop.Text = "Stop Options"
        Me.grpStop.Visible = False
        '
        'butStopCopy
        '
        Me.butStopCopy.BackColor = System.Drawing.Color.Transparent
        Me.butStopCopy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butStopCopy.FlatAppearance.BorderColor = System.Drawing.Color.MistyRose
        Me.butStopCopy.FlatAppearance.BorderSize = 0
        Me.butStopCopy.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butStopCopy.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.butStopCopy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butStopCopy.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butStopCopy.ForeColor = System.Drawing.Color.White
        Me.butStopCopy.Location = New System.Drawing.Point(175, 18)
        Me.butStopCopy.Name = "butStopCopy"
        Me.butStopCopy.Size = New System.Drawing.Size(96, 26)
        Me.butStopCopy.TabIndex = 7
        Me.butStopCopy.Text = "COPY"
        Me.butStopCopy.UseVisualStyleBackColor = False
        '
        'grpAll
        '
        Me.grpAll.Controls.Add(Me.butAllCopy)
        Me.grpAll.Controls.Add(Me.butAllSave)
        Me.grpAll.Controls.Add(Me.butAllClear)
        Me.grpAll.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpAll.ForeColor = System.Drawing.Color.White
        Me.grpAll.Location = New System.Drawing.Point(92, 459)
        Me.grpAll.Name = "grpAll"
        Me.grpAll.Size = New System.Drawing.Size(410, 50)
        Me.grpAll.TabIndex = 48
        Me.grpAll.TabStop = False
        Me.grpAll.Text = "All Options"
        Me.grpAll.Visible = False
        '
        'butAllCopy
        '
        Me.butAllCopy.BackColor = System.Drawing.Color.Transparent
        Me.butAllCopy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butAllCopy.FlatAppearance.BorderColor = System.Drawing.Color.MistyRose
        Me.butAllCopy.FlatAppearance.BorderSize = 0
        Me.butAllCopy.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butAllCopy.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.butAllCopy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butAllCopy.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butAllCopy.ForeColor = System.Drawing.Color.White
        Me.butAllCopy.Location = New System.Drawing.Point(175, 15)
        Me.butAllCopy.Name = "butAllCopy"
        Me.butAllCopy.Size = New System.Drawing.Size(96, 26)
        Me.butAllCopy.TabIndex = 15
        Me.butAllCopy.Text = "COPY"
        Me.butAllCopy.UseVisualStyleBackColor = False
        '
        'butAllSave
        '
        Me.butAllSave.BackColor = System.Drawing.Color.Transparent
        Me.butAllSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butAllSave.FlatAppearance.BorderColor = System.Drawing.Color.PaleTurquoise
        Me.butAllSave.FlatAppearance.BorderSize = 0
        Me.butAllSave.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butAllSave.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.butAllSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butAllSave.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butAllSave.ForeColor = System.Drawing.Color.White
        Me.butAllSave.Location = New System.Drawing.Point(296, 16)
        Me.butAllSave.Name = "butAllSave"
        Me.butAllSave.Size = New System.Drawing.Size(96, 31)
        Me.butAllSave.TabIndex = 16
        Me.butAllSave.Text = "SAVE"
        Me.butAllSave.UseVisualStyleBackColor = False
        '
        'butAllClear
        '
        Me.butAllClear.BackColor = System.Drawing.Color.Transparent
        Me.butAllClear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butAllClear.FlatAppearance.BorderColor = System.Drawing.Color.PaleTurquoise
        Me.butAllClear.FlatAppearance.BorderSize = 0
        Me.butAllClear.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butAllClear.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.butAllClear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butAllClear.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butAllClear.ForeColor = System.Drawing.Color.White
        Me.butAllClear.Location = New System.Drawing.Point(59, 13)
        Me.butAllClear.Name = "butAllClear"
        Me.butAllClear.Size = New System.Drawing.Size(96, 31)
        Me.butAllClear.TabIndex = 14
        Me.butAllClear.Text = "CLEAR"
        Me.butAllClear.UseVisualStyleBackColor = False
        '
        'grpPrint
        '
        Me.grpPrint.Controls.Add(Me.butPrint)
        Me.grpPrint.Controls.Add(Me.butPreview)
        Me.grpPrint.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpPrint.ForeColor = System.Drawing.Color.White
        Me.grpPrint.Location = New System.Drawing.Point(92, 523)
        Me.grpPrint.Name = "grpPrint"
        Me.grpPrint.Size = New System.Drawing.Size(410, 50)
        Me.grpPrint.TabIndex = 48
        Me.grpPrint.TabStop = False
        Me.grpPrint.Text = "Print Options"
        Me.grpPrint.Visible = False
        '
        'butPrint
        '
        Me.butPrint.BackColor = System.Drawing.Color.Transparent
        Me.butPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butPrint.FlatAppearance.BorderColor = System.Drawing.Color.MistyRose
        Me.butPrint.FlatAppearance.BorderSize = 0
        Me.butPrint.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butPrint.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.butPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butPrint.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butPrint.ForeColor = System.Drawing.Color.White
        Me.butPrint.Location = New System.Drawing.Point(175, 18)
        Me.butPrint.Name = "butPrint"
        Me.butPrint.Size = New System.Drawing.Size(96, 26)
        Me.butPrint.TabIndex = 19
        Me.butPrint.Text = "PRINT"
        Me.butPrint.UseVisualStyleBackColor = False
        '
        'butPreview
        '
        Me.butPreview.BackColor = System.Drawing.Color.Transparent
        Me.butPreview.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butPreview.FlatAppearance.BorderColor = System.Drawing.Color.PaleTurquoise
        Me.butPreview.FlatAppearance.BorderSize = 0
        Me.butPreview.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butPreview.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.butPreview.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butPreview.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butPreview.ForeColor = System.Drawing.Color.White
        Me.butPreview.Location = New System.Drawing.Point(59, 16)
        Me.butPreview.Name = "butPreview"
        Me.butPreview.Size = New System.Drawing.Size(96, 31)
        Me.butPreview.TabIndex = 18
        Me.butPreview.Text = "PREVIEW"
        Me.butPreview.UseVisualStyleBackColor = False
        '
        'lblAll
        '
        Me.lblAll.BackColor = System.Drawing.Color.Transparent
        Me.lblAll.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAll.ForeColor = System.Drawing.Color.White
        Me.lblAll.Location = New System.Drawing.Point(13, 461)
        Me.lblAll.Name = "lblAll"
        Me.lblAll.Size = New System.Drawing.Size(70, 45)
        Me.lblAll.TabIndex = 13
        Me.lblAll.Text = "All"
        Me.lblAll.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPrint
        '
        Me.lblPrint.BackColor = System.Drawing.Color.Transparent
        Me.lblPrint.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrint.ForeColor = System.Drawing.Color.White
        Me.lblPrint.Location = New System.Drawing.Point(13, 525)
        Me.lblPrint.Name = "lblPrint"
        Me.lblPrint.Size = New System.Drawing.Size(70, 45)
        Me.lblPrint.TabIndex = 17
        Me.lblPrint.Text = "Print"
        Me.lblPrint.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLastTime
        '
        Me.lblLastTime.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblLastTime.Font = New System.Drawing.Font("Tahoma", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLastTime.ForeColor = System.Drawing.Color.Yellow
        Me.lblLastTime.Location = New System.Drawing.Point(88, 203)
        Me.lblLastTime.Name = "lblLastTime"
        Me.lblLastTime.Size = New System.Drawing.Size(413, 80)
        Me.lblLastTime.TabIndex = 51
        Me.lblLastTime.Text = "00:00:00.000"
        Me.lblLastTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblLastTime.Visible = False
        '
        'lsvwSplitCop
        '
        Me.lsvwSplitCop.BackColor = System.Drawing.Color.Black
        Me.lsvwSplitCop.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lsvwSplitCop.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colSplitCountCop, Me.colSplitTimesCop})
        Me.lsvwSplitCop.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lsvwSplitCop.ForeColor = System.Drawing.Color.PaleTurquoise
        Me.lsvwSplitCop.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lsvwSplitCop.HideSelection = False
        Me.lsvwSplitCop.Location = New System.Drawing.Point(210, 22)
        Me.lsvwSplitCop.Name = "lsvwSplitCop"
        Me.lsvwSplitCop.Size = New System.Drawing.Size(201, 171)
        Me.lsvwSplitCop.TabIndex = 52
        Me.lsvwSplitCop.TabStop = False
        Me.lsvwSplitCop.UseCompatibleStateImageBehavior = False
        Me.lsvwSplitCop.View = System.Windows.Forms.View.Details
        '
        'colSplitCountCop
        '
        Me.colSplitCountCop.Text = "SplitCount"
        Me.colSplitCountCop.Width = 40
        '
        'colSplitTimesCop
        '
        Me.colSplitTimesCop.Text = "SplitTimesCopied"
        Me.colSplitTimesCop.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.colSplitTimesCop.Width = 160
        '
        'lsvwStopCop
        '
        Me.lsvwStopCop.BackColor = System.Drawing.Color.Black
        Me.lsvwStopCop.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lsvwStopCop.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colStopCountCop, Me.colStopTimesCop})
        Me.lsvwStopCop.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lsvwStopCop.ForeColor = System.Drawing.Color.MistyRose
        Me.lsvwStopCop.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lsvwStopCop.HideSelection = False
        Me.lsvwStopCop.Location = New System.Drawing.Point(6, 20)
        Me.lsvwStopCop.Name = "lsvwStopCop"
        Me.lsvwStopCop.Size = New System.Drawing.Size(201, 171)
        Me.lsvwStopCop.TabIndex = 53
        Me.lsvwStopCop.TabStop = False
        Me.lsvwStopCop.UseCompatibleStateImageBehavior = False
        Me.lsvwStopCop.View = System.Windows.Forms.View.Details
        '
        'colStopCountCop
        '
        Me.colStopCountCop.Text = "StopCountCopied"
        Me.colStopCountCop.Width = 38
        '
        'colStopTimesCop
        '
        Me.colStopTimesCop.Text = "StopTimesCopied"
        Me.colStopTimesCop.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.colStopTimesCop.Width = 120
        '
        'grpCurrent
        '
        Me.grpCurrent.Controls.Add(Me.lsvwStop)
        Me.grpCurrent.Controls.Add(Me.lsvwSplit)
        Me.grpCurrent.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpCurrent.ForeColor = System.Drawing.Color.PowderBlue
        Me.grpCurrent.Location = New System.Drawing.Point(570, 119)
        Me.grpCurrent.Name = "grpCurrent"
        Me.grpCurrent.Size = New System.Drawing.Size(420, 200)
        Me.grpCurrent.TabIndex = 54
        Me.grpCurrent.TabStop = False
        Me.grpCurrent.Text = "Current Times"
        '
        'grpCopied
        '
        Me.grpCopied.Controls.Add(Me.lsvwStopCop)
        Me.grpCopied.Controls.Add(Me.lsvwSplitCop)
        Me.grpCopied.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpCopied.ForeColor = System.Drawing.Color.Silver
        Me.grpCopied.Location = New System.Drawing.Point(570, 376)
        Me.grpCopied.Name = "grpCopied"
        Me.grpCopied.Size = New System.Drawing.Size(420, 200)
        Me.grpCopied.TabIndex = 55
        Me.grpCopied.TabStop = False
        Me.grpCopied.Text = "Copied Times"
        '
        'PrintDialog1
        '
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
        'StopWatch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = My.Resources.Resources.stopwatch1000x600e
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(1010, 670)
        Me.Controls.Add(Me.grpCopied)
        Me.Controls.Add(Me.grpCurrent)
        Me.Controls.Add(Me.lblLastTime)
        Me.Controls.Add(Me.lblPrint)
        Me.Controls.Add(Me.lblAll)
        Me.Controls.Add(Me.grpPrint)
        Me.Controls.Add(Me.grpAll)
        Me.Controls.Add(Me.grpStop)
        Me.Controls.Add(Me.grpSplit)
        Me.Controls.Add(Me.lblStopClrSv)
        Me.Controls.Add(Me.lblSplitClrSv)
        Me.Controls.Add(Me.lblHeaderSW)
        Me.Controls.Add(Me.labSplitButs)
        Me.Controls.Add(Me.labStopButs)
        Me.Controls.Add(Me.labStopWatch)
        Me.Controls.Add(Me.butELstart)
        Me.Controls.Add(Me.butELreset)
        Me.Controls.Add(Me.butELsplit)
        Me.Controls.Add(Me.butELstop)
        Me.Controls.Add(Me.butClose)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "StopWatch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RALLAVO StopWatch"
        Me.grpSplit.ResumeLayout(False)
        Me.grpStop.ResumeLayout(False)
        Me.grpAll.ResumeLayout(False)
        Me.grpPrint.ResumeLayout(False)
        Me.grpCurrent.ResumeLayout(False)
        Me.grpCopied.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents labSplitButs As System.Windows.Forms.Label
    Friend WithEvents labStopButs As System.Windows.Forms.Label
    Friend WithEvents lsvwSplit As System.Windows.Forms.ListView
    Friend WithEvents lsvwStop As System.Windows.Forms.ListView
    Friend WithEvents colStopCount As System.Windows.Forms.ColumnHeader
    Friend WithEvents labStopWatch As System.Windows.Forms.Label
    Friend WithEvents butELstart As System.Windows.Forms.Button
    Friend WithEvents butSplitSave As System.Windows.Forms.Button
    Friend WithEvents butELreset As System.Windows.Forms.Button
    Friend WithEvents butStopClear As System.Windows.Forms.Button
    Friend WithEvents butSplitClear As System.Windows.Forms.Button
    Friend WithEvents butELsplit As System.Windows.Forms.Button
    Friend WithEvents butELstop As System.Windows.Forms.Button
    Friend WithEvents butStopSave As System.Windows.Forms.Button
    Friend WithEvents butClose As System.Windows.Forms.Button
    Friend WithEvents lblHeaderSW As System.Windows.Forms.Label
    Friend WithEvents lblSplitClrSv As System.Windows.Forms.Label
    Friend WithEvents lblStopClrSv As System.Windows.Forms.Label
    Friend WithEvents TimerElapse As System.Windows.Forms.Timer
    Friend WithEvents colSplitTimes As System.Windows.Forms.ColumnHeader
    Friend WithEvents colStopTimes As System.Windows.Forms.ColumnHeader
    Friend WithEvents colSplitCount As System.Windows.Forms.ColumnHeader
    Friend WithEvents grpSplit As System.Windows.Forms.GroupBox
    Friend WithEvents grpStop As System.Windows.Forms.GroupBox
    Friend WithEvents grpAll As System.Windows.Forms.GroupBox
    Friend WithEvents grpPrint As System.Windows.Forms.GroupBox
    Friend WithEvents lblAll As System.Windows.Forms.Label
    Friend WithEvents lblPrint As System.Windows.Forms.Label
    Friend WithEvents lblLastTime As System.Windows.Forms.Label
    Friend WithEvents lsvwSplitCop As System.Windows.Forms.ListView
    Friend WithEvents colSplitCountCop As System.Windows.Forms.ColumnHeader
    Friend WithEvents colSplitTimesCop As System.Windows.Forms.ColumnHeader
    Friend WithEvents lsvwStopCop As System.Windows.Forms.ListView
    Friend WithEvents colStopCountCop As System.Windows.Forms.ColumnHeader
    Friend WithEvents colStopTimesCop As System.Windows.Forms.ColumnHeader
    Friend WithEvents grpCurrent As System.Windows.Forms.GroupBox
    Friend WithEvents grpCopied As System.Windows.Forms.GroupBox
    Friend WithEvents butSplitCopy As System.Windows.Forms.Button
    Friend WithEvents butStopCopy As System.Windows.Forms.Button
    Friend WithEvents butAllCopy As System.Windows.Forms.Button
    Friend WithEvents butAllSave As System.Windows.Forms.Button
    Friend WithEvents butAllClear As System.Windows.Forms.Button
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents butPrint As System.Windows.Forms.Button
    Friend WithEvents butPreview As System.Windows.Forms.Button
End Class

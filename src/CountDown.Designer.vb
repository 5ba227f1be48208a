<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CountDown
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CountDown))
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.butCDclear = New System.Windows.Forms.Button()
        Me.butCDpause = New System.Windows.Forms.Button()
        Me.butCDreset = New System.Windows.Forms.Button()
        Me.butCDStop = New System.Windows.Forms.Button()
        Me.butCDStart = New System.Windows.Forms.Button()
        Me.labNUDsecs = New System.Windows.Forms.Label()
        Me.NUDsecs = New System.Windows.Forms.NumericUpDown()
        Me.labNUDmins = New System.Windows.Forms.Label()
        Me.NUDmins = New System.Windows.Forms.NumericUpDown()
        Me.labNUDhrs = New System.Windows.Forms.Label()
        Me.NUDhrs = New System.Windows.Forms.NumericUpDown()
        Me.labSecCover = New System.Windows.Forms.Label()
        Me.labCDtime = New System.Windows.Forms.Label()
        Me.labMinCover = New System.Windows.Forms.Label()
        Me.labHrCover = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.butClose = New System.Windows.Forms.Button()
        Me.TimerDown = New System.Windows.Forms.Timer(Me.components)
        CType(Me.NUDsecs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDmins, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDhrs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblHeader
        '
        Me.lblHeader.BackColor = System.Drawing.Color.Transparent
        Me.lblHeader.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.ForeColor = System.Drawing.Color.Black
        Me.lblHeader.Location = New System.Drawing.Point(97, 9)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(341, 22)
        Me.lblHeader.TabIndex = 47
        Me.lblHeader.Text = "COUNTDOWN TIMER"
        Me.lblHeader.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'butCDclear
        '
        Me.butCDclear.BackColor = System.Drawing.Color.Transparent
        Me.butCDclear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butCDclear.Enabled = False
        Me.butCDclear.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.butCDclear.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butCDclear.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.butCDclear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butCDclear.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butCDclear.ForeColor = System.Drawing.Color.Black
        Me.butCDclear.Location = New System.Drawing.Point(12, 220)
        Me.butCDclear.Name = "butCDclear"
        Me.butCDclear.Size = New System.Drawing.Size(79, 31)
        Me.butCDclear.TabIndex = 5
        Me.butCDclear.Text = "CLEAR"
        Me.butCDclear.UseVisualStyleBackColor = False
        '
        'butCDpause
        '
        Me.butCDpause.BackColor = System.Drawing.Color.Transparent
        Me.butCDpause.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butCDpause.Enabled = False
        Me.butCDpause.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.butCDpause.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butCDpause.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.butCDpause.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butCDpause.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butCDpause.ForeColor = System.Drawing.Color.Black
        Me.butCDpause.Location = New System.Drawing.Point(12, 131)
        Me.butCDpause.Name = "butCDpause"
        Me.butCDpause.Size = New System.Drawing.Size(79, 31)
        Me.butCDpause.TabIndex = 3
        Me.butCDpause.Text = "PAUSE"
        Me.butCDpause.UseVisualStyleBackColor = False
        '
        'butCDreset
        '
        Me.butCDreset.BackColor = System.Drawing.Color.Transparent
        Me.butCDreset.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butCDreset.Enabled = False
        Me.butCDreset.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.butCDreset.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butCDreset.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.butCDreset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butCDreset.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butCDreset.ForeColor = System.Drawing.Color.Black
        Me.butCDreset.Location = New System.Drawing.Point(12, 176)
        Me.butCDreset.Name = "butCDreset"
        Me.butCDreset.Size = New System.Drawing.Size(79, 31)
        Me.butCDreset.TabIndex = 4
        Me.butCDreset.Text = "RESET"
        Me.butCDreset.UseVisualStyleBackColor = False
        '
        'butCDStop
        '
        Me.butCDStop.BackColor = System.Drawing.Color.Transparent
        Me.butCDStop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butCDStop.Enabled = False
        Me.butCDStop.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.butCDStop.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butCDStop.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.butCDStop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butCDStop.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butCDStop.ForeColor = System.Drawing.Color.Black
        Me.butCDStop.Location = New System.Drawing.Point(12, 88)
        Me.butCDStop.Name = "butCDStop"
        Me.butCDStop.Size = New System.Drawing.Size(79, 31)
        Me.butCDStop.TabIndex = 2
        Me.butCDStop.Text = "STOP"
        Me.butCDStop.UseVisualStyleBackColor = False
        '
        'butCDStart
        '
        Me.butCDStart.BackColor = System.Drawing.Color.Transparent
        Me.butCDStart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butCDStart.Enabled = False
        Me.butCDStart.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.butCDStart.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butCDStart.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.butCDStart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butCDStart.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butCDStart.ForeColor = System.Drawing.Color.Black
        Me.butCDStart.Location = New System.Drawing.Point(12, 43)
        Me.butCDStart.Name = "butCDStart"
        Me.butCDStart.Size = New System.Drawing.Size(79, 31)
        Me.butCDStart.TabIndex = 1
        Me.butCDStart.Text = "START"
        Me.butCDStart.UseVisualStyleBackColor = False
        '
        'labNUDsecs
        '
        Me.labNUDsecs.BackColor = System.Drawing.Color.White
        Me.labNUDsecs.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labNUDsecs.ForeColor = System.Drawing.Color.Black
        Me.labNUDsecs.Location = New System.Drawing.Point(333, 182)
        Me.labNUDsecs.Name = "labNUDsecs"
        Me.labNUDsecs.Size = New System.Drawing.Size(43, 30)
        Me.labNUDsecs.TabIndex = 37
        Me.labNUDsecs.Text = "00"
        Me.labNUDsecs.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NUDsecs
        '
        Me.NUDsecs.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDsecs.Location = New System.Drawing.Point(330, 181)
        Me.NUDsecs.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NUDsecs.Name = "NUDsecs"
        Me.NUDsecs.Size = New System.Drawing.Size(62, 33)
        Me.NUDsecs.TabIndex = 8
        Me.NUDsecs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'labNUDmins
        '
        Me.labNUDmins.BackColor = System.Drawing.Color.White
        Me.labNUDmins.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labNUDmins.ForeColor = System.Drawing.Color.Black
        Me.labNUDmins.Location = New System.Drawing.Point(238, 182)
        Me.labNUDmins.Name = "labNUDmins"
        Me.labNUDmins.Size = New System.Drawing.Size(43, 30)
        Me.labNUDmins.TabIndex = 34
        Me.labNUDmins.Text = "00"
        Me.labNUDmins.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NUDmins
        '
        Me.NUDmins.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDmins.Location = New System.Drawing.Point(237, 181)
        Me.NUDmins.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NUDmins.Name = "NUDmins"
        Me.NUDmins.Size = New System.Drawing.Size(62, 33)
        Me.NUDmins.TabIndex = 7
        Me.NUDmins.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'labNUDhrs
        '
        Me.labNUDhrs.BackColor = System.Drawing.Color.White
        Me.labNUDhrs.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labNUDhrs.ForeColor = System.Drawing.Color.Black
        Me.labNUDhrs.Location = New System.Drawing.Point(146, 182)
        Me.labNUDhrs.Name = "labNUDhrs"
        Me.labNUDhrs.Size = New System.Drawing.Size(43, 30)
        Me.labNUDhrs.TabIndex = 32
        Me.labNUDhrs.Text = "00"
        Me.labNUDhrs.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NUDhrs
        '
        Me.NUDhrs.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDhrs.Location = New System.Drawing.Point(145, 181)
        Me.NUDhrs.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NUDhrs.Name = "NUDhrs"
        Me.NUDhrs.Size = New System.Drawing.Size(62, 33)
        Me.NUDhrs.TabIndex = 6
        Me.NUDhrs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'labSecCover
        '
        Me.labSecCover.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labSecCover.ForeColor = System.Drawing.Color.White
        Me.labSecCover.Location = New System.Drawing.Point(330, 144)
        Me.labSecCover.Name = "labSecCover"
        Me.labSecCover.Size = New System.Drawing.Size(62, 20)
        Me.labSecCover.TabIndex = 43
        Me.labSecCover.Text = "Secs"
        Me.labSecCover.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labCDtime
        '
        Me.labCDtime.Font = New System.Drawing.Font("Tahoma", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labCDtime.ForeColor = System.Drawing.Color.White
        Me.labCDtime.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.labCDtime.Location = New System.Drawing.Point(101, 47)
        Me.labCDtime.Name = "labCDtime"
        Me.labCDtime.Size = New System.Drawing.Size(337, 76)
        Me.labCDtime.TabIndex = 31
        Me.labCDtime.Text = "00:00:00"
        Me.labCDtime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labMinCover
        '
        Me.labMinCover.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labMinCover.ForeColor = System.Drawing.Color.White
        Me.labMinCover.Location = New System.Drawing.Point(237, 144)
        Me.labMinCover.Name = "labMinCover"
        Me.labMinCover.Size = New System.Drawing.Size(62, 20)
        Me.labMinCover.TabIndex = 41
        Me.labMinCover.Text = "Mins"
        Me.labMinCover.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labHrCover
        '
        Me.labHrCover.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labHrCover.ForeColor = System.Drawing.Color.White
        Me.labHrCover.Location = New System.Drawing.Point(145, 144)
        Me.labHrCover.Name = "labHrCover"
        Me.labHrCover.Size = New System.Drawing.Size(62, 20)
        Me.labHrCover.TabIndex = 39
        Me.labHrCover.Text = "Hours"
        Me.labHrCover.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar1
        '
        Me.ProgressBar1.BackColor = System.Drawing.Color.Black
        Me.ProgressBar1.Location = New System.Drawing.Point(145, 231)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(247, 20)
        Me.ProgressBar1.TabIndex = 48
        Me.ProgressBar1.Visible = False
        '
        'butClose
        '
        Me.butClose.BackColor = System.Drawing.Color.Transparent
        Me.butClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butClose.FlatAppearance.BorderColor = System.Drawing.Color.Aquamarine
        Me.butClose.FlatAppearance.BorderSize = 0
        Me.butClose.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.butClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butClose.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butClose.ForeColor = System.Drawing.Color.White
        Me.butClose.Location = New System.Drawing.Point(378, 262)
        Me.butClose.Name = "butClose"
        Me.butClose.Size = New System.Drawing.Size(60, 30)
        Me.butClose.TabIndex = 9
        Me.butClose.Text = "CLOSE"
        Me.butClose.UseVisualStyleBackColor = False
        '
        'TimerDown
        '
        Me.TimerDown.Interval = 1000
        '
        'CountDown
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = My.Resources.Resources.countdownbg450x300b
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(470, 309)
        Me.Controls.Add(Me.butClose)
        Me.Controls.Add(Me.lblHeader)
        Me.Controls.Add(Me.butCDclear)
        Me.Controls.Add(Me.butCDpause)
        Me.Controls.Add(Me.butCDreset)
        Me.Controls.Add(Me.butCDStop)
        Me.Controls.Add(Me.butCDStart)
        Me.Controls.Add(Me.labNUDsecs)
        Me.Controls.Add(Me.NUDsecs)
        Me.Controls.Add(Me.labNUDmins)
        Me.Controls.Add(Me.NUDmins)
        Me.Controls.Add(Me.labNUDhrs)
        Me.Controls.Add(Me.NUDhrs)
        Me.Controls.Add(Me.labSecCover)
        Me.Controls.Add(Me.labCDtime)
        Me.Controls.Add(Me.labMinCover)
        Me.Controls.Add(Me.labHrCover)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "CountDown"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RALLAVO CountDown Timer"
        CType(Me.NUDsecs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDmins, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDhrs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblHeader As Label
    Friend WithEvents butCDclear As Button
    Friend WithEvents butCDpause As Button
    Friend WithEvents butCDreset As Button
    Friend WithEvents butCDStop As Button
    Friend WithEvents butCDStart As Button
    Friend WithEvents labNUDsecs As Label
    Friend WithEvents NUDsecs As NumericUpDown
    Friend WithEvents labNUDmins As Label
    Friend WithEvents NUDmins As NumericUpDown
    Friend WithEvents labNUDhrs As Label
    Friend WithEvents NUDhrs As NumericUpDown
    Friend WithEvents labSecCover As Label
    Friend WithEvents labCDtime As Label
    Friend WithEvents labMinCover As Label
    Friend WithEvents labHrCover As Label
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents butClose As Button
    Friend WithEvents TimerDown As Timer
End Class

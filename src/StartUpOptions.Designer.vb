<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class StartUpOptions
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StartUpOptions))
        Me.gbxLogging = New System.Windows.Forms.GroupBox()
        Me.ButSWLLog = New System.Windows.Forms.Button()
        Me.ButStationLog = New System.Windows.Forms.Button()
        Me.ButExit = New System.Windows.Forms.Button()
        Me.ButHelp = New System.Windows.Forms.Button()
        Me.ButCountDown = New System.Windows.Forms.Button()
        Me.ButStopWatch = New System.Windows.Forms.Button()
        Me.ButMegaClock = New System.Windows.Forms.Button()
        Me.ButDxers = New System.Windows.Forms.Button()
        Me.lblTime = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.grpClocks = New System.Windows.Forms.GroupBox()
        Me.grpTimers = New System.Windows.Forms.GroupBox()
        Me.grpOther = New System.Windows.Forms.GroupBox()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.gbxLogging.SuspendLayout()
        Me.grpClocks.SuspendLayout()
        Me.grpTimers.SuspendLayout()
        Me.grpOther.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbxLogging
        '
        Me.gbxLogging.Controls.Add(Me.ButSWLLog)
        Me.gbxLogging.Controls.Add(Me.ButStationLog)
        Me.gbxLogging.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxLogging.ForeColor = System.Drawing.Color.White
        Me.gbxLogging.Location = New System.Drawing.Point(10, 70)
        Me.gbxLogging.Name = "gbxLogging"
        Me.gbxLogging.Size = New System.Drawing.Size(154, 160)
        Me.gbxLogging.TabIndex = 0
        Me.gbxLogging.TabStop = False
        Me.gbxLogging.Text = "Logging"
        '
        'ButSWLLog
        '
        Me.ButSWLLog.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButSWLLog.Location = New System.Drawing.Point(19, 88)
        Me.ButSWLLog.Name = "ButSWLLog"
        Me.ButSWLLog.Size = New System.Drawing.Size(111, 43)
        Me.ButSWLLog.TabIndex = 2
        Me.ButSWLLog.Text = "SWL LOG"
        Me.ButSWLLog.UseVisualStyleBackColor = True
        '
        'ButStationLog
        '
        Me.ButStationLog.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButStationLog.ForeColor = System.Drawing.Color.Lime
        Me.ButStationLog.Location = New System.Drawing.Point(19, 30)
        Me.ButStationLog.Name = "ButStationLog"
        Me.ButStationLog.Size = New System.Drawing.Size(111, 43)
        Me.ButStationLog.TabIndex = 1
        Me.ButStationLog.Text = "STATION LOG"
        Me.ButStationLog.UseVisualStyleBackColor = True
        '
        'ButExit
        '
        Me.ButExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButExit.Location = New System.Drawing.Point(23, 90)
        Me.ButExit.Name = "ButExit"
        Me.ButExit.Size = New System.Drawing.Size(111, 43)
        Me.ButExit.TabIndex = 8
        Me.ButExit.Text = "EXIT"
        Me.ButExit.UseVisualStyleBackColor = True
        '
        'ButHelp
        '
        Me.ButHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButHelp.Location = New System.Drawing.Point(23, 32)
        Me.ButHelp.Name = "ButHelp"
        Me.ButHelp.Size = New System.Drawing.Size(111, 43)
        Me.ButHelp.TabIndex = 7
        Me.ButHelp.Text = "HELP"
        Me.ButHelp.UseVisualStyleBackColor = True
        '
        'ButCountDown
        '
        Me.ButCountDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButCountDown.Location = New System.Drawing.Point(23, 86)
        Me.ButCountDown.Name = "ButCountDown"
        Me.ButCountDown.Size = New System.Drawing.Size(111, 43)
        Me.ButCountDown.TabIndex = 6
        Me.ButCountDown.Text = "COUNTDOWN"
        Me.ButCountDown.UseVisualStyleBackColor = True
        '
        'ButStopWatch
        '
        Me.ButStopWatch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButStopWatch.Location = New System.Drawing.Point(23, 28)
        Me.ButStopWatch.Name = "ButStopWatch"
        Me.ButStopWatch.Size = New System.Drawing.Size(111, 43)
        Me.ButStopWatch.TabIndex = 5
        Me.ButStopWatch.Text = "STOPWATCH"
        Me.ButStopWatch.UseVisualStyleBackColor = True
        '
        'ButMegaClock
        '
        Me.ButMegaClock.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButMegaClock.Location = New System.Drawing.Point(20, 28)
        Me.ButMegaClock.Name = "ButMegaClock"
        Me.ButMegaClock.Size = New System.Drawing.Size(111, 43)
        Me.ButMegaClock.TabIndex = 3
        Me.ButMegaClock.Text = "MEGA-CLOCK"
        Me.ButMegaClock.UseVisualStyleBackColor = True
        '
        'ButDxers
        '
        Me.ButDxers.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButDxers.Location = New System.Drawing.Point(20, 86)
        Me.ButDxers.Name = "ButDxers"
        Me.ButDxers.Size = New System.Drawing.Size(111, 43)
        Me.ButDxers.TabIndex = 4
        Me.ButDxers.Text = "DXERS CLOCK"
        Me.ButDxers.UseVisualStyleBackColor = True
        '
        'lblTime
        '
        Me.lblTime.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTime.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.lblTime.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTime.Location = New System.Drawing.Point(454, 388)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(111, 25)
        Me.lblTime.TabIndex = 102
        Me.lblTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'lblHeader
        '
        Me.lblHeader.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.ForeColor = System.Drawing.Color.White
        Me.lblHeader.Location = New System.Drawing.Point(10, 9)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(676, 49)
        Me.lblHeader.TabIndex = 101
        Me.lblHeader.Text = "RALLAVO LOG CLOCK 2023"
        Me.lblHeader.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grpClocks
        '
        Me.grpClocks.Controls.Add(Me.ButMegaClock)
        Me.grpClocks.Controls.Add(Me.ButDxers)
        Me.grpClocks.ForeColor = System.Drawing.Color.White
        Me.grpClocks.Location = New System.Drawing.Point(184, 70)
        Me.grpClocks.Name = "grpClocks"
        Me.grpClocks.Size = New System.Drawing.Size(154, 160)
        Me.grpClocks.TabIndex = 103
        Me.grpClocks.TabStop = False
        Me.grpClocks.Text = "Clocks"
        '
        'grpTimers
        '
        Me.grpTimers.Controls.Add(Me.ButCountDown)
        Me.grpTimers.Controls.Add(Me.ButStopWatch)
        Me.grpTimers.ForeColor = System.Drawing.Color.White
        Me.grpTimers.Location = New System.Drawing.Point(358, 70)
        Me.grpTimers.Name = "grpTimers"
        Me.grpTimers.Size = New System.Drawing.Size(154, 160)
        Me.grpTimers.TabIndex = 104
        Me.grpTimers.TabStop = False
        Me.grpTimers.Text = "Timers"
        '
        'grpOther
        '
        Me.grpOther.Controls.Add(Me.ButExit)
        Me.grpOther.Controls.Add(Me.ButHelp)
        Me.grpOther.ForeColor = System.Drawing.Color.White
        Me.grpOther.Location = New System.Drawing.Point(532, 70)
        Me.grpOther.Name = "grpOther"
        Me.grpOther.Size = New System.Drawing.Size(154, 160)
        Me.grpOther.TabIndex = 104
        Me.grpOther.TabStop = False
        Me.grpOther.Text = "Other"
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblVersion.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.ForeColor = System.Drawing.Color.Black
        Me.lblVersion.Location = New System.Drawing.Point(14, 594)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(79, 19)
        Me.lblVersion.TabIndex = 105
        Me.lblVersion.Text = "lblVersion"
        '
        'StartUpOptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = Global.RALLAVO.My.Resources.Resources.startopts700x621a
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(696, 622)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.grpTimers)
        Me.Controls.Add(Me.grpOther)
        Me.Controls.Add(Me.grpClocks)
        Me.Controls.Add(Me.lblHeader)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.gbxLogging)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "StartUpOptions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RALLAVO Log Clock 23"
        Me.gbxLogging.ResumeLayout(False)
        Me.grpClocks.ResumeLayout(False)
        Me.grpTimers.ResumeLayout(False)
        Me.grpOther.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents gbxLogging As GroupBox
    Friend WithEvents ButHelp As Button
    Friend WithEvents ButCountDown As Button
    Friend WithEvents ButStopWatch As Button
    Friend WithEvents ButMegaClock As Button
    Friend WithEvents ButDxers As Button
    Friend WithEvents ButSWLLog As Button
    Friend WithEvents ButStationLog As Button
    Friend WithEvents ButExit As Button
    Friend WithEvents lblTime As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents lblHeader As Label
    Friend WithEvents grpClocks As GroupBox
    Friend WithEvents grpTimers As GroupBox
    Friend WithEvents grpOther As GroupBox
    Friend WithEvents lblVersion As Label
End Class

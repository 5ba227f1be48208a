<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formZenriliaClock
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formZenriliaClock))
        Me.butExit = New System.Windows.Forms.Button()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.lblUTC = New System.Windows.Forms.Label()
        Me.lblmcTZ = New System.Windows.Forms.Label()
        Me.lblmcLT = New System.Windows.Forms.Label()
        Me.lblmcUT = New System.Windows.Forms.Label()
        Me.ButmcHrs = New System.Windows.Forms.Button()
        Me.lblmcOT1 = New System.Windows.Forms.Label()
        Me.lblmcOT2 = New System.Windows.Forms.Label()
        Me.lblmcOT3 = New System.Windows.Forms.Label()
        Me.tmrAll = New System.Windows.Forms.Timer(Me.components)
        Me.lblmcLD = New System.Windows.Forms.Label()
        Me.lblmcUD = New System.Windows.Forms.Label()
        Me.lblmcHrEng = New System.Windows.Forms.Label()
        Me.ButChime = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'butExit
        '
        Me.butExit.BackColor = System.Drawing.Color.Transparent
        Me.butExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butExit.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.butExit.FlatAppearance.BorderSize = 0
        Me.butExit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butExit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.butExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butExit.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butExit.ForeColor = System.Drawing.Color.White
        Me.butExit.Location = New System.Drawing.Point(842, 701)
        Me.butExit.Name = "butExit"
        Me.butExit.Size = New System.Drawing.Size(112, 30)
        Me.butExit.TabIndex = 3
        Me.butExit.Text = "CLOSE"
        Me.butExit.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.butExit.UseVisualStyleBackColor = False
        '
        'lblHeader
        '
        Me.lblHeader.BackColor = System.Drawing.Color.Transparent
        Me.lblHeader.Font = New System.Drawing.Font("Tahoma", 27.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.ForeColor = System.Drawing.Color.Yellow
        Me.lblHeader.Location = New System.Drawing.Point(183, 24)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(776, 42)
        Me.lblHeader.TabIndex = 101
        Me.lblHeader.Text = "MEGA-CLOCK"
        Me.lblHeader.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblUTC
        '
        Me.lblUTC.BackColor = System.Drawing.Color.Transparent
        Me.lblUTC.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUTC.ForeColor = System.Drawing.Color.Yellow
        Me.lblUTC.Location = New System.Drawing.Point(191, 470)
        Me.lblUTC.Name = "lblUTC"
        Me.lblUTC.Size = New System.Drawing.Size(768, 24)
        Me.lblUTC.TabIndex = 105
        Me.lblUTC.Text = "Coordinated Universal Time(UTC)"
        Me.lblUTC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmcTZ
        '
        Me.lblmcTZ.BackColor = System.Drawing.Color.Transparent
        Me.lblmcTZ.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmcTZ.ForeColor = System.Drawing.Color.White
        Me.lblmcTZ.Location = New System.Drawing.Point(186, 100)
        Me.lblmcTZ.Name = "lblmcTZ"
        Me.lblmcTZ.Size = New System.Drawing.Size(768, 24)
        Me.lblmcTZ.TabIndex = 102
        Me.lblmcTZ.Text = "lblmcTZ"
        Me.lblmcTZ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmcLT
        '
        Me.lblmcLT.BackColor = System.Drawing.Color.Transparent
        Me.lblmcLT.Font = New System.Drawing.Font("Tahoma", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmcLT.ForeColor = System.Drawing.Color.White
        Me.lblmcLT.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblmcLT.Location = New System.Drawing.Point(191, 134)
        Me.lblmcLT.Name = "lblmcLT"
        Me.lblmcLT.Size = New System.Drawing.Size(768, 108)
        Me.lblmcLT.TabIndex = 103
        Me.lblmcLT.Text = "lblmcLT"
        Me.lblmcLT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmcUT
        '
        Me.lblmcUT.BackColor = System.Drawing.Color.Transparent
        Me.lblmcUT.Font = New System.Drawing.Font("Tahoma", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmcUT.ForeColor = System.Drawing.Color.Yellow
        Me.lblmcUT.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblmcUT.Location = New System.Drawing.Point(191, 500)
        Me.lblmcUT.Name = "lblmcUT"
        Me.lblmcUT.Size = New System.Drawing.Size(768, 108)
        Me.lblmcUT.TabIndex = 106
        Me.lblmcUT.Text = "lblmcUT"
        Me.lblmcUT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButmcHrs
        '
        Me.ButmcHrs.BackColor = System.Drawing.Color.Transparent
        Me.ButmcHrs.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButmcHrs.FlatAppearance.BorderSize = 0
        Me.ButmcHrs.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.ButmcHrs.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.ButmcHrs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButmcHrs.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButmcHrs.ForeColor = System.Drawing.Color.Black
        Me.ButmcHrs.Location = New System.Drawing.Point(29, 84)
        Me.ButmcHrs.Name = "ButmcHrs"
        Me.ButmcHrs.Size = New System.Drawing.Size(140, 60)
        Me.ButmcHrs.TabIndex = 1
        Me.ButmcHrs.Text = "12/24 HOUR"
        Me.ButmcHrs.UseVisualStyleBackColor = False
        '
        'lblmcOT1
        '
        Me.lblmcOT1.BackColor = System.Drawing.Color.Transparent
        Me.lblmcOT1.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmcOT1.ForeColor = System.Drawing.Color.Black
        Me.lblmcOT1.Location = New System.Drawing.Point(29, 454)
        Me.lblmcOT1.Name = "lblmcOT1"
        Me.lblmcOT1.Size = New System.Drawing.Size(140, 60)
        Me.lblmcOT1.TabIndex = 109
        Me.lblmcOT1.Text = "lblmcOT1"
        Me.lblmcOT1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmcOT2
        '
        Me.lblmcOT2.BackColor = System.Drawing.Color.Transparent
        Me.lblmcOT2.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmcOT2.ForeColor = System.Drawing.Color.Black
        Me.lblmcOT2.Location = New System.Drawing.Point(29, 535)
        Me.lblmcOT2.Name = "lblmcOT2"
        Me.lblmcOT2.Size = New System.Drawing.Size(140, 60)
        Me.lblmcOT2.TabIndex = 110
        Me.lblmcOT2.Text = "lblmcOT2"
        Me.lblmcOT2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmcOT3
        '
        Me.lblmcOT3.BackColor = System.Drawing.Color.Transparent
        Me.lblmcOT3.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmcOT3.ForeColor = System.Drawing.Color.Black
        Me.lblmcOT3.Location = New System.Drawing.Point(29, 617)
        Me.lblmcOT3.Name = "lblmcOT3"
        Me.lblmcOT3.Size = New System.Drawing.Size(140, 60)
        Me.lblmcOT3.TabIndex = 111
        Me.lblmcOT3.Text = "lblmcOT3"
        Me.lblmcOT3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tmrAll
        '
        Me.tmrAll.Enabled = True
        Me.tmrAll.Interval = 1000
        '
        'lblmcLD
        '
        Me.lblmcLD.BackColor = System.Drawing.Color.Transparent
        Me.lblmcLD.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmcLD.ForeColor = System.Drawing.Color.White
        Me.lblmcLD.Location = New System.Drawing.Point(186, 265)
        Me.lblmcLD.Name = "lblmcLD"
        Me.lblmcLD.Size = New System.Drawing.Size(768, 24)
        Me.lblmcLD.TabIndex = 104
        Me.lblmcLD.Text = "lblmcLD"
        Me.lblmcLD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmcUD
        '
        Me.lblmcUD.BackColor = System.Drawing.Color.Transparent
        Me.lblmcUD.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmcUD.ForeColor = System.Drawing.Color.Yellow
        Me.lblmcUD.Location = New System.Drawing.Point(191, 633)
        Me.lblmcUD.Name = "lblmcUD"
        Me.lblmcUD.Size = New System.Drawing.Size(768, 24)
        Me.lblmcUD.TabIndex = 107
        Me.lblmcUD.Text = "lblmcUD"
        Me.lblmcUD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmcHrEng
        '
        Me.lblmcHrEng.BackColor = System.Drawing.Color.Transparent
        Me.lblmcHrEng.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmcHrEng.ForeColor = System.Drawing.Color.Black
        Me.lblmcHrEng.Location = New System.Drawing.Point(29, 169)
        Me.lblmcHrEng.Name = "lblmcHrEng"
        Me.lblmcHrEng.Size = New System.Drawing.Size(140, 60)
        Me.lblmcHrEng.TabIndex = 108
        Me.lblmcHrEng.Text = "12-HOURS ENGAGED"
        Me.lblmcHrEng.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButChime
        '
        Me.ButChime.BackColor = System.Drawing.Color.Transparent
        Me.ButChime.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButChime.FlatAppearance.BorderSize = 0
        Me.ButChime.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.ButChime.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.ButChime.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButChime.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButChime.ForeColor = System.Drawing.Color.Black
        Me.ButChime.Location = New System.Drawing.Point(29, 249)
        Me.ButChime.Name = "ButChime"
        Me.ButChime.Size = New System.Drawing.Size(140, 60)
        Me.ButChime.TabIndex = 2
        Me.ButChime.Text = "CHIME OFF"
        Me.ButChime.UseVisualStyleBackColor = False
        '
        'formZenriliaClock
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = My.Resources.Resources.megabg1000x800b
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(984, 761)
        Me.Controls.Add(Me.ButChime)
        Me.Controls.Add(Me.lblmcHrEng)
        Me.Controls.Add(Me.lblmcUD)
        Me.Controls.Add(Me.lblmcLD)
        Me.Controls.Add(Me.lblmcOT3)
        Me.Controls.Add(Me.lblmcOT2)
        Me.Controls.Add(Me.lblmcOT1)
        Me.Controls.Add(Me.ButmcHrs)
        Me.Controls.Add(Me.lblmcUT)
        Me.Controls.Add(Me.lblmcLT)
        Me.Controls.Add(Me.lblmcTZ)
        Me.Controls.Add(Me.lblUTC)
        Me.Controls.Add(Me.lblHeader)
        Me.Controls.Add(Me.butExit)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "formZenriliaClock"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RALLAVO Mega Clock"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents butExit As System.Windows.Forms.Button
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents lblUTC As System.Windows.Forms.Label
    Friend WithEvents lblmcTZ As System.Windows.Forms.Label
    Friend WithEvents lblmcLT As System.Windows.Forms.Label
    Friend WithEvents lblmcUT As System.Windows.Forms.Label
    Friend WithEvents ButmcHrs As System.Windows.Forms.Button
    Friend WithEvents lblmcOT1 As System.Windows.Forms.Label
    Friend WithEvents lblmcOT2 As System.Windows.Forms.Label
    Friend WithEvents lblmcOT3 As System.Windows.Forms.Label
    Friend WithEvents tmrAll As System.Windows.Forms.Timer
    Friend WithEvents lblmcLD As System.Windows.Forms.Label
    Friend WithEvents lblmcUD As System.Windows.Forms.Label
    Friend WithEvents lblmcHrEng As System.Windows.Forms.Label
    Friend WithEvents ButChime As System.Windows.Forms.Button

End Class

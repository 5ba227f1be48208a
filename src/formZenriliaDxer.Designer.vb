<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formZenriliaDxer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formZenriliaDxer))
        Me.labDXLocalTime = New System.Windows.Forms.Label()
        Me.labDxUtcTime = New System.Windows.Forms.Label()
        Me.grbxLocal = New System.Windows.Forms.GroupBox()
        Me.labDxLocalDate = New System.Windows.Forms.Label()
        Me.grbxUtc = New System.Windows.Forms.GroupBox()
        Me.labDxUtcDate = New System.Windows.Forms.Label()
        Me.grbxClock1 = New System.Windows.Forms.GroupBox()
        Me.LabelDate0 = New System.Windows.Forms.Label()
        Me.LabelZone0 = New System.Windows.Forms.Label()
        Me.LabelUtcDiff0 = New System.Windows.Forms.Label()
        Me.LabelTime0 = New System.Windows.Forms.Label()
        Me.butChange = New System.Windows.Forms.Button()
        Me.grbxClock2 = New System.Windows.Forms.GroupBox()
        Me.LabelDate1 = New System.Windows.Forms.Label()
        Me.LabelZone1 = New System.Windows.Forms.Label()
        Me.LabelUtcDiff1 = New System.Windows.Forms.Label()
        Me.LabelTime1 = New System.Windows.Forms.Label()
        Me.grbxClock3 = New System.Windows.Forms.GroupBox()
        Me.LabelDate2 = New System.Windows.Forms.Label()
        Me.LabelZone2 = New System.Windows.Forms.Label()
        Me.LabelUtcDiff2 = New System.Windows.Forms.Label()
        Me.LabelTime2 = New System.Windows.Forms.Label()
        Me.grbxClock4 = New System.Windows.Forms.GroupBox()
        Me.LabelDate3 = New System.Windows.Forms.Label()
        Me.LabelZone3 = New System.Windows.Forms.Label()
        Me.LabelUtcDiff3 = New System.Windows.Forms.Label()
        Me.LabelTime3 = New System.Windows.Forms.Label()
        Me.grbxClock5 = New System.Windows.Forms.GroupBox()
        Me.LabelDate4 = New System.Windows.Forms.Label()
        Me.LabelZone4 = New System.Windows.Forms.Label()
        Me.LabelUtcDiff4 = New System.Windows.Forms.Label()
        Me.LabelTime4 = New System.Windows.Forms.Label()
        Me.grbxClock6 = New System.Windows.Forms.GroupBox()
        Me.LabelDate5 = New System.Windows.Forms.Label()
        Me.LabelZone5 = New System.Windows.Forms.Label()
        Me.LabelUtcDiff5 = New System.Windows.Forms.Label()
        Me.LabelTime5 = New System.Windows.Forms.Label()
        Me.grbxClock7 = New System.Windows.Forms.GroupBox()
        Me.LabelDate6 = New System.Windows.Forms.Label()
        Me.LabelZone6 = New System.Windows.Forms.Label()
        Me.LabelUtcDiff6 = New System.Windows.Forms.Label()
        Me.LabelTime6 = New System.Windows.Forms.Label()
        Me.grbxClock8 = New System.Windows.Forms.GroupBox()
        Me.LabelDate7 = New System.Windows.Forms.Label()
        Me.LabelZone7 = New System.Windows.Forms.Label()
        Me.LabelUtcDiff7 = New System.Windows.Forms.Label()
        Me.LabelTime7 = New System.Windows.Forms.Label()
        Me.grbxClock9 = New System.Windows.Forms.GroupBox()
        Me.LabelDate8 = New System.Windows.Forms.Label()
        Me.LabelZone8 = New System.Windows.Forms.Label()
        Me.LabelUtcDiff8 = New System.Windows.Forms.Label()
        Me.LabelTime8 = New System.Windows.Forms.Label()
        Me.grbxClock10 = New System.Windows.Forms.GroupBox()
        Me.LabelDate9 = New System.Windows.Forms.Label()
        Me.LabelZone9 = New System.Windows.Forms.Label()
        Me.LabelUtcDiff9 = New System.Windows.Forms.Label()
        Me.LabelTime9 = New System.Windows.Forms.Label()
        Me.grbxClock11 = New System.Windows.Forms.GroupBox()
        Me.LabelDate10 = New System.Windows.Forms.Label()
        Me.LabelZone10 = New System.Windows.Forms.Label()
        Me.LabelUtcDiff10 = New System.Windows.Forms.Label()
        Me.LabelTime10 = New System.Windows.Forms.Label()
        Me.grbxClock12 = New System.Windows.Forms.GroupBox()
        Me.LabelDate11 = New System.Windows.Forms.Label()
        Me.LabelZone11 = New System.Windows.Forms.Label()
        Me.LabelUtcDiff11 = New System.Windows.Forms.Label()
        Me.LabelTime11 = New System.Windows.Forms.Label()
        Me.grbxClock13 = New System.Windows.Forms.GroupBox()
        Me.LabelDate12 = New System.Windows.Forms.Label()
        Me.LabelZone12 = New System.Windows.Forms.Label()
        Me.LabelUtcDiff12 = New System.Windows.Forms.Label()
        Me.LabelTime12 = New System.Windows.Forms.Label()
        Me.grbxClock14 = New System.Windows.Forms.GroupBox()
        Me.LabelDate13 = New System.Windows.Forms.Label()
        Me.LabelZone13 = New System.Windows.Forms.Label()
        Me.LabelUtcDiff13 = New System.Windows.Forms.Label()
        Me.LabelTime13 = New System.Windows.Forms.Label()
        Me.grbxClock15 = New System.Windows.Forms.GroupBox()
        Me.LabelDate14 = New System.Windows.Forms.Label()
        Me.LabelZone14 = New System.Windows.Forms.Label()
        Me.LabelUtcDiff14 = New System.Windows.Forms.Label()
        Me.LabelTime14 = New System.Windows.Forms.Label()
        Me.cmbxZonePick = New System.Windows.Forms.ComboBox()
        Me.cmbxClockPick = New System.Windows.Forms.ComboBox()
        Me.TimerDX = New System.Windows.Forms.Timer(Me.components)
        Me.butExitDX = New System.Windows.Forms.Button()
        Me.DXHeader = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.But1224 = New System.Windows.Forms.Button()
        Me.grbxLocal.SuspendLayout()
        Me.grbxUtc.SuspendLayout()
        Me.grbxClock1.SuspendLayout()
        Me.grbxClock2.SuspendLayout()
        Me.grbxClock3.SuspendLayout()
        Me.grbxClock4.SuspendLayout()
        Me.grbxClock5.SuspendLayout()
        Me.grbxClock6.SuspendLayout()
        Me.grbxClock7.SuspendLayout()
        Me.grbxClock8.SuspendLayout()
        Me.grbxClock9.SuspendLayout()
        Me.grbxClock10.SuspendLayout()
        Me.grbxClock11.SuspendLayout()
        Me.grbxClock12.SuspendLayout()
        Me.grbxClock13.SuspendLayout()
        Me.grbxClock14.SuspendLayout()
        Me.grbxClock15.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'labDXLocalTime
        '
        Me.labDXLocalTime.Font = New System.Drawing.Font("Tahoma", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labDXLocalTime.Location = New System.Drawing.Point(4, 11)
        Me.labDXLocalTime.Name = "labDXLocalTime"
        Me.labDXLocalTime.Size = New System.Drawing.Size(446, 76)
        Me.labDXLocalTime.TabIndex = 0
        Me.labDXLocalTime.Text = "Local"
        Me.labDXLocalTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labDxUtcTime
        '
        Me.labDxUtcTime.Font = New System.Drawing.Font("Tahoma", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labDxUtcTime.ForeColor = System.Drawing.Color.Yellow
        Me.labDxUtcTime.Location = New System.Drawing.Point(4, 11)
        Me.labDxUtcTime.Name = "labDxUtcTime"
        Me.labDxUtcTime.Size = New System.Drawing.Size(446, 76)
        Me.labDxUtcTime.TabIndex = 1
        Me.labDxUtcTime.Text = "UTC"
        Me.labDxUtcTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbxLocal
        '
        Me.grbxLocal.Controls.Add(Me.labDxLocalDate)
        Me.grbxLocal.Controls.Add(Me.labDXLocalTime)
        Me.grbxLocal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbxLocal.ForeColor = System.Drawing.Color.White
        Me.grbxLocal.Location = New System.Drawing.Point(59, 48)
        Me.grbxLocal.Name = "grbxLocal"
        Me.grbxLocal.Size = New System.Drawing.Size(455, 104)
        Me.grbxLocal.TabIndex = 2
        Me.grbxLocal.TabStop = False
        Me.grbxLocal.Text = "Local"
        '
        'labDxLocalDate
        '
        Me.labDxLocalDate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labDxLocalDate.Location = New System.Drawing.Point(4, 80)
        Me.labDxLocalDate.Name = "labDxLocalDate"
        Me.labDxLocalDate.Size = New System.Drawing.Size(446, 20)
        Me.labDxLocalDate.TabIndex = 1
        Me.labDxLocalDate.Text = "Date"
        Me.labDxLocalDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbxUtc
        '
        Me.grbxUtc.Controls.Add(Me.labDxUtcDate)
        Me.grbxUtc.Controls.Add(Me.labDxUtcTime)
        Me.grbxUtc.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbxUtc.ForeColor = System.Drawing.Color.Yellow
        Me.grbxUtc.Location = New System.Drawing.Point(528, 48)
        Me.grbxUtc.Name = "grbxUtc"
        Me.grbxUtc.Size = New System.Drawing.Size(455, 104)
        Me.grbxUtc.TabIndex = 3
        Me.grbxUtc.TabStop = False
        Me.grbxUtc.Text = "UNIVERSAL COORDINATED TIME (UTC)"
        '
        'labDxUtcDate
        '
        Me.labDxUtcDate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labDxUtcDate.ForeColor = System.Drawing.Color.Yellow
        Me.labDxUtcDate.Location = New System.Drawing.Point(4, 80)
        Me.labDxUtcDate.Name = "labDxUtcDate"
        Me.labDxUtcDate.Size = New System.Drawing.Size(444, 20)
        Me.labDxUtcDate.TabIndex = 2
        Me.labDxUtcDate.Text = "UTC Date"
        Me.labDxUtcDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbxClock1
        '
        Me.grbxClock1.Controls.Add(Me.LabelDate0)
        Me.grbxClock1.Controls.Add(Me.LabelZone0)
        Me.grbxClock1.Controls.Add(Me.LabelUtcDiff0)
        Me.grbxClock1.Controls.Add(Me.LabelTime0)
        Me.grbxClock1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbxClock1.ForeColor = System.Drawing.Color.PaleGreen
        Me.grbxClock1.Location = New System.Drawing.Point(294, 220)
        Me.grbxClock1.Name = "grbxClock1"
        Me.grbxClock1.Size = New System.Drawing.Size(220, 112)
        Me.grbxClock1.TabIndex = 4
        Me.grbxClock1.TabStop = False
        Me.grbxClock1.Text = "CLOCK 1"
        '
        'LabelDate0
        '
        Me.LabelDate0.Location = New System.Drawing.Point(6, 71)
        Me.LabelDate0.Name = "LabelDate0"
        Me.LabelDate0.Size = New System.Drawing.Size(208, 16)
        Me.LabelDate0.TabIndex = 7
        Me.LabelDate0.Text = "Date 0"
        Me.LabelDate0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelZone0
        '
        Me.LabelZone0.Location = New System.Drawing.Point(6, 16)
        Me.LabelZone0.Name = "LabelZone0"
        Me.LabelZone0.Size = New System.Drawing.Size(208, 16)
        Me.LabelZone0.TabIndex = 6
        Me.LabelZone0.Text = "ZONE 0"
        Me.LabelZone0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelUtcDiff0
        '
        Me.LabelUtcDiff0.Location = New System.Drawing.Point(6, 93)
        Me.LabelUtcDiff0.Name = "LabelUtcDiff0"
        Me.LabelUtcDiff0.Size = New System.Drawing.Size(208, 16)
        Me.LabelUtcDiff0.TabIndex = 5
        Me.LabelUtcDiff0.Text = "UTC Diff 0"
        Me.LabelUtcDiff0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime0
        '
        Me.LabelTime0.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTime0.Location = New System.Drawing.Point(6, 34)
        Me.LabelTime0.Name = "LabelTime0"
        Me.LabelTime0.Size = New System.Drawing.Size(208, 38)
        Me.LabelTime0.TabIndex = 4
        Me.LabelTime0.Text = "TIME 0"
        Me.LabelTime0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'butChange
        '
        Me.butChange.BackColor = System.Drawing.Color.Black
        Me.butChange.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butChange.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.butChange.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butChange.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.butChange.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butChange.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butChange.ForeColor = System.Drawing.Color.White
        Me.butChange.Location = New System.Drawing.Point(10, 78)
        Me.butChange.Name = "butChange"
        Me.butChange.Size = New System.Drawing.Size(94, 26)
        Me.butChange.TabIndex = 2
        Me.butChange.Text = "SET TIME"
        Me.butChange.UseVisualStyleBackColor = False
        '
        'grbxClock2
        '
        Me.grbxClock2.Controls.Add(Me.LabelDate1)
        Me.grbxClock2.Controls.Add(Me.LabelZone1)
        Me.grbxClock2.Controls.Add(Me.LabelUtcDiff1)
        Me.grbxClock2.Controls.Add(Me.LabelTime1)
        Me.grbxClock2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbxClock2.ForeColor = System.Drawing.Color.SpringGreen
        Me.grbxClock2.Location = New System.Drawing.Point(529, 220)
        Me.grbxClock2.Name = "grbxClock2"
        Me.grbxClock2.Size = New System.Drawing.Size(220, 111)
        Me.grbxClock2.TabIndex = 5
        Me.grbxClock2.TabStop = False
        Me.grbxClock2.Text = "CLOCK 2"
        '
        'LabelDate1
        '
        Me.LabelDate1.Location = New System.Drawing.Point(6, 71)
        Me.LabelDate1.Name = "LabelDate1"
        Me.LabelDate1.Size = New System.Drawing.Size(208, 16)
        Me.LabelDate1.TabIndex = 8
        Me.LabelDate1.Text = "Date 1"
        Me.LabelDate1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelZone1
        '
        Me.LabelZone1.Location = New System.Drawing.Point(6, 15)
        Me.LabelZone1.Name = "LabelZone1"
        Me.LabelZone1.Size = New System.Drawing.Size(208, 16)
        Me.LabelZone1.TabIndex = 7
        Me.LabelZone1.Text = "ZONE 1"
        Me.LabelZone1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelUtcDiff1
        '
        Me.LabelUtcDiff1.Location = New System.Drawing.Point(6, 92)
        Me.LabelUtcDiff1.Name = "LabelUtcDiff1"
        Me.LabelUtcDiff1.Size = New System.Drawing.Size(208, 16)
        Me.LabelUtcDiff1.TabIndex = 2
        Me.LabelUtcDiff1.Text = "UTC Diff 1"
        Me.LabelUtcDiff1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime1
        '
        Me.LabelTime1.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTime1.Location = New System.Drawing.Point(6, 35)
        Me.LabelTime1.Name = "LabelTime1"
        Me.LabelTime1.Size = New System.Drawing.Size(208, 38)
        Me.LabelTime1.TabIndex = 1
        Me.LabelTime1.Text = "TIME 1"
        Me.LabelTime1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbxClock3
        '
        Me.grbxClock3.Controls.Add(Me.LabelDate2)
        Me.grbxClock3.Controls.Add(Me.LabelZone2)
        Me.grbxClock3.Controls.Add(Me.LabelUtcDiff2)
        Me.grbxClock3.Controls.Add(Me.LabelTime2)
        Me.grbxClock3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbxClock3.ForeColor = System.Drawing.Color.Lime
        Me.grbxClock3.Location = New System.Drawing.Point(765, 220)
        Me.grbxClock3.Name = "grbxClock3"
        Me.grbxClock3.Size = New System.Drawing.Size(220, 111)
        Me.grbxClock3.TabIndex = 6
        Me.grbxClock3.TabStop = False
        Me.grbxClock3.Text = "CLOCK 3"
        '
        'LabelDate2
        '
        Me.LabelDate2.Location = New System.Drawing.Point(6, 71)
        Me.LabelDate2.Name = "LabelDate2"
        Me.LabelDate2.Size = New System.Drawing.Size(208, 16)
        Me.LabelDate2.TabIndex = 9
        Me.LabelDate2.Text = "Date 2"
        Me.LabelDate2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelZone2
        '
        Me.LabelZone2.Location = New System.Drawing.Point(6, 15)
        Me.LabelZone2.Name = "LabelZone2"
        Me.LabelZone2.Size = New System.Drawing.Size(208, 16)
        Me.LabelZone2.TabIndex = 8
        Me.LabelZone2.Text = "ZONE 2"
        Me.LabelZone2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelUtcDiff2
        '
        Me.LabelUtcDiff2.Location = New System.Drawing.Point(6, 92)
        Me.LabelUtcDiff2.Name = "LabelUtcDiff2"
        Me.LabelUtcDiff2.Size = New System.Drawing.Size(208, 16)
        Me.LabelUtcDiff2.TabIndex = 2
        Me.LabelUtcDiff2.Text = "UTC Diff 2"
        Me.LabelUtcDiff2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime2
        '
        Me.LabelTime2.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTime2.Location = New System.Drawing.Point(6, 35)
        Me.LabelTime2.Name = "LabelTime2"
        Me.LabelTime2.Size = New System.Drawing.Size(208, 38)
        Me.LabelTime2.TabIndex = 1
        Me.LabelTime2.Text = "TIME 2"
        Me.LabelTime2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbxClock4
        '
        Me.grbxClock4.Controls.Add(Me.LabelDate3)
        Me.grbxClock4.Controls.Add(Me.LabelZone3)
        Me.grbxClock4.Controls.Add(Me.LabelUtcDiff3)
        Me.grbxClock4.Controls.Add(Me.LabelTime3)
        Me.grbxClock4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbxClock4.ForeColor = System.Drawing.Color.Chartreuse
        Me.grbxClock4.Location = New System.Drawing.Point(59, 345)
        Me.grbxClock4.Name = "grbxClock4"
        Me.grbxClock4.Size = New System.Drawing.Size(220, 111)
        Me.grbxClock4.TabIndex = 7
        Me.grbxClock4.TabStop = False
        Me.grbxClock4.Text = "CLOCK 4"
        '
        'LabelDate3
        '
        Me.LabelDate3.Location = New System.Drawing.Point(6, 71)
        Me.LabelDate3.Name = "LabelDate3"
        Me.LabelDate3.Size = New System.Drawing.Size(208, 16)
        Me.LabelDate3.TabIndex = 10
        Me.LabelDate3.Text = "Date 3"
        Me.LabelDate3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelZone3
        '
        Me.LabelZone3.Location = New System.Drawing.Point(6, 15)
        Me.LabelZone3.Name = "LabelZone3"
        Me.LabelZone3.Size = New System.Drawing.Size(208, 16)
        Me.LabelZone3.TabIndex = 9
        Me.LabelZone3.Text = "ZONE 3"
        Me.LabelZone3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelUtcDiff3
        '
        Me.LabelUtcDiff3.Location = New System.Drawing.Point(6, 92)
        Me.LabelUtcDiff3.Name = "LabelUtcDiff3"
        Me.LabelUtcDiff3.Size = New System.Drawing.Size(208, 16)
        Me.LabelUtcDiff3.TabIndex = 2
        Me.LabelUtcDiff3.Text = "UTC Diff 3"
        Me.LabelUtcDiff3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime3
        '
        Me.LabelTime3.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTime3.Location = New System.Drawing.Point(6, 35)
        Me.LabelTime3.Name = "LabelTime3"
        Me.LabelTime3.Size = New System.Drawing.Size(208, 38)
        Me.LabelTime3.TabIndex = 1
        Me.LabelTime3.Text = "TIME 3"
        Me.LabelTime3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbxClock5
        '
        Me.grbxClock5.Controls.Add(Me.LabelDate4)
        Me.grbxClock5.Controls.Add(Me.LabelZone4)
        Me.grbxClock5.Controls.Add(Me.LabelUtcDiff4)
        Me.grbxClock5.Controls.Add(Me.LabelTime4)
        Me.grbxClock5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbxClock5.ForeColor = System.Drawing.Color.LemonChiffon
        Me.grbxClock5.Location = New System.Drawing.Point(294, 344)
        Me.grbxClock5.Name = "grbxClock5"
        Me.grbxClock5.Size = New System.Drawing.Size(220, 112)
        Me.grbxClock5.TabIndex = 8
        Me.grbxClock5.TabStop = False
        Me.grbxClock5.Text = "CLOCK 5"
        '
        'LabelDate4
        '
        Me.LabelDate4.Location = New System.Drawing.Point(6, 71)
        Me.LabelDate4.Name = "LabelDate4"
        Me.LabelDate4.Size = New System.Drawing.Size(208, 16)
        Me.LabelDate4.TabIndex = 8
        Me.LabelDate4.Text = "Date 4"
        Me.LabelDate4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelZone4
        '
        Me.LabelZone4.Location = New System.Drawing.Point(6, 16)
        Me.LabelZone4.Name = "LabelZone4"
        Me.LabelZone4.Size = New System.Drawing.Size(208, 16)
        Me.LabelZone4.TabIndex = 7
        Me.LabelZone4.Text = "ZONE 4"
        Me.LabelZone4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelUtcDiff4
        '
        Me.LabelUtcDiff4.Location = New System.Drawing.Point(6, 93)
        Me.LabelUtcDiff4.Name = "LabelUtcDiff4"
        Me.LabelUtcDiff4.Size = New System.Drawing.Size(208, 16)
        Me.LabelUtcDiff4.TabIndex = 2
        Me.LabelUtcDiff4.Text = "UTC Diff 4"
        Me.LabelUtcDiff4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime4
        '
        Me.LabelTime4.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTime4.Location = New System.Drawing.Point(6, 35)
        Me.LabelTime4.Name = "LabelTime4"
        Me.LabelTime4.Size = New System.Drawing.Size(208, 38)
        Me.LabelTime4.TabIndex = 1
        Me.LabelTime4.Text = "TIME 4"
        Me.LabelTime4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbxClock6
        '
        Me.grbxClock6.Controls.Add(Me.LabelDate5)
        Me.grbxClock6.Controls.Add(Me.LabelZone5)
        Me.grbxClock6.Controls.Add(Me.LabelUtcDiff5)
        Me.grbxClock6.Controls.Add(Me.LabelTime5)
        Me.grbxClock6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbxClock6.ForeColor = System.Drawing.Color.Khaki
        Me.grbxClock6.Location = New System.Drawing.Point(529, 344)
        Me.grbxClock6.Name = "grbxClock6"
        Me.grbxClock6.Size = New System.Drawing.Size(220, 112)
        Me.grbxClock6.TabIndex = 9
        Me.grbxClock6.TabStop = False
        Me.grbxClock6.Text = "CLOCK 6"
        '
        'LabelDate5
        '
        Me.LabelDate5.Location = New System.Drawing.Point(6, 71)
        Me.LabelDate5.Name = "LabelDate5"
        Me.LabelDate5.Size = New System.Drawing.Size(208, 16)
        Me.LabelDate5.TabIndex = 8
        Me.LabelDate5.Text = "Date 5"
        Me.LabelDate5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelZone5
        '
        Me.LabelZone5.Location = New System.Drawing.Point(6, 16)
        Me.LabelZone5.Name = "LabelZone5"
        Me.LabelZone5.Size = New System.Drawing.Size(208, 16)
        Me.LabelZone5.TabIndex = 7
        Me.LabelZone5.Text = "ZONE 5"
        Me.LabelZone5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelUtcDiff5
        '
        Me.LabelUtcDiff5.Location = New System.Drawing.Point(6, 93)
        Me.LabelUtcDiff5.Name = "LabelUtcDiff5"
        Me.LabelUtcDiff5.Size = New System.Drawing.Size(208, 16)
        Me.LabelUtcDiff5.TabIndex = 2
        Me.LabelUtcDiff5.Text = "UTC Diff 5"
        Me.LabelUtcDiff5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime5
        '
        Me.LabelTime5.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTime5.Location = New System.Drawing.Point(6, 33)
        Me.LabelTime5.Name = "LabelTime5"
        Me.LabelTime5.Size = New System.Drawing.Size(208, 38)
        Me.LabelTime5.TabIndex = 1
        Me.LabelTime5.Text = "TIME 5"
        Me.LabelTime5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbxClock7
        '
        Me.grbxClock7.Controls.Add(Me.LabelDate6)
        Me.grbxClock7.Controls.Add(Me.LabelZone6)
        Me.grbxClock7.Controls.Add(Me.LabelUtcDiff6)
        Me.grbxClock7.Controls.Add(Me.LabelTime6)
        Me.grbxClock7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbxClock7.ForeColor = System.Drawing.Color.Gold
        Me.grbxClock7.Location = New System.Drawing.Point(765, 344)
        Me.grbxClock7.Name = "grbxClock7"
        Me.grbxClock7.Size = New System.Drawing.Size(220, 112)
        Me.grbxClock7.TabIndex = 10
        Me.grbxClock7.TabStop = False
        Me.grbxClock7.Text = "CLOCK 7"
        '
        'LabelDate6
        '
        Me.LabelDate6.Location = New System.Drawing.Point(6, 71)
        Me.LabelDate6.Name = "LabelDate6"
        Me.LabelDate6.Size = New System.Drawing.Size(208, 16)
        Me.LabelDate6.TabIndex = 8
        Me.LabelDate6.Text = "Date 6"
        Me.LabelDate6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelZone6
        '
        Me.LabelZone6.Location = New System.Drawing.Point(6, 16)
        Me.LabelZone6.Name = "LabelZone6"
        Me.LabelZone6.Size = New System.Drawing.Size(208, 16)
        Me.LabelZone6.TabIndex = 7
        Me.LabelZone6.Text = "ZONE 6"
        Me.LabelZone6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelUtcDiff6
        '
        Me.LabelUtcDiff6.Location = New System.Drawing.Point(6, 93)
        Me.LabelUtcDiff6.Name = "LabelUtcDiff6"
        Me.LabelUtcDiff6.Size = New System.Drawing.Size(208, 16)
        Me.LabelUtcDiff6.TabIndex = 2
        Me.LabelUtcDiff6.Text = "UTC Diff 6"
        Me.LabelUtcDiff6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime6
        '
        Me.LabelTime6.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTime6.Location = New System.Drawing.Point(6, 35)
        Me.LabelTime6.Name = "LabelTime6"
        Me.LabelTime6.Size = New System.Drawing.Size(208, 38)
        Me.LabelTime6.TabIndex = 1
        Me.LabelTime6.Text = "TIME 6"
        Me.LabelTime6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbxClock8
        '
        Me.grbxClock8.Controls.Add(Me.LabelDate7)
        Me.grbxClock8.Controls.Add(Me.LabelZone7)
        Me.grbxClock8.Controls.Add(Me.LabelUtcDiff7)
        Me.grbxClock8.Controls.Add(Me.LabelTime7)
        Me.grbxClock8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbxClock8.ForeColor = System.Drawing.Color.Yellow
        Me.grbxClock8.Location = New System.Drawing.Point(59, 462)
        Me.grbxClock8.Name = "grbxClock8"
        Me.grbxClock8.Size = New System.Drawing.Size(220, 112)
        Me.grbxClock8.TabIndex = 11
        Me.grbxClock8.TabStop = False
        Me.grbxClock8.Text = "CLOCK 8"
        '
        'LabelDate7
        '
        Me.LabelDate7.Location = New System.Drawing.Point(6, 71)
        Me.LabelDate7.Name = "LabelDate7"
        Me.LabelDate7.Size = New System.Drawing.Size(208, 16)
        Me.LabelDate7.TabIndex = 8
        Me.LabelDate7.Text = "Date 7"
        Me.LabelDate7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelZone7
        '
        Me.LabelZone7.Location = New System.Drawing.Point(6, 16)
        Me.LabelZone7.Name = "LabelZone7"
        Me.LabelZone7.Size = New System.Drawing.Size(208, 16)
        Me.LabelZone7.TabIndex = 7
        Me.LabelZone7.Text = "ZONE 7"
        Me.LabelZone7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelUtcDiff7
        '
        Me.LabelUtcDiff7.Location = New System.Drawing.Point(6, 93)
        Me.LabelUtcDiff7.Name = "LabelUtcDiff7"
        Me.LabelUtcDiff7.Size = New System.Drawing.Size(208, 16)
        Me.LabelUtcDiff7.TabIndex = 2
        Me.LabelUtcDiff7.Text = "UTC Diff 7"
        Me.LabelUtcDiff7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime7
        '
        Me.LabelTime7.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTime7.Location = New System.Drawing.Point(6, 35)
        Me.LabelTime7.Name = "LabelTime7"
        Me.LabelTime7.Size = New System.Drawing.Size(208, 38)
        Me.LabelTime7.TabIndex = 1
        Me.LabelTime7.Text = "TIME 7"
        Me.LabelTime7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbxClock9
        '
        Me.grbxClock9.Controls.Add(Me.LabelDate8)
        Me.grbxClock9.Controls.Add(Me.LabelZone8)
        Me.grbxClock9.Controls.Add(Me.LabelUtcDiff8)
        Me.grbxClock9.Controls.Add(Me.LabelTime8)
        Me.grbxClock9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbxClock9.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.grbxClock9.Location = New System.Drawing.Point(294, 462)
        Me.grbxClock9.Name = "grbxClock9"
        Me.grbxClock9.Size = New System.Drawing.Size(220, 112)
        Me.grbxClock9.TabIndex = 12
        Me.grbxClock9.TabStop = False
        Me.grbxClock9.Text = "CLOCK 9"
        '
        'LabelDate8
        '
        Me.LabelDate8.Location = New System.Drawing.Point(6, 71)
        Me.LabelDate8.Name = "LabelDate8"
        Me.LabelDate8.Size = New System.Drawing.Size(208, 16)
        Me.LabelDate8.TabIndex = 8
        Me.LabelDate8.Text = "Date 8"
        Me.LabelDate8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelZone8
        '
        Me.LabelZone8.Location = New System.Drawing.Point(3, 16)
        Me.LabelZone8.Name = "LabelZone8"
        Me.LabelZone8.Size = New System.Drawing.Size(208, 16)
        Me.LabelZone8.TabIndex = 7
        Me.LabelZone8.Text = "ZONE 8"
        Me.LabelZone8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelUtcDiff8
        '
        Me.LabelUtcDiff8.Location = New System.Drawing.Point(3, 93)
        Me.LabelUtcDiff8.Name = "LabelUtcDiff8"
        Me.LabelUtcDiff8.Size = New System.Drawing.Size(208, 16)
        Me.LabelUtcDiff8.TabIndex = 2
        Me.LabelUtcDiff8.Text = "UTC Diff 8"
        Me.LabelUtcDiff8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime8
        '
        Me.LabelTime8.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTime8.Location = New System.Drawing.Point(6, 35)
        Me.LabelTime8.Name = "LabelTime8"
        Me.LabelTime8.Size = New System.Drawing.Size(205, 38)
        Me.LabelTime8.TabIndex = 1
        Me.LabelTime8.Text = "TIME 8"
        Me.LabelTime8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbxClock10
        '
        Me.grbxClock10.Controls.Add(Me.LabelDate9)
        Me.grbxClock10.Controls.Add(Me.LabelZone9)
        Me.grbxClock10.Controls.Add(Me.LabelUtcDiff9)
        Me.grbxClock10.Controls.Add(Me.LabelTime9)
        Me.grbxClock10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbxClock10.ForeColor = System.Drawing.Color.Turquoise
        Me.grbxClock10.Location = New System.Drawing.Point(529, 462)
        Me.grbxClock10.Name = "grbxClock10"
        Me.grbxClock10.Size = New System.Drawing.Size(220, 112)
        Me.grbxClock10.TabIndex = 13
        Me.grbxClock10.TabStop = False
        Me.grbxClock10.Text = "CLOCK 10"
        '
        'LabelDate9
        '
        Me.LabelDate9.Location = New System.Drawing.Point(6, 71)
        Me.LabelDate9.Name = "LabelDate9"
        Me.LabelDate9.Size = New System.Drawing.Size(208, 16)
        Me.LabelDate9.TabIndex = 8
        Me.LabelDate9.Text = "Date 9"
        Me.LabelDate9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelZone9
        '
        Me.LabelZone9.Location = New System.Drawing.Point(7, 16)
        Me.LabelZone9.Name = "LabelZone9"
        Me.LabelZone9.Size = New System.Drawing.Size(208, 16)
        Me.LabelZone9.TabIndex = 7
        Me.LabelZone9.Text = "ZONE 9"
        Me.LabelZone9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelUtcDiff9
        '
        Me.LabelUtcDiff9.Location = New System.Drawing.Point(6, 93)
        Me.LabelUtcDiff9.Name = "LabelUtcDiff9"
        Me.LabelUtcDiff9.Size = New System.Drawing.Size(208, 16)
        Me.LabelUtcDiff9.TabIndex = 2
        Me.LabelUtcDiff9.Text = "UTC Diff 9"
        Me.LabelUtcDiff9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime9
        '
        Me.LabelTime9.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTime9.Location = New System.Drawing.Point(6, 35)
        Me.LabelTime9.Name = "LabelTime9"
        Me.LabelTime9.Size = New System.Drawing.Size(205, 38)
        Me.LabelTime9.TabIndex = 1
        Me.LabelTime9.Text = "TIME 9"
        Me.LabelTime9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbxClock11
        '
        Me.grbxClock11.Controls.Add(Me.LabelDate10)
        Me.grbxClock11.Controls.Add(Me.LabelZone10)
        Me.grbxClock11.Controls.Add(Me.LabelUtcDiff10)
        Me.grbxClock11.Controls.Add(Me.LabelTime10)
        Me.grbxClock11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbxClock11.ForeColor = System.Drawing.Color.PaleTurquoise
        Me.grbxClock11.Location = New System.Drawing.Point(765, 462)
        Me.grbxClock11.Name = "grbxClock11"
        Me.grbxClock11.Size = New System.Drawing.Size(220, 112)
        Me.grbxClock11.TabIndex = 14
        Me.grbxClock11.TabStop = False
        Me.grbxClock11.Text = "CLOCK 11"
        '
        'LabelDate10
        '
        Me.LabelDate10.Location = New System.Drawing.Point(6, 71)
        Me.LabelDate10.Name = "LabelDate10"
        Me.LabelDate10.Size = New System.Drawing.Size(208, 16)
        Me.LabelDate10.TabIndex = 8
        Me.LabelDate10.Text = "Date 10"
        Me.LabelDate10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelZone10
        '
        Me.LabelZone10.Location = New System.Drawing.Point(10, 16)
        Me.LabelZone10.Name = "LabelZone10"
        Me.LabelZone10.Size = New System.Drawing.Size(208, 16)
        Me.LabelZone10.TabIndex = 7
        Me.LabelZone10.Text = "ZONE 10"
        Me.LabelZone10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelUtcDiff10
        '
        Me.LabelUtcDiff10.Location = New System.Drawing.Point(6, 93)
        Me.LabelUtcDiff10.Name = "LabelUtcDiff10"
        Me.LabelUtcDiff10.Size = New System.Drawing.Size(208, 16)
        Me.LabelUtcDiff10.TabIndex = 2
        Me.LabelUtcDiff10.Text = "UTC Diff 10"
        Me.LabelUtcDiff10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime10
        '
        Me.LabelTime10.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTime10.Location = New System.Drawing.Point(6, 35)
        Me.LabelTime10.Name = "LabelTime10"
        Me.LabelTime10.Size = New System.Drawing.Size(208, 38)
        Me.LabelTime10.TabIndex = 1
        Me.LabelTime10.Text = "TIME 10"
        Me.LabelTime10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbxClock12
        '
        Me.grbxClock12.Controls.Add(Me.LabelDate11)
        Me.grbxClock12.Controls.Add(Me.LabelZone11)
        Me.grbxClock12.Controls.Add(Me.LabelUtcDiff11)
        Me.grbxClock12.Controls.Add(Me.LabelTime11)
        Me.grbxClock12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbxClock12.ForeColor = System.Drawing.Color.Aqua
        Me.grbxClock12.Location = New System.Drawing.Point(59, 580)
        Me.grbxClock12.Name = "grbxClock12"
        Me.grbxClock12.Size = New System.Drawing.Size(220, 112)
        Me.grbxClock12.TabIndex = 15
        Me.grbxClock12.TabStop = False
        Me.grbxClock12.Text = "CLOCK 12"
        '
        'LabelDate11
        '
        Me.LabelDate11.Location = New System.Drawing.Point(6, 71)
        Me.LabelDate11.Name = "LabelDate11"
        Me.LabelDate11.Size = New System.Drawing.Size(208, 16)
        Me.LabelDate11.TabIndex = 8
        Me.LabelDate11.Text = "Date 11"
        Me.LabelDate11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelZone11
        '
        Me.LabelZone11.Location = New System.Drawing.Point(6, 16)
        Me.LabelZone11.Name = "LabelZone11"
        Me.LabelZone11.Size = New System.Drawing.Size(208, 16)
        Me.LabelZone11.TabIndex = 7
        Me.LabelZone11.Text = "ZONE 11"
        Me.LabelZone11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelUtcDiff11
        '
        Me.LabelUtcDiff11.Location = New System.Drawing.Point(6, 93)
        Me.LabelUtcDiff11.Name = "LabelUtcDiff11"
        Me.LabelUtcDiff11.Size = New System.Drawing.Size(208, 16)
        Me.LabelUtcDiff11.TabIndex = 2
        Me.LabelUtcDiff11.Text = "UTC Diff 11"
        Me.LabelUtcDiff11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime11
        '
        Me.LabelTime11.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTime11.Location = New System.Drawing.Point(6, 35)
        Me.LabelTime11.Name = "LabelTime11"
        Me.LabelTime11.Size = New System.Drawing.Size(208, 38)
        Me.LabelTime11.TabIndex = 1
        Me.LabelTime11.Text = "TIME 11"
        Me.LabelTime11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbxClock13
        '
        Me.grbxClock13.Controls.Add(Me.LabelDate12)
        Me.grbxClock13.Controls.Add(Me.LabelZone12)
        Me.grbxClock13.Controls.Add(Me.LabelUtcDiff12)
        Me.grbxClock13.Controls.Add(Me.LabelTime12)
        Me.grbxClock13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbxClock13.ForeColor = System.Drawing.Color.LightSalmon
        Me.grbxClock13.Location = New System.Drawing.Point(294, 580)
        Me.grbxClock13.Name = "grbxClock13"
        Me.grbxClock13.Size = New System.Drawing.Size(220, 112)
        Me.grbxClock13.TabIndex = 16
        Me.grbxClock13.TabStop = False
        Me.grbxClock13.Text = "CLOCK 13"
        '
        'LabelDate12
        '
        Me.LabelDate12.Location = New System.Drawing.Point(6, 71)
        Me.LabelDate12.Name = "LabelDate12"
        Me.LabelDate12.Size = New System.Drawing.Size(208, 16)
        Me.LabelDate12.TabIndex = 8
        Me.LabelDate12.Text = "Date 12"
        Me.LabelDate12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelZone12
        '
        Me.LabelZone12.Location = New System.Drawing.Point(6, 16)
        Me.LabelZone12.Name = "LabelZone12"
        Me.LabelZone12.Size = New System.Drawing.Size(208, 16)
        Me.LabelZone12.TabIndex = 7
        Me.LabelZone12.Text = "ZONE 12"
        Me.LabelZone12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelUtcDiff12
        '
        Me.LabelUtcDiff12.Location = New System.Drawing.Point(7, 93)
        Me.LabelUtcDiff12.Name = "LabelUtcDiff12"
        Me.LabelUtcDiff12.Size = New System.Drawing.Size(208, 16)
        Me.LabelUtcDiff12.TabIndex = 2
        Me.LabelUtcDiff12.Text = "UTC Diff 12"
        Me.LabelUtcDiff12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime12
        '
        Me.LabelTime12.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTime12.Location = New System.Drawing.Point(6, 35)
        Me.LabelTime12.Name = "LabelTime12"
        Me.LabelTime12.Size = New System.Drawing.Size(205, 38)
        Me.LabelTime12.TabIndex = 1
        Me.LabelTime12.Text = "TIME 12"
        Me.LabelTime12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbxClock14
        '
        Me.grbxClock14.Controls.Add(Me.LabelDate13)
        Me.grbxClock14.Controls.Add(Me.LabelZone13)
        Me.grbxClock14.Controls.Add(Me.LabelUtcDiff13)
        Me.grbxClock14.Controls.Add(Me.LabelTime13)
        Me.grbxClock14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbxClock14.ForeColor = System.Drawing.Color.Coral
        Me.grbxClock14.Location = New System.Drawing.Point(529, 580)
        Me.grbxClock14.Name = "grbxClock14"
        Me.grbxClock14.Size = New System.Drawing.Size(220, 112)
        Me.grbxClock14.TabIndex = 17
        Me.grbxClock14.TabStop = False
        Me.grbxClock14.Text = "CLOCK 14"
        '
        'LabelDate13
        '
        Me.LabelDate13.Location = New System.Drawing.Point(6, 71)
        Me.LabelDate13.Name = "LabelDate13"
        Me.LabelDate13.Size = New System.Drawing.Size(208, 16)
        Me.LabelDate13.TabIndex = 8
        Me.LabelDate13.Text = "Date 13"
        Me.LabelDate13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelZone13
        '
        Me.LabelZone13.Location = New System.Drawing.Point(6, 16)
        Me.LabelZone13.Name = "LabelZone13"
        Me.LabelZone13.Size = New System.Drawing.Size(208, 16)
        Me.LabelZone13.TabIndex = 7
        Me.LabelZone13.Text = "ZONE 13"
        Me.LabelZone13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelUtcDiff13
        '
        Me.LabelUtcDiff13.Location = New System.Drawing.Point(6, 93)
        Me.LabelUtcDiff13.Name = "LabelUtcDiff13"
        Me.LabelUtcDiff13.Size = New System.Drawing.Size(208, 16)
        Me.LabelUtcDiff13.TabIndex = 2
        Me.LabelUtcDiff13.Text = "UTC Diff 13"
        Me.LabelUtcDiff13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime13
        '
        Me.LabelTime13.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTime13.Location = New System.Drawing.Point(6, 35)
        Me.LabelTime13.Name = "LabelTime13"
        Me.LabelTime13.Size = New System.Drawing.Size(205, 38)
        Me.LabelTime13.TabIndex = 1
        Me.LabelTime13.Text = "TIME 13"
        Me.LabelTime13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbxClock15
        '
        Me.grbxClock15.Controls.Add(Me.LabelDate14)
        Me.grbxClock15.Controls.Add(Me.LabelZone14)
        Me.grbxClock15.Controls.Add(Me.LabelUtcDiff14)
        Me.grbxClock15.Controls.Add(Me.LabelTime14)
        Me.grbxClock15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbxClock15.ForeColor = System.Drawing.Color.Tomato
        Me.grbxClock15.Location = New System.Drawing.Point(765, 580)
        Me.grbxClock15.Name = "grbxClock15"
        Me.grbxClock15.Size = New System.Drawing.Size(220, 112)
        Me.grbxClock15.TabIndex = 18
        Me.grbxClock15.TabStop = False
        Me.grbxClock15.Text = "CLOCK 15"
        '
        'LabelDate14
        '
        Me.LabelDate14.Location = New System.Drawing.Point(6, 71)
        Me.LabelDate14.Name = "LabelDate14"
        Me.LabelDate14.Size = New System.Drawing.Size(208, 16)
        Me.LabelDate14.TabIndex = 8
        Me.LabelDate14.Text = "Date 14"
        Me.LabelDate14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelZone14
        '
        Me.LabelZone14.Location = New System.Drawing.Point(6, 16)
        Me.LabelZone14.Name = "LabelZone14"
        Me.LabelZone14.Size = New System.Drawing.Size(208, 16)
        Me.LabelZone14.TabIndex = 7
        Me.LabelZone14.Text = "ZONE 14"
        Me.LabelZone14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelUtcDiff14
        '
        Me.LabelUtcDiff14.Location = New System.Drawing.Point(6, 93)
        Me.LabelUtcDiff14.Name = "LabelUtcDiff14"
        Me.LabelUtcDiff14.Size = New System.Drawing.Size(208, 16)
        Me.LabelUtcDiff14.TabIndex = 2
        Me.LabelUtcDiff14.Text = "UTC Diff 14"
        Me.LabelUtcDiff14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime14
        '
        Me.LabelTime14.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTime14.Location = New System.Drawing.Point(6, 35)
        Me.LabelTime14.Name = "LabelTime14"
        Me.LabelTime14.Size = New System.Drawing.Size(208, 38)
        Me.LabelTime14.TabIndex = 1
        Me.LabelTime14.Text = "TIME 14"
        Me.LabelTime14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbxZonePick
        '
        Me.cmbxZonePick.BackColor = System.Drawing.Color.Black
        Me.cmbxZonePick.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbxZonePick.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbxZonePick.ForeColor = System.Drawing.Color.White
        Me.cmbxZonePick.FormattingEnabled = True
        Me.cmbxZonePick.Items.AddRange(New Object() {"Eastern US", "Central US", "Mountain US", "Pacific US", "Afghanistan", "Alaskan", "Arab", "Arabian", "Arabic", "Atlantic", "Australia Central", "Australia Eastern", "Azores", "Canada Central", "Cape Verde", "Caucasus", "Central Australia", "Central America", "Central Asia", "Central Europe", "Central Pacific", "China", "Dateline", "E. Africa", "E. Australia", "E. Europe", "E. South America", "Egypt", "Ekaterinburg", "Fiji", "FLE", "GMT", "Greenland", "Greenwich", "GTB", "Hawaiian", "India", "Iran", "Jerusalem", "Korea", "Malay Peninsula", "Mexico", "Mid Atlantic", "Myanmar", "N. Central Asia", "Nepal", "New Zealand", "Newfoundland", "North Asia East", "North Asia", "Pacific SA", "Romance", "Russian", "S. America Eastern", "S. America Pacific", "S. America Western", "Samoa", "SE Asia", "South Africa", "Sri Lanka", "Taipei", "Tasmania", "Tokyo", "Tonga", "Vladivostok", "W. Australia", "W. Central Africa", "W. Europe", "West Asia", "West Pacific", "Yakutsk"})
        Me.cmbxZonePick.Location = New System.Drawing.Point(10, 48)
        Me.cmbxZonePick.Name = "cmbxZonePick"
        Me.cmbxZonePick.Size = New System.Drawing.Size(198, 24)
        Me.cmbxZonePick.TabIndex = 1
        '
        'cmbxClockPick
        '
        Me.cmbxClockPick.BackColor = System.Drawing.Color.Black
        Me.cmbxClockPick.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbxClockPick.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbxClockPick.ForeColor = System.Drawing.Color.White
        Me.cmbxClockPick.FormattingEnabled = True
        Me.cmbxClockPick.Items.AddRange(New Object() {"Clock 1", "Clock 2", "Clock 3", "Clock 4", "Clock 5", "Clock 6", "Clock 7", "Clock 8", "Clock 9", "Clock 10", "Clock 11", "Clock 12", "Clock 13", "Clock 14", "Clock 15"})
        Me.cmbxClockPick.Location = New System.Drawing.Point(10, 18)
        Me.cmbxClockPick.Name = "cmbxClockPick"
        Me.cmbxClockPick.Size = New System.Drawing.Size(198, 24)
        Me.cmbxClockPick.TabIndex = 0
        '
        'butExitDX
        '
        Me.butExitDX.BackColor = System.Drawing.Color.Transparent
        Me.butExitDX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butExitDX.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.butExitDX.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butExitDX.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.butExitDX.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butExitDX.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butExitDX.ForeColor = System.Drawing.Color.White
        Me.butExitDX.Location = New System.Drawing.Point(880, 710)
        Me.butExitDX.Name = "butExitDX"
        Me.butExitDX.Size = New System.Drawing.Size(103, 27)
        Me.butExitDX.TabIndex = 3
        Me.butExitDX.Text = "CLOSE"
        Me.butExitDX.UseVisualStyleBackColor = False
        '
        'DXHeader
        '
        Me.DXHeader.BackColor = System.Drawing.Color.Transparent
        Me.DXHeader.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DXHeader.Font = New System.Drawing.Font("Tahoma", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DXHeader.ForeColor = System.Drawing.Color.White
        Me.DXHeader.Location = New System.Drawing.Point(43, 10)
        Me.DXHeader.Name = "DXHeader"
        Me.DXHeader.Size = New System.Drawing.Size(953, 26)
        Me.DXHeader.TabIndex = 24
        Me.DXHeader.Text = "RALLAVO DXER'S CLOCK"
        Me.DXHeader.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.But1224)
        Me.GroupBox1.Controls.Add(Me.cmbxClockPick)
        Me.GroupBox1.Controls.Add(Me.cmbxZonePick)
        Me.GroupBox1.Controls.Add(Me.butChange)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(59, 220)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(220, 112)
        Me.GroupBox1.TabIndex = 25
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Set Times-Mode"
        '
        'But1224
        '
        Me.But1224.BackColor = System.Drawing.Color.Black
        Me.But1224.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But1224.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.But1224.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.But1224.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.But1224.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.But1224.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.But1224.ForeColor = System.Drawing.Color.White
        Me.But1224.Location = New System.Drawing.Point(113, 78)
        Me.But1224.Name = "But1224"
        Me.But1224.Size = New System.Drawing.Size(94, 26)
        Me.But1224.TabIndex = 3
        Me.But1224.Text = "12-HR ON"
        Me.But1224.UseVisualStyleBackColor = False
        '
        'formZenriliaDxer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = My.Resources.dxbg1000x735f2
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1008, 761)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DXHeader)
        Me.Controls.Add(Me.butExitDX)
        Me.Controls.Add(Me.grbxClock15)
        Me.Controls.Add(Me.grbxClock14)
        Me.Controls.Add(Me.grbxClock13)
        Me.Controls.Add(Me.grbxClock12)
        Me.Controls.Add(Me.grbxClock11)
        Me.Controls.Add(Me.grbxClock10)
        Me.Controls.Add(Me.grbxClock9)
        Me.Controls.Add(Me.grbxClock8)
        Me.Controls.Add(Me.grbxClock7)
        Me.Controls.Add(Me.grbxClock6)
        Me.Controls.Add(Me.grbxClock5)
        Me.Controls.Add(Me.grbxClock4)
        Me.Controls.Add(Me.grbxClock3)
        Me.Controls.Add(Me.grbxClock2)
        Me.Controls.Add(Me.grbxClock1)
        Me.Controls.Add(Me.grbxUtc)
        Me.Controls.Add(Me.grbxLocal)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "formZenriliaDxer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RALLAVO DXer's Clock"
        Me.grbxLocal.ResumeLayout(False)
        Me.grbxUtc.ResumeLayout(False)
        Me.grbxClock1.ResumeLayout(False)
        Me.grbxClock2.ResumeLayout(False)
        Me.grbxClock3.ResumeLayout(False)
        Me.grbxClock4.ResumeLayout(False)
        Me.grbxClock5.ResumeLayout(False)
        Me.grbxClock6.ResumeLayout(False)
        Me.grbxClock7.ResumeLayout(False)
        Me.grbxClock8.ResumeLayout(False)
        Me.grbxClock9.ResumeLayout(False)
        Me.grbxClock10.ResumeLayout(False)
        Me.grbxClock11.ResumeLayout(False)
        Me.grbxClock12.ResumeLayout(False)
        Me.grbxClock13.ResumeLayout(False)
        Me.grbxClock14.ResumeLayout(False)
        Me.grbxClock15.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents labDXLocalTime As Label
    Friend WithEvents labDxUtcTime As Label
    Friend WithEvents grbxLocal As GroupBox
    Friend WithEvents grbxUtc As GroupBox
    Friend WithEvents grbxClock1 As GroupBox
    Friend WithEvents butChange As Button
    Friend WithEvents grbxClock2 As GroupBox
    Friend WithEvents LabelUtcDiff1 As Label
    Friend WithEvents LabelTime1 As Label
    Friend WithEvents grbxClock3 As GroupBox
    Friend WithEvents LabelUtcDiff2 As Label
    Friend WithEvents LabelTime2 As Label
    Friend WithEvents grbxClock4 As GroupBox
    Friend WithEvents LabelUtcDiff3 As Label
    Friend WithEvents LabelTime3 As Label
    Friend WithEvents grbxClock5 As GroupBox
    Friend WithEvents LabelUtcDiff4 As Label
    Friend WithEvents LabelTime4 As Label
    Friend WithEvents grbxClock6 As GroupBox
    Friend WithEvents LabelUtcDiff5 As Label
    Friend WithEvents LabelTime5 As Label
    Friend WithEvents grbxClock7 As GroupBox
    Friend WithEvents LabelUtcDiff6 As Label
    Friend WithEvents LabelTime6 As Label
    Friend WithEvents grbxClock8 As GroupBox
    Friend WithEvents LabelUtcDiff7 As Label
    Friend WithEvents LabelTime7 As Label
    Friend WithEvents grbxClock9 As GroupBox
    Friend WithEvents LabelUtcDiff8 As Label
    Friend WithEvents LabelTime8 As Label
    Friend WithEvents grbxClock10 As GroupBox
    Friend WithEvents LabelUtcDiff9 As Label
    Friend WithEvents LabelTime9 As Label
    Friend WithEvents grbxClock11 As GroupBox
    Friend WithEvents LabelUtcDiff10 As Label
    Friend WithEvents LabelTime10 As Label
    Friend WithEvents grbxClock12 As GroupBox
    Friend WithEvents LabelUtcDiff11 As Label
    Friend WithEvents LabelTime11 As Label
    Friend WithEvents grbxClock13 As GroupBox
    Friend WithEvents LabelUtcDiff12 As Label
    Friend WithEvents LabelTime12 As Label
    Friend WithEvents grbxClock14 As GroupBox
    Friend WithEvents LabelUtcDiff13 As Label
    Friend WithEvents LabelTime13 As Label
    Friend WithEvents grbxClock15 As GroupBox
    Friend WithEvents LabelUtcDiff14 As Label
    Friend WithEvents LabelTime14 As Label
    Friend WithEvents LabelUtcDiff0 As Label
    Friend WithEvents LabelTime0 As Label
    Friend WithEvents cmbxZonePick As ComboBox
    Friend WithEvents cmbxClockPick As ComboBox
    Friend WithEvents TimerDX As System.Windows.Forms.Timer
    Friend WithEvents butExitDX As Button
    Friend WithEvents LabelZone0 As Label
    Friend WithEvents LabelZone1 As Label
    Friend WithEvents LabelZone2 As Label
    Friend WithEvents LabelZone3 As Label
    Friend WithEvents LabelZone4 As Label
    Friend WithEvents LabelZone5 As Label
    Friend WithEvents LabelZone6 As Label
    Friend WithEvents LabelZone7 As Label
    Friend WithEvents LabelZone8 As Label
    Friend WithEvents LabelZone9 As Label
    Friend WithEvents LabelZone10 As Label
    Friend WithEvents LabelZone11 As Label
    Friend WithEvents LabelZone12 As Label
    Friend WithEvents LabelZone13 As Label
    Friend WithEvents LabelZone14 As Label
    Friend WithEvents LabelDate0 As Label
    Friend WithEvents LabelDate1 As Label
    Friend WithEvents LabelDate2 As Label
    Friend WithEvents LabelDate3 As Label
    Friend WithEvents LabelDate4 As Label
    Friend WithEvents LabelDate5 As Label
    Friend WithEvents LabelDate6 As Label
    Friend WithEvents LabelDate7 As Label
    Friend WithEvents LabelDate8 As Label
    Friend WithEvents LabelDate9 As Label
    Friend WithEvents LabelDate10 As Label
    Friend WithEvents LabelDate11 As Label
    Friend WithEvents LabelDate12 As Label
    Friend WithEvents LabelDate13 As Label
    Friend WithEvents LabelDate14 As Label
    Friend WithEvents DXHeader As Label
    Friend WithEvents labDxLocalDate As Label
    Friend WithEvents labDxUtcDate As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents But1224 As Button
End Class

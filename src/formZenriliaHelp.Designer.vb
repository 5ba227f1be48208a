<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formZenriliaHelp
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formZenriliaHelp))
        Me.lbxStationLog = New System.Windows.Forms.ListBox()
        Me.butClose = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.butStationLog = New System.Windows.Forms.Button()
        Me.butSWLog = New System.Windows.Forms.Button()
        Me.butMegaClock = New System.Windows.Forms.Button()
        Me.butDXers = New System.Windows.Forms.Button()
        Me.butStopWatch = New System.Windows.Forms.Button()
        Me.butCountDown = New System.Windows.Forms.Button()
        Me.grpHelpButtons = New System.Windows.Forms.GroupBox()
        Me.butUpdates = New System.Windows.Forms.Button()
        Me.ButDisclaimer = New System.Windows.Forms.Button()
        Me.butSWLTips = New System.Windows.Forms.Button()
        Me.ButInfo = New System.Windows.Forms.Button()
        Me.lbxSWLog = New System.Windows.Forms.ListBox()
        Me.lbxMegaClock = New System.Windows.Forms.ListBox()
        Me.lbxDXers = New System.Windows.Forms.ListBox()
        Me.lbxStopWatch = New System.Windows.Forms.ListBox()
        Me.lbxCountDown = New System.Windows.Forms.ListBox()
        Me.lbxInfo = New System.Windows.Forms.ListBox()
        Me.lbxSWLtips = New System.Windows.Forms.ListBox()
        Me.lbxDisclaimer = New System.Windows.Forms.ListBox()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.grpHelpButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbxStationLog
        '
        Me.lbxStationLog.BackColor = System.Drawing.SystemColors.Window
        Me.lbxStationLog.FormattingEnabled = True
        Me.lbxStationLog.ItemHeight = 16
        Me.lbxStationLog.Items.AddRange(New Object() {"STATION LOG CLOCK HELP", "", "DESCRIPTION:", "Station Identification Logger and 10-Minute Reminder Clock for Amateur Radio Operators.", "This clock will Log your Contacts and remind you to ID your station CallSign (ie: rallavo) over the air within every ", "10 minutes. ", "", "FEATURES:", "Displays the 4 US time zones and UTC.", "12/24 Hour, Local/UTC Modes.", "Sounds Warnings of Voice, Beeps, and Morse Code with On/Off.", "Logs ID times with Date, Time, 12/24 Hour, Local/UTC, Frequency, Mode, Band, and Contact.", "Built in FCC Name LookUp.", "Enter your CallSign.", "Print and Print Preview Logs.", "Saves Logs automatically when exiting.", "", "OPERATION:", "On Load…", "Your previous Log will be loaded if found.", "Your previous Frequencies and Contacts are loaded from the previous Log.", "", "ENTER YOUR CALLSIGN…", "You will hear it as Morse Code if Sound/Morse is On.", "It will also be used for naming your Log File.", "Your Callsign will save itself after you close the program.", "Click CALLSIGN and Enter the default ""HAM"" to remove your CallSign.", "", "ENTER YOUR CONTACT INFO…", "Enter your Frequency, Mode, Band (Switches automatically with Frequency input), and Contact info.", "", "LOG A CONTACT…", "Click LOG ID NOW when you want to Log your Contact info.", "This marks the Time plus 10 minutes when your station is overdue.", "Overdue countdown timer and Progress Bar are also displayed.", "", "AFTER A LOG ENTRY…", "The Log List will show your entry.", "Select an entry and hit DELETE to remove it.", "Log will be Appended when the program is closed.", "", "OTHER FUNCTIONS…", "CLEAR TIMER will stop and clear the timer.", "There’s a 10-second delay after an ID is logged before it becomes available.", "", "Click 12-24 HOUR to toggle between 12 and 24 Hour Modes.", "", "Click LOCAL-UTC to toggle between Local and UTC Modes.", "The large clocks at the top will change places.", "", "Click SOUNDS to toggle All Sounds On and Off.", "", "Click VOICE to toggle Voice Warnings On and Off.", "VOICE will override Beeps Warning when On.", "", "Click BEEPS to toggle Beeps Sound/Warning On and Off.", "VOICE will override Beeps Warning when VOICE On.", "", "Click Morse to toggle Morse Code On and Off.", "Morse Code will play your CallSign when you log an ID.", "You can use it to ID your station through your microphone.", "", "PREVIEW will let you preview your Log before Printing.", "PRINT will Print your Log.", "", "FCC NAME LOOKUP will search the FCC Database for the Name of your Contact.", "", "Saves your Log automatically when Exiting.", "The Saved Log Files are in C:\KB3SWWlogs\ Folder."})
        Me.lbxStationLog.Location = New System.Drawing.Point(23, 255)
        Me.lbxStationLog.Margin = New System.Windows.Forms.Padding(4)
        Me.lbxStationLog.Name = "lbxStationLog"
        Me.lbxStationLog.Size = New System.Drawing.Size(716, 388)
        Me.lbxStationLog.TabIndex = 2
        '
        'butClose
        '
        Me.butClose.BackColor = System.Drawing.Color.Transparent
        Me.butClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butClose.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.butClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butClose.ForeColor = System.Drawing.Color.White
        Me.butClose.Location = New System.Drawing.Point(591, 651)
        Me.butClose.Margin = New System.Windows.Forms.Padding(4)
        Me.butClose.Name = "butClose"
        Me.butClose.Size = New System.Drawing.Size(130, 53)
        Me.butClose.TabIndex = 50
        Me.butClose.Text = "CLOSE"
        Me.butClose.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(72, 9)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(540, 39)
        Me.Label1.TabIndex = 101
        Me.Label1.Text = "RALLAVO LOG CLOCK 2023 HELP"
        '
        'butStationLog
        '
        Me.butStationLog.BackColor = System.Drawing.Color.Transparent
        Me.butStationLog.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butStationLog.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butStationLog.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.butStationLog.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butStationLog.ForeColor = System.Drawing.Color.Lime
        Me.butStationLog.Location = New System.Drawing.Point(16, 33)
        Me.butStationLog.Margin = New System.Windows.Forms.Padding(4)
        Me.butStationLog.Name = "butStationLog"
        Me.butStationLog.Size = New System.Drawing.Size(130, 53)
        Me.butStationLog.TabIndex = 1
        Me.butStationLog.Text = "Station Log"
        Me.butStationLog.UseVisualStyleBackColor = False
        '
        'butSWLog
        '
        Me.butSWLog.BackColor = System.Drawing.Color.Transparent
        Me.butSWLog.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butSWLog.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butSWLog.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.butSWLog.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butSWLog.Location = New System.Drawing.Point(16, 94)
        Me.butSWLog.Margin = New System.Windows.Forms.Padding(4)
        Me.butSWLog.Name = "butSWLog"
        Me.butSWLog.Size = New System.Drawing.Size(130, 53)
        Me.butSWLog.TabIndex = 3
        Me.butSWLog.Text = "SWL Log"
        Me.butSWLog.UseVisualStyleBackColor = False
        '
        'butMegaClock
        '
        Me.butMegaClock.BackColor = System.Drawing.Color.Transparent
        Me.butMegaClock.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butMegaClock.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butMegaClock.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.butMegaClock.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butMegaClock.Location = New System.Drawing.Point(154, 33)
        Me.butMegaClock.Margin = New System.Windows.Forms.Padding(4)
        Me.butMegaClock.Name = "butMegaClock"
        Me.butMegaClock.Size = New System.Drawing.Size(130, 53)
        Me.butMegaClock.TabIndex = 5
        Me.butMegaClock.Text = "Mega-Clock"
        Me.butMegaClock.UseVisualStyleBackColor = False
        '
        'butDXers
        '
        Me.butDXers.BackColor = System.Drawing.Color.Transparent
        Me.butDXers.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butDXers.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butDXers.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.butDXers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butDXers.Location = New System.Drawing.Point(154, 94)
        Me.butDXers.Margin = New System.Windows.Forms.Padding(4)
        Me.butDXers.Name = "butDXers"
        Me.butDXers.Size = New System.Drawing.Size(130, 53)
        Me.butDXers.TabIndex = 7
        Me.butDXers.Text = "DXer's Clock"
        Me.butDXers.UseVisualStyleBackColor = False
        '
        'butStopWatch
        '
        Me.butStopWatch.BackColor = System.Drawing.Color.Transparent
        Me.butStopWatch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butStopWatch.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butStopWatch.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.butStopWatch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butStopWatch.Location = New System.Drawing.Point(292, 33)
        Me.butStopWatch.Margin = New System.Windows.Forms.Padding(4)
        Me.butStopWatch.Name = "butStopWatch"
        Me.butStopWatch.Size = New System.Drawing.Size(130, 53)
        Me.butStopWatch.TabIndex = 9
        Me.butStopWatch.Text = "StopWatch"
        Me.butStopWatch.UseVisualStyleBackColor = False
        '
        'butCountDown
        '
        Me.butCountDown.BackColor = System.Drawing.Color.Transparent
        Me.butCountDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butCountDown.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butCountDown.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.butCountDown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butCountDown.Location = New System.Drawing.Point(292, 94)
        Me.butCountDown.Margin = New System.Windows.Forms.Padding(4)
        Me.butCountDown.Name = "butCountDown"
        Me.butCountDown.Size = New System.Drawing.Size(130, 53)
        Me.butCountDown.TabIndex = 11
        Me.butCountDown.Text = "CountDown"
        Me.butCountDown.UseVisualStyleBackColor = False
        '
        'grpHelpButtons
        '
        Me.grpHelpButtons.Controls.Add(Me.butUpdates)
        Me.grpHelpButtons.Controls.Add(Me.ButDisclaimer)
        Me.grpHelpButtons.Controls.Add(Me.butSWLTips)
        Me.grpHelpButtons.Controls.Add(Me.ButInfo)
        Me.grpHelpButtons.Controls.Add(Me.butCountDown)
        Me.grpHelpButtons.Controls.Add(Me.butStationLog)
        Me.grpHelpButtons.Controls.Add(Me.butStopWatch)
        Me.grpHelpButtons.Controls.Add(Me.butSWLog)
        Me.grpHelpButtons.Controls.Add(Me.butDXers)
        Me.grpHelpButtons.Controls.Add(Me.butMegaClock)
        Me.grpHelpButtons.ForeColor = System.Drawing.Color.White
        Me.grpHelpButtons.Location = New System.Drawing.Point(23, 75)
        Me.grpHelpButtons.Name = "grpHelpButtons"
        Me.grpHelpButtons.Size = New System.Drawing.Size(716, 173)
        Me.grpHelpButtons.TabIndex = 102
        Me.grpHelpButtons.TabStop = False
        Me.grpHelpButtons.Text = "Help Files"
        '
        'butUpdates
        '
        Me.butUpdates.BackColor = System.Drawing.Color.Transparent
        Me.butUpdates.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butUpdates.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butUpdates.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.butUpdates.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butUpdates.Location = New System.Drawing.Point(568, 94)
        Me.butUpdates.Margin = New System.Windows.Forms.Padding(4)
        Me.butUpdates.Name = "butUpdates"
        Me.butUpdates.Size = New System.Drawing.Size(130, 53)
        Me.butUpdates.TabIndex = 16
        Me.butUpdates.Text = "Check Updates"
        Me.butUpdates.UseVisualStyleBackColor = False
        '
        'ButDisclaimer
        '
        Me.ButDisclaimer.BackColor = System.Drawing.Color.Transparent
        Me.ButDisclaimer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButDisclaimer.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.ButDisclaimer.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.ButDisclaimer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButDisclaimer.Location = New System.Drawing.Point(568, 33)
        Me.ButDisclaimer.Margin = New System.Windows.Forms.Padding(4)
        Me.ButDisclaimer.Name = "ButDisclaimer"
        Me.ButDisclaimer.Size = New System.Drawing.Size(130, 53)
        Me.ButDisclaimer.TabIndex = 17
        Me.ButDisclaimer.Text = "Disclaimer"
        Me.ButDisclaimer.UseVisualStyleBackColor = False
        '
        'butSWLTips
        '
        Me.butSWLTips.BackColor = System.Drawing.Color.Transparent
        Me.butSWLTips.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butSWLTips.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.butSWLTips.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.butSWLTips.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butSWLTips.Location = New System.Drawing.Point(430, 94)
        Me.butSWLTips.Margin = New System.Windows.Forms.Padding(4)
        Me.butSWLTips.Name = "butSWLTips"
        Me.butSWLTips.Size = New System.Drawing.Size(130, 53)
        Me.butSWLTips.TabIndex = 15
        Me.butSWLTips.Text = "SWL Tips"
        Me.butSWLTips.UseVisualStyleBackColor = False
        '
        'ButInfo
        '
        Me.ButInfo.BackColor = System.Drawing.Color.Transparent
        Me.ButInfo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButInfo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.ButInfo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.ButInfo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButInfo.Location = New System.Drawing.Point(430, 33)
        Me.ButInfo.Margin = New System.Windows.Forms.Padding(4)
        Me.ButInfo.Name = "ButInfo"
        Me.ButInfo.Size = New System.Drawing.Size(130, 53)
        Me.ButInfo.TabIndex = 13
        Me.ButInfo.Text = "Program Info"
        Me.ButInfo.UseVisualStyleBackColor = False
        '
        'lbxSWLog
        '
        Me.lbxSWLog.BackColor = System.Drawing.SystemColors.Window
        Me.lbxSWLog.FormattingEnabled = True
        Me.lbxSWLog.ItemHeight = 16
        Me.lbxSWLog.Items.AddRange(New Object() {"SHORTWAVE LISTENER’S LOG HELP", "", "DESCRIPTION:", "The Shortwave Listener’s Log program will log your Shortwave receptions.", "SHORTWAVE LISTENER’S LOG HELP", "", "DESCRIPTION:", "The Shortwave Listener’s Log program will log your Shortwave receptions.", "", "FEATURES:", "Logs Date, Time, 12/24 Hour, Local/UTC, Frequency, Station, City, Country or State, Band, and Mode.", "Displays the 4 US time zones, UTC, and a programable World Clock.", "Beeps with ""On/Off"" switch.", "Auto-Selects Proper Band when a Frequency is entered.", "Edit, Save, and Append Logs.", "Print and Print Preview Logs.", "Auto-Saves Log when Exiting.", "", "OPERATION:", "ON LOAD…", "Your previous Log will be loaded if found.", "Your previous Frequencies, Stations, Cities, Countries or States are loaded from the previous Log.", "", "LOGGING A STATION:", "FREQUENCY…", "Enter a Frequency between 30 and 30,000 KHz that you are receiving, select a previous frequency from the Drop-Down, ", "or Single Click a previous log from the Log List. ", "The other controls will become available after Enter or Tab is hit.", "The Band option will auto-set to the correct band with other options available.", "You may now select the Start Button if you would like to start the Log Entry Timer and then continue filling in ", "the rest of the info.", "", "STATION, CITY, COUNTRY or STATE …", "Enter the Station, City, Country or State you are receiving if known.", "You may use the Drop-Downs for previous entries.", "", "BAND, MODE…", "The BAND will set automatically to the correct Meter Band when the frequency is set.", "You may select other options provided by the BAND DropDown.", "", "The MODE will default to AM since Shortwave Broadcasts are in AM mode.", "You may select other options provided by the MODE Drop-Down.", "", "SINPO …", "Set your SINPO report with the individual DropDowns.", "", "NOTE*…", "All Log Settings may be changed during logging.", "The Log List will be appended to the current’s settings when they are changed and finalized when the End Button ", "is selected.", "", "START BUTTON…", "Starts the Log Timer, locks in the Frequency, and Starts a Log Entry.", "", "END BUTTON…", "Ends the current log and fills the End Times in the Log List.", "", "CANCEL BUTTON…", "Cancels anything when available.", "", "LOG LIST CONTROL:", "SINGLE CLICK…", "Single click a Log Entry and the selected Log Entry’s information will be automatically filled in the LOG ENTRY Panel. ", "You can also elect to delete it. You may also elect to delete it once selected by clicking the Delete button or from ", "your keyboard.", "", "DOUBLE CLICK…", "Double Click a Log Entry and the EDIT ENTRY Panel will be displayed with the selected Log Entry’s information.", "", "EDIT ENTRY…", "Edit Log Entry in the EDIT ENTRY Panel.", "", "EDIT SAVE BUTTON…", "Saves your changes when your finished editing.", "", "DELETE BUTTON…", "Deletes the Selected entry from the Log List.", "", "CANCEL BUTTON…", "Cancels your editing.", "", "OTHER BUTTONS:", "12/24 HOUR…", "Toggles all times between 12-Hour and 24-Hour format.", "", "LOCAL/UTC…", "Toggles all times between Local and UTC format.", "", "BEEPS…", "Toggle Beeps On/Off.", "", "PRINT…", "Prints the Log.", "", "PREVIEW…", "Previews Log the before printing.", "", "SAVE…", "Saves/Appends the Log. ", "A file called SWLlog.txt will be saved to your Documents Folder. ", "Frequencies, Stations, City, and Country/State will load from this file. ", "Logs will be saved automatically when Exiting.", "", "", "OTHER:", "WORLD TIME…", "Selects a Time Zone from Drop-Down for the World Clock.", "FEATURES:", "Logs Date, Time, 12/24 Hour, Local/UTC, Frequency, Station, City, Country or State, Band, and Mode.", "Displays the 4 US time zones, UTC, and a programable World Clock.", "Beeps with ""On/Off"" switch.", "Auto-Selects Proper Band when a Frequency is entered.", "Edit, Save, and Append Logs.", "Print and Print Preview Logs.", "Auto-Saves Log when Exiting.", "", "OPERATION:", "ON LOAD…", "Your previous Log will be loaded if found.", "Your previous Frequencies, Stations, Cities, Countries or States are loaded from the previous Log.", "", "LOGGING A STATION:", "FREQUENCY…", "Enter a Frequency between 30 and 30,000 KHz that you are receiving, select a previous frequency from the Drop-Down, ", "or Single Click a previous log from the Log List. ", "The other controls will become available after Enter or Tab is hit.", "The Band option will auto-set to the correct band with other options available.", "You may now select the Start Button if you would like to start the Log Entry Timer and then continue filling in ", "the rest of the info.", "", "STATION, CITY, COUNTRY or STATE …", "Enter the Station, City, Country or State you are receiving if known.", "You may use the DropDowns for previous entries.", "", "BAND, MODE…", "The BAND will set automatically to the correct Meter Band when the frequency is set.", "You may select other options provided by the BAND DropDown.", "", "The MODE will default to AM since Shortwave Broadcasts are in AM mode.", "You may select other options provided by the MODE DropDown.", "", "SINPO …", "Set your SINPO report with the individual DropDowns.", "", "NOTE*…", "All Log Settings may be changed during logging.", "The Log List will be appended to the current’s settings when they are changed and finalized when the End Button ", "is selected.", "", "START BUTTON…", "Starts the Log Timer, locks in the Frequency, and Starts a Log Entry.", "", "END BUTTON…", "Ends the current log and fills the End Times in the Log List.", "", "CANCEL BUTTON…", "Cancels anything when available.", "", "LOG LIST CONTROL:", "SINGLE CLICK…", "Single click a Log Entry and the selected Log Entry’s information will be automatically filled in the LOG ENTRY Panel. ", "You can also elect to delete it. You may also elect to delete it once selected by clicking the Delete button or from ", "your keyboard.", "", "DOUBLE CLICK…", "Double Click a Log Entry and the EDIT ENTRY Panel will be displayed with the selected Log Entry’s information.", "", "EDIT ENTRY…", "Edit Log Entry in the EDIT ENTRY Panel.", "", "EDIT SAVE BUTTON…", "Saves your changes when your finished editing.", "", "DELETE BUTTON…", "Deletes the Selected entry from the Log List.", "", "CANCEL BUTTON…", "Cancels your editing.", "", "OTHER BUTTONS:", "12/24 HOUR…", "Toggles all times between 12-Hour and 24-Hour format.", "", "LOCAL/UTC…", "Toggles all times between Local and UTC format.", "", "BEEPS…", "Toggle Beeps On/Off.", "", "PRINT…", "Prints the Log.", "", "PREVIEW…", "Previews Log the before printing.", "", "SAVE…", "Saves/Appends the Log. ", "A file called SWLlog.txt will be saved to the C:\KB3SWWlogs\ Folder. ", "Frequencies, Stations, City, and Country/State will load from this file. ", "", "", "OTHER:", "WORLD TIME…", "Selects a Time Zone from DropDown for the World Clock."})
        Me.lbxSWLog.Location = New System.Drawing.Point(23, 255)
        Me.lbxSWLog.Margin = New System.Windows.Forms.Padding(4)
        Me.lbxSWLog.Name = "lbxSWLog"
        Me.lbxSWLog.Size = New System.Drawing.Size(716, 388)
        Me.lbxSWLog.TabIndex = 4
        Me.lbxSWLog.Visible = False
        '
        'lbxMegaClock
        '
        Me.lbxMegaClock.BackColor = System.Drawing.SystemColors.Window
        Me.lbxMegaClock.FormattingEnabled = True
        Me.lbxMegaClock.ItemHeight = 16
        Me.lbxMegaClock.Items.AddRange(New Object() {"MEGA-CLOCK", "", "DESCRIPTION:", "A clock with a huge display displaying Local, UTC and the other 3 time zones.", "", "OPERATION:", "Click 12/24 HOUR to toggle between 12 and 24 Hour mode."})
        Me.lbxMegaClock.Location = New System.Drawing.Point(23, 255)
        Me.lbxMegaClock.Margin = New System.Windows.Forms.Padding(4)
        Me.lbxMegaClock.Name = "lbxMegaClock"
        Me.lbxMegaClock.Size = New System.Drawing.Size(716, 388)
        Me.lbxMegaClock.TabIndex = 6
        Me.lbxMegaClock.Visible = False
        '
        'lbxDXers
        '
        Me.lbxDXers.BackColor = System.Drawing.SystemColors.Window
        Me.lbxDXers.FormattingEnabled = True
        Me.lbxDXers.ItemHeight = 16
        Me.lbxDXers.Items.AddRange(New Object() {"DXER’S CLOCK", "", "DESCRIPTION:", "A clock that displays your Local, UTC, and 15 other time zones.", "The 15 other time zones can be set to various parts of the world.", "Displays UTC time differential.", "", "OPERATION:", "Select a Clock from the Dropdown List.", "Select a Time Zone from the Dropdown List.", "Click CHANGE to change the Selected Clock to the Selected Time Zone."})
        Me.lbxDXers.Location = New System.Drawing.Point(23, 255)
        Me.lbxDXers.Margin = New System.Windows.Forms.Padding(4)
        Me.lbxDXers.Name = "lbxDXers"
        Me.lbxDXers.Size = New System.Drawing.Size(716, 388)
        Me.lbxDXers.TabIndex = 8
        Me.lbxDXers.Visible = False
        '
        'lbxStopWatch
        '
        Me.lbxStopWatch.BackColor = System.Drawing.SystemColors.Window
        Me.lbxStopWatch.FormattingEnabled = True
        Me.lbxStopWatch.ItemHeight = 16
        Me.lbxStopWatch.Items.AddRange(New Object() {"STOPWATCH HELP", "", "DESCRIPTION:", "A Stopwatch that logs Stop and Split Times in two panels.", "", "FEATURES:", "Stop and Split time up to 100 Hours down to the Thousandth of a Second.", "Has extra panels to hold a Temporary Copy of the ""Current Times"".", "SAVE, PRINT, PRINT PREVIEW options.", "", "OPERATION:", "START BUTTON…", "Starts the Timer.", "", "STOP BUTTON …", "Stops the timer and logs the time in the STOP TIMES panel.", "If the time was ""Split"", it also logs the time in Red with an Underscore in the SPLIT TIMES panel.", "All Stop Times are in Red.", "", "SPLIT BUTTON …", "Splits the time while displaying a large ""Last Split Time"" below the Running time.", "Split times will be logged in the SPLIT TIMES panel.", "All Split Times are displayed in Yellow.", "", "RESET BUTTON …", "Resets to Zero.", "", "STOP OPTIONS…", "CLEAR… Clears ""Stop Times"" panel.", "COPY… Copies ""Current Times"" Stop Times to ""Copied Times"" panel.", "SAVE… Saves ""Current Times"" Stop Times.", "", "SPLIT OPTIONS…", "CLEAR… Clears ""Split Times"" panel.", "COPY… Copies ""Current Times"" Split Times to ""Copied Times"" panel.", "SAVE… Saves ""Current Times"" Split Times.", "", "ALL OPTIONS…", "CLEAR… Clears EVERYTHING, resets Timer.", "COPY… Copies ""Current Times"" Stop Times and Split Times to ""Copied Times"" panel.", "SAVE… Save ""Current Times"" Stop Times and Split Times.", "", "PRINT OPTIONS…", "PREVIEW…Print Preview of ""Current Times"".", "PRINT… Print ""Current Times""."})
        Me.lbxStopWatch.Location = New System.Drawing.Point(23, 255)
        Me.lbxStopWatch.Margin = New System.Windows.Forms.Padding(4)
        Me.lbxStopWatch.Name = "lbxStopWatch"
        Me.lbxStopWatch.Size = New System.Drawing.Size(716, 388)
        Me.lbxStopWatch.TabIndex = 10
        Me.lbxStopWatch.Visible = False
        '
        'lbxCountDown
        '
        Me.lbxCountDown.BackColor = System.Drawing.SystemColors.Window
        Me.lbxCountDown.FormattingEnabled = True
        Me.lbxCountDown.ItemHeight = 16
        Me.lbxCountDown.Items.AddRange(New Object() {"COUNTDOWN TIMER", "", "DESCRIPTION:", "Countdown Timer with a maximum time limit of 99:59:59.", "", "OPERATION:", "Input desired time into the Hours, Minutes, and Seconds fields.", "Select START, STOP, PAUSE, RESET, CLEAR."})
        Me.lbxCountDown.Location = New System.Drawing.Point(23, 255)
        Me.lbxCountDown.Margin = New System.Windows.Forms.Padding(4)
        Me.lbxCountDown.Name = "lbxCountDown"
        Me.lbxCountDown.Size = New System.Drawing.Size(716, 388)
        Me.lbxCountDown.TabIndex = 12
        Me.lbxCountDown.Visible = False
        '
        'lbxInfo
        '
        Me.lbxInfo.BackColor = System.Drawing.SystemColors.Window
        Me.lbxInfo.FormattingEnabled = True
        Me.lbxInfo.ItemHeight = 16
        Me.lbxInfo.Items.AddRange(New Object() {"RALLAVO LOG CLOCK 2023", "PROGRAM INFORMATION", "", "Check for updates at…", "https:/station.homepage.example", "", "If you have any Questions, Comments, Something I missed that should be added, or any Programming errors… ", "Please send me an Email at…", "", "Pat Example", "operator@homepage.example", "", "Cup-Of-Coffee info is at the bottom of this page.", "Thank You for your interest in the RALLAVO Log Clock 2023 program!", "", "VERSION UPDATE HISTORY…", "", "05/31/23", "Version 5.1.1.1 Released…", "Updated Help Files.", "Removed some confirmation boxes.", "Auto-Saves when Exiting.", "Added Update Button to take you to my web page so you can check your version against the latest version.", "Auto-Removes old Version and replaces with New Version when installing.", "Log Files now saved in a folder called KB3SWWlogs on your C: drive.", "*Any old logs can be moved from your Documents folder to the KB3SWWlogs folder. ", "", "04/22/23", "Version 4.0.0.0 Released…", "Added Shortwave Listener's Log.", "Updated Help Files.", "Added Shortwave Listening Tips to the Help Files.", "Added Cup-Of-Coffee to Program Information.", "", "03/10/23", "Version 3.0.0.0 Released…", "Added the Title Bar to each program with Minimum and Close buttons and Movable.", "Cleaned up and Sorted code.", "Enlarged Mega Clock.", "Added Program Info button to Help.", "Updated Help files.", "", "03/09/23", "Version 2.0.0.0 Released…", "Added 12/24 Hour settings to the DXer's Clock.", "Added an Hourly Chime On/Off to the Mega-Clock.", "Added the Version Number to the bottom of the Startup Options.", "", "03/06/23", "Version 1.0.0.0…", "Deployed", "", "CUP-OF-COFFEE…", "If you find this program useful in your daily loggings and want to buy me a cup of coffee, feel free to shove ", "a couple of dollars in an envelope and send it to:", "", "Pat Example", "RALLAVO", "100 Sample Rd.", "Anytown, ST 00000"})
        Me.lbxInfo.Location = New System.Drawing.Point(23, 255)
        Me.lbxInfo.Margin = New System.Windows.Forms.Padding(4)
        Me.lbxInfo.Name = "lbxInfo"
        Me.lbxInfo.Size = New System.Drawing.Size(716, 388)
        Me.lbxInfo.TabIndex = 14
        Me.lbxInfo.Visible = False
        '
        'lbxSWLtips
        '
        Me.lbxSWLtips.BackColor = System.Drawing.SystemColors.Window
        Me.lbxSWLtips.FormattingEnabled = True
        Me.lbxSWLtips.ItemHeight = 16
        Me.lbxSWLtips.Items.AddRange(New Object() {"SHORTWAVE LISTENING TIPS", "", "SOME BASICS…", "Shortwave Radio is International Radio Stations from around the world between 3-30 MHz or 3000-30,000 KHz. This ", "program logs in KHz. Shortwave Listener’s (SWL) often DX (Distant Transmissions) on down through the Mediumwave, ", "your AM radio stations between ~500-1700 KHz. and the Longwave Bands, 3-300 KHz. ", "", "Many Shortwave stations are government run with some broadcasting actual news and some pumping out their ", "propaganda. It’s not too difficult to figure out which is which most of the time. You’ll also find Music, lots of Religious ", "programming, and local things from the station you’re listening to. A lot of programs are in other languages ", "so it’s a challenge finding English broadcasts. ", "", "There’re also many other stations broadcasting throughout these frequencies. You’ll find Amateur Radio Operators ", "(HAMs), International Aircraft, Citizen Band Radio (CB), Military, Illegal Pirates, Time, Weather, and Clandestine ", "Radio station. There’s plenty of Digital Transmissions like CW (Morse Code), RTTY, FAX, and SSTV (Slow-Scan TV) too.", "", "Shortwave signals bounce off the atmospheres unlike FM signals which the antennas have to be in the ""Line of Sight"" of ", "each other. The atmosphere absorbs some signals and reflect others depending on the Time of Day, ", "Seasons, Weather, and various other factors. The best time for ""DXing"" are when both the transmitting and receiving ", "stations are in Sunrise and Sunset. Sometimes you may receive the same station twice with a slight delay or echo. ", "This is caused by the transmitted signals going around the world in opposite directions. One path usually has a longer ", "route to get to your antenna. This gives you an echo.", "", "A ""Rule-of-Thumb"" for HAMs is they broadcast on LSB (Lower-Side Band) below 10 MHz and USB (Upper-Side Band) ", "above 10 MHz. Some will be in AM. Most other transmission will be USB but could be anything! If you hear a lot of ", "Whistles and Beeps it’s probably Digital. You can use a program called FLDigi and try to translate it. ", "", "It will even translate CW for you if you’re curious what they’re saying. Some HAM ""Bands"" overlap with Shortwave ", """Bands"". The ""BANDS"" setting will always default to the SW Band and the HAM Band, designated by an ""H"" in the", "Drop-Down will be available in the Drop-Down. ", "", "Solar Weather from our Sun like Solar Flares, CMEs, etc. can cause major problems for the SWL. The atmosphere ", "becomes charged and will absorb almost every signal bouncing off of it. It can even interfere with TV, Cell Phone, ", "anything!", "", "You can pick up a Shortwave Radio for a few dollars or use one on-line.  See Helpful Links at the bottom.", "There are older Analog ones, Digital ones, and Software-Defined Radios (SDRs). ", "SDRs hooks up to your computer and usually doesn’t have any knobs or buttons. They are controlled by Software. ", "SDRs are basically a TV Dongle with all the frequencies opened up instead of just the TV frequencies.", "", "If you have the room outside, you can make a Long-Wire antenna for a few dollars too.", "", "There’s plenty more info out there on the web about the exciting world of Shortwave Listening!", "", "SOME TECHICNAL JARGON…", "What are Meter Bands?", "Bands are divided by the Meter Length of the Radio transmission. Radio transmissions are optimized when the ", "Transmitter and Receiver Antennas are the proper length. Damage to the transmitter can happen if the antenna ", "isn’t correctly matched to the right size antenna. Bands are spread a little higher and a little lower than the center ", "frequency.", "", "How do you know the length?", "You have to do a little math to figure the correct length of an antenna. Radio transmissions travel at roughly ", "300,000,000 meter per second. That’s about the same speed as light! You need to divide that by the frequency in ", "Hertz. To find the length of an antenna the formula is: 300,000,000/Hz. Here’s an example for WWV on 10 MHz. ", "Using our formula: 300,000,000/10,000,000, we have an answer of 30 Meters. That is ", "the optimum length of the antenna to transmit and receive on 10MHz. That’s almost 100’ long so various antennas ", "will come in a fractional size like ¼ and ½ waves to reduce the size. And the Lower the frequency you go, the longer ", "the antenna will be. The height of the antenna is optimum at the same length. But a lot of time that is impossible ", "so again the ¼ and ½ calculations will work best.", "", "The good news is for SWL is length and height aren’t too, too critical. But the closer your antenna length is or a ", "fractional length to the frequency you are tuning, the better! If you have a portable you may actually get a better ", "reception if you shorten the antenna on the radio. ""Outside and Inside"" random length antennas can be very effective. ", "There are some lengths you need to avoid because they’re in the Dead-Zone of the fractional of the frequencies. ", "Another thing to keep in mind is if a transmitter isn’t properly set up it can broadcast on those ¼ and ½ wave length. ", "So, you may pick someone up on 7 MHz that is actually transmitting on 28 MHz!", "", "GENERAL TIPS…", "Stations tend to change their frequency around Spring and Fall to better target their audience.", "", "There may be more than one station broadcasting on the same frequency.", "", "The 31-, 41-, and 49-Meter Bands seems to be the most active but that can change with conditions.", "", "Lower frequencies are generally better at night and Higher one during the day.", "", "If nothing is coming in try back in an hour or two because there could be a big difference in reception.", "", "Most stations won’t be in English and they aren’t on 24/7. Stations will only broadcast English at certain times of ", "the day and frequencies trying to target their English audience. It cost Boo-Coo Bucks to run these stations with", "up to 500,000 Watts of power! That’s why the old powerhouses back in the day like, VOA, BBC, and other shutdown ", "their large transmitters and built smaller, local ones in the targeted area.", "", "HELPFUL LINKS…", "", "Schedules…", "https://www.short-wave.info", "This is my go-to site to try and figure out who I might be listening to if I can’t catch their Station ID.", "https://www.shortwaveschedule.com/index.php?now", "My back-up go-to site for IDing stations.", "", "SDR (Software Defined Radios) …", "I have a few On-Line Receivers on my webpage at https://station.homepage.example under the Shortwave Section.", "You’ll have to slide the Shortwave panel to access them.", "", "Here's a very good SDR site you can play around on. KIWI SDRs are very popular because they can have more than", "one operator controlling them. A lot will default to LSB, just switch it to AM and start tuning.", "https://receiver.example/KiwiSDR/#", "", "Pretty much everything you need to know about SDR’s can be found on https://rtl-sdr.com.", "", "Good Luck and Happy DXing!"})
        Me.lbxSWLtips.Location = New System.Drawing.Point(23, 255)
        Me.lbxSWLtips.Margin = New System.Windows.Forms.Padding(4)
        Me.lbxSWLtips.Name = "lbxSWLtips"
        Me.lbxSWLtips.Size = New System.Drawing.Size(716, 388)
        Me.lbxSWLtips.TabIndex = 16
        Me.lbxSWLtips.Visible = False
        '
        'lbxDisclaimer
        '
        Me.lbxDisclaimer.BackColor = System.Drawing.SystemColors.Window
        Me.lbxDisclaimer.FormattingEnabled = True
        Me.lbxDisclaimer.ItemHeight = 16
        Me.lbxDisclaimer.Items.AddRange(New Object() {"RALLAVO Log Clock 20233 Disclaimer...", "", "This SOFTWARE PRODUCT is provided by THE PROVIDER ""as is"" and ""with all faults."" THE PROVIDER makes no ", "representations or warranties of any kind concerning the safety, suitability, lack of viruses, inaccuracies, typographical ", "errors, or other harmful components of this SOFTWARE PRODUCT. ", "", "There are inherent dangers in the use of any software, and you are solely responsible for determining whether this ", "SOFTWARE PRODUCT is compatible with your equipment and other software installed on your equipment. You are also ", "solely responsible for the protection of your equipment and backup of your data, and THE PROVIDER will not be liable ", "for any damages you may suffer in connection with using, modifying, or distributing this SOFTWARE PRODUCT."})
        Me.lbxDisclaimer.Location = New System.Drawing.Point(23, 255)
        Me.lbxDisclaimer.Margin = New System.Windows.Forms.Padding(4)
        Me.lbxDisclaimer.Name = "lbxDisclaimer"
        Me.lbxDisclaimer.Size = New System.Drawing.Size(716, 388)
        Me.lbxDisclaimer.TabIndex = 103
        Me.lbxDisclaimer.Visible = False
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblVersion.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.ForeColor = System.Drawing.Color.White
        Me.lblVersion.Location = New System.Drawing.Point(19, 653)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(79, 19)
        Me.lblVersion.TabIndex = 106
        Me.lblVersion.Text = "lblVersion"
        '
        'formZenriliaHelp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(763, 707)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.grpHelpButtons)
        Me.Controls.Add(Me.butClose)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbxInfo)
        Me.Controls.Add(Me.lbxDisclaimer)
        Me.Controls.Add(Me.lbxSWLtips)
        Me.Controls.Add(Me.lbxSWLog)
        Me.Controls.Add(Me.lbxStationLog)
        Me.Controls.Add(Me.lbxMegaClock)
        Me.Controls.Add(Me.lbxDXers)
        Me.Controls.Add(Me.lbxStopWatch)
        Me.Controls.Add(Me.lbxCountDown)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "formZenriliaHelp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RALLAVO Log Clock Help"
        Me.grpHelpButtons.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lbxStationLog As ListBox
    Friend WithEvents butClose As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents butStationLog As Button
    Friend WithEvents butSWLog As Button
    Friend WithEvents butMegaClock As Button
    Friend WithEvents butDXers As Button
    Friend WithEvents butStopWatch As Button
    Friend WithEvents butCountDown As Button
    Friend WithEvents grpHelpButtons As GroupBox
    Friend WithEvents lbxSWLog As ListBox
    Friend WithEvents lbxMegaClock As ListBox
    Friend WithEvents lbxDXers As ListBox
    Friend WithEvents lbxStopWatch As ListBox
    Friend WithEvents lbxCountDown As ListBox
    Friend WithEvents ButInfo As Button
    Friend WithEvents lbxInfo As ListBox
    Friend WithEvents butSWLTips As Button
    Friend WithEvents lbxSWLtips As ListBox
    Friend WithEvents lbxDisclaimer As ListBox
    Friend WithEvents ButDisclaimer As Button
    Friend WithEvents lblVersion As Label
    Friend WithEvents butUpdates As Button
End Class

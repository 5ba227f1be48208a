' Windows Forms window for a shortwave listening log, holding the controls for entering and
' editing a log entry (frequency, station, city, country, band, mode and five signal-report
' labels) plus form-level state. The time-zone snapshot, settings flags, log-file path and the
' current and previous entry values are all fields shared by the form's handlers. Field
' initializers run when an instance is created, before the constructor builds the controls, and
' Dispose releases the designer container before the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class swlog
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cbxEditMode As ComboBox
    Friend WithEvents cbxEditBand As ComboBox
    Friend WithEvents grpEditCS As GroupBox
    Friend WithEvents grpEditFS As GroupBox
    Friend WithEvents tbxEditFreq As TextBox
    Friend WithEvents butEditSave As Button
    Friend WithEvents tbxEditStation As TextBox
    Friend WithEvents tbxEditCountry As TextBox
    Friend WithEvents tbxEditCity As TextBox
    Friend WithEvents butEnterFreq As Button
    Friend WithEvents butEntryCancel As Button
    Friend WithEvents lblEntryO As Label
    Friend WithEvents lblEntryP As Label
    Friend WithEvents lblEntryN As Label
    Friend WithEvents lblEntryI As Label
    Friend WithEvents lblEntryS As Label
    Friend WithEvents lblEntryMode As Label
    Friend WithEvents lblEntryBand As Label
    Friend WithEvents lblEntryCountry As Label
    Friend WithEvents lblEntryCity As Label
    Friend WithEvents lblEntryStatons As Label
    Friend WithEvents butEntryDelete As Button

    ''' <summary>
    ''' These four values are captured once at instance creation and stay fixed until something
    ''' reassigns them, so they can drift from the real clock on a long-running form.
    ''' </summary>
    Dim grabLocalZone4 As TimeZoneInfo = TimeZoneInfo.Local
    Dim LocalNow4 As DateTime = DateTime.Now
    Dim utcNow4 As DateTime = DateTime.UtcNow
    Dim ctz4 As TimeZone = TimeZone.CurrentTimeZone
    ''' <summary>
    ''' dls4 is also read at creation; the clock tick reads it again only at 2:00:00 AM.
    ''' </summary>
    Dim dls4 As Boolean = ctz4.IsDaylightSavingTime(DateAndTime.Now)
    ''' <summary>
    ''' Copied from My.Settings at creation, so a later change to the saved setting does not reach
    ''' this form until these fields are reassigned.
    ''' </summary>
    Dim bln12OnSWL As Boolean = My.Settings.bln12OnSWL
    Dim blnLocalOnSWL As Boolean = My.Settings.blnLocalOnSWL
    Dim OffSetInt As Integer
    Dim OffSetStr As String
    Dim ZoneStr As String
    Dim intOffSet As Integer
    Dim strUtcDiff As String
    Dim strSwlTZ As String
    Dim EasternStandDayStr As String
    Dim MountainStandDayStr As String
    Dim CentralStandDayStr As String
    Dim PacificStandDayStr As String
    ''' <summary>
    ''' The bound 16 gives 17 slots, indexes 0 through 16.
    ''' </summary>
    Dim LogInfo(16) As String
    Dim swlSinpo As String
    Dim swlFreq As String = "30"
    Dim swlStation As String
    Dim swlCity As String
    Dim swlCountry As String
    Dim swlBand As String
    Dim swlMode As String
    Dim strLDate As String
    Dim strL12Start As String
    Dim strL12End As String
    Dim strL24Start As String
    Dim strL24End As String
    Dim strUDate As String
    Dim strU12Start As String
    Dim strU12End As String
    Dim strU24Start As String
    Dim strU24End As String

    Dim blnRunning As Boolean = False
    Dim dtNow As DateTime
    Dim strRunTime As DateTime
    Dim SWLdifference As TimeSpan
    Dim blnBeepsSWL As Boolean = My.Settings.blnBeepsSWL
    Dim strInfo As String
    ''' <summary>
    ''' The full path repeats the folder and file name as separate literals, so changing foldSwl or
    ''' strSWLfilename means changing this path to match.
    ''' </summary>
    Dim foldSwl As String = "C:\KB3SWWlogs\"
    Dim strSWLlogPath As String = "C:\KB3SWWlogs\SWLlog.txt"
    Dim blnSWLpast As Boolean = False
    ''' <summary>
    ''' Declared without As, so as a class field its type is Object rather than an inferred String.
    ''' </summary>
    Dim strSWLfilename = "SWLlog.txt"
    Dim intLogCount As Integer = 0
    Dim intDigCount As Integer = 0
    Dim strNumber As String = ""
    Dim arrNumber() As String
    Dim truncNumber As String = ""
    Dim intStartCount As Integer = 0
    Dim intPrintRow As Integer 'first log row of the page being printed
    ''' <summary>
    ''' The previous-value fields start empty except oldFreq, which starts at "30" to equal swlFreq
    ''' before any entry is made.
    ''' </summary>
    Dim oldFreq As String = "30"
    Dim oldStation As String = ""
    Dim oldCity As String = ""
    Dim oldCountry As String = ""
    Dim oldBand As String = ""
    Dim oldMode As String = ""
    Dim oldS As String = ""
    Dim oldI As String = ""
    Dim oldN As String = ""
    Dim oldP As String = ""
    Dim oldO As String = ""
    Private ofd2 As OpenFileDialog = New OpenFileDialog

    ''' <summary>
    ''' Field initializers have already run at this point, so the time and settings fields are set
    ''' before InitializeComponent creates the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the container throws; the
        ' Nothing check covers a form whose container was never created.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class

Option Strict On
Option Explicit On

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "17.0.0.0"),
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
        Private Shared Sub AutoSaveSettings(sender As Global.System.Object, e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub
#End If
#End Region

        Public Shared ReadOnly Property [Default]() As MySettings
            Get

#If _MyType = "WindowsForms" Then
                If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("HAM")>
        Public Property csname() As String
            Get
                Return CType(Me("csname"), String)
            End Get
            Set
                Me("csname") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property blnCSHamOn() As Boolean
            Get
                Return CType(Me("blnCSHamOn"), Boolean)
            End Get
            Set
                Me("blnCSHamOn") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("HAM_Station_ID_Log")>
        Public Property csFileLog() As String
            Get
                Return CType(Me("csFileLog"), String)
            End Get
            Set
                Me("csFileLog") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("C:\KB3SWWlogs\HAM_Station_ID_Log.txt")>
        Public Property strPathFileName() As String
            Get
                Return CType(Me("strPathFileName"), String)
            End Get
            Set
                Me("strPathFileName") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("12-HR LOCAL")>
        Public Property strPSIDtxt() As String
            Get
                Return CType(Me("strPSIDtxt"), String)
            End Get
            Set
                Me("strPSIDtxt") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property blnPreviousLog() As Boolean
            Get
                Return CType(Me("blnPreviousLog"), Boolean)
            End Get
            Set
                Me("blnPreviousLog") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property bln12HrOn() As Boolean
            Get
                Return CType(Me("bln12HrOn"), Boolean)
            End Get
            Set
                Me("bln12HrOn") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property blnLogLocal() As Boolean
            Get
                Return CType(Me("blnLogLocal"), Boolean)
            End Get
            Set
                Me("blnLogLocal") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property blnSoundOn() As Boolean
            Get
                Return CType(Me("blnSoundOn"), Boolean)
            End Get
            Set
                Me("blnSoundOn") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property blnVoiceOn() As Boolean
            Get
                Return CType(Me("blnVoiceOn"), Boolean)
            End Get
            Set
                Me("blnVoiceOn") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property blnBeepsOn() As Boolean
            Get
                Return CType(Me("blnBeepsOn"), Boolean)
            End Get
            Set
                Me("blnBeepsOn") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property blnMorseOn() As Boolean
            Get
                Return CType(Me("blnMorseOn"), Boolean)
            End Get
            Set
                Me("blnMorseOn") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property blnFCCbut() As Boolean
            Get
                Return CType(Me("blnFCCbut"), Boolean)
            End Get
            Set
                Me("blnFCCbut") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("SSB")>
        Public Property strMode() As String
            Get
                Return CType(Me("strMode"), String)
            End Get
            Set
                Me("strMode") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("160")>
        Public Property strBand() As String
            Get
                Return CType(Me("strBand"), String)
            End Get
            Set
                Me("strBand") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property dbiFreq() As Double
            Get
                Return CType(Me("dbiFreq"), Double)
            End Get
            Set
                Me("dbiFreq") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property bln12OnSWL() As Boolean
            Get
                Return CType(Me("bln12OnSWL"), Boolean)
            End Get
            Set
                Me("bln12OnSWL") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property blnLocalOnSWL() As Boolean
            Get
                Return CType(Me("blnLocalOnSWL"), Boolean)
            End Get
            Set
                Me("blnLocalOnSWL") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property blnBeepsSWL() As Boolean
            Get
                Return CType(Me("blnBeepsSWL"), Boolean)
            End Get
            Set
                Me("blnBeepsSWL") = Value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("https://data.fcc.gov/api/license-view/basicSearch/getLicenses?searchValue=")>
        Public ReadOnly Property strFccURL() As String
            Get
                Return CType(Me("strFccURL"), String)
            End Get
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>
        Friend ReadOnly Property Settings() As Global.RALLAVO.My.MySettings
            Get
                Return Global.RALLAVO.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

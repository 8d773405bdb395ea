Option Strict On
Option Explicit On


Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "17.10.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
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

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ZadnjaMapa() As String
            Get
                Return CType(Me("ZadnjaMapa"), String)
            End Get
            Set(ByVal value As String)
                Me("ZadnjaMapa") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Pika"), Global.System.Configuration.SettingsDescriptionAttribute("Znak za decimalno ločilo")> _
        Public Property DecimalnoLocilo() As String
            Get
                Return CType(Me("DecimalnoLocilo"), String)
            End Get
            Set(ByVal value As String)
                Me("DecimalnoLocilo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Da")> _
        Public Property KodeUporabnik() As String
            Get
                Return CType(Me("KodeUporabnik"), String)
            End Get
            Set(ByVal value As String)
                Me("KodeUporabnik") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Datoteka() As String
            Get
                Return CType(Me("Datoteka"), String)
            End Get
            Set(ByVal value As String)
                Me("Datoteka") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Stolpci() As Integer
            Get
                Return CType(Me("Stolpci"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Stolpci") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property DatLogfile() As String
            Get
                Return CType(Me("DatLogfile"), String)
            End Get
            Set(ByVal value As String)
                Me("DatLogfile") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MapaShrani() As String
            Get
                Return CType(Me("MapaShrani"), String)
            End Get
            Set(ByVal value As String)
                Me("MapaShrani") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("10")> _
        Public Property KodaQuickSet() As String
            Get
                Return CType(Me("KodaQuickSet"), String)
            End Get
            Set(ByVal value As String)
                Me("KodaQuickSet") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("20")> _
        Public Property KodaSetAzi() As String
            Get
                Return CType(Me("KodaSetAzi"), String)
            End Get
            Set(ByVal value As String)
                Me("KodaSetAzi") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("30")> _
        Public Property KodaResection() As String
            Get
                Return CType(Me("KodaResection"), String)
            End Get
            Set(ByVal value As String)
                Me("KodaResection") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("40")> _
        Public Property KodaFreeStation() As String
            Get
                Return CType(Me("KodaFreeStation"), String)
            End Get
            Set(ByVal value As String)
                Me("KodaFreeStation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("50")> _
        Public Property KodaOriHtTrans() As String
            Get
                Return CType(Me("KodaOriHtTrans"), String)
            End Get
            Set(ByVal value As String)
                Me("KodaOriHtTrans") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("80")> _
        Public Property KodaMeasOri() As String
            Get
                Return CType(Me("KodaMeasOri"), String)
            End Get
            Set(ByVal value As String)
                Me("KodaMeasOri") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("90")> _
        Public Property KodaMeas() As String
            Get
                Return CType(Me("KodaMeas"), String)
            End Get
            Set(ByVal value As String)
                Me("KodaMeas") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("91")> _
        Public Property KodaStake() As String
            Get
                Return CType(Me("KodaStake"), String)
            End Get
            Set(ByVal value As String)
                Me("KodaStake") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("99")> _
        Public Property KodaUserImport() As String
            Get
                Return CType(Me("KodaUserImport"), String)
            End Get
            Set(ByVal value As String)
                Me("KodaUserImport") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property KodaStojisce() As String
            Get
                Return CType(Me("KodaStojisce"), String)
            End Get
            Set(ByVal value As String)
                Me("KodaStojisce") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("2")> _
        Public Property KodaStojisceInfo() As String
            Get
                Return CType(Me("KodaStojisceInfo"), String)
            End Get
            Set(ByVal value As String)
                Me("KodaStojisceInfo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Pisava() As String
            Get
                Return CType(Me("Pisava"), String)
            End Get
            Set(ByVal value As String)
                Me("Pisava") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PisavaVelikost() As Integer
            Get
                Return CType(Me("PisavaVelikost"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("PisavaVelikost") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("3")> _
        Public Property KodaStojisceOri() As String
            Get
                Return CType(Me("KodaStojisceOri"), String)
            End Get
            Set(ByVal value As String)
                Me("KodaStojisceOri") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Virtualna Kartica")> _
        Public Property Projekt() As String
            Get
                Return CType(Me("Projekt"), String)
            End Get
            Set(ByVal value As String)
                Me("Projekt") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Virtualna Kartica\GSI")> _
        Public Property ProjektMapa() As String
            Get
                Return CType(Me("ProjektMapa"), String)
            End Get
            Set(ByVal value As String)
                Me("ProjektMapa") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("https://updates.example/tps1100-convert")> _
        Public Property PosodobitevNaslov() As String
            Get
                Return CType(Me("PosodobitevNaslov"), String)
            End Get
            Set(ByVal value As String)
                Me("PosodobitevNaslov") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.TPS1100_Convert.My.MySettings
            Get
                Return Global.TPS1100_Convert.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

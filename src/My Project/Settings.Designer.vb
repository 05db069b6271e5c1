Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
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

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property AutoUpdate() As Boolean
            Get
                Return CType(Me("AutoUpdate"), Boolean)
            End Get
            Set
                Me("AutoUpdate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property FormCloseCheck() As Boolean
            Get
                Return CType(Me("FormCloseCheck"), Boolean)
            End Get
            Set
                Me("FormCloseCheck") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property LocalPfad_Check() As Boolean
            Get
                Return CType(Me("LocalPfad_Check"), Boolean)
            End Get
            Set
                Me("LocalPfad_Check") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property SetRechner() As Boolean
            Get
                Return CType(Me("SetRechner"), Boolean)
            End Get
            Set
                Me("SetRechner") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property SetWinRechner() As Boolean
            Get
                Return CType(Me("SetWinRechner"), Boolean)
            End Get
            Set
                Me("SetWinRechner") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Startfeld_Netto() As Boolean
            Get
                Return CType(Me("Startfeld_Netto"), Boolean)
            End Get
            Set
                Me("Startfeld_Netto") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Startfeld_Brutto() As Boolean
            Get
                Return CType(Me("Startfeld_Brutto"), Boolean)
            End Get
            Set
                Me("Startfeld_Brutto") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Upgraded() As Boolean
            Get
                Return CType(Me("Upgraded"), Boolean)
            End Get
            Set
                Me("Upgraded") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property VorderCheck() As Boolean
            Get
                Return CType(Me("VorderCheck"), Boolean)
            End Get
            Set
                Me("VorderCheck") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property VorderCheckKlein() As Boolean
            Get
                Return CType(Me("VorderCheckKlein"), Boolean)
            End Get
            Set
                Me("VorderCheckKlein") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property FormStyle() As Integer
            Get
                Return CType(Me("FormStyle"), Integer)
            End Get
            Set
                Me("FormStyle") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Gruppe1Farbe() As Integer
            Get
                Return CType(Me("Gruppe1Farbe"), Integer)
            End Get
            Set
                Me("Gruppe1Farbe") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Gruppe2Farbe() As Integer
            Get
                Return CType(Me("Gruppe2Farbe"), Integer)
            End Get
            Set
                Me("Gruppe2Farbe") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Gruppe3Farbe() As Integer
            Get
                Return CType(Me("Gruppe3Farbe"), Integer)
            End Get
            Set
                Me("Gruppe3Farbe") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property StartpositionTop() As Integer
            Get
                Return CType(Me("StartpositionTop"), Integer)
            End Get
            Set
                Me("StartpositionTop") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property StartpositionLeft() As Integer
            Get
                Return CType(Me("StartpositionLeft"), Integer)
            End Get
            Set
                Me("StartpositionLeft") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property StartKleinTop() As Integer
            Get
                Return CType(Me("StartKleinTop"), Integer)
            End Get
            Set
                Me("StartKleinTop") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property StartKleinLeft() As Integer
            Get
                Return CType(Me("StartKleinLeft"), Integer)
            End Get
            Set
                Me("StartKleinLeft") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Lizenz() As String
            Get
                Return CType(Me("Lizenz"), String)
            End Get
            Set
                Me("Lizenz") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property LocalPfad_Pfad() As String
            Get
                Return CType(Me("LocalPfad_Pfad"), String)
            End Get
            Set
                Me("LocalPfad_Pfad") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MwStProzent() As String
            Get
                Return CType(Me("MwStProzent"), String)
            End Get
            Set
                Me("MwStProzent") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("|19|7")> _
        Public Property MwSt_Saetze() As String
            Get
                Return CType(Me("MwSt_Saetze"), String)
            End Get
            Set
                Me("MwSt_Saetze") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property NotificationEinstellungen() As String
            Get
                Return CType(Me("NotificationEinstellungen"), String)
            End Get
            Set
                Me("NotificationEinstellungen") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("-16777216")> _
        Public Property ZahlNetto() As String
            Get
                Return CType(Me("ZahlNetto"), String)
            End Get
            Set
                Me("ZahlNetto") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("-47872")> _
        Public Property ZahlMwSt() As String
            Get
                Return CType(Me("ZahlMwSt"), String)
            End Get
            Set
                Me("ZahlMwSt") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("-16777216")> _
        Public Property ZahlBrutto() As String
            Get
                Return CType(Me("ZahlBrutto"), String)
            End Get
            Set
                Me("ZahlBrutto") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.MwSt2017.My.MySettings
            Get
                Return Global.MwSt2017.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

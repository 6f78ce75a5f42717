Option Strict On
Option Explicit On

Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Private Shared addedHandler As Boolean
        Private Shared addedHandlerLockObject As New Object

        'Speichert die Einstellungen beim Beenden, wenn SaveMySettingsOnExit gesetzt ist.
        Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Streckenneigung() As Integer
            Get
                Return CType(Me("Streckenneigung"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Streckenneigung") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Ps_Reduktion() As Integer
            Get
                Return CType(Me("Ps_Reduktion"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Ps_Reduktion") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Daten_ins_TPN_anzeigen() As Boolean
            Get
                Return CType(Me("Daten_ins_TPN_anzeigen"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Daten_ins_TPN_anzeigen") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property Schnellstart() As Boolean
            Get
                Return CType(Me("Schnellstart"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Schnellstart") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property FensterposMerken() As Boolean
            Get
                Return CType(Me("FensterposMerken"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("FensterposMerken") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")> _
        Public Property Mauskoordinaten() As Global.System.Drawing.Point
            Get
                Return CType(Me("Mauskoordinaten"), Global.System.Drawing.Point)
            End Get
            Set(ByVal value As Global.System.Drawing.Point)
                Me("Mauskoordinaten") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Datenbank_Transportgut() As String
            Get
                Return CType(Me("Datenbank_Transportgut"), String)
            End Get
            Set(ByVal value As String)
                Me("Datenbank_Transportgut") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Benutzerpfad() As String
            Get
                Return CType(Me("Benutzerpfad"), String)
            End Get
            Set(ByVal value As String)
                Me("Benutzerpfad") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("1060, 800")> _
        Public Property FensterGröße() As Global.System.Drawing.Size
            Get
                Return CType(Me("FensterGröße"), Global.System.Drawing.Size)
            End Get
            Set(ByVal value As Global.System.Drawing.Size)
                Me("FensterGröße") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property FensterMaximiert() As Boolean
            Get
                Return CType(Me("FensterMaximiert"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("FensterMaximiert") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")> _
        Public Property FensterPos() As Global.System.Drawing.Point
            Get
                Return CType(Me("FensterPos"), Global.System.Drawing.Point)
            End Get
            Set(ByVal value As Global.System.Drawing.Point)
                Me("FensterPos") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?>" & vbCrLf & "<ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"">" & vbCrLf & "  <string />" & vbCrLf & "  <string />" & vbCrLf & "  <string />" & vbCrLf & "  <string />" & vbCrLf & "  <string />" & vbCrLf & "  <string />" & vbCrLf & "</ArrayOfString>")> _
        Public Property SchnellstartNamen() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("SchnellstartNamen"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(ByVal value As Global.System.Collections.Specialized.StringCollection)
                Me("SchnellstartNamen") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("10")> _
        Public Property Zoom() As Integer
            Get
                Return CType(Me("Zoom"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Zoom") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.TalmeRia.My.MySettings
            Get
                Return Global.TalmeRia.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

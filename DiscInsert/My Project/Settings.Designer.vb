Namespace My

    ''' <summary>
    ''' The user's settings, kept per user and saved when the program exits.
    ''' </summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub

        ''' <summary>
        ''' Mono saves a setting that still holds its default value as empty, so each value is assigned again first.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each Setting As Global.System.Configuration.SettingsPropertyValue In Me.PropertyValues
                Setting.PropertyValue = Setting.PropertyValue
            Next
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
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property DefaultDiscDrive() As String
            Get
                Return CType(Me("DefaultDiscDrive"), String)
            End Get
            Set(ByVal value As String)
                Me("DefaultDiscDrive") = value
            End Set
        End Property

        ''' <summary>
        ''' Seconds that the lookup waits for the disc's details before it shows the volume label.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("10")> _
        Public Property LookupTimeout() As Integer
            Get
                Return CType(Me("LookupTimeout"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("LookupTimeout") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property DVDAutoStart() As Boolean
            Get
                Return CType(Me("DVDAutoStart"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("DVDAutoStart") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("30")> _
        Public Property DVDAutoStartSeconds() As Integer
            Get
                Return CType(Me("DVDAutoStartSeconds"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("DVDAutoStartSeconds") = value
            End Set
        End Property

        ''' <summary>
        ''' 0 rips when the countdown ends; any other value plays.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property DVDAutoStartType() As Integer
            Get
                Return CType(Me("DVDAutoStartType"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("DVDAutoStartType") = value
            End Set
        End Property

        ''' <summary>
        ''' The folders to rip to, tried in order.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" />")> _
        Public Property Locations() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Locations"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(ByVal value As Global.System.Collections.Specialized.StringCollection)
                Me("Locations") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property DVDRipperProgram() As String
            Get
                Return CType(Me("DVDRipperProgram"), String)
            End Get
            Set(ByVal value As String)
                Me("DVDRipperProgram") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property DVDRipperParameters() As String
            Get
                Return CType(Me("DVDRipperParameters"), String)
            End Get
            Set(ByVal value As String)
                Me("DVDRipperParameters") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property HideDVDRipper() As Boolean
            Get
                Return CType(Me("HideDVDRipper"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("HideDVDRipper") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property CheckDVDRipperReturnCode() As Boolean
            Get
                Return CType(Me("CheckDVDRipperReturnCode"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CheckDVDRipperReturnCode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property DVDPlayerProgram() As String
            Get
                Return CType(Me("DVDPlayerProgram"), String)
            End Get
            Set(ByVal value As String)
                Me("DVDPlayerProgram") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property DVDPlayerParameters() As String
            Get
                Return CType(Me("DVDPlayerParameters"), String)
            End Get
            Set(ByVal value As String)
                Me("DVDPlayerParameters") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property AmazonAccessKey() As String
            Get
                Return CType(Me("AmazonAccessKey"), String)
            End Get
            Set(ByVal value As String)
                Me("AmazonAccessKey") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property AmazonSecretKey() As String
            Get
                Return CType(Me("AmazonSecretKey"), String)
            End Get
            Set(ByVal value As String)
                Me("AmazonSecretKey") = value
            End Set
        End Property

        ''' <summary>
        ''' The XML namespace of the product web service's replies, for the Version that LoadBoxArt
        ''' asks for.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://webservices.amazon.com/AWSECommerceService/2009-03-31")> _
        Public Property AmazonNamespace() As String
            Get
                Return CType(Me("AmazonNamespace"), String)
            End Get
            Set(ByVal value As String)
                Me("AmazonNamespace") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.DiscInsert.My.MySettings
            Get
                Return Global.DiscInsert.My.MySettings.Default
            End Get
        End Property
    End Module

End Namespace

Namespace My
<Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0")> _
Partial Friend NotInheritable Class MySettings
    Inherits Global.System.Configuration.ApplicationSettingsBase

    ''' <summary>
    ''' Synchronized wraps the single shared instance so concurrent settings access is serialized.
    ''' </summary>
    Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

#Region "My.Settings Otomatik Kaydetme Özelliği"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        ' Save is skipped when the application's SaveMySettingsOnExit option is off.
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
                        ' Checked again inside the lock because another thread may have added the
                        ' handler while this one waited; otherwise Save would run twice at
                        ' shutdown.
                        If Not addedHandler Then
                            ' Attached only on the first read of Default, so settings are saved on
                            ' exit only once something has accessed them.
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
            Return defaultInstance
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8081/")> _
    Public ReadOnly Property ipservis() As String
        Get
            Return CType(Me("ipservis"), String)
        End Get
    End Property

    ''' <summary>The account that kisisel sends the e-mail confirmation code with; it is set only in the config file.</summary>
    <Global.System.Configuration.ApplicationScopedSettingAttribute()> _
    Public ReadOnly Property smtpkullanici() As String
        Get
            Return CType(Me("smtpkullanici"), String)
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute()> _
    Public ReadOnly Property smtpsifre() As String
        Get
            Return CType(Me("smtpsifre"), String)
        End Get
    End Property
End Class
End Namespace
Namespace My
<Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
 Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
Friend Module MySettingsProperty

    <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
    Friend ReadOnly Property Settings() As Global.AlneTec.My.MySettings
        Get
            Return Global.AlneTec.My.MySettings.Default
        End Get
    End Property
End Module
End Namespace

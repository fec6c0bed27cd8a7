' Provides one shared, thread-synchronized settings object and saves it when the application shuts
' down. The Default property registers the shutdown handler once, on first access. The Settings
' module property routes every My.Settings access through Default, so the first use of the
' settings attaches that handler.
Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGene"& _ 
        "rator", "10.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared addedHandler As Boolean
        
        ''' <summary>
        ''' Synchronized wraps the instance so several threads can use it, and the instance is
        ''' created once, when the class is first initialized.
        ''' </summary>
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
        Private Shared addedHandlerLockObject As Object = New Object()
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                ' The outer test skips the lock once the handler is registered. The inner test
                ' stops a thread that waited on the lock from adding the handler a second time,
                ' which would save twice at shutdown.
                If (Not (MySettings.addedHandler)) Then
                    SyncLock (MySettings.addedHandlerLockObject)
                        If (Not (MySettings.addedHandler)) Then
                            AddHandler My.Application.Shutdown, AddressOf MySettings.AutoSaveSettings
                            MySettings.addedHandler = True
                        End If
                    End SyncLock
                End If
                Return MySettings.defaultInstance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Private Shared Sub AutoSaveSettings(ByVal sender As Object, ByVal e As Global.System.EventArgs)
            ' Saving happens only when the application's SaveMySettingsOnExit flag is set;
            ' otherwise this handler writes nothing.
            If (My.Application.SaveMySettingsOnExit = True) Then
                My.Settings.Save()
            End If
        End Sub
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.My.MySettings
            Get
                ' Going through Default rather than the field makes sure the shutdown handler gets
                ' registered.
                Return Global.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

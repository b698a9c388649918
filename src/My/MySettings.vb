' Keeps the program's user settings as typed properties over the .NET application settings store,
' shared through one synchronized instance. Each property reads and writes the base class's
' indexer under its own name, and the value is cast to the declared type. In a Windows Forms
' build, the first read of Default also subscribes to application shutdown, so the settings can be
' saved once on exit.
Option Strict On
Option Explicit On

Namespace My
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "8.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        ''' <summary>
        ''' Synchronized wraps the instance so that concurrent indexer reads and writes are
        ''' serialized. Every caller of Default shares this one object.
        ''' </summary>
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    ''' <summary>
    ''' Set once the Shutdown handler is attached, so repeated reads of Default never subscribe it a
    ''' second time.
    ''' </summary>
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        ' Saving depends on the application-level SaveMySettingsOnExit switch. When it is off,
        ' values changed during the run are lost unless Save is called directly.
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               ' Double-checked locking: the outer test avoids taking the lock on every read. The
               ' inner test stops a second thread that passed the outer test at the same moment
               ' from adding a duplicate handler.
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
        
        ''' <summary>
        ''' When no stored value exists, the settings system converts the text "0" to Integer.
        ''' Because the setting is user-scoped, it can be changed and saved at run time.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property RememberMe() As Integer
            Get
                ' The key must match the property name exactly. CType throws if the stored object
                ' cannot be converted to Integer.
                Return CType(Me("RememberMe"),Integer)
            End Get
            Set
                Me("RememberMe") = value
            End Set
        End Property
        
        ''' <summary>
        ''' The default is the literal text "none", not Nothing or an empty string, so a check for
        ''' an unsaved value must compare against that text.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("none")>  _
        Public Property SavedPass() As String
            Get
                Return CType(Me("SavedPass"),String)
            End Get
            Set
                Me("SavedPass") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SavedRadioStatus() As Integer
            Get
                Return CType(Me("SavedRadioStatus"),Integer)
            End Get
            Set
                Me("SavedRadioStatus") = value
            End Set
        End Property
        
        ''' <summary>
        ''' Although the default looks numeric, the property is a String, so any arithmetic on it
        ''' requires parsing first.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("136.92")>  _
        Public Property SavedRadioFreq() As String
            Get
                Return CType(Me("SavedRadioFreq"),String)
            End Get
            Set
                Me("SavedRadioFreq") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("25")>  _
        Public Property SavedRadioVol() As Integer
            Get
                Return CType(Me("SavedRadioVol"),Integer)
            End Get
            Set
                Me("SavedRadioVol") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("none")>  _
        Public Property SavedUser() As String
            Get
                Return CType(Me("SavedUser"),String)
            End Get
            Set
                Me("SavedUser") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SavedBlocks() As Integer
            Get
                Return CType(Me("SavedBlocks"),Integer)
            End Get
            Set
                Me("SavedBlocks") = value
            End Set
        End Property
    End Class
End Namespace

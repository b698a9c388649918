Namespace My

    Partial Friend Class MyApplication

        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            ' Settings changed while the program runs, such as the block-time source, are saved
            ' when the application shuts down.
            Me.SaveMySettingsOnExit = True
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            ' The application framework shows this form at startup, and the application ends when
            ' it closes.
            Me.MainForm = Global.IXLETEC.frmMain
        End Sub

    End Class

    <Global.Microsoft.VisualBasic.HideModuleName()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.IXLETEC.My.MySettings
            Get
                Return Global.IXLETEC.My.MySettings.Default
            End Get
        End Property

    End Module

End Namespace

Namespace My.Resources

    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                ' The manager is created on first access and reused by every later resource
                ' lookup.
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("IXLETEC.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property backgnd() As System.Drawing.Bitmap
            Get
                ' If no resource named "backgnd" exists, GetObject returns Nothing, so this
                ' property also returns Nothing.
                Return CType(ResourceManager.GetObject("backgnd"), System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace

Namespace My

    'ウィンドウの位置 (Left, Top) をユーザーごとに保存する設定。
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Private Shared addedHandler As Boolean

        'SaveMySettingsOnExit が True なら、アプリケーションの終了時に設定を保存する
        Private Shared Sub AutoSaveSettings(sender As Global.System.Object, e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                If Not addedHandler Then
                    AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                    addedHandler = True
                End If
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Left() As Integer
            Get
                Return CType(Me("Left"), Integer)
            End Get
            Set(value As Integer)
                Me("Left") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Top() As Integer
            Get
                Return CType(Me("Top"), Integer)
            End Get
            Set(value As Integer)
                Me("Top") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.確率による円周率の値.My.MySettings
            Get
                Return Global.確率による円周率の値.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

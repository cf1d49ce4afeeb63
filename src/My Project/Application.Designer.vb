Namespace My

    'アプリケーションの起動と終了の設定。メインフォームは Form1 です。
    Partial Friend Class MyApplication

        Public Sub New()
            Me.SaveMySettingsOnExit = True
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.確率による円周率の値.Form1
        End Sub
    End Class
End Namespace

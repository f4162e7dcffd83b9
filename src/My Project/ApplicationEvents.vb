Namespace My

    ' 次のイベントは MyApplication に対して利用できます:
    ' Startup: アプリケーションが開始されたとき、スタートアップ フォームが作成される前に発生します。
    Partial Friend Class MyApplication

        ''' <summary>
        ''' 設定を読む前に、このバージョンで初めての起動なら前バージョンの設定を引き継ぐ
        ''' </summary>
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            ' The flag is cleared only after Upgrade returns, so the copy runs only while the
            ' stored flag is True; if Upgrade throws, the flag is untouched and a later start
            ' tries again.
            If My.Settings.UpgradeRequired Then
                SettingConverter.Upgrade()
                My.Settings.UpgradeRequired = False
            End If
        End Sub
    End Class
End Namespace

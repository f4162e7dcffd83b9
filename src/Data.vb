''' <summary>
''' 画面間で共有するデータ
''' </summary>
Public Module Data
    ''' <summary>
    ''' ユーザー設定に保存される設定データ。まだ無ければ作る。
    ''' </summary>
    Public ReadOnly Property ds() As _設定DataSet
        Get
            ' When the setting holds nothing yet, an empty data set is stored into it, so every
            ' later call returns that same shared instance.
            If My.Settings._設定DataSet Is Nothing Then
                My.Settings._設定DataSet = New _設定DataSet()
            End If
            Return My.Settings._設定DataSet
        End Get
    End Property

    ''' <summary>
    ''' メイン画面で選択されたＤＢ接続のID（t_パス保守.ID）。未選択ならNothing。
    ''' </summary>
    Public SelectedConnectionID As Integer?
End Module

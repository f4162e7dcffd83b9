''' <summary>
''' 日付選択画面
''' </summary>
Public Class 日付選択画面

    Public Sub New(ByVal 初期値 As DateTime?)
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        Me.InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        ' 初期値が無ければ今日から選ぶ
        If 初期値.HasValue Then
            Me.DateTimePicker1.Value = 初期値.Value
        End If
    End Sub

    ''' <summary>
    ''' 選択された日付。OKで閉じたときだけ値を持つ。
    ''' </summary>
    Public ReadOnly Property Value() As DateTime?
        Get
            If Me.DialogResult = DialogResult.OK Then
                ' The time part is dropped, so callers get midnight of the chosen day; any other
                ' dialog result, such as a cancel, gives Nothing.
                Return Me.DateTimePicker1.Value.Date
            End If
            Return Nothing
        End Get
    End Property
End Class

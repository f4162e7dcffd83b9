Imports DataDynamics.ActiveReports
Imports 仕様書作成支援.共通

''' <summary>
''' メイン画面。ＤＢ接続を入力・選択し、各保守画面を開く。
''' </summary>
Public Class メイン画面

    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        Me.InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.dgv.AutoGenerateColumns = False
        ' The grid edits the shared settings table directly, so added, changed or deleted
        ' connections are what the other screens and Data.SelectedConnectionID see.
        Me.dgv.DataSource = Data.ds.t_パス保守
    End Sub

    ''' <summary>
    ''' 選択行のIDを、各保守画面が使う接続IDにする
    ''' </summary>
    Private Sub dgv_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgv.CurrentCellChanged
        Dim rowView As DataRowView = Nothing
        If Me.dgv.CurrentRow IsNot Nothing Then
            rowView = TryCast(Me.dgv.CurrentRow.DataBoundItem, DataRowView)
        End If
        ' A row still being added (IsNew) is not yet committed to the table, so no connection is
        ' chosen until it is.
        If rowView Is Nothing OrElse rowView.IsNew Then
            Data.SelectedConnectionID = Nothing
        Else
            Data.SelectedConnectionID = CInt(rowView("ID"))
        End If
    End Sub

    ''' <summary>
    ''' 接続を追加し、その接続DBの入力を始める
    ''' </summary>
    Private Sub 新規ボタン_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新規ボタン.Click
        Utility.AddGridRow(Me.dgv, Data.ds.t_パス保守)
    End Sub

    ''' <summary>
    ''' 選択行の接続を削除する（その接続の行も一緒に消える）
    ''' </summary>
    Private Sub 削除ボタン_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 削除ボタン.Click
        If Me.dgv.CurrentRow IsNot Nothing Then
            ' Deleting through the row view also removes that connection's rows in the four child
            ' tables, by the cascade rule on the data set's relations.
            DirectCast(Me.dgv.CurrentRow.DataBoundItem, DataRowView).Delete()
            ' Mono raises CurrentCellChanged while the row is still being removed, so the chosen
            ' connection is taken again from the row that is now current.
            Me.dgv_CurrentCellChanged(Me.dgv, EventArgs.Empty)
        End If
    End Sub

    ''' <summary>
    ''' 画面をダイアログで開く。開けない画面（接続が選ばれていない等）はメッセージを出す。
    ''' </summary>
    Private Sub 画面表示(ByVal 作成 As Func(Of Form))
        Try
            ' The factory runs inside Try, so a constructor that throws is reported by TraceMsgBox
            ' and the main form stays open; Using disposes the dialog, which closing a modal form
            ' does not do.
            Using 画面 = 作成()
                画面.ShowDialog(Me)
            End Using
        Catch ex As Exception
            Utility.TraceMsgBox(ex, False)
        End Try
    End Sub

    Private Sub 除外識別保守ボタン_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 除外識別保守ボタン.Click
        ' Passing a lambda rather than a form delays construction until 画面表示 is inside its Try.
        Me.画面表示(Function() New 除外識別保守画面())
    End Sub

    Private Sub マスタ識別保守ボタン_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles マスタ識別保守ボタン.Click
        Me.画面表示(Function() New マスタ識別保守画面())
    End Sub

    Private Sub 版情報保守ボタン_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 版情報保守ボタン.Click
        Me.画面表示(Function() New 版情報保守画面())
    End Sub

    Private Sub テンプレート設定ボタン_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles テンプレート設定ボタン.Click
        Me.画面表示(Function() New テンプレート設定())
    End Sub

    Private Sub プレビューボタン_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles プレビューボタン.Click
        Me.画面表示(AddressOf Me.プレビュー作成)
    End Sub

    Private Sub 認証KEY登録ボタン_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 認証KEY登録ボタン.Click
        Me.画面表示(Function() New 認証KEY登録画面())
    End Sub

    Private Sub 終了ボタン_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了ボタン.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' 選ばれている表紙と目次のテンプレートを実行し、そのページをプレビュー画面に並べる
    ''' </summary>
    Friend Function プレビュー作成() As プレビュー画面
        Dim 画面 As New プレビュー画面()
        Dim pages = 画面.Viewer1.Document.Pages
        ' Cover pages come first, then index pages; with one page each, the viewer ends up with
        ' two pages.
        pages.AddRange(テンプレート実行(ReportConfig.表紙クラス, My.Settings.表紙テンプレート名))
        pages.AddRange(テンプレート実行(ReportConfig.目次クラス, My.Settings.目次テンプレート名))
        Return 画面
    End Function

    Private Shared Function テンプレート実行(ByVal テンプレート As IList, ByVal テンプレート名 As String) As Document.PagesCollection
        ' The first entry whose display name equals the saved template name wins; with no match an
        ' empty collection comes back and that part is left out of the preview.
        For Each item As KeyValuePair(Of String, Type) In テンプレート
            If item.Key = テンプレート名 Then
                Using report = DirectCast(Utility.GetInstance(item.Value, Nothing), ActiveReport3)
                    report.Run()
                    ' Returning inside Using still disposes the report, while its page collection
                    ' goes back to the caller, which copies the pages into the viewer.
                    Return report.Document.Pages
                End Using
            End If
        Next
        Return New Document.PagesCollection()
    End Function
End Class

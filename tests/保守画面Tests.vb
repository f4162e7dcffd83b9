''' <summary>
''' Tests three maintenance forms that edit settings rows belonging to the connection held in
''' Data.SelectedConnectionID. Each test resets the settings with 新しい設定, adds connection rows to
''' t_パス保守 and child rows tied to the returned row, and first expects the form's constructor to
''' throw ApplicationException while no connection is selected. After a connection is selected, the
''' form is shown and driven through button clicks and through protected On… methods called by
''' イベント発生. 表示行 reads the grid's visible rows, and the asserts check both the grid and the
''' underlying tables.
''' </summary>
Public Class 保守画面Tests
    <Fact>
    Public Sub 除外識別保守_選んだ接続の行だけを出し接続が無ければ開かない()
        Dim ds = 新しい設定()
        Dim a = ds.t_パス保守.Addt_パス保守Row("接続A", True)
        Dim b = ds.t_パス保守.Addt_パス保守Row("接続B", True)
        ds.t_除外識別保守.Addt_除外識別保守Row("a_", True, a)
        ds.t_除外識別保守.Addt_除外識別保守Row("b_", True, b)
        ' 新しい設定 cleared the selection, so the constructor throws; the exact full-width wording of
        ' the message is pinned here.
        Assert.Equal("ＤＢ接続を選択して下さい。", Assert.Throws(Of ApplicationException)(Function() New 除外識別保守画面()).Message)

        ' The ID is assigned by the table, so it is read back from the added row instead of being
        ' assumed.
        Data.SelectedConnectionID = CInt(a("ID"))
        Using 画面 As New 除外識別保守画面()
            画面.Show()
            ' Only connection A's row shows; "b_" belongs to connection B and is filtered out.
            Assert.Equal(New Object() {"a_"}, 表示行(画面.dgv, 画面.仕様書除外識別文字カラム))
            ' 新規は選んだ接続の行を足し、その行の先頭セルで入力が始まる
            画面.新規ボタン.PerformClick()
            Assert.True(画面.dgv.IsCurrentCellInEditMode)
            画面.dgv.EditingControl.Text = "n_"
            画面.dgv.EndEdit()
            画面.BindingContext(画面.dgv.DataSource).EndCurrentEdit()
            Assert.Equal(New Object() {"a_", "n_"}, 表示行(画面.dgv, 画面.仕様書除外識別文字カラム))
            ' The new row's foreign key must equal connection A's ID, showing that 新規 fills パス保守ID
            ' from the selection.
            Assert.Equal(a("ID"), ds.t_除外識別保守.Select("仕様書除外識別文字='n_'").Single()("パス保守ID"))
        End Using
    End Sub

    <Fact>
    Public Sub 除外識別保守_有効を押すと空の識別文字の行が消え押した行が反転し削除で消える()
        Dim ds = 新しい設定()
        Dim a = ds.t_パス保守.Addt_パス保守Row("接続A", True)
        ds.t_除外識別保守.Addt_除外識別保守Row("x1", False, a)
        ' A row holding only a space is expected to be removed just like an empty one.
        ds.t_除外識別保守.Addt_除外識別保守Row(" ", False, a)
        ds.t_除外識別保守.Addt_除外識別保守Row("x2", False, a)
        Data.SelectedConnectionID = CInt(a("ID"))
        Using 画面 As New 除外識別保守画面()
            画面.Show()
            イベント発生(画面.dgv, "OnCellClick", New DataGridViewCellEventArgs(画面.有効カラム.Index, 2))
            Assert.Equal(New Object() {"x1", "x2"}, 表示行(画面.dgv, 画面.仕様書除外識別文字カラム))
            Assert.Equal(New Object() {False, True}, 表示行(画面.dgv, 画面.有効カラム))
            ' 押した行が空なら、その行が消えるだけで次の行は反転しない
            ds.t_除外識別保守.Addt_除外識別保守Row("", False, a)
            ds.t_除外識別保守.Addt_除外識別保守Row("x3", False, a)
            イベント発生(画面.dgv, "OnCellClick", New DataGridViewCellEventArgs(画面.有効カラム.Index, 2))
            Assert.Equal(New Object() {"x1", "x2", "x3"}, 表示行(画面.dgv, 画面.仕様書除外識別文字カラム))
            Assert.Equal(New Object() {False, True, False}, 表示行(画面.dgv, 画面.有効カラム))
            ' 編集中の有効のセルごと最後の空の行が消えても、次に別の行へ移れる
            ds.t_除外識別保守.Addt_除外識別保守Row("", False, a)
            画面.dgv.CurrentCell = 画面.dgv(画面.有効カラム.Index, 3)
            イベント発生(画面.dgv, "OnCellClick", New DataGridViewCellEventArgs(画面.有効カラム.Index, 3))

            画面.dgv.CurrentCell = 画面.dgv.Rows(0).Cells(0)
            画面.削除ボタン.PerformClick()
            Assert.Equal(New Object() {"x2", "x3"}, 表示行(画面.dgv, 画面.仕様書除外識別文字カラム))
        End Using
    End Sub

    <Fact>
    Public Sub マスタ識別保守_選んだ接続の行だけを出し有効を押すと空の行が消え反転する()
        Dim ds = 新しい設定()
        Dim a = ds.t_パス保守.Addt_パス保守Row("接続A", True)
        Dim b = ds.t_パス保守.Addt_パス保守Row("接続B", True)
        ds.t_マスタ識別保守.Addt_マスタ識別保守Row("m_", True, a)
        ' Empty identifiers are removed only on a click, so the first grid still shows "".
        ds.t_マスタ識別保守.Addt_マスタ識別保守Row("", True, a)
        ds.t_マスタ識別保守.Addt_マスタ識別保守Row("b_", True, b)
        ' This form's message is worded differently from the 除外識別 form's, and each is pinned
        ' exactly.
        Assert.Equal("ＤＢ接続を選択してください", Assert.Throws(Of ApplicationException)(Function() New マスタ識別保守画面()).Message)

        Data.SelectedConnectionID = CInt(a("ID"))
        Using 画面 As New マスタ識別保守画面()
            画面.Show()
            Assert.Equal(New Object() {"m_", ""}, 表示行(画面.dgv, 画面.マスタ識別文字カラム))
            イベント発生(画面.dgv, "OnCellClick", New DataGridViewCellEventArgs(画面.有効カラム.Index, 0))
            Assert.Equal(New Object() {"m_"}, 表示行(画面.dgv, 画面.マスタ識別文字カラム))
            Assert.Equal(New Object() {False}, 表示行(画面.dgv, 画面.有効カラム))
            ' 最後の空の行の有効を押すと、その行が消えるだけで落ちず、次に別の行へ移れる
            ds.t_マスタ識別保守.Addt_マスタ識別保守Row("", True, a)
            画面.dgv.CurrentCell = 画面.dgv(画面.有効カラム.Index, 1)
            イベント発生(画面.dgv, "OnCellClick", New DataGridViewCellEventArgs(画面.有効カラム.Index, 1))
            Assert.Equal(New Object() {"m_"}, 表示行(画面.dgv, 画面.マスタ識別文字カラム))
            Assert.Equal(New Object() {False}, 表示行(画面.dgv, 画面.有効カラム))
            画面.dgv.CurrentCell = 画面.dgv.Rows(0).Cells(0)
            画面.削除ボタン.PerformClick()
            ' Deleting the only row empties the grid, and the next click checks that delete
            ' tolerates having no rows.
            Assert.Empty(表示行(画面.dgv, 画面.マスタ識別文字カラム))
            ' 行が無ければ削除は何もしない
            画面.削除ボタン.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub 版情報保守_全角のNOは数値になり作成日は日付選択画面のOKで入る()
        Dim ds = 新しい設定()
        Dim a = ds.t_パス保守.Addt_パス保守Row("接続A", True)
        ds.t_版情報保守.Addt_版情報保守Row(1, "初版", New DateTime(2026, 4, 1), a)
        ' Only the exception type is checked for this form, not its message.
        Assert.Throws(Of ApplicationException)(Function() New 版情報保守画面())

        Data.SelectedConnectionID = CInt(a("ID"))
        Using 画面 As New 版情報保守画面()
            画面.Show()
            ' Full-width digits entered in the NO column are expected to parse to 12 and set
            ' ParsingApplied.
            Dim parsing As New DataGridViewCellParsingEventArgs(0, 画面.NO.Index, "１２", GetType(Integer), 画面.NO.DefaultCellStyle)
            イベント発生(画面.dgv, "OnCellParsing", parsing)
            Assert.Equal(12, parsing.Value)
            Assert.True(parsing.ParsingApplied)
            ' Kanji numerals are not digits, so ParsingApplied stays False and the grid's own
            ' parsing is left to handle the value.
            Dim 文字 As New DataGridViewCellParsingEventArgs(0, 画面.NO.Index, "十二", GetType(Integer), 画面.NO.DefaultCellStyle)
            イベント発生(画面.dgv, "OnCellParsing", 文字)
            Assert.False(文字.ParsingApplied)

            Dim click As New DataGridViewCellEventArgs(画面.作成日カラム.Index, 0)
            ' 日付選択画面は今の作成日から始まり、キャンセルでは変わらない
            Dim 選択 = DirectCast(モーダル応答(Sub() イベント発生(画面.dgv, "OnCellClick", click), Sub(f) DirectCast(f, 日付選択画面).キャンセルボタン.PerformClick()), 日付選択画面)
            Assert.Equal(New DateTime(2026, 4, 1), 選択.DateTimePicker1.Value)
            Assert.Null(選択.Value)
            ' Cancel leaves the cell's date unchanged.
            Assert.Equal(New DateTime(2026, 4, 1), 画面.dgv(画面.作成日カラム.Index, 0).Value)

            モーダル応答(Sub() イベント発生(画面.dgv, "OnCellClick", click),
                   Sub(f)
                       ' The picker is set before OK, and the cell is expected to receive exactly
                       ' this value.
                       DirectCast(f, 日付選択画面).DateTimePicker1.Value = New DateTime(2026, 12, 24)
                       DirectCast(f, 日付選択画面).OKボタン.PerformClick()
                   End Sub)
            Assert.Equal(New DateTime(2026, 12, 24), 画面.dgv(画面.作成日カラム.Index, 0).Value)

            ' 新規の行は作成日が無く、日付選択画面は今日から始まる。その行を削除で消す
            画面.新規ボタン.PerformClick()
            ' The new row is stored under the selected connection, which makes two rows.
            Assert.Equal(2, ds.t_版情報保守.Select("パス保守ID=" & a("ID").ToString()).Length)
            選択 = DirectCast(モーダル応答(Sub() イベント発生(画面.dgv, "OnCellClick", New DataGridViewCellEventArgs(画面.作成日カラム.Index, 1)), Sub(f) f.Close()), 日付選択画面)
            Assert.Equal(DateTime.Today, 選択.DateTimePicker1.Value.Date)
            画面.削除ボタン.PerformClick()
            ' Delete is expected to remove the new row, which leaves only NO 1.
            Assert.Equal(New Object() {1}, 表示行(画面.dgv, 画面.NO))
        End Using
    End Sub
End Class

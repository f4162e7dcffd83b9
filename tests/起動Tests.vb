Imports System.Collections.ObjectModel
Imports Microsoft.VisualBasic.ApplicationServices

Public Class 起動Tests
    <Fact>
    Public Sub 起動すると設定の更新が一度だけ走りメイン画面が作られる()
        ' A connection row is added so the test can check that the startup upgrade keeps existing
        ' settings.
        Dim ds = 新しい設定()
        ds.t_パス保守.Addt_パス保守Row("接続A", True)
        My.Settings.UpgradeRequired = True
        Dim app As New My.MyApplication()

        イベント発生(app, "OnStartup", New StartupEventArgs(New ReadOnlyCollection(Of String)(New String() {})))
        ' The flag must be cleared so that the next start does not upgrade again.
        Assert.False(My.Settings.UpgradeRequired)
        Assert.Equal("接続A", Data.ds.t_パス保守(0)("接続DB"))

        Dim flags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        ' OnCreateMainForm and MainForm are non-public on the application class, so both are
        ' reached through reflection.
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Assert.IsType(Of メイン画面)(app.GetType().GetProperty("MainForm", flags).GetValue(app))
    End Sub

    <Fact>
    Public Sub 保存した設定は読み直しても接続と行とテンプレート設定が残る()
        Dim ds = 新しい設定()
        Dim 接続 = ds.t_パス保守.Addt_パス保守Row("接続A", True)
        ds.t_除外識別保守.Addt_除外識別保守Row("_bk", True, 接続)
        ds.t_版情報保守.Addt_版情報保守Row(1, "初版", New DateTime(2026, 4, 1), 接続)
        Dim setting As New 表紙1横.Setting With {.タイトル = "販売管理"}
        My.Settings.表紙ReportSetting = New List(Of 共通.ReportConfig.ReportSettingBase) From {setting}
        My.Settings.表紙テンプレート名 = "表紙１（横）"

        ' Save then Reload round-trips the settings through storage, after which Data.ds must hand
        ' back a different, reloaded DataSet.
        My.Settings.Save()
        My.Settings.Reload()

        Dim 読込 = Data.ds
        Assert.NotSame(ds, 読込)
        Assert.Equal("接続A", 読込.t_パス保守(0)("接続DB"))
        Dim id = 読込.t_パス保守(0)("ID")
        ' The child row is found by the reloaded connection ID, which shows the foreign key
        ' survived the reload.
        Assert.Equal(New Object() {"_bk"}, 読込.t_除外識別保守.Select("パス保守ID=" & id.ToString()).Select(Function(r) r("仕様書除外識別文字")).ToArray())
        Assert.Equal(New DateTime(2026, 4, 1), 読込.t_版情報保守.Rows(0)("作成日"))
        ' The cover setting comes back as the concrete 表紙1横.Setting type, not only as the base
        ' class.
        Assert.Equal("販売管理", DirectCast(共通.ReportConfig.Get表紙Setting(), 表紙1横.Setting).タイトル)
        ' 読み直した後も新しい接続には新しいIDが振られ、接続を消すとその行も消える
        Assert.NotEqual(id, 読込.t_パス保守.Addt_パス保守Row("接続B", True)("ID"))
        読込.t_パス保守(0).Delete()
        ' Deleting the connection must cascade to its child rows.
        Assert.Empty(読込.t_除外識別保守.Select())
    End Sub

    <Fact>
    Public Sub メイン画面で選んだ接続が保守画面に渡り各ボタンが画面を開く()
        Dim ds = 新しい設定()
        Dim a = ds.t_パス保守.Addt_パス保守Row("接続A", True)
        Dim b = ds.t_パス保守.Addt_パス保守Row("接続B", True)
        ds.t_除外識別保守.Addt_除外識別保守Row("a_", True, a)
        ds.t_除外識別保守.Addt_除外識別保守Row("b_", True, b)
        Using 画面 As New メイン画面()
            画面.Show()
            ' 行を選んでいなければ接続が選ばれていないので、画面は開かずメッセージが出る
            画面.dgv.CurrentCell = Nothing
            Assert.Equal("ＤＢ接続を選択して下さい。", メッセージ(Sub() 画面.除外識別保守ボタン.PerformClick()))
            Assert.True(画面.Visible)

            画面.dgv.CurrentCell = 画面.dgv.Rows(1).Cells(0)
            ' Moving the current cell to row 1 updates Data.SelectedConnectionID at once.
            Assert.Equal(CInt(b("ID")), Data.SelectedConnectionID)
            Dim 開いた = モーダル応答(Sub() 画面.除外識別保守ボタン.PerformClick(),
                                Sub(f) 
                                    ' respond runs while the dialog is still open, so its grid is
                                    ' checked before closing; only connection B's row should show.
                                    Assert.Equal(New Object() {"b_"}, 表示行(DirectCast(f, 除外識別保守画面).dgv, DirectCast(f, 除外識別保守画面).仕様書除外識別文字カラム))
                                    f.Close()
                                End Sub)
            Assert.IsType(Of 除外識別保守画面)(開いた)

            ' 新規で足した接続が選ばれ、削除するとその接続の行ごと消えて選択は今の行に移る
            画面.新規ボタン.PerformClick()
            ' The new connection, the third row at index 2, becomes the selection.
            Assert.Equal(CInt(ds.t_パス保守(2)("ID")), Data.SelectedConnectionID)
            画面.dgv.CurrentCell = 画面.dgv.Rows(1).Cells(0)
            画面.削除ボタン.PerformClick()
            Assert.Empty(ds.t_除外識別保守.Select("仕様書除外識別文字='b_'"))
            Assert.Equal(CInt(DirectCast(画面.dgv.CurrentRow.DataBoundItem, DataRowView)("ID")), Data.SelectedConnectionID)

            Dim ボタン As New Dictionary(Of Button, Type) From {
                {画面.マスタ識別保守ボタン, GetType(マスタ識別保守画面)}, {画面.版情報保守ボタン, GetType(版情報保守画面)},
                {画面.テンプレート設定ボタン, GetType(テンプレート設定)}, {画面.プレビューボタン, GetType(プレビュー画面)},
                {画面.認証KEY登録ボタン, GetType(認証KEY登録画面)}}
            ' Each remaining button must open a modal form of the mapped type; closing it from
            ' respond lets the click return.
            For Each pair In ボタン
                Assert.IsType(pair.Value, モーダル応答(Sub() pair.Key.PerformClick(), Sub(f) f.Close()))
            Next
        End Using
    End Sub
End Class

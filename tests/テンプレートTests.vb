Imports 仕様書作成支援.共通

Public Class テンプレートTests
    ''' <summary>
    ''' Flattens every page's drawn items into their texts in page order, so a test can check what a
    ''' rendered report shows without caring about layout.
    ''' </summary>
    Private Shared Function 文字(ByVal doc As DataDynamics.ActiveReports.Document.Document) As String()
        Return doc.Pages.SelectMany(Function(p) p.Items).Select(Function(i) i.Text).ToArray()
    End Function

    <Fact>
    Public Sub テンプレート設定_一覧と小さなプレビューと設定の編集と閉じる()
        ' With both setting lists empty, the previews below render with default settings, and the
        ' asserts expect only the default titles.
        My.Settings.表紙ReportSetting = New List(Of ReportConfig.ReportSettingBase)
        My.Settings.目次ReportSetting = New List(Of ReportConfig.ReportSettingBase)
        Using 画面 As New テンプレート設定()
            Assert.Equal(New String() {"表紙１（横）"}, 画面.表紙ListBox.Items.Cast(Of KeyValuePair(Of String, Type)).Select(Function(p) p.Key).ToArray())
            Assert.Equal(New String() {"目次１（横）"}, 画面.目次ListBox.Items.Cast(Of KeyValuePair(Of String, Type)).Select(Function(p) p.Key).ToArray())
            ' The thumbnail preview is expected at a fixed zoom of 0.1.
            Assert.Equal(0.1F, 画面.表紙Viewer.ReportViewer.Zoom)
            Assert.Equal(New String() {"データベース仕様書"}, 文字(画面.表紙Viewer.Document))
            Assert.Equal(New String() {"目次"}, 文字(画面.目次Viewer.Document))

            ' 設定の編集はそのまま保存され、プレビューを作り直す
            Dim setting = DirectCast(画面.表紙PropertyGrid.SelectedObject, 表紙1横.Setting)
            ' Assert.Same shows that the grid edits the very object ReportConfig hands out, so a
            ' property change needs no separate save step.
            Assert.Same(setting, ReportConfig.Get表紙Setting())
            setting.タイトル = "販売管理システム"
            イベント発生(画面.表紙PropertyGrid, "OnPropertyValueChanged", New PropertyValueChangedEventArgs(Nothing, "データベース仕様書"))
            Assert.Equal(New String() {"販売管理システム"}, 文字(画面.表紙Viewer.Document))

            ' Unknown names are stored first, so the asserts after closing prove that closing
            ' writes back the names of the selected list entries.
            My.Settings.表紙テンプレート名 = "不明"
            My.Settings.目次テンプレート名 = "不明"
            画面.Show()
            画面.閉じるボタン.PerformClick()
            Assert.Equal("表紙１（横）", My.Settings.表紙テンプレート名)
            Assert.Equal("目次１（横）", My.Settings.目次テンプレート名)
        End Using
    End Sub

    <Fact>
    Public Sub プレビュー_選んだ表紙と目次のページをページ全体で出しツールの4と5を隠す()
        ' Only the cover gets a custom title; the table of contents list stays empty and falls
        ' back to its default, which gives the two texts asserted below.
        Dim 表紙 As New 表紙1横.Setting With {.タイトル = "在庫管理"}
        My.Settings.表紙ReportSetting = New List(Of ReportConfig.ReportSettingBase) From {表紙}
        My.Settings.目次ReportSetting = New List(Of ReportConfig.ReportSettingBase)
        Using main As New メイン画面()
            Using 画面 = main.プレビュー作成()
                画面.Show()
                Assert.Equal(New String() {"在庫管理", "目次"}, 文字(画面.Viewer1.Document))
                Assert.Equal(2, 画面.Viewer1.Document.Pages.Count)
                ' A width greater than the height confirms a landscape first page.
                Assert.True(画面.Viewer1.Document.Pages(0).Width > 画面.Viewer1.Document.Pages(0).Height)
                ' Of the first six toolbar tools, those at index 4 and 5 are expected to be
                ' hidden.
                Assert.Equal(New Boolean() {True, True, True, True, False, False}, 画面.Viewer1.Toolbar.Tools.Cast(Of ToolStripItem).Take(6).Select(Function(i) i.Available).ToArray())
                ' The test name ties this zoom value to showing the whole page.
                Assert.Equal(-2.0F, 画面.Viewer1.ReportViewer.Zoom)
            End Using
        End Using
    End Sub
End Class

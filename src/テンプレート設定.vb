' Lets the user pick a cover (表紙) and a table-of-contents (目次) report template, preview each one
' and edit its settings. Each list box is bound to a collection from ReportConfig. Choosing an
' item creates the report, runs it, shows it in the matching viewer and puts its setting object in
' the matching PropertyGrid. Editing a grid property rebuilds the report from that setting and
' swaps the preview. The fields 表紙 and 目次 hold the report now on screen, so it can be disposed
' when it is replaced. Closing the form saves the chosen names to user settings.
Imports DataDynamics.ActiveReports
Imports _Report = 仕様書作成支援.共通.ReportConfig

Public Class テンプレート設定
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナによって必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。

        ' DataSourceに設定してバインド
        With 表紙ListBox
            ' Each bound item must expose Key for its caption and Value for its payload; the
            ' change handler acts only when Value is a Type.
            .DisplayMember = "Key"
            .ValueMember = "Value"
            .DataSource = _Report.表紙クラス
        End With
        With 目次ListBox
            .DisplayMember = "Key"
            .ValueMember = "Value"
            .DataSource = _Report.目次クラス
        End With

        表紙Viewer.Toolbar.Visible = False
        目次Viewer.Toolbar.Visible = False
        表紙Viewer.ReportViewer.RulerVisible = False
        目次Viewer.ReportViewer.RulerVisible = False

        ' ユーザー設定を読み込む
        Me.表紙ListBox.Text = My.Settings.表紙テンプレート名
        ' Setting Text selects the item whose caption matches the saved name, which raises
        ' SelectedValueChanged so the preview and grid are filled when the form opens.
        Me.目次ListBox.Text = My.Settings.目次テンプレート名
    End Sub

    ''' <summary>
    ''' Reports now shown in the viewers; both handlers dispose the old one before storing its
    ''' replacement.
    ''' </summary>
    Private 表紙 As ActiveReport3
    Private 目次 As ActiveReport3

    ''' <summary>
    ''' リストボックスの選択が変わったらView表示
    ''' </summary>
    ''' <param name="by_sender"></param>
    ''' <param name="by_e"></param>
    ''' <remarks></remarks>
    Private Sub ListBox_SelectedValueChanged(by_sender As Object, by_e As System.EventArgs) Handles 表紙ListBox.SelectedValueChanged, 目次ListBox.SelectedValueChanged
        Try
            'View上のListBox取得
            Dim ListBox As ListBox = DirectCast(by_sender, ListBox)

            ' Values that are not a Type are skipped without changing the preview.
            If TypeOf (ListBox.SelectedValue) Is Type Then
                ' ListBoxが保持しているValueはType型なので、当該Typeをインスタンス化してDocumentを取得
                Dim Type As Type = DirectCast(ListBox.SelectedValue, System.Type)
                ' A Nothing result is checked below; a result that is not an ActiveReport3 makes
                ' DirectCast throw, and the Catch reports it.
                Dim Instance As ActiveReport3 = DirectCast(Utility.GetInstance(Type, Nothing), ActiveReport3)
                If Instance IsNot Nothing Then
                    ' Run renders the pages, and this must happen before Instance.Document is
                    ' given to a viewer.
                    Instance.Run()
                    Dim old As ActiveReport3 = Nothing
                    Dim CurrentSetting As _Report.ReportSettingBase = Nothing
                    Dim PropertyGrid As PropertyGrid = Nothing
                    Dim CurrentSettingList As List(Of _Report.ReportSettingBase) = Nothing

                    ' テンプレート名取得
                    Dim setting = DirectCast(Instance, _Report.IPrintable).GetReportSetting()
                    ' One handler serves both lists, so the sender is compared by reference to
                    ' choose the viewer, field, grid and settings list.
                    If ReferenceEquals(ListBox, 表紙ListBox) Then
                        Me.表紙Viewer.Document = Instance.Document
                        ' A zoom of 0.1 shows the page at 10% as a thumbnail preview.
                        Me.表紙Viewer.ReportViewer.Zoom = 0.1

                        old = 表紙
                        ' Looks up a saved setting for this template name; Nothing means none is
                        ' stored yet.
                        CurrentSetting = _Report.Get表紙Setting(setting._テンプレート名)
                        PropertyGrid = Me.表紙PropertyGrid
                        CurrentSettingList = My.Settings.表紙ReportSetting
                    ElseIf ReferenceEquals(ListBox, 目次ListBox) Then
                        Me.目次Viewer.Document = Instance.Document
                        Me.目次Viewer.ReportViewer.Zoom = 0.1

                        old = 目次
                        CurrentSetting = _Report.Get目次Setting(setting._テンプレート名)
                        PropertyGrid = Me.目次PropertyGrid
                        CurrentSettingList = My.Settings.目次ReportSetting
                    End If

                    ' 古いデータを破棄
                    If old IsNot Nothing Then old.Dispose()
                    If ReferenceEquals(ListBox, 表紙ListBox) Then
                        表紙 = Instance
                    ElseIf ReferenceEquals(ListBox, 目次ListBox) Then
                        目次 = Instance
                    End If

                    If CurrentSetting IsNot Nothing Then
                        PropertyGrid.SelectedObject = CurrentSetting
                    Else
                        ' With no stored setting, the new setting is added to the user-settings
                        ' list, so grid edits change an object in that list.
                        CurrentSettingList.Add(setting)
                        ' 設定をPropertyGridへ
                        PropertyGrid.SelectedObject = setting
                    End If
                End If
            End If
        Catch ex As Exception
            Utility.TraceMsgBox(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' ユーザー設定に値を入れて画面を閉じる
    ''' </summary>
    ''' <param name="by_sender"></param>
    ''' <param name="by_e"></param>
    ''' <remarks></remarks>
    Private Sub 閉じるボタン_Click(by_sender As Object, by_e As System.EventArgs) Handles 閉じるボタン.Click
        ' Saves the captions, the same values the constructor restores through Text.
        My.Settings.表紙テンプレート名 = 表紙ListBox.Text
        My.Settings.目次テンプレート名 = 目次ListBox.Text
        Me.Close()
    End Sub

    ''' <summary>
    ''' PropertyGridをリフレッシュ
    ''' </summary>
    ''' <param name="by_s"></param>
    ''' <param name="by_e"></param>
    ''' <remarks></remarks>
    Private Sub PropertyGrid_PropertyValueChanged(by_s As Object, by_e As System.Windows.Forms.PropertyValueChangedEventArgs) Handles 表紙PropertyGrid.PropertyValueChanged, 目次PropertyGrid.PropertyValueChanged
        Try
            'View上のPropertyGrid取得
            Dim PropertyGrid As PropertyGrid = DirectCast(by_s, PropertyGrid)
            ' SelectedObject is set only by the list handler, and it is always a
            ' ReportSettingBase.
            If PropertyGrid.SelectedObject IsNot Nothing Then
                ' PropertyGridが保持しているValueはReportSettingBase型なので、当該TypeのReportSettingをインスタンス化してDocumentを取得
                Dim ReportSetting As _Report.ReportSettingBase = DirectCast(PropertyGrid.SelectedObject, _Report.ReportSettingBase)
                ' Rebuilds the report from the edited setting values.
                Dim Instance As ActiveReport3 = ReportSetting.GetInstance(Nothing)
                If Instance IsNot Nothing Then
                    Instance.Run()
                    If ReferenceEquals(PropertyGrid, 表紙PropertyGrid) Then
                        ' Zoom is not reset here, so the viewer keeps its current zoom.
                        Me.表紙Viewer.Document = Instance.Document
                        ' 古いデータを破棄
                        If 表紙 IsNot Nothing Then 表紙.Dispose()
                        表紙 = Instance

                    ElseIf ReferenceEquals(PropertyGrid, 目次PropertyGrid) Then
                        Me.目次Viewer.Document = Instance.Document
                        ' 古いデータを破棄
                        If 目次 IsNot Nothing Then 目次.Dispose()
                        目次 = Instance

                    End If
                End If
            End If
        Catch ex As Exception
            ' Errors are shown to the user and the form stays open with the previous preview.
            Utility.TraceMsgBox(ex, False)
        End Try
    End Sub

End Class

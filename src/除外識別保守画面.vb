''' <summary>
''' 除外識別文字保守画面
''' </summary>
''' <remarks>
''' 除外識別文字保守.textが更新されたらＰＧフォルダー内文字列を設定し直さないとダメよ
''' </remarks>
Public Class 除外識別保守画面


    Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        dgv.AutoGenerateColumns = False
        Dim パス保守ID = Data.SelectedConnectionID
        If パス保守ID.HasValue Then

            ' Shows only this connection's rows, and deleted rows are hidden.
            dgv.DataSource = New DataView( _
                                    Data.ds.t_除外識別保守, _
                                    String.Format("{0}='{1}'", _
                                                  Data.ds.t_除外識別保守.パス保守IDColumn.ColumnName, _
                                                  パス保守ID.Value), Nothing, _
                                                  DataViewRowState.CurrentRows)

            ' Rows added by 新規 take the chosen connection's ID, so they stay inside the filtered
            ' view above.
            Data.ds.t_除外識別保守.パス保守IDColumn.DefaultValue = パス保守ID.Value
        Else
            ' The window cannot open without a chosen connection.
            Throw New ApplicationException("ＤＢ接続を選択して下さい。")

        End If

    End Sub

    Private Sub 新規ボタン_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新規ボタン.Click
        Utility.AddGridRow(dgv, Data.ds.t_除外識別保守)

    End Sub

    Private Sub 削除ボタン_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 削除ボタン.Click
        ' With no row in the grid there is nothing to delete.
        If dgv.SelectedCells.Count > 0 Then
            Dim rowIndex = dgv.SelectedCells(0).RowIndex
            DirectCast(dgv.Rows(rowIndex).DataBoundItem, DataRowView).Delete()
        End If
    End Sub

    Private Sub 終了ボタン_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了ボタン.Click
        Me.Close()
    End Sub

    Private Sub dgv_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv.CellClick

        If e.ColumnIndex <> 有効カラム.Index Then Exit Sub

        dgv.BeginEdit(False)

        ' Walk backwards so removing a blank row leaves the indexes still to visit unchanged.
        For index = dgv.Rows.Count - 1 To 0 Step -1

            Dim line = dgv.Rows(index)

            If String.IsNullOrEmpty(Convert.ToString(line.Cells(仕様書除外識別文字カラム.Name).Value).Trim) _
            Then

                ' The clicked cell leaves edit mode before its own row goes, so the grid moves off it.
                If index = e.RowIndex Then dgv.EndEdit()
                DirectCast(line.DataBoundItem, DataRowView).Delete()

                line.Dispose()

            ElseIf index = e.RowIndex Then

                dgv(有効カラム.Name, index).Value = _
                    Not Convert.ToBoolean(dgv(有効カラム.Name, index).Value)

            End If
        Next

        dgv.EndEdit()

    End Sub

    Private Sub dgv_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgv.DataError

    End Sub
End Class

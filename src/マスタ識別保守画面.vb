Public Class マスタ識別保守画面

    ''' <summary>
    ''' The form needs a selected DB connection and throws ApplicationException without one, so
    ''' creating it can fail.
    ''' </summary>
    Public Sub New()

        ' この呼び出しは、Windowsフォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加してください。
        Me.dgv.AutoGenerateColumns = False
        Dim パス保守ID = SelectedConnectionID
        If (パス保守ID.HasValue) Then
            Me.dgv.DataSource = New DataView( _
                ds.t_マスタ識別保守, _
                String.Format("{0}='{1}'", ds.t_マスタ識別保守.パス保守IDColumn.ColumnName, パス保守ID.Value), _
                Nothing, DataViewRowState.CurrentRows)
            ' Rows added by 新規 take the selected ID by default, which keeps them inside the
            ' filtered view.
            ds.t_マスタ識別保守.パス保守IDColumn.DefaultValue = パス保守ID.Value
        Else
            Throw New ApplicationException("ＤＢ接続を選択してください")
        End If
    End Sub

    Private Sub 新規ボタン_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新規ボタン.Click
        Utility.AddGridRow(Me.dgv, ds.t_マスタ識別保守)
    End Sub

    Private Sub 削除ボタン_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 削除ボタン.Click
        ' With no row in the grid there is nothing to delete.
        If (Me.dgv.SelectedCells.Count > 0) Then
            Dim rowIdx = Me.dgv.SelectedCells(0).RowIndex
            DirectCast(Me.dgv.Rows(rowIdx).DataBoundItem, DataRowView).Delete()
        End If
    End Sub

    Private Sub 終了ボタン_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了ボタン.Click
        Me.Close()
    End Sub

    Private Sub dgv_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv.CellClick
        If (e.ColumnIndex = Me.有効カラム.Index) Then
            Me.dgv.BeginEdit(False)

            ' Goes backwards so removing rows with a blank identifier does not shift rows still to
            ' be visited.
            For i = (Me.dgv.Rows.Count - 1) To 0 Step -1
                Dim dgvr = dgv.Rows(i)
                If (String.IsNullOrEmpty(Convert.ToString(dgvr.Cells(マスタ識別文字カラム.Name).Value).Trim())) Then
                    ' The clicked cell leaves edit mode before its own row goes, so the grid moves off it.
                    If (i = e.RowIndex) Then Me.dgv.EndEdit()
                    DirectCast(dgvr.DataBoundItem, DataRowView).Delete()
                    dgvr.Dispose()
                ElseIf (i = e.RowIndex) Then
                    Me.dgv(有効カラム.Name, i).Value = Not Convert.ToBoolean(Me.dgv(有効カラム.Name, i).Value)
                End If
            Next

            Me.dgv.EndEdit()
        End If
    End Sub

    ''' <summary>
    ''' Handling this event, even with an empty body, stops the grid from showing its default error
    ''' dialog.
    ''' </summary>
    Private Sub dgv_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgv.DataError

    End Sub
End Class

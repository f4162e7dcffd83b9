' Lets the user edit the rows of the shared t_版情報保守 table that belong to the currently selected
' connection ID, and refuses to open when no connection is selected. The grid is bound to a
' filtered DataView, so adding and deleting rows goes straight to Data.ds. Clicking the date
' column opens a date dialog. The NO column parses typed text to an integer and turns the IME off.
Option Explicit On 
Option Strict On

Imports System.ComponentModel

Public Class 版情報保守画面

    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        Me.InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        dgv.AutoGenerateColumns = False
        Dim パス保守ID = Data.SelectedConnectionID
        If パス保守ID.HasValue Then
            ' Only rows whose ID column matches the selected ID are shown, for example ID 3 gives
            ' the filter "<column>='3'". CurrentRows leaves out deleted rows, so a deleted row
            ' vanishes from the grid.
            dgv.DataSource = New DataView(Data.ds.t_版情報保守, String.Format("{0}='{1}'", Data.ds.t_版情報保守.パス保守IDColumn.ColumnName, パス保守ID.Value), Nothing, DataViewRowState.CurrentRows)
            ' New rows take this ID by default, so rows added by 新規 stay inside the filtered
            ' view.
            Data.ds.t_版情報保守.パス保守IDColumn.DefaultValue = パス保守ID.Value

        Else
            ' Throwing here means the form can never be built without a selected connection.
            Throw New ApplicationException("ＤＢ接続を選択してください。")
        End If
    End Sub

    Private Sub 新規ボタン_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新規ボタン.Click
        Utility.AddGridRow(dgv, Data.ds.t_版情報保守)
    End Sub

    Private Sub 削除ボタン_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 削除ボタン.Click
        ' With no row in the grid there is nothing to delete.
        If dgv.SelectedCells.Count > 0 Then
            ' Only the row of the first selected cell is deleted, even when cells in several rows
            ' are selected.
            Dim selectedRowIndex = dgv.SelectedCells(0).RowIndex
            DirectCast(dgv.Rows(selectedRowIndex).DataBoundItem, DataRowView).Delete()
        End If
    End Sub

    Private Sub 終了ボタン_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了ボタン.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Handling the event with no action stops the grid from showing its default error dialog.
    ''' </summary>
    Private Sub dgv_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgv.DataError

    End Sub

    Private Sub dgv_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv.CellClick
        ' A row index of -1 is a header click, so it is ignored.
        If e.ColumnIndex = 作成日カラム.Index AndAlso e.RowIndex >= 0 Then
            Dim val = dgv.Item(e.ColumnIndex, e.RowIndex).Value
            Dim 初期値 As Nullable(Of DateTime) = Nothing
            If (Not val Is Nothing) AndAlso (TypeOf val Is Nullable(Of DateTime)) Then
                初期値 = DirectCast(val, Nullable(Of DateTime))
            End If

            Using 選択画面 = New 日付選択画面(初期値)
                If 選択画面.ShowDialog() = DialogResult.OK Then
                    ' A cancelled or empty choice leaves the cell unchanged.
                    If 選択画面.Value.HasValue Then
                        dgv.Item(e.ColumnIndex, e.RowIndex).Value = 選択画面.Value.Value
                    End If
                End If
            End Using
        End If
    End Sub

    Private Sub dgv_CellParsing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellParsingEventArgs) Handles dgv.CellParsing
        If e.ColumnIndex = NO.Index Then
            If e.Value IsNot Nothing OrElse (Not TypeOf e.Value Is DBNull) Then
                Dim val As Integer
                ' If conversion fails, ParsingApplied stays False and the grid falls back to its
                ' own parsing.
                If Utility.TryStringToInt(e.Value.ToString(), val) Then
                    e.Value = val
                    e.ParsingApplied = True
                End If
            End If
        End If
    End Sub

    Private Sub dgv_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv.CellEnter
        If e.ColumnIndex = NO.Index Then
            ' The NO column takes digits only, so the IME is off there and on for the text
            ' columns.
            Me.dgv.ImeMode = Windows.Forms.ImeMode.Disable
        Else
            Me.dgv.ImeMode = Windows.Forms.ImeMode.[On]
        End If
    End Sub

End Class

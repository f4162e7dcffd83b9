' Registers a trimmed key code by building a _License from it and writing it to the registry. On
' any failure it shows the error and stays open.
Option Explicit On 
Option Strict On

Public Class 認証KEY登録画面

    Private Sub 登録ボタン_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 登録ボタン.Click
        Dim code = TextBox1.Text.Trim()
        Try
            ' An exception at any step skips the close.
            Dim lic = New _License(code)
            lic.WriteToRegistry()
            Utility.DeleteOrderShortcut()
            Me.Close()
        Catch ex As Exception
            Utility.TraceMsgBox(ex, False)
        End Try
    End Sub

    Private Sub キャンセルボタン_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles キャンセルボタン.Click
        Me.Close()
    End Sub
End Class

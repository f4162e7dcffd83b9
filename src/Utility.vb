' Shared helpers with no instance state. They centre a size inside a rectangle, parse digit
' strings that may use full-width digits, show exceptions in message boxes, and read the assembly
' version. They also create objects by reflection, add a row to a DataTable and start editing it
' in its bound grid, and delete a Start-menu shortcut.
Imports System.IO
Public Class Utility

    Private Const DEBUG_MESSAGE_TITLE As String = "エラー"
    Private Const FILENAME_ORDERFORM As String = "lanvatro\注文書.lnk"

    Public Overloads Shared Function GetCenterLocation(boundRect As Rectangle, _
                                              contentRect As Size) As Point
        ' "/" gives a Double and Convert.ToInt32 rounds half to even, so a width of 99 around a
        ' content width of 50 gives 24.5, which becomes offset 24.
        Return New Point(Convert.ToInt32(boundRect.X + (boundRect.Width - contentRect.Width) / 2), _
                         Convert.ToInt32(boundRect.Y + (boundRect.Height - contentRect.Height) / 2))
    End Function
    ''' <summary>
    ''' 文字列（数字）をint型へ変換を試みる。（変換不可の場合、Falseを返す）
    ''' </summary>
    ''' <param name="s"></param>
    ''' <param name="value"></param>
    ''' <returns></returns>
    ''' <remarks>半角、全角に対応する</remarks>
    Public Shared Function TryStringToInt(ByVal s As String, ByRef value As Integer) _
        As Boolean
        Try
            Dim chars As Char() = s.ToCharArray
            Dim number As Integer
            For i As Integer = 0 To chars.Length - 1
                ' GetNumericValue returns -1 for non-digits, which are left as they are, so a
                ' full-width '５' becomes '5' and a minus sign passes through to Integer.Parse.
                number = Convert.ToInt32(Char.GetNumericValue(chars(i)))
                If (number >= 0) Then
                    ' A character worth 10 or more makes Char.Parse throw, so the method returns
                    ' False.
                    chars(i) = Char.Parse(number.ToString)
                End If
            Next
            ' Null, empty or non-numeric input throws before this line finishes, so value is
            ' assigned only on success.
            value = Integer.Parse(New String(chars))
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Calls are compiled in only where the ASSERT symbol is defined at the call site.
    ''' </summary>
    <Conditional("ASSERT")> _
    Public Shared Sub Assert(condition As Boolean)
        Trace.Assert(condition, "Assertion Error")
    End Sub

    Public Shared Sub TraceMsgBox(e As Exception)
        ' The stack trace is included by default.
        TraceMsgBox(e, True)
    End Sub

    Public Shared Sub TraceMsgBox(e As Exception, showStackTrace As Boolean)
        ' A Nothing exception shows no box.
        If (e IsNot Nothing) Then
            Dim message As String = Nothing
            If (showStackTrace) Then
                message = _
                    String.Format("{0}{1}{1}{2}", _
                                  e.Message, Environment.NewLine, e.StackTrace)
            Else
                message = e.Message
            End If
            MessageBox.Show(message, DEBUG_MESSAGE_TITLE)
        End If
    End Sub
    ''' <summary>
    ''' Calls disappear from builds without DEBUG, and the message always includes the stack trace.
    ''' </summary>
    <Conditional("DEBUG")> _
    Public Shared Sub DebugMsgBox(e As Exception)
        If (e IsNot Nothing) Then
            Dim message As String = _
                String.Format("{0}{1}{1}{2}", _
                              e.Message, Environment.NewLine, e.StackTrace)
            MessageBox.Show(message, DEBUG_MESSAGE_TITLE)
        End If
    End Sub
    Public Shared Function GetVersion() As Version
        Return Reflection.Assembly.GetExecutingAssembly().GetName().Version
    End Function

    Public Overloads Shared Function GetInstance(t As Type, args As Object()) As Object
        ' The constructor is chosen by matching args, and an exception is thrown if none fits.
        Return Activator.CreateInstance(t, args)
    End Function

    Public Overloads Shared Function GetInstance(typeName As String, args As Object()) As Object
        ' Type.GetType returns Nothing for names it cannot resolve, which then makes
        ' CreateInstance throw.
        Return GetInstance(Type.GetType(typeName), args)
    End Function

    ''' <summary>
    ''' 表に新しい行（列の既定値入り）を追加し、グリッドのその行の先頭セルで入力を始める
    ''' </summary>
    Public Shared Sub AddGridRow(ByVal dgv As DataGridView, ByVal table As DataTable)
        ' NewRow fills in the column defaults, and Add makes the row appear through the grid's
        ' binding.
        Dim row As DataRow = table.NewRow()
        table.Rows.Add(row)
        dgv.Focus()
        ' The row is found by its bound DataRow rather than by position, because sorting can place
        ' it anywhere, and First throws if the grid shows no such row.
        dgv.CurrentCell = dgv.Rows.Cast(Of DataGridViewRow)().First(Function(r) DirectCast(r.DataBoundItem, DataRowView).Row Is row).Cells(0)
        dgv.BeginEdit(True)
    End Sub

    Public Shared Sub DeleteOrderShortcut()
        Dim programsDir As String = _
            Environment.GetFolderPath(Environment.SpecialFolder.Programs)
        Dim shortcutFile As String = _
            Path.Combine(programsDir, FILENAME_ORDERFORM)
        ' File.Delete does nothing when the shortcut is already absent.
        File.Delete(shortcutFile)
    End Sub
End Class

Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' テストから画面を操作する手段
''' </summary>
Friend Module 画面操作
    ''' <summary>
    ''' 空の設定データにして、接続の選択も外す
    ''' </summary>
    Function 新しい設定() As _設定DataSet
        ' Replacing the settings DataSet gives each test empty tables; the function returns
        ' Data.ds, so tests work on the instance the app exposes after the reset.
        My.Settings._設定DataSet = New _設定DataSet()
        ' With no selection, the maintenance-form constructors throw until a test sets an ID.
        Data.SelectedConnectionID = Nothing
        Return Data.ds
    End Function

    ''' <summary>
    ''' 保護された On～ メソッドを呼んで、画面のイベントを起こす
    ''' </summary>
    Sub イベント発生(ByVal target As Object, ByVal methodName As String, ByVal e As EventArgs)
        ' Public is searched along with NonPublic so both protected and public On… methods are
        ' found; the one-parameter filter picks the overload that takes only the event args, and
        ' First throws if nothing matches.
        Dim method = target.GetType().GetMethods(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).
            First(Function(m) m.Name = methodName AndAlso m.GetParameters().Length = 1)
        ' Calling the On… method raises the event as the control itself would, and the form's
        ' handlers run synchronously.
        method.Invoke(target, New Object() {e})
    End Sub

    ''' <summary>
    ''' action の間に開いたモーダル画面を respond に渡す。開いた画面を返す。
    ''' </summary>
    Function モーダル応答(ByVal action As Action, ByVal respond As Action(Of Form)) As Form
        Dim opened As Form = Nothing
        ' The timer ticks through the message loop, which a modal ShowDialog inside action keeps
        ' pumping, so a tick can find and answer the dialog.
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    ' Takes the first open form that is both modal and visible; forms shown
                    ' modelessly are skipped.
                    opened = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal AndAlso f.Visible)
                    If opened IsNot Nothing Then
                        ' The timer is stopped before respond runs so that a later tick cannot
                        ' handle the same dialog again.
                        timer.Stop()
                        respond(opened)
                    End If
                End Sub
            timer.Start()
            action()
        End Using
        ' Returns Nothing if no modal form appeared while action ran.
        Return opened
    End Function

    ''' <summary>
    ''' action の間に出たメッセージボックスの文を返す（出なければNothing）
    ''' </summary>
    Function メッセージ(ByVal action As Action) As String
        Dim text As String = Nothing
        モーダル応答(action, Sub(box)
                               ' Reads the message text from a private field of the box form by
                               ' reflection; Close then ends the modal loop so that action can
                               ' return.
                               text = CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box))
                               box.Close()
                           End Sub)
        Return text
    End Function

    Function 表示行(ByVal dgv As DataGridView, ByVal column As DataGridViewColumn) As Object()
        ' The grid's placeholder new row is skipped, so only data rows are listed.
        Return dgv.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(column.Index).Value).ToArray()
    End Function
End Module

''' <summary>
''' Tests the shared Utility helpers, the _仕様書フィールド control and the typed _tempDataSet by calling
''' each one directly and asserting its return values or side effects. 注文書を置く is Friend Shared so
''' that 認証Tests can reuse it to plant the shortcut file that DeleteOrderShortcut and the installer
''' act on.
''' </summary>
Public Class 共通Tests
    ''' <summary>
    ''' Utility.DeleteOrderShortcut が消す注文書のショートカットを置いて、そのパスを返す
    ''' </summary>
    Friend Shared Function 注文書を置く() As String
        ' The path is built under the user's Programs start-menu folder, where DeleteOrderShortcut
        ' is expected to look.
        Dim file = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Programs), "lanvatro\注文書.lnk")
        ' The folder is created first because WriteAllText fails when the directory is missing.
        If Path.GetDirectoryName(file) <> "" Then Directory.CreateDirectory(Path.GetDirectoryName(file))
        ' An empty file is enough, since only its existence is checked.
        IO.File.WriteAllText(file, "")
        Return file
    End Function

    <Fact>
    Public Sub 全角や半角の数字だけが整数になり変換できなければ値は変わらない()
        Dim value As Integer = -1
        Assert.True(Utility.TryStringToInt("１２３", value))
        Assert.Equal(123, value)
        ' A sign followed by mixed full-width and half-width digits parses as one number, -45.
        Assert.True(Utility.TryStringToInt("-４5", value))
        Assert.Equal(-45, value)
        ' Empty, Nothing, trailing letters, a circled numeral and a value beyond Integer.MaxValue
        ' all fail, and the ByRef value must keep its previous 7 rather than be reset.
        For Each s In New String() {"", Nothing, "12a", "⑩", "99999999999"}
            value = 7
            Assert.False(Utility.TryStringToInt(s, value))
            Assert.Equal(7, value)
        Next
    End Sub

    <Fact>
    Public Sub 中央の位置は余りを偶数に丸め大きすぎる中身は枠の外から始まる()
        ' x = 100 + (800 - 200) / 2 = 400 and y = 0 + (300 - 200) / 2 = 50.
        Assert.Equal(New Point(400, 50), Utility.GetCenterLocation(New Rectangle(100, 0, 800, 300), New Size(200, 200)))
        ' (801 - 200) / 2 = 300.5 is expected to come out as 300, which is half rounded to even.
        Assert.Equal(New Point(300, 0), Utility.GetCenterLocation(New Rectangle(0, 0, 801, 100), New Size(200, 100)))
        ' Content larger than the frame gives negative offsets: (100 - 200) / 2 = -50.
        Assert.Equal(New Point(-50, -50), Utility.GetCenterLocation(New Rectangle(0, 0, 100, 100), New Size(200, 200)))
    End Sub

    <Fact>
    Public Sub 型名から作り名前が分からなければ失敗する()
        Dim report = Utility.GetInstance(GetType(表紙1横).FullName, Nothing)
        Assert.IsType(Of 表紙1横)(report)
        ' An unknown type name must throw an ArgumentException or one of its subclasses.
        Assert.ThrowsAny(Of ArgumentException)(Function() Utility.GetInstance("仕様書作成支援.無い型", Nothing))
        Assert.Equal(Reflection.Assembly.GetAssembly(GetType(Utility)).GetName().Version, Utility.GetVersion())
    End Sub

    <Fact>
    Public Sub 注文書のショートカットを消し無くてもエラーにしない()
        Dim file = 注文書を置く()
        Utility.DeleteOrderShortcut()
        Assert.False(IO.File.Exists(file))
        ' A second call, with the file already gone, must not throw.
        Utility.DeleteOrderShortcut()
    End Sub

    <Fact>
    Public Sub 仕様書フィールドは項目名を出し押した方の印刷区分になる()
        Using field As New _仕様書フィールド("顧客コード")
            Assert.Equal("顧客コード", field.FieldLabel.Text)
            Assert.False(field.IsPrint)
            イベント発生(field.printLabel, "OnClick", EventArgs.Empty)
            Assert.True(field.IsPrint)
            Assert.Equal(Color.Black, field.printLabel.BackColor)
            イベント発生(field.printLabel, "OnClick", EventArgs.Empty)
            Assert.True(field.IsPrint)
            イベント発生(field.noPrintLabel, "OnClick", EventArgs.Empty)
            Assert.False(field.IsPrint)
            ' Setting the property in code must also update the labels, leaving noPrintLabel
            ' white.
            field.IsPrint = True
            Assert.Equal(Color.White, field.noPrintLabel.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub スキーマのデータセットは型付きの行を持ち写しても型が残る()
        Dim ds As New _tempDataSet()
        ds.t_tableName.Addt_tableNameRow("M_顧客", "1")
        ds.t_schema.Addt_schemaRow("M_顧客", "顧客コード", "varchar", 10, "顧客", "", 10, "dbo", "TABLE")
        ' Copy returns a plain DataSet; the cast succeeds only if the copy keeps the typed class,
        ' and the typed accessors then read the copied values.
        Dim copy = DirectCast(ds.Copy(), _tempDataSet)
        Assert.Equal("M_顧客", copy.t_tableName(0).TABLE_NAME)
        Assert.Equal("顧客コード", copy.t_schema(0).COLUMN_NAME)
        Assert.Equal(10, copy.t_schema(0).COLUMN_SIZE)
    End Sub
End Class

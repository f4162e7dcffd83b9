''' <summary>
''' 設定データ。ＤＢ接続（t_パス保守）ごとに識別文字・システム名・版情報を保持する。
''' </summary>
<Serializable()> _
Public Class _設定DataSet
    Inherits DataSet

    ''' <summary>
    ''' Field initializers run right after MyBase.New, so all five tables already exist when the
    ''' constructor body adds them to Tables and relates them.
    ''' </summary>
    Public ReadOnly t_パス保守 As New t_パス保守DataTable()
    Public ReadOnly t_除外識別保守 As New t_除外識別保守DataTable()
    Public ReadOnly t_マスタ識別保守 As New t_マスタ識別保守DataTable()
    Public ReadOnly t_システム名保守 As New t_システム名保守DataTable()
    Public ReadOnly t_版情報保守 As New t_版情報保守DataTable()

    Public Sub New()
        MyBase.New("_設定DataSet")
        Me.Tables.AddRange(New DataTable() {t_パス保守, t_除外識別保守, t_マスタ識別保守, t_システム名保守, t_版情報保守})
        ' Relations.Add with columns also creates a foreign key constraint whose delete rule
        ' defaults to Cascade, which does the removal described below, and it refuses a child row
        ' whose パス保守ID matches no connection ID.
        For Each child As パス保守子DataTable In New パス保守子DataTable() {t_除外識別保守, t_マスタ識別保守, t_システム名保守, t_版情報保守}
            ' 接続を削除すると、その接続の行も削除される
            Me.Relations.Add("FK_t_パス保守_" & child.TableName, t_パス保守.IDColumn, child.パス保守IDColumn)
        Next
    End Sub

    ''' <summary>
    ''' ユーザー設定から読むときは、型なしのDataSetに読んでから取り込む（このテーブル定義に直接読むと制約の定義が重なるため）
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        ' The plain data set takes whatever tables the XML holds, and Merge copies them into the
        ' same-named tables here, whose columns, key and relations come from this class's
        ' constructor.
        Dim loaded As New DataSet()
        loaded.ReadXml(reader)
        Me.Merge(loaded)
    End Sub

    Public Class t_パス保守DataTable
        Inherits DataTable
        ''' <summary>
        ''' Columns are positional: Addt_パス保守Row fills ItemArray as ID, 接続DB, 有効, so adding or
        ''' reordering a column here means changing that array too.
        ''' </summary>
        Public ReadOnly IDColumn As DataColumn = Me.Columns.Add("ID", GetType(Integer))
        Public ReadOnly 接続DBColumn As DataColumn = Me.Columns.Add("接続DB", GetType(String))
        Public ReadOnly 有効Column As DataColumn = Me.Columns.Add("有効", GetType(Boolean))

        Public Sub New()
            MyBase.New("t_パス保守")
            ' With seed 1 and the default step of 1, rows added to an empty table get IDs 1, 2, 3
            ' and so on.
            IDColumn.AutoIncrement = True
            IDColumn.AutoIncrementSeed = 1
            有効Column.DefaultValue = False
            Me.PrimaryKey = New DataColumn() {IDColumn}
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As t_パス保守Row
            Get
                Return DirectCast(Me.Rows(index), t_パス保守Row)
            End Get
        End Property

        Public Function Addt_パス保守Row(ByVal 接続DB As String, ByVal 有効 As Boolean) As t_パス保守Row
            Dim row = DirectCast(Me.NewRow(), t_パス保守Row)
            ' A Nothing entry in ItemArray counts as no value, so the ID keeps the number
            ' auto-increment gave it in NewRow.
            row.ItemArray = New Object() {Nothing, 接続DB, 有効}
            Me.Rows.Add(row)
            Return row
        End Function

        ''' <summary>
        ''' Overriding these two makes NewRow build a t_パス保守Row for every row of this table, which
        ''' the DirectCasts in Item and Addt_パス保守Row rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New t_パス保守Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(t_パス保守Row)
        End Function
    End Class

    Public Class t_パス保守Row
        Inherits DataRow
        Friend Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub
    End Class

    ''' <summary>
    ''' t_パス保守の子テーブル。パス保守IDで接続に属する。
    ''' </summary>
    Public MustInherit Class パス保守子DataTable
        Inherits DataTable
        ''' <summary>
        ''' As a base-class field, this initializer runs before any subclass field, so パス保守ID is
        ''' always column 0, where AddRow puts the parent ID.
        ''' </summary>
        Public ReadOnly パス保守IDColumn As DataColumn = Me.Columns.Add("パス保守ID", GetType(Integer))

        Protected Sub New(ByVal tableName As String)
            MyBase.New(tableName)
        End Sub

        ''' <summary>
        ''' Subclasses call this from a field initializer, so 有効 comes after the columns declared
        ''' above it; the False default fills rows that never set it.
        ''' </summary>
        Protected Function Add有効Column() As DataColumn
            Dim column = Me.Columns.Add("有効", GetType(Boolean))
            column.DefaultValue = False
            Return column
        End Function

        ''' <summary>
        ''' 親行のIDと値を並べて行を追加する
        ''' </summary>
        Protected Function AddRow(ByVal parent As t_パス保守Row, ByVal ParamArray values As Object()) As DataRow
            Dim row = Me.NewRow()
            ' For t_システム名保守 under a connection with ID 3, AddRow(parent, "u", "g", True) builds
            ' {3, "u", "g", True}; values must follow the subclass's column order after パス保守ID.
            row.ItemArray = New Object() {parent("ID")}.Concat(values).ToArray()
            ' Rows.Add checks the relation, so a row with the parent's ID must already be in
            ' t_パス保守.
            Me.Rows.Add(row)
            Return row
        End Function
    End Class

    Public Class t_除外識別保守DataTable
        Inherits パス保守子DataTable
        Public ReadOnly 仕様書除外識別文字Column As DataColumn = Me.Columns.Add("仕様書除外識別文字", GetType(String))
        Public ReadOnly 有効Column As DataColumn = Me.Add有効Column()

        Public Sub New()
            MyBase.New("t_除外識別保守")
        End Sub

        Public Function Addt_除外識別保守Row(ByVal 仕様書除外識別文字 As String, ByVal 有効 As Boolean, ByVal parentt_パス保守Row As t_パス保守Row) As DataRow
            ' The arguments go in column order, 識別文字 then 有効, after the parent ID that AddRow puts
            ' first.
            Return Me.AddRow(parentt_パス保守Row, 仕様書除外識別文字, 有効)
        End Function
    End Class

    Public Class t_マスタ識別保守DataTable
        Inherits パス保守子DataTable
        Public ReadOnly マスタ識別文字Column As DataColumn = Me.Columns.Add("マスタ識別文字", GetType(String))
        Public ReadOnly 有効Column As DataColumn = Me.Add有効Column()

        Public Sub New()
            MyBase.New("t_マスタ識別保守")
        End Sub

        Public Function Addt_マスタ識別保守Row(ByVal マスタ識別文字 As String, ByVal 有効 As Boolean, ByVal parentt_パス保守Row As t_パス保守Row) As DataRow
            Return Me.AddRow(parentt_パス保守Row, マスタ識別文字, 有効)
        End Function
    End Class

    Public Class t_システム名保守DataTable
        Inherits パス保守子DataTable
        Public ReadOnly ユーザー名Column As DataColumn = Me.Columns.Add("ユーザー名", GetType(String))
        Public ReadOnly 業務名Column As DataColumn = Me.Columns.Add("業務名", GetType(String))
        Public ReadOnly 有効Column As DataColumn = Me.Add有効Column()

        Public Sub New()
            MyBase.New("t_システム名保守")
        End Sub

        Public Function Addt_システム名保守Row(ByVal ユーザー名 As String, ByVal 業務名 As String, ByVal 有効 As Boolean, ByVal parentt_パス保守Row As t_パス保守Row) As DataRow
            ' ユーザー名, 業務名 and 有効 are passed in the order their columns are declared, which
            ' ItemArray needs.
            Return Me.AddRow(parentt_パス保守Row, ユーザー名, 業務名, 有効)
        End Function
    End Class

    Public Class t_版情報保守DataTable
        Inherits パス保守子DataTable
        ''' <summary>
        ''' This table has no 有効 column; NO, 版 and 作成日 follow パス保守ID in this order.
        ''' </summary>
        Public ReadOnly NOColumn As DataColumn = Me.Columns.Add("NO", GetType(Integer))
        Public ReadOnly 版Column As DataColumn = Me.Columns.Add("版", GetType(String))
        Public ReadOnly 作成日Column As DataColumn = Me.Columns.Add("作成日", GetType(DateTime))

        Public Sub New()
            MyBase.New("t_版情報保守")
        End Sub

        Public Function Addt_版情報保守Row(ByVal NO As Integer, ByVal 版 As String, ByVal 作成日 As DateTime, ByVal parentt_パス保守Row As t_パス保守Row) As DataRow
            Return Me.AddRow(parentt_パス保守Row, NO, 版, 作成日)
        End Function
    End Class
End Class

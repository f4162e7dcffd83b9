Public MustInherit Class SettingConverter
    Private NotInheritable Class SettingConverterNull
        Inherits SettingConverter
        Protected Overrides Sub UpgradeSettings()
        End Sub
    End Class
    Private NotInheritable Class SettingConverter_1002
        Inherits SettingConverter

        Protected Overrides Sub UpgradeSettings()
            Me.CopySetting("担当1")
            Me.CopySetting("担当2")

            Me.CopySetting("印影_営業")
            Me.CopySetting("印影_技術")
            Me.CopySetting("社名")
            Me.CopySetting("住所1")
            Me.CopySetting("住所2")

            Me.Upgrade設定DataSet()
        End Sub

        Private Sub Upgrade設定DataSet()
            ' TryCast yields Nothing when the previous version has no such setting or it is not a
            ' DataSet, and then Data.ds is left untouched.
            Dim prevDs As DataSet = TryCast(My.Settings.GetPreviousVersion("_設定DataSet"), DataSet)
            Dim currDs As _設定DataSet = Data.ds

            If prevDs IsNot Nothing Then
                ' Previous tables are looked up by the current tables' names, so both versions
                ' must use the same table and column names.
                Dim prevTPath = prevDs.Tables(Data.ds.t_パス保守.TableName)
                Dim prevTEnableString = prevDs.Tables(Data.ds.t_除外識別保守.TableName)
                Dim prevTMaster = prevDs.Tables(Data.ds.t_マスタ識別保守.TableName)
                Dim prevTSystem = prevDs.Tables(Data.ds.t_システム名保守.TableName)
                Dim prevTVersion = prevDs.Tables(Data.ds.t_版情報保守.TableName)

                ' Every current table is emptied first, so the result holds only converted rows.
                For Each dt As DataTable In currDs.Tables
                    dt.Rows.Clear()
                Next

                ' IDs are not copied, so row i of the current table matches row i of prevTPath
                ' only because rows are added in the same order.
                For i As Integer = 0 To prevTPath.Rows.Count - 1
                    Dim prevRow = prevTPath.Rows(i)
                    Dim 接続DB = GetColumnData(Of String)(prevRow, Data.ds.t_パス保守.接続DBColumn)
                    Dim 有効_パス保守 = GetColumnData(Of Boolean)(prevRow, Data.ds.t_パス保守.有効Column)
                    currDs.t_パス保守.Addt_パス保守Row(接続DB, 有効_パス保守)
                Next
                For i As Integer = 0 To currDs.t_パス保守.Rows.Count - 1
                    Dim currRow = currDs.t_パス保守(i)
                    ' この接続の子行だけを移す（旧の子行は旧の接続IDを持つ）
                    Dim 旧接続 = String.Format("{0}='{1}'", currDs.t_除外識別保守.パス保守IDColumn.ColumnName, prevTPath.Rows(i)(currDs.t_パス保守.IDColumn.ColumnName))
                    ' The loop relies on that match. Example: if old row 0 had ID 7, the filter is
                    ' パス保守ID='7', and the matching rows of all four child tables are re-added
                    ' under new row 0.
                    For Each prevRow As DataRow In prevTEnableString.Select(旧接続)
                        Dim 除外識別文字 = GetColumnData(Of String)(prevRow, Data.ds.t_除外識別保守.仕様書除外識別文字Column)
                        Dim 有効_除外識別保守 = GetColumnData(Of Boolean)(prevRow, Data.ds.t_除外識別保守.有効Column)
                        ' Passing currRow as the parent makes the new child carry the new parent's
                        ' ID, not the old one.
                        currDs.t_除外識別保守.Addt_除外識別保守Row(除外識別文字, 有効_除外識別保守, currRow)
                    Next

                    For Each prevRow As DataRow In prevTMaster.Select(旧接続)
                        Dim マスタ識別文字 = GetColumnData(Of String)(prevRow, Data.ds.t_マスタ識別保守.マスタ識別文字Column)
                        Dim 有効_マスタ識別保守 = GetColumnData(Of Boolean)(prevRow, Data.ds.t_マスタ識別保守.有効Column)
                        currDs.t_マスタ識別保守.Addt_マスタ識別保守Row(マスタ識別文字, 有効_マスタ識別保守, currRow)
                    Next

                    For Each prevRow As DataRow In prevTSystem.Select(旧接続)
                        Dim ユーザー名 = GetColumnData(Of String)(prevRow, Data.ds.t_システム名保守.ユーザー名Column)
                        Dim 業務名 = GetColumnData(Of String)(prevRow, Data.ds.t_システム名保守.業務名Column)
                        Dim 有効_システム名保守 = GetColumnData(Of Boolean)(prevRow, Data.ds.t_システム名保守.有効Column)
                        currDs.t_システム名保守.Addt_システム名保守Row(ユーザー名, 業務名, 有効_システム名保守, currRow)
                    Next

                    For Each prevRow As DataRow In prevTVersion.Select(旧接続)
                        Dim NO = GetColumnData(Of Int32)(prevRow, Data.ds.t_版情報保守.NOColumn)
                        Dim 版 = GetColumnData(Of String)(prevRow, Data.ds.t_版情報保守.版Column)
                        Dim 作成日 = GetColumnData(Of DateTime)(prevRow, Data.ds.t_版情報保守.作成日Column)
                        currDs.t_版情報保守.Addt_版情報保守Row(NO, 版, 作成日, currRow)
                    Next
                Next
                ' Marks all rebuilt rows unchanged, so they are not treated as pending additions.
                currDs.AcceptChanges()
            End If
        End Sub
    End Class

    Protected MustOverride Sub UpgradeSettings()

    Public Shared Sub Upgrade()
        Dim converter As SettingConverter = Nothing
        ' A version with no case falls to SettingConverterNull, whose UpgradeSettings does
        ' nothing.
        Select Case Utility.GetVersion().ToString()
            Case "1.0.0.2"
                converter = New SettingConverter_1002
            Case Else
                converter = New SettingConverterNull
        End Select
        converter.UpgradeSettings()
    End Sub
    Protected Sub CopySetting(settingName As String)
        If Not String.IsNullOrEmpty(settingName) Then
            ' My.Settings.Item is passed ByRef, so Visual Basic writes the value assigned inside
            ' the generic overload back to the setting when the call returns.
            Me.CopySetting(Of Object)(My.Settings.Item(settingName), settingName)
        End If
    End Sub

    Protected Sub CopySetting(Of T)(ByRef current As T, previousSettingName As String)
        If Not String.IsNullOrEmpty(previousSettingName) Then
            Me.CopySetting(Of T)(current, My.Settings.GetPreviousVersion(previousSettingName))
        End If
    End Sub

    Protected Sub CopySetting(Of T)(ByRef current As T, prevObj As Object)
        If prevObj IsNot Nothing Then
            ' With T as Object, as in the name-only overload, this holds for any non-null value;
            ' with a narrower T, a value of another type is ignored.
            If TypeOf prevObj Is T Then
                current = CType(prevObj, T)
            End If
        End If
    End Sub
    Protected Function GetColumnData(Of T)(dr As System.Data.DataRow, dc As System.Data.DataColumn) As T
        ' Reads by column name, so a column of the current schema can index a row of the previous
        ' DataSet.
        Return CType(dr(dc.ColumnName), T)
    End Function
End Class

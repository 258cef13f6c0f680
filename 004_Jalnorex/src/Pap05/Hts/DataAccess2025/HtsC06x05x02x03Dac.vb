' Reads, inserts and physically deletes the rows of table M_HtsC06x05x02x03x%NENDO% for one
' JimushoID and NaibuID pair, building the SELECT and INSERT text from DacBase helpers instead of
' fixed column lists. Those helpers are given the DataSet table name M_HtsC06x05x02x03, so both
' statements rewrite the table name to add the trailing x. InsertInfo sets parameters from the
' columns returned by GetColumnInfos and sends one insert per row. A connection and transaction
' are used only when the caller passes con.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.DataAccess2025
<ClassVersion("11.3.0")>
Public Class HtsC06x05x02x03Dac
    Inherits DacBase
    Implements IHtsDac
    '
    '利用するServiceで定義
    '
    ReadOnly Property TypeDataSetId As String Implements IHtsDac.TypeDataSetId
        Get
            '
            '利用するDataSetの種類とする。
            'Factoryで利用する。
            '
            Return "HtsC06x05x02x03Data"
        End Get
    End Property

    '
    '読込
    '
    Public Function SelectInfo(ByVal JimushoID As String, NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Int32 = 0) As DataSet Implements IHtsDac.SelectInfo
        '
        'メイン
        '
        Dim sql = SelectSQL()
        Dim op As New DacBase.ParameterCollection

        op.Add("@JimushoID", JimushoID)
        op.Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            Return ExecSelect(sql, op, AddressOf GetHtsC06x05x02x03x, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, op, AddressOf GetHtsC06x05x02x03x, DataVersion)
        End If
    End Function

    Private Function GetHtsC06x05x02x03x() As DataSet
        '
        'テーブル作成
        '
        Dim ds As New DataSet
        ds.Tables.Add("M_HtsC06x05x02x03")

        Return ds
    End Function


    '
    '登録
    '
    Public Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Int32 = 0, Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo

        Dim op As New ParameterCollection
        ' The generated text is built from the DataSet table M_HtsC06x05x02x03, so its columns
        ' follow that table.
        Dim csql As String = GetInsertSQL(ds, "M_HtsC06x05x02x03")
        ' The Replace changes M_HtsC06x05x02x03%NENDO% into M_HtsC06x05x02x03x%NENDO%, and it has
        ' no effect if the generated text lacks that exact substring.
        csql = csql.Replace("M_HtsC06x05x02x03%NENDO%", "M_HtsC06x05x02x03x%NENDO%")

        '
        '項目設定
        '
        Dim columns As ArrayList = GetColumnInfos(ds, False, "M_HtsC06x05x02x03")
        ' The parameter names come from GetColumnInfos with a leading @, and they are compared in
        ' upper case, so a name such as @LastUpdateTime is matched in any casing.
        For Each column As String In columns
            ' No parameter is created for LastUpdateTime, so the loop below must also skip it, or
            ' op.Items would have no entry for it.
            If column.ToUpper <> "@LASTUPDATETIME" Then
                op.Add(column)
            End If
        Next
        '
        '項目値設定
        '
        Dim totalCount As Integer = 0
        ' The collection is reused for every row, so each row's values overwrite the previous
        ' ones, and an empty table returns 0.
        For Each dr As DataRow In ds.Tables("M_HtsC06x05x02x03").Rows
            For Each column As String In columns
                ' The last-update user comes from the UserID argument, not from the row; when it
                ' is omitted, an empty string is written.
                If column.ToUpper = "@LASTUPDATEUSERID" Then
                    op.Items(column).Value = UserID
                ElseIf column.ToUpper = "@LASTUPDATETIME" Then
                    '2018/02/06 SQL Server 2014対応 Start
                    Continue For
                    '2018/02/06 SQL Server 2014対応 End
                Else
                    ' The column name without the @ selects the row value, so @SeisanShunyuGaku
                    ' reads dr("SeisanShunyuGaku").
                    op.Items(column).Value = dr(column.Replace("@", ""))
                End If
            Next
            If con Is Nothing Then
                totalCount += ExecInsert(csql, op, DataVersion)
            Else
                totalCount += ExecInsert(con, trans, csql, op, DataVersion)
            End If
        Next
        Return totalCount
    End Function

    '
    '物理削除
    '
    Public Function DeleteInfo(ByVal JimushoID As String, NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Int32 = 0) As Integer Implements IHtsDac.DeleteInfo
        '
        'メイン
        '
        Dim op As New DacBase.ParameterCollection

        '
        ' WHERE
        '
        Dim sql As String = ""
        sql += "DELETE FROM M_HtsC06x05x02x03x%NENDO% "
        sql += "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
        op.Add("@JimushoID", JimushoID)
        op.Add("@NaibuID", NaibuID)
        '
        '実行
        '
        If con Is Nothing Then
            Return ExecDelete(sql, op, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, op, DataVersion)
        End If
    End Function

    '
    'SQL文（Select）作成
    '
    Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
        Dim sql As New System.Text.StringBuilder
        Dim op As New DacBase.ParameterCollection
        op.Add("@JimushoID")
        op.Add("@NaibuID")

        ' Here op only supplies the names @JimushoID and @NaibuID to GetSelectSQL, while
        ' SelectInfo binds their values separately.
        sql.Append(GetSelectSQL(New Data2025.HtsC06x05x02x03Data, op, "M_HtsC06x05x02x03"))

        '
        ' ORDER BY
        '
        sql.Append("ORDER BY JimushoID, NaibuID")

        ' The rename runs on the whole text after ORDER BY is appended, giving the same table name
        ' that DeleteInfo uses.
        sql.Replace("M_HtsC06x05x02x03%NENDO%", "M_HtsC06x05x02x03x%NENDO%")

        Return sql.ToString
    End Function

End Class
End Namespace

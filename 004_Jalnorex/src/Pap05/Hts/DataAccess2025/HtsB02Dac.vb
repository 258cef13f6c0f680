' Reads, inserts and deletes rows for one JimushoID and NaibuID pair through DacBase, implementing
' IHtsDac. The DataSet always uses the table name M_HtsB02, while database text targets
' M_HtsB02x%NENDO%. SelectSQL and InsertInfo get generated SQL from DacBase and rewrite
' M_HtsB02%NENDO% to M_HtsB02x%NENDO%. DeleteInfo writes that target name directly. GetHtsB02x
' supplies the empty result container for SelectInfo. Each operation uses the caller's connection
' and transaction when con is given, and the connectionless overloads otherwise.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' HtsB02Dacクラス
    ''' </summary>
    ''' <remarks></remarks>
    <ClassVersionAttribute("11.3.0")>
    Public Class HtsB02Dac
        Inherits DacBase
        Implements IHtsDac

#Region " IHtsDac の実装 "

        ''' <summary>
        ''' DataSet型のID
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                Return "HtsB02Data"
            End Get
        End Property

        ''' <summary>
        ''' ＳＥＬＥＣＴ
        ''' </summary>
        ''' <param name="JimushoID">抽出パラメータ：XXXXXX</param>
        ''' <param name="NaibuID">抽出パラメータ：99</param>
        ''' <param name="con">接続されているコネクション</param>
        ''' <param name="trans">トランザクション</param>
        ''' <param name="DataVersion">IHtsDac参照</param>
        ''' <returns>取得したデータセット</returns>
        ''' <remarks></remarks>
        Public Function SelectInfo(JimushoID As String, NaibuID As Integer, Optional con As SqlClient.SqlConnection = Nothing, Optional trans As SqlClient.SqlTransaction = Nothing, Optional DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo
            Dim sql As String = SelectSQL()
            Dim pType As New DacBase.ParameterCollection()
            ' Bound under the names SelectSQL declared, so the values match the generated
            ' placeholders.
            pType.Add("@JimushoID", JimushoID)
            pType.Add("@NaibuID", NaibuID)
            If (con Is Nothing) Then
                ' With no connection, the connectionless overload runs and trans is not passed on.
                Return ExecSelect(sql, pType, AddressOf GetHtsB02x, DataVersion)
            End If
            Return ExecSelect(con, trans, sql, pType, AddressOf GetHtsB02x, DataVersion)
        End Function

        Private Function GetHtsB02x() As DataSet
            Dim ds As New DataSet()
            ' The DataSet table is M_HtsB02 without the x, which matches the name InsertInfo reads
            ' rows from.
            ds.Tables.Add("M_HtsB02")

            Return ds
        End Function

        ''' <summary>
        ''' INSERT
        ''' </summary>
        ''' <param name="ds">追加対象データセット</param>
        ''' <param name="con">利用するコネクション</param>
        ''' <param name="trans">利用するトランザクション</param>
        ''' <param name="DataVersion">IHtsDac参照</param>
        ''' <param name="UserId">IHtsDac参照</param>
        ''' <returns>追加したレコードの件数</returns>
        ''' <remarks></remarks>
        Public Function InsertInfo(ds As DataSet, Optional con As SqlClient.SqlConnection = Nothing, Optional trans As SqlClient.SqlTransaction = Nothing, Optional DataVersion As Integer = 0, Optional UserId As String = "") As Integer Implements IHtsDac.InsertInfo
            Dim PType As New DacBase.ParameterCollection
            Dim sql As String = GetInsertSQL(ds, "M_HtsB02")
            ' This is a plain text substitution on every occurrence. If the generated text lacks
            ' M_HtsB02%NENDO% exactly, nothing changes.
            sql = sql.Replace("M_HtsB02%NENDO%", "M_HtsB02x%NENDO%")

            ' The names come back with a leading @, which the checks and the Replace in the loops
            ' depend on.
            Dim columns As ArrayList = GetColumnInfos(ds, False, "M_HtsB02")
            For Each ColumnName As String In columns
                ' The case-insensitive comparison ensures LastUpdateTime never gets a parameter.
                If ColumnName.ToUpper = "@LASTUPDATETIME" Then
                    Continue For
                End If
                PType.Add(ColumnName)
            Next

            Dim processCount As Integer = 0
            ' One INSERT runs per row, reusing and overwriting the parameter values. A missing
            ' table makes ds.Tables return Nothing and the loop throw. An empty table returns 0.
            For Each aRow As DataRow In ds.Tables("M_HtsB02").Rows
                For Each ColumnName As String In columns
                    If ColumnName.ToUpper = "@LASTUPDATEUSERID" Then
                        ' The audit user comes from UserId, not from the row. LastUpdateTime is
                        ' skipped.
                        PType(ColumnName).Value = UserId
                    ElseIf ColumnName.ToUpper = "@LASTUPDATETIME" Then
                        'Noop
                    Else
                        ' Each other value is read from the row column whose name is the parameter
                        ' name without @. For example, @NaibuID reads aRow("NaibuID").
                        PType(ColumnName).Value = aRow(ColumnName.Replace("@", ""))
                    End If
                Next
                If (con Is Nothing) Then
                    ' The results of the individual inserts are summed. Two rows each reporting 1
                    ' return 2.
                    processCount += ExecInsert(sql, PType, DataVersion)
                Else
                    processCount += ExecInsert(con, trans, sql, PType, DataVersion)
                End If
            Next
            Return processCount
        End Function

        ''' <summary>
        ''' DELETE
        ''' </summary>
        ''' <param name="JimushoID">削除パラメータ:XXXXXX</param>
        ''' <param name="NaibuID">削除パラメータ:99</param>
        ''' <param name="con">利用するコネクション</param>
        ''' <param name="trans">利用するトランザクション</param>
        ''' <param name="DataVersion">IHtsDac参照</param>
        ''' <returns>削除したレコードの件数</returns>
        ''' <remarks></remarks>
        Public Function DeleteInfo(JimushoID As String, NaibuID As Integer, Optional con As SqlClient.SqlConnection = Nothing, Optional trans As SqlClient.SqlTransaction = Nothing, Optional DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
            Dim PType As New DacBase.ParameterCollection
            Dim SQL As String = ""
            ' Written directly against M_HtsB02x%NENDO%, the same text the Replace calls produce
            ' for SELECT and INSERT.
            SQL &= "DELETE FROM M_HtsB02x%NENDO% "
            SQL &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
            PType.Add("@JimushoID", JimushoID)
            PType.Add("@NaibuID", NaibuID)
            If (con Is Nothing) Then
                Return ExecDelete(SQL, PType, DataVersion)
            End If
            Return ExecDelete(con, trans, SQL, PType, DataVersion)
        End Function

#End Region

#Region " SQL定義 "

        ''' <summary>
        ''' SELECT文
        ''' </summary>
        ''' <returns>SQL文</returns>
        ''' <remarks></remarks>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            Dim sql As New System.Text.StringBuilder
            Dim PType As New DacBase.ParameterCollection
            PType.Add("@JimushoID")
            PType.Add("@NaibuID")
            ' GetSelectSQL builds the SELECT from the HtsB02Data type and the two parameter names.
            sql.Append(GetSelectSQL(New HtsB02Data, PType, "M_HtsB02"))
            sql.Append("ORDER BY JimushoID, NaibuID")
            ' StringBuilder.Replace rewrites the table name in place before the text is returned.
            sql.Replace("M_HtsB02%NENDO%", "M_HtsB02x%NENDO%")
            Return sql.ToString()
        End Function

#End Region
    End Class
End Namespace

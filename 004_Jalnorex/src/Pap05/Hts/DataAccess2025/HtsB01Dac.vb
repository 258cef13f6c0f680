' Reads, inserts and deletes rows for one JimushoID and NaibuID pair through DacBase. The DataSet
' table is always named TableName, while the statement text is rewritten toward M_HtsB01x%NENDO%.
' Each statement comes from a DacBase generator (GetSelectSQL, GetInsertSQL or GetDeleteSQL)
' called with TableName. Any M_HtsB01%NENDO% in the result is then replaced with M_HtsB01x%NENDO%.
' SelectInfo's result table and InsertInfo's input table share the plain name. Each operation uses
' the caller's connection and transaction when con is given, and the connectionless overloads
' otherwise.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' HtsB01Dac クラス
    ''' </summary>
    ''' <remarks></remarks>
    Public Class HtsB01Dac
        Inherits DacBase
        Implements IHtsDac

        ''' <summary>
        ''' Used by the DataSet factory, the three generators and the row lookup in InsertInfo. The
        ''' Replace calls search their own literal M_HtsB01%NENDO%, not this constant, so renaming
        ''' the constant also means updating them.
        ''' </summary>
        Private Const TableName As String = "M_HtsB01"

#Region " IHtsDac の実装 "

        ''' <summary>
        ''' DataSet型のID
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                Return "HtsB01Data"
            End Get
        End Property

        ''' <summary>
        ''' ＳＥＬＥＣＴ
        ''' </summary>
        ''' <param name="jimushoID">抽出パラメータ：XXXXXX</param>
        ''' <param name="naibuID">抽出パラメータ：99</param>
        ''' <param name="con">接続されているコネクション</param>
        ''' <param name="trans">トランザクション</param>
        ''' <param name="dataVersion">IHtsDac参照</param>
        ''' <returns>取得したデータセット</returns>
        ''' <remarks></remarks>
        Public Function SelectInfo(jimushoID As String, naibuID As Integer, Optional con As SqlClient.SqlConnection = Nothing, Optional trans As SqlClient.SqlTransaction = Nothing, Optional dataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo
            Dim sql As String = SelectSQL()
            Dim pType As New DacBase.ParameterCollection()
            ' Bound under the same names that SelectSQL declares, so values line up with the
            ' generated placeholders.
            pType.Add("@JimushoID", jimushoID)
            pType.Add("@NaibuID", naibuID)

            If (con Is Nothing) Then
                ' With no connection, the connectionless overload is used and trans is not passed
                ' on.
                Return ExecSelect(sql, pType, AddressOf GetStrongTypeDataSet, dataVersion)
            End If
            Return ExecSelect(con, trans, sql, pType, AddressOf GetStrongTypeDataSet, dataVersion)
        End Function

        Private Function GetStrongTypeDataSet() As DataSet
            Dim ds As New DataSet()
            ' Named with TableName, which is also the name InsertInfo reads rows from.
            ds.Tables.Add(TableName)
            Return ds
        End Function

        ''' <summary>
        ''' INSERT
        ''' </summary>
        ''' <param name="ds">追加対象データセット</param>
        ''' <param name="con">利用するコネクション</param>
        ''' <param name="trans">利用するトランザクション</param>
        ''' <param name="dataVersion">IHtsDac参照</param>
        ''' <param name="userID">IHtsDac参照</param>
        ''' <returns>追加したレコードの件数</returns>
        ''' <remarks></remarks>
        Public Function InsertInfo(ds As DataSet, Optional con As SqlClient.SqlConnection = Nothing, Optional trans As SqlClient.SqlTransaction = Nothing, Optional dataVersion As Integer = 0, Optional userID As String = "") As Integer Implements IHtsDac.InsertInfo
            Dim PType As New DacBase.ParameterCollection
            Dim sql As String = GetInsertSQL(ds, TableName)
            ' String.Replace changes every occurrence. If the generated text lacks M_HtsB01%NENDO%
            ' exactly, the statement stays unchanged. The new text does not contain the search
            ' text, so the rewrite adds only one x.
            sql = sql.Replace("M_HtsB01%NENDO%", "M_HtsB01x%NENDO%")

            ' The names carry a leading @, which the comparisons and the Replace below rely on.
            Dim columns As ArrayList = GetColumnInfos(ds, False, TableName)
            For Each ColumnName As String In columns
                ' The case-insensitive match means LastUpdateTime gets no parameter at all.
                If ColumnName.ToUpper = "@LASTUPDATETIME" Then
                    Continue For
                End If
                PType.Add(ColumnName)
            Next

            Dim processCount As Integer = 0
            ' One INSERT runs per row, overwriting the shared parameter values. An empty table
            ' returns 0.
            For Each aRow As DataRow In ds.Tables(TableName).Rows
                For Each ColumnName As String In columns
                    If ColumnName.ToUpper = "@LASTUPDATEUSERID" Then
                        ' The userID argument replaces the row's own LastUpdateUserID, and it
                        ' defaults to an empty string.
                        PType(ColumnName).Value = userID
                    ElseIf ColumnName.ToUpper = "@LASTUPDATETIME" Then
                        'Noop
                    Else
                        ' Other columns are read from the row under their names with @ removed.
                        ' For example, @JimushoID reads aRow("JimushoID").
                        PType(ColumnName).Value = aRow(ColumnName.Replace("@", ""))
                    End If
                Next
                If (con Is Nothing) Then
                    ' The result of each execution is added into processCount, which is returned
                    ' once every row has been processed.
                    processCount += ExecInsert(sql, PType, dataVersion)
                Else
                    processCount += ExecInsert(con, trans, sql, PType, dataVersion)
                End If
            Next
            Return processCount
        End Function

        ''' <summary>
        ''' DELETE
        ''' </summary>
        ''' <param name="jimushoID">削除パラメータ:XXXXXX</param>
        ''' <param name="naibuID">削除パラメータ:99</param>
        ''' <param name="con">利用するコネクション</param>
        ''' <param name="trans">利用するトランザクション</param>
        ''' <param name="dataVersion">IHtsDac参照</param>
        ''' <returns>削除したレコードの件数</returns>
        ''' <remarks></remarks>
        Public Function DeleteInfo(jimushoID As String, naibuID As Integer, Optional con As SqlClient.SqlConnection = Nothing, Optional trans As SqlClient.SqlTransaction = Nothing, Optional dataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
            Dim PType As New DacBase.ParameterCollection
            PType.Add("@JimushoID", jimushoID)
            PType.Add("@NaibuID", naibuID)
            ' GetDeleteSQL builds the statement from the table name and the two parameters, which
            ' already carry their values.
            Dim sql As String = GetDeleteSQL(TableName, PType)
            ' Applies the same table-name rewrite as SelectSQL and InsertInfo, so all three
            ' address one name.
            sql = sql.Replace("M_HtsB01%NENDO%", "M_HtsB01x%NENDO%")

            If (con Is Nothing) Then
                Return ExecDelete(sql, PType, dataVersion)
            End If
            Return ExecDelete(con, trans, sql, PType, dataVersion)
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
            sql.Append(GetSelectSQL(New HtsB01Data, PType, TableName))
            sql.Append("ORDER BY JimushoID, NaibuID")
            ' StringBuilder.Replace edits the builder in place, so its result need not be
            ' assigned, unlike the String.Replace calls above.
            sql.Replace("M_HtsB01%NENDO%", "M_HtsB01x%NENDO%")
            Return sql.ToString()
        End Function

#End Region

    End Class

End Namespace

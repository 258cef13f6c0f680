' Reads, inserts and deletes the rows stored under one JimushoID and NaibuID pair in the physical
' table M_HtsC20x04x02x%NENDO%. The DacBase generators build all three statements from the
' in-memory table name M_HtsC20x04x02. Each statement is then rewritten so that it names the
' physical table, which has one extra x. SelectInfo takes its text from SelectSQL and gets its
' empty typed result set from GetHtsC20x04x02xSet. Each public method uses the base-class overload
' that opens its own connection when con is Nothing; otherwise it uses the overload that runs on
' the caller's con and trans.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports System.Data.SqlClient

Namespace Pap05.Hts.DataAccess2025
    <ClassVersion("11.4.0")> Public Class HtsC20x04x02Dac
        Inherits Jalnorex.Pap05.Framework.DataAccess.DacBase
        Implements IHtsDac


        ''' <summary>
        ''' This is the DataTable name in the typed data set and the base name passed to the DacBase
        ''' SQL generators. Generated SQL is later rewritten from M_HtsC20x04x02%NENDO% to
        ''' M_HtsC20x04x02x%NENDO%, so the physical table name differs from this value by one x.
        ''' </summary>
        Private Const TableName As String = "M_HtsC20x04x02"

        ''' <summary>データセットID</summary>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' Matches the class name of the typed data set that GetHtsC20x04x02xSet creates.
                Return "HtsC20x04x02Data"
            End Get
        End Property

        ''' <summary>
        ''' 情報取得
        ''' </summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部ID</param>
        ''' <param name="con">コネクション</param>
        ''' <param name="trans">トランザクション</param>
        ''' <param name="DataVersion">データバージョン</param>
        ''' <returns>取得データセット</returns>
        ''' <remarks>
        ''' [引き数1]の事務所IDを主キーとする情報を取得する。<br/>
        ''' </remarks>
        Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

            ' Values are bound under the same @JimushoID and @NaibuID names that SelectSQL
            ' declares, so the two lists must change together.
            Dim paramC As New ParameterCollection
            paramC.Add("@JimushoID", JimushoID)
            paramC.Add("@NaibuID", NaibuID)

            Dim Sql As String = SelectSQL()

            ' 情報を取得し返却
            If (con Is Nothing) Then
                ' GetHtsC20x04x02xSet is handed over as a delegate rather than called here. With a
                ' connection, con and trans are passed through, so a read inside the caller's
                ' transaction sees its uncommitted rows.
                Return ExecSelect(Sql, paramC, AddressOf GetHtsC20x04x02xSet, DataVersion)
            Else
                Return ExecSelect(con, trans, Sql, paramC, AddressOf GetHtsC20x04x02xSet, DataVersion)
            End If
        End Function

        Private Function GetHtsC20x04x02xSet() As DataSet
            Dim ds As New HtsC20x04x02Data()
            ' CaseSensitive makes string comparisons within this table, such as Select filters and
            ' unique constraints, case-sensitive, so "a01" and "A01" are different keys.
            ds.M_HtsC20x04x02.CaseSensitive = True

            Return ds
        End Function

        ''' <summary>
        ''' 情報を挿入する
        ''' <paramref name="ds">登録データソース(M_HtsC20x04x02x%NENDO%に登録するデータ)</paramref>
        ''' </summary>
        ''' <param name="ds">登録するデータセット</param>
        ''' <param name="con">コネクション</param>
        ''' <param name="trans">トランザクション</param>
        ''' <param name="DataVersion">データバージョン</param>
        ''' <param name="UserId">ユーザID</param>
        ''' <remarks></remarks>
        Public Overloads Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
          Optional ByVal DataVersion As Integer = 0, Optional ByVal UserId As String = "") As Integer Implements IHtsDac.InsertInfo

            Dim paramC As New Framework.DataAccess.DacBase.ParameterCollection
            Dim insertSql As String = GetInsertSQL(ds, TableName)
            ' Turns "INSERT INTO M_HtsC20x04x02%NENDO%" into "INSERT INTO M_HtsC20x04x02x%NENDO%".
            ' The match is exact and case-sensitive, so a change in how GetInsertSQL spells the
            ' name would leave the statement aimed at the name without the x.
            insertSql = insertSql.Replace("M_HtsC20x04x02%NENDO%", "M_HtsC20x04x02x%NENDO%")
            ' The entries carry the @ prefix, which the upper-case comparisons and the
            ' Replace("@", "") below rely on.
            Dim columns As ArrayList = GetColumnInfos(ds, False, TableName)
            For Each column As String In columns
                ' LastUpdateTime gets no parameter at all. Because the comparison is on the
                ' upper-cased name, @LastUpdateTime and @lastupdatetime both match.
                If column.ToUpper = "@LASTUPDATETIME" Then Continue For
                paramC.Add(column)
            Next

            Dim count As Integer = 0
            ' One parameter collection serves every row, and its values are overwritten on each
            ' pass. An empty table runs no insert and returns 0.
            For Each dr As DataRow In ds.Tables(TableName).Rows
                For Each column As String In columns
                    If column.ToUpper = "@LASTUPDATEUSERID" Then
                        ' The caller's UserId replaces whatever the row holds, including when
                        ' UserId is the empty-string default.
                        paramC(column).Value = UserId
                    ElseIf column.ToUpper = "@LASTUPDATETIME" Then
                        Continue For
                    Else
                        ' Removing every @ gives the row column name, e.g. @NaibuID reads
                        ' dr("NaibuID"). A column missing from the row throws.
                        paramC(column).Value = dr(column.Replace("@", ""))
                    End If
                Next

                If (con Is Nothing) Then
                    ' count adds up the per-row results of ExecInsert, so two rows that each
                    ' report 1 return 2.
                    count = count + ExecInsert(insertSql, paramC, DataVersion)
                Else
                    count = count + ExecInsert(con, trans, insertSql, paramC, DataVersion)
                End If

            Next
            Return count
        End Function

        ''' <summary>
        ''' 情報を削除する
        ''' </summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部ID</param>
        ''' <param name="con">コネクション</param>
        ''' <param name="trans">トランザクション</param>
        ''' <param name="DataVersion">データバージョン</param>
        ''' <remarks></remarks>
        Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
           Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

            Dim paramC As New ParameterCollection
            paramC.Add("@JimushoID", JimushoID)
            paramC.Add("@NaibuID", NaibuID)

            ' GetDeleteSQL receives the table name without the x plus the two key parameters. The
            ' same Replace as in InsertInfo then points the statement at the x table.
            Dim Sql As String = GetDeleteSQL(TableName, paramC)
            Sql = Sql.Replace("M_HtsC20x04x02%NENDO%", "M_HtsC20x04x02x%NENDO%")
            If (con Is Nothing) Then
                Return ExecDelete(Sql, paramC, DataVersion)
            Else
                Return ExecDelete(con, trans, Sql, paramC, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' 情報を取得するＳＱＬ文を返す
        ''' </summary>
        ''' <returns>情報を取得するＳＱＬ文</returns>
        ''' <remarks></remarks>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            Dim paramC As New ParameterCollection
            paramC.Add("@JimushoID")
            paramC.Add("@NaibuID")

            Dim Sql As String = GetSelectSQL(New HtsC20x04x02Data, paramC, TableName)
            ' This points at the same physical table as InsertInfo and DeleteInfo. The replacement
            ' has an x before %NENDO%, so applying it a second time leaves the text unchanged.
            Sql = Sql.Replace("M_HtsC20x04x02%NENDO%", "M_HtsC20x04x02x%NENDO%")
            Return Sql
        End Function

    End Class
End Namespace

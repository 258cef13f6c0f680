' Reads, inserts and deletes the rows of M_HtsChihoBasicInfo%NENDO% for one JimushoID and NaibuID
' pair. It builds its SQL in three ways. GetSelectSQL builds the SELECT from the typed
' HtsChihoBasicInfoData, GetInsertSQL builds the INSERT from the caller's data set, and the DELETE
' is written by hand. SelectInfo fills a plain DataSet from GetHtsChihoBasicInfo, whose table name
' matches the one InsertInfo reads. Each public method uses the base-class overload that owns the
' connection when con is Nothing; otherwise it uses the caller's con and trans.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports System.Text
Imports System.Data.SqlClient

Namespace Pap05.Hts.DataAccess2025
    <ClassVersion("11.3.0")> Public Class HtsChihoBasicInfoDac
        Inherits Jalnorex.Pap05.Framework.DataAccess.DacBase
        Implements IHtsDac

        ''' <summary>データセットID</summary>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                Return "HtsChihoBasicInfoData"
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

            ' The SQL is independent of the key values, so building it first is harmless.
            Dim Sql As String = SelectSQL()

            Dim paramC As New ParameterCollection
            paramC.Add("@JimushoID", JimushoID)
            paramC.Add("@NaibuID", NaibuID)

            ' 情報を取得し返却
            If (con Is Nothing) Then

                ' With a connection, con and trans are passed through so the read can run inside
                ' the caller's transaction.
                Return ExecSelect(Sql, paramC, AddressOf GetHtsChihoBasicInfo, DataVersion)
            Else
                Return ExecSelect(con, trans, Sql, paramC, AddressOf GetHtsChihoBasicInfo, DataVersion)
            End If
        End Function

        Private Function GetHtsChihoBasicInfo() As DataSet
            ' The result is an untyped DataSet with a single table named M_HtsChihoBasicInfo and
            ' no columns defined here.
            Dim ds As New DataSet

            ds.Tables.Add("M_HtsChihoBasicInfo")

            Return ds
        End Function

        ''' <summary>
        ''' 情報を挿入する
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
            ' GetInsertSQL and GetColumnInfos both receive the DataTable name M_HtsChihoBasicInfo.
            ' No Replace follows, unlike HtsC20x04x02Dac, so the generated table name is used as
            ' is.
            Dim insertSql As String = GetInsertSQL(ds, "M_HtsChihoBasicInfo")
            Dim columns As ArrayList = GetColumnInfos(ds, False, "M_HtsChihoBasicInfo")
            For Each column As String In columns
                ' LastUpdateTime gets no parameter at all. The match is on the upper-cased name,
                ' so any letter case is skipped.
                If column.ToUpper = "@LASTUPDATETIME" Then Continue For
                paramC.Add(column)
            Next

            Dim count As Integer = 0
            ' One parameter collection is reused for every row. An empty table runs no insert and
            ' returns 0.
            For Each dr As DataRow In ds.Tables("M_HtsChihoBasicInfo").Rows
                For Each column As String In columns
                    If column.ToUpper = "@LASTUPDATEUSERID" Then
                        ' The caller's UserId replaces the row's own value, including when UserId
                        ' is the empty-string default.
                        paramC(column).Value = UserId
                    ElseIf column.ToUpper = "@LASTUPDATETIME" Then
                        Continue For
                    Else
                        ' Removing the @ gives the row column name, e.g. @JimushoID reads
                        ' dr("JimushoID"). A missing column throws.
                        paramC(column).Value = dr(column.Replace("@", ""))
                    End If
                Next

                If (con Is Nothing) Then
                    ' count adds up the per-row results of ExecInsert, so three rows that each
                    ' report 1 return 3.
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

            Dim Sql As String = ""
            ' The DELETE is hand-written but uses the same keys and the same %NENDO% table as the
            ' generated SELECT.
            Sql &= "DELETE FROM M_HtsChihoBasicInfo%NENDO% "
            Sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

            paramC.Add("@JimushoID", JimushoID)
            paramC.Add("@NaibuID", NaibuID)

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

            Dim sqlSb As New StringBuilder
            Dim paramC As New ParameterCollection

            paramC.Add("@JimushoID")
            paramC.Add("@NaibuID")

            ' GetSelectSQL produces the SELECT and WHERE text from an empty typed data set, the
            ' two key parameter names and the table name. Only the ORDER BY is added here.
            sqlSb.Append(GetSelectSQL(New HtsChihoBasicInfoData, paramC, "M_HtsChihoBasicInfo"))

            sqlSb.Append("ORDER BY JimushoID, NaibuID")

            Return sqlSb.ToString
        End Function

    End Class
End Namespace

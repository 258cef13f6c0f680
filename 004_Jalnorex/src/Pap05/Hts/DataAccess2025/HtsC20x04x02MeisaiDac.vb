' Reads, inserts and deletes detail rows keyed by JimushoID and NaibuID in
' M_HtsC20x04x02Meisai%NENDO%. DacBase generators produce the SELECT and DELETE, and the table
' name is used as generated, without renaming. InsertInfo first stamps the user ID and current
' time into the caller's rows. It then hands the whole data set to the base-class ExecInsert. Each
' public method picks the connection-owning or the caller-connection overload depending on whether
' con is Nothing.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports System.Data.SqlClient

Namespace Pap05.Hts.DataAccess2025
    <ClassVersion("11.4.0")> Public Class HtsC20x04x02MeisaiDac
        Inherits Jalnorex.Pap05.Framework.DataAccess.DacBase
        Implements IHtsDac


        ''' <summary>
        ''' This name serves both as the DataTable read by InsertInfo and as the base name for
        ''' generated SELECT and DELETE. Unlike HtsC20x04x02Dac, no Replace is applied to the
        ''' result.
        ''' </summary>
        Private Const TableName As String = "M_HtsC20x04x02Meisai"

        ''' <summary>データセットID</summary>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                Return "HtsC20x04x02MeisaiData"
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

            ' The key names must match the two that SelectSQL declares, since the statement text
            ' and these values are built separately.
            Dim paramC As New ParameterCollection
            paramC.Add("@JimushoID", JimushoID)
            paramC.Add("@NaibuID", NaibuID)

            Dim Sql As String = SelectSQL()

            ' 情報を取得し返却
            If (con Is Nothing) Then
                ' The factory is passed as a delegate. With a connection, the read runs on the
                ' caller's con and trans.
                Return ExecSelect(Sql, paramC, AddressOf GetHtsC20x04x02MeisaiSet, DataVersion)
            Else
                Return ExecSelect(con, trans, Sql, paramC, AddressOf GetHtsC20x04x02MeisaiSet, DataVersion)
            End If
        End Function

        Private Function GetHtsC20x04x02MeisaiSet() As DataSet
            Dim ds As New HtsC20x04x02MeisaiData()
            ' String comparisons inside this table become case-sensitive, so MeisaiID or JimushoID
            ' values that differ only in letter case stay distinct.
            ds.M_HtsC20x04x02Meisai.CaseSensitive = True

            Return ds
        End Function

        ''' <summary>
        ''' 情報を挿入する
        ''' <paramref name="ds">登録データソース(M_HtsC20x04x02Meisaiに登録するデータ)</paramref>
        ''' </summary>
        ''' <param name="ds">登録するデータセット</param>
        ''' <param name="con">コネクション</param>
        ''' <param name="trans">トランザクション</param>
        ''' <param name="DataVersion">データバージョン</param>
        ''' <param name="UserId">ユーザID</param>
        ''' <remarks></remarks>
        Public Overloads Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0, Optional ByVal UserId As String = "") As Integer Implements IHtsDac.InsertInfo

            '登録時にLastUpdateUserIDとLastUpdateTimeを修正する
            For Each dr As DataRow In ds.Tables(TableName).Rows
                ' The rows belong to the caller's data set, so they keep the new user ID and time
                ' after the call, even if the insert later fails.
                dr("LastUpdateUserID") = UserId
                ' Now is read once per row, so a large table can carry slightly different local
                ' times across rows.
                dr("LastUpdateTime") = Now
            Next

            If (con Is Nothing) Then
                ' ExecInsert receives the data set, the DataTable name to read and the target
                ' table name. Its result is returned without change.
                Return ExecInsert(ds, TableName, "M_HtsC20x04x02Meisai%NENDO%", DataVersion)
            Else
                Return ExecInsert(ds, TableName, "M_HtsC20x04x02Meisai%NENDO%", con, trans, DataVersion)
            End If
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

            ' The generated DELETE is filtered by the same two keys that SelectSQL uses, so it
            ' removes exactly the rows that SelectInfo returns.
            Dim Sql As String = GetDeleteSQL(TableName, paramC)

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

            paramC.Add("@JimushoID")    '事務所ID
            paramC.Add("@NaibuID")      '内部ID

            Dim Sql As String = GetSelectSQL(New HtsC20x04x02MeisaiData, paramC, TableName)

            ' The leading space keeps the clause apart from the generated text. Since JimushoID
            ' and NaibuID are fixed by the filter, MeisaiID is what actually orders the detail
            ' rows.
            Sql &= " ORDER BY JimushoID, NaibuID, MeisaiID"

            Return Sql
        End Function

    End Class
End Namespace

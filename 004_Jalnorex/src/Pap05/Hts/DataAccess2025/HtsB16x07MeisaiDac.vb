' Handles the detail rows of one JimushoID/NaibuID pair, ordered by MeisaiID. SelectInfo runs
' SelectSQL's query into the DataSet built by GetHtsB16x07Meisai, and DeleteInfo removes all
' detail rows of the pair. InsertInfo does not bind parameters row by row. It first writes the
' audit columns into the caller's DataRows, then hands the whole DataSet to the DacBase insert
' helper with a source table M_HtsB16x07Meisai and a target M_HtsB16x07xMeisai%NENDO%. Each method
' uses the connection-less helper when con is Nothing, and otherwise it forwards con and trans.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Namespace Pap05.Hts.DataAccess2025
    <ClassVersion("11.3.0")>
    Public Class HtsB16x07MeisaiDac
        Inherits Framework.DataAccess.DacBase
        Implements IHtsDac
        ''' <summary>
        ''' Constant identifier of the associated DataSet type, returned unchanged on every call.
        ''' </summary>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                Return "HtsB16x07MeisaiData"
            End Get
        End Property
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As System.Int32, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements IHtsDac.SelectInfo

            ' The text comes from SelectSQL, so its WHERE markers must keep the same names as the
            ' parameters added below.
            Dim Sql As String = SelectSQL()

            '条件設定
            Dim parameters = New DacBase.ParameterCollection()
            parameters.Add("@JimushoID", JimushoID)
            parameters.Add("@NaibuID", NaibuID)

            ' Without a connection, trans is not passed on even when one is given.
            If con Is Nothing Then
                Return Me.ExecSelect(Sql, parameters, AddressOf GetHtsB16x07Meisai, DataVersion)
            Else
                Return Me.ExecSelect(con, trans, Sql, parameters, AddressOf GetHtsB16x07Meisai, DataVersion)
            End If
        End Function
        ''' <summary>
        ''' Builds the empty untyped DataSet given to ExecSelect; its table is named
        ''' M_HtsB16x07Meisai, the same name InsertInfo reads rows from.
        ''' </summary>
        Private Function GetHtsB16x07Meisai() As System.Data.DataSet
            Dim DS As New System.Data.DataSet()
            '必要なテーブルアダプタを設定
            DS.Tables.Add("M_HtsB16x07Meisai")
            Return DS
        End Function

        ''' <summary>
        ''' 登録処理を実施します。
        ''' </summary>
        ''' <param name="ds">登録対象が格納されたDataSet</param>
        ''' <param name="con">コネクション（使用する場合のみ）</param>
        ''' <param name="trans">トランザクション（使用する場合のみ）</param>
        ''' <param name="UserId">操作ユーザーID.記録する場合のみ</param>
        ''' <returns>処理件数</returns>
        Public Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserId As String = "") As Integer Implements IHtsDac.InsertInfo

            ' The table must exist in ds. These assignments change the caller's DataRows in place,
            ' so the stamps are still visible after the call. Each row needs LastUpdateUserID and
            ' LastUpdateTime columns, or the indexer throws. Now is read per row.
            For Each dr As DataRow In ds.Tables("M_HtsB16x07Meisai").Rows
                '保守項目へ値を設定する
                dr("LastUpdateUserID") = UserId
                dr("LastUpdateTime") = System.DateTime.Now
            Next

            '登録クエリ発行
            If con Is Nothing Then
                ' The first name selects the source table in ds and the second is the target table
                ' text with its %NENDO% token left in; the helper's result is returned unchanged.
                Return Me.ExecInsert(ds, "M_HtsB16x07Meisai", "M_HtsB16x07xMeisai%NENDO%", DataVersion)
            Else
                Return Me.ExecInsert(ds, "M_HtsB16x07Meisai", "M_HtsB16x07xMeisai%NENDO%", con, trans, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' 削除処理を実施します。
        ''' </summary>
        ''' <param name="JimushoID">BIND用KEY</param>
        ''' <param name="NaibuID">BIND用KEY</param>
        ''' <param name="con">コネクション（使用する場合のみ）</param>
        ''' <param name="trans">トランザクション（使用する場合のみ）</param>
        ''' <returns>処理件数</returns>
        Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As System.Int32, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

            '条件設定
            Dim parameters = New DacBase.ParameterCollection()
            ' Removes all detail rows of the pair at once, not a single MeisaiID.
            parameters.Add("@JimushoID", JimushoID)
            parameters.Add("@NaibuID", NaibuID)

            '削除クエリ発行
            Dim Sql As String = "" _
                   & "DELETE FROM M_HtsB16x07xMeisai%NENDO% " _
                   & "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "


            'クエリを発行し、結果を返却する
            If con Is Nothing Then
                ' The returned count is whatever the delete helper reports, which is 0 when
                ' nothing matched if the helper reports affected rows.
                Return Me.ExecDelete(Sql, parameters, DataVersion)
            Else
                Return Me.ExecDelete(con, trans, Sql, parameters, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' SELECT用SQLを取得します。
        ''' </summary>
        ''' <returns>SELECT SQL</returns>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            '取得クエリ発行
            Return "" _
                & "SELECT JimushoID, NaibuID, " _
                & "MeisaiID, ShisanShurui, ShisanKozou, ShisanSaimoku, ShutokuDate, ShutokuGaku, AsshukuHikiateGaku, SashihikiShutokuGaku, RowVersion, LastUpdateUserID, " _
                & "LastUpdateTime " _
                & "FROM  M_HtsB16x07xMeisai%NENDO% " _
                & "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) " _
                & "ORDER BY JimushoID, NaibuID, MeisaiID"
        End Function
    End Class
End Namespace

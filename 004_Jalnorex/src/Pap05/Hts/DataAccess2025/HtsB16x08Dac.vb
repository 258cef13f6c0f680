' Stores a detail record set keyed by JimushoID, NaibuID and MeisaiID: 23 data columns plus
' LastUpdateUserID and LastUpdateTime. SelectSQL and InsertInfo each spell the column list out by
' hand. Adding or renaming a column therefore means editing four places that must agree: the
' parameters.Add calls, the INSERT column and VALUES lists, the per-row assignments, and the
' SELECT list. InsertInfo runs one INSERT per DataRow with a single reused parameter collection
' and returns the summed counts. Each method uses the connection-less helper when con is Nothing,
' and otherwise it forwards con and trans.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Namespace Pap05.Hts.DataAccess2025
    <ClassVersion("11.3.0")>
    Public Class HtsB16x08Dac
        Inherits Framework.DataAccess.DacBase
        Implements IHtsDac
        ''' <summary>
        ''' Constant identifier of the DataSet type handled by this class.
        ''' </summary>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                Return "HtsB16x08Data"
            End Get
        End Property
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As System.Int32, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements IHtsDac.SelectInfo

            ' The query text is shared with SelectSQL, so the parameter names below must match its
            ' WHERE markers.
            Dim Sql As String = SelectSQL()

            '条件設定
            Dim parameters = New DacBase.ParameterCollection()
            parameters.Add("@JimushoID", JimushoID)
            parameters.Add("@NaibuID", NaibuID)

            ' A trans argument has effect only together with a connection.
            If con Is Nothing Then
                Return Me.ExecSelect(Sql, parameters, AddressOf GetHtsB16x08x, DataVersion)
            Else
                Return Me.ExecSelect(con, trans, Sql, parameters, AddressOf GetHtsB16x08x, DataVersion)
            End If
        End Function
        ''' <summary>
        ''' Factory handed to ExecSelect; it returns a new untyped DataSet with a single table
        ''' M_HtsB16x08 that has no columns defined here, the same name InsertInfo later reads.
        ''' </summary>
        Private Function GetHtsB16x08x() As System.Data.DataSet
            Dim DS As New System.Data.DataSet()
            '必要なテーブルアダプタを設定
            DS.Tables.Add("M_HtsB16x08")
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

            '条件設定
            Dim parameters = New DacBase.ParameterCollection()
            ' Twenty-five names, one per INSERT column. A name added here but never assigned in
            ' the loop would not receive a value from any row, and one missing here would make the
            ' lookup in the loop fail.
            parameters.Add("@JimushoID")
            parameters.Add("@NaibuID")
            parameters.Add("@MeisaiID")
            parameters.Add("@RoundKbn")
            parameters.Add("@JigyoNendoFrom")
            parameters.Add("@JigyoNendoTo")
            parameters.Add("@ShutokuKingakuTotal")
            parameters.Add("@TokiTsuki")
            parameters.Add("@TokiTsukiKbn")
            parameters.Add("@SonkinSannyuLimit")
            parameters.Add("@SonkinSannyuLimitKbn")
            parameters.Add("@SonkinKeiriGaku")
            parameters.Add("@SonkinSannyuFusokuGaku")
            parameters.Add("@SonkinSannyuFusokuGakuKbn")
            parameters.Add("@SonkinSannyuChokaGaku")
            parameters.Add("@SonkinSannyuChokaGakuKbn")
            parameters.Add("@ZenkiKurikoshiGaku")
            parameters.Add("@TokiSonkinNinyoGaku")
            parameters.Add("@TokiSonkinNinyoGakuKbn")
            parameters.Add("@YokukiKurikoshiGaku")
            parameters.Add("@YokukiKurikoshiGakuKbn")
            parameters.Add("@ZenkiShokyakuGaku")
            parameters.Add("@ZenkiShokyakuTsuki")
            parameters.Add("@LastUpdateUserID")
            parameters.Add("@LastUpdateTime")

            '登録クエリ発行
            Dim sbSql As New System.Text.StringBuilder()
            ' The fragments are joined with no separator, so each ends with a space or with ", ";
            ' without it two identifiers would run together, e.g.
            ' "SonkinKeiriGaku,SonkinSannyuFusokuGaku" stays valid but
            ' "ZenkiShokyakuGakuZenkiShokyakuTsuki" would not.
            sbSql.Append("INSERT INTO M_HtsB16x08x%NENDO% ")
            sbSql.Append("   ( JimushoID, NaibuID, ")
            sbSql.Append("MeisaiID, RoundKbn, JigyoNendoFrom, JigyoNendoTo, ShutokuKingakuTotal, TokiTsuki, TokiTsukiKbn, SonkinSannyuLimit, SonkinSannyuLimitKbn, SonkinKeiriGaku, ")
            sbSql.Append("SonkinSannyuFusokuGaku, SonkinSannyuFusokuGakuKbn, SonkinSannyuChokaGaku, SonkinSannyuChokaGakuKbn, ZenkiKurikoshiGaku, TokiSonkinNinyoGaku, TokiSonkinNinyoGakuKbn, YokukiKurikoshiGaku, YokukiKurikoshiGakuKbn, ZenkiShokyakuGaku, ")
            sbSql.Append("ZenkiShokyakuTsuki, LastUpdateUserID, LastUpdateTime) ")
            ' SQL pairs the VALUES with the columns by position, not by name, so this list must
            ' follow the column list exactly; for example, RoundKbn is the fourth column, so
            ' @RoundKbn must be the fourth value.
            sbSql.Append("VALUES    ( @JimushoID, @NaibuID, ")
            sbSql.Append("@MeisaiID, @RoundKbn, @JigyoNendoFrom, @JigyoNendoTo, @ShutokuKingakuTotal, @TokiTsuki, @TokiTsukiKbn, @SonkinSannyuLimit, @SonkinSannyuLimitKbn, @SonkinKeiriGaku, ")
            sbSql.Append("@SonkinSannyuFusokuGaku, @SonkinSannyuFusokuGakuKbn, @SonkinSannyuChokaGaku, @SonkinSannyuChokaGakuKbn, @ZenkiKurikoshiGaku, @TokiSonkinNinyoGaku, @TokiSonkinNinyoGakuKbn, @YokukiKurikoshiGaku, @YokukiKurikoshiGakuKbn, @ZenkiShokyakuGaku, ")
            sbSql.Append("@ZenkiShokyakuTsuki, @LastUpdateUserID, @LastUpdateTime) ")
            ' Built once before the loop and reused for every row.
            Dim Sql As String = sbSql.ToString()

            'データセットの行数分, ループする
            Dim Count As Integer = 0


            ' The DataSet must contain a table named M_HtsB16x08, otherwise .Rows throws; an empty
            ' table leaves Count at 0. RowVersion is read by SelectSQL but never inserted.
            For Each dr As DataRow In ds.Tables("M_HtsB16x08").Rows

                'パラメタへ値を設定する
                parameters("@JimushoID").Value = dr("JimushoID")
                parameters("@NaibuID").Value = dr("NaibuID")
                parameters("@MeisaiID").Value = dr("MeisaiID")
                parameters("@RoundKbn").Value = dr("RoundKbn")
                parameters("@JigyoNendoFrom").Value = dr("JigyoNendoFrom")
                parameters("@JigyoNendoTo").Value = dr("JigyoNendoTo")
                parameters("@ShutokuKingakuTotal").Value = dr("ShutokuKingakuTotal")
                parameters("@TokiTsuki").Value = dr("TokiTsuki")
                parameters("@TokiTsukiKbn").Value = dr("TokiTsukiKbn")
                parameters("@SonkinSannyuLimit").Value = dr("SonkinSannyuLimit")
                parameters("@SonkinSannyuLimitKbn").Value = dr("SonkinSannyuLimitKbn")
                parameters("@SonkinKeiriGaku").Value = dr("SonkinKeiriGaku")
                parameters("@SonkinSannyuFusokuGaku").Value = dr("SonkinSannyuFusokuGaku")
                parameters("@SonkinSannyuFusokuGakuKbn").Value = dr("SonkinSannyuFusokuGakuKbn")
                parameters("@SonkinSannyuChokaGaku").Value = dr("SonkinSannyuChokaGaku")
                parameters("@SonkinSannyuChokaGakuKbn").Value = dr("SonkinSannyuChokaGakuKbn")
                parameters("@ZenkiKurikoshiGaku").Value = dr("ZenkiKurikoshiGaku")
                parameters("@TokiSonkinNinyoGaku").Value = dr("TokiSonkinNinyoGaku")
                parameters("@TokiSonkinNinyoGakuKbn").Value = dr("TokiSonkinNinyoGakuKbn")
                parameters("@YokukiKurikoshiGaku").Value = dr("YokukiKurikoshiGaku")
                parameters("@YokukiKurikoshiGakuKbn").Value = dr("YokukiKurikoshiGakuKbn")
                parameters("@ZenkiShokyakuGaku").Value = dr("ZenkiShokyakuGaku")
                parameters("@ZenkiShokyakuTsuki").Value = dr("ZenkiShokyakuTsuki")
                ' The user is taken from the argument for every row; when it is omitted, the empty
                ' string is stored.
                parameters("@LastUpdateUserID").Value = UserId
                ' Evaluated per row, so a multi-row insert may record several distinct times.
                parameters("@LastUpdateTime").Value = System.DateTime.Now

                'クエリ発行
                If con Is Nothing Then
                    ' Sums the helper results; for example, two rows each reporting 1 return 2.
                    Count = Count + Me.ExecInsert(Sql, parameters, DataVersion)
                Else
                    Count = Count + Me.ExecInsert(con, trans, Sql, parameters, DataVersion)
                End If
            Next

            Return Count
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
            ' Both keys are bound with values here, unlike InsertInfo, which fills values later.
            parameters.Add("@JimushoID", JimushoID)
            parameters.Add("@NaibuID", NaibuID)

            '削除クエリ発行
            Dim Sql As String = "" _
                   & "DELETE FROM M_HtsB16x08x%NENDO% " _
                   & "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "


            'クエリを発行し、結果を返却する
            If con Is Nothing Then
                ' Deletes every MeisaiID under the pair and returns the helper's count.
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
            Dim sbSql As New System.Text.StringBuilder()
            ' Selects the same 23 data columns as the INSERT plus RowVersion and the two audit
            ' columns, 26 in all.
            sbSql.Append("SELECT JimushoID, NaibuID, ")
            sbSql.Append("MeisaiID, RoundKbn, JigyoNendoFrom, JigyoNendoTo, ShutokuKingakuTotal, TokiTsuki, TokiTsukiKbn, SonkinSannyuLimit, SonkinSannyuLimitKbn, SonkinKeiriGaku, ")
            sbSql.Append("SonkinSannyuFusokuGaku, SonkinSannyuFusokuGakuKbn, SonkinSannyuChokaGaku, SonkinSannyuChokaGakuKbn, ZenkiKurikoshiGaku, TokiSonkinNinyoGaku, TokiSonkinNinyoGakuKbn, YokukiKurikoshiGaku, YokukiKurikoshiGakuKbn, ZenkiShokyakuGaku, ")
            sbSql.Append("ZenkiShokyakuTsuki, RowVersion, LastUpdateUserID, LastUpdateTime ")
            sbSql.Append("FROM  M_HtsB16x08x%NENDO% ")
            ' Uses the same marker names that SelectInfo binds.
            sbSql.Append("WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) ")
            ' MeisaiID is the last sort key, so the rows of the pair come back in MeisaiID order.
            sbSql.Append("ORDER BY JimushoID, NaibuID, MeisaiID")
            ' A new string is built on each call.
            Return sbSql.ToString()
        End Function
    End Class
End Namespace

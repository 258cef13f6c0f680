' Runs the database work for one client, keyed by JimushoID and NaibuID. It reads a data version
' or a usage flag, copies a client's rows under a new NaibuID, and runs set-based UPDATEs that
' fold confirmed and paid amounts into the amendment and confirmed columns of several %NENDO%
' tables. Every public method takes an optional connection and transaction, and it calls the
' DacBase overload that takes them only when a connection is given, so a caller can run several of
' these calls in one transaction. The class holds no fields. The update methods read their keys,
' the user and the DataVersion from the UserContextData passed in.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports System.Text
Imports System.Data.SqlClient

Namespace Pap05.Hts.DataAccess2025

    ''' <summary>
    ''' 法人税修正申告書
    ''' </summary>
    <ClassVersion("11.4.0")> _
    Public Class HtsShuseiShinkokuDac
        Inherits DacBase

#Region " 定数定義 "
        ' *=========================================================================================*
        ' * 定数定義                                                                                *
        ' *=========================================================================================*
#End Region

#Region " 変数定義 "
        ' *=========================================================================================*
        ' * 変数定義                                                                                *
        ' *=========================================================================================*
#End Region

#Region " メソッド "
        ' *=========================================================================================*
        ' * メソッド群                                                                              *
        ' *=========================================================================================*

        ''' <summary>
        ''' データバージョンを複数サブシステムキーで取得する。
        ''' </summary>
        ''' <param name="SubSystemID">サブシステムキー</param>
        ''' <returns>存在する時、データバージョン。（なし=0）</returns>
        Public Function GetSubSystemDataVersion( _
                                ByVal SubSystemID As String, _
                                Optional ByVal JimushoID As String = Nothing, _
                                Optional ByVal NaibuID As Integer = Nothing, _
                                Optional ByVal con As SqlConnection = Nothing, _
                                Optional ByVal trans As SqlTransaction = Nothing) As Integer

            Dim sql As String
            Dim sqlNaibu As String
            Dim sqlCookie As String
            Dim ds As DataSet
            Dim param As ParameterCollection
            Dim iDataVersion As Integer

            ' Two lookups are prepared. Without a NaibuID, the office-wide version table is read,
            ' sorted descending, so the first row holds the highest version. With a NaibuID, the
            ' single per-client row is read instead.
            sqlCookie = "SELECT dataversion FROM T_FwkVersionControl WHERE JimushoID = @JimushoID AND SubSystemID = @SubSystemID ORDER BY DataVersion DESC"
            sqlNaibu = "SELECT dataversion FROM M_CmmKomonsakiShoriKbn WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND SubSystemID = @SubSystemID"
            iDataVersion = 0
            param = New ParameterCollection

            ' NaibuID defaults to Nothing, which for an Integer is 0, so leaving it out and
            ' passing 0 both choose the office-wide query. Example: NaibuID 12 reads
            ' M_CmmKomonsakiShoriKbn for client 12.
            If NaibuID <> 0 Then
                sql = sqlNaibu
            Else
                sql = sqlCookie
            End If

            param.Add("@JimushoID", JimushoID)
            ' @NaibuID is added only when the per-client SQL was chosen, so the parameter set
            ' always matches the placeholders in the text.
            If NaibuID <> 0 Then
                param.Add("@NaibuID", NaibuID)
            End If
            param.Add("@SubSystemID", SubSystemID)
            Try
                If con Is Nothing Then
                    ' ComGetDataConverter is handed over as the DataSet factory, and its one table
                    ' is the Tables(0) read below. Only column 0 of row 0 is ever used.
                    ds = ExecSelect(sql, param, AddressOf ComGetDataConverter)
                Else
                    ds = ExecSelect(con, trans, sql, param, AddressOf ComGetDataConverter)
                End If
                If ds IsNot Nothing Then
                    ' With no matching row, or a NULL version, iDataVersion stays 0, so 0 means
                    ' "no version recorded"; a failed read is passed on.
                    If ds.Tables(0).Rows.Count > 0 AndAlso Not IsDBNull(ds.Tables(0).Rows(0)(0)) Then
                        ' Example: office-wide rows with versions 3 and 5 come back as 5 then 3,
                        ' so 5 is returned.
                        iDataVersion = CInt(ds.Tables(0).Rows(0)(0))
                    End If
                End If
            Catch ex As Exception
                ' Throw with no argument rethrows the same exception with its stack trace kept, so
                ' the Try adds no handling of its own.
                Throw
            End Try

            Return iDataVersion

        End Function


        ''' <summary>
        ''' 当該法人が申告対象かどうか判定する
        ''' </summary>
        ''' <param name="SubSystemID">サブシステムID</param>
        ''' <param name="JimushoID">受付処理事務所ID</param>
        ''' <param name="NaibuID">内部管理ID</param>
        ''' <returns>True:申告対象 、False：申告対象外</returns>
        Public Function GetSubSystemUseFlg( _
                                ByVal SubSystemID As String, _
                                ByVal JimushoID As String, _
                                ByVal NaibuID As Integer, _
                                Optional ByVal con As SqlConnection = Nothing, _
                                Optional ByVal trans As SqlTransaction = Nothing) As Boolean

            Dim sql As String
            Dim ds As DataSet
            Dim param As ParameterCollection
            Dim bCookie As Boolean

            ' Unlike GetSubSystemDataVersion, NaibuID is required here, and only the per-client
            ' table is read, whatever its value.
            sql = "SELECT subsystemUseFlg FROM M_CmmKomonsakiShoriKbn WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND SubSystemID = @SubSystemID"
            bCookie = False
            param = New ParameterCollection

            param.Add("@JimushoID", JimushoID)
            param.Add("@NaibuID", NaibuID)
            param.Add("@SubSystemID", SubSystemID)

            Try
                If con Is Nothing Then
                    ds = ExecSelect(sql, param, AddressOf ComGetDataConverter)
                Else
                    ds = ExecSelect(con, trans, sql, param, AddressOf ComGetDataConverter)
                End If
                If ds IsNot Nothing Then
                    ' A missing row leaves False, the same as a stored False. A NULL flag also
                    ' ends in False.
                    If ds.Tables(0).Rows.Count > 0 AndAlso Not IsDBNull(ds.Tables(0).Rows(0)(0)) Then
                        ' CBool accepts the column's Boolean or numeric value. For a number, any
                        ' non-zero value gives True.
                        bCookie = CBool(ds.Tables(0).Rows(0)(0))
                    End If
                End If
            Catch ex As Exception
                Throw
            End Try

            Return bCookie

        End Function


        ''' <summary>
        ''' 共通処理で登録されている申告書種類別情報のデータリストを複製
        ''' </summary>
        ''' <param name="ToNaibuID">複写先内部管理ID</param>
        ''' <param name="TableName">テーブル名</param>
        ''' <returns>処理件数</returns>
        Public Function CopyFwk_Datalist(ByVal ToNaibuID As Integer, _
                                       ByVal TableName As String, _
                                       ByVal UserContext As Framework.Data.UserContextData, _
                                       Optional ByVal con As SqlConnection = Nothing, _
                                       Optional ByVal trans As SqlTransaction = Nothing, _
                                       Optional ByVal DataVersion As Integer = Nothing) As Integer


            Dim IRowno As Integer
            Dim dlDac As DataListDac = New DataListDac()

            '-- 移行先テーブル無チェック
            If dlDac.ExistTable(TableName, con, trans) = False Then
                ' -1 means TableName does not exist. This is kept apart from 0, which means the
                ' table exists but the current client has no rows, and the check runs before the
                ' name is built into SQL.
                Return -1  '無の為処理出来ず
            End If

            ' コピー元データを取得する
            Dim fromdt As DataTable
            Dim param As New ParameterCollection
            Dim selectSql As String
            Dim ds As DataSet
            ' TableName is used verbatim as the table to read. The key comes from UserContext, not
            ' from ToNaibuID, so rows are copied from the user's current client to ToNaibuID
            ' within the same JimushoID.
            selectSql = "SELECT * FROM " + TableName + " WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID"
            param.Add("@JimushoID", UserContext.JimushoID)
            param.Add("@NaibuID", UserContext.Komonsaki.NaibuID)
            Try
                If con Is Nothing Then
                    ds = ExecSelect(selectSql, param, AddressOf ComGetDataConverter)
                Else
                    ds = ExecSelect(con, trans, selectSql, param, AddressOf ComGetDataConverter)
                End If

                ' -1 for no DataSet or no table, 0 for an empty table, so a caller can tell a
                ' failed read from having nothing to copy.
                If ds Is Nothing Then
                    Return -1
                End If
                If ds.Tables.Count = 0 Then
                    Return -1
                End If
                If ds.Tables(0).Rows.Count < 1 Then
                    Return 0
                End If

                fromdt = ds.Tables(0)
                ' コピー先の管理情報セット
                For IRowno = 0 To fromdt.Rows.Count - 1
                    ' Only NaibuID and the update stamp change. JimushoID and every other column
                    ' keep their source values, so each copy duplicates its source row under
                    ' ToNaibuID. LastUpdateTime here comes from the application clock (Now), not
                    ' from getdate() as in the UPDATE methods.
                    fromdt.Rows(IRowno).Item("NaibuID") = ToNaibuID
                    fromdt.Rows(IRowno).Item("LastUpdateUserID") = UserContext.User.UserID
                    fromdt.Rows(IRowno).Item("LastUpdateTime") = Now
                Next
                ' コピー先レコードを作る（update insert)
                If con Is Nothing Then
                    ' 'GetDataTable' must match the table name created in ComGetDataConverter,
                    ' because that table holds the rewritten rows. TableName is the target the
                    ' rows are inserted into.
                    MyBase.ExecInsert(ds, "GetDataTable", TableName)
                Else
                    MyBase.ExecInsert(ds, "GetDataTable", TableName, con, trans)
                End If
                ' Example: three source rows are inserted and 3 is returned. The count is of rows
                ' read, not a value taken from ExecInsert.
                Return fromdt.Rows.Count

            Catch ex As Exception

                Throw ex
            End Try

        End Function


        ''' <summary>
        ''' インサート用のデータセットをリターン
        ''' </summary>
        ''' <returns>data set</returns>
        Private Function ComGetDataConverter() As DataSet

            ' Gives every ExecSelect in this class an empty DataSet whose single table is named
            ' 'GetDataTable'. CopyFwk_Datalist names that same table again for ExecInsert, and the
            ' other readers reach it as Tables(0).
            Dim ds As New DataSet()

            ds.Tables.Add("GetDataTable")

            Return ds

        End Function


        '------------------------------------------------------------------------------------------------------------

        ''' <summary>
        ''' 共通項目選択画面 レコードを１行コピーして作成する
        ''' </summary>
        ''' <param name="jimushoID">事務所ID</param>
        ''' <param name="naibuID">内部ID</param>
        ''' <returns>処理件数</returns>
        Public Function CmmKomonsakiInfoInsert(ByVal jimushoID As String, _
                                               ByVal naibuID As Integer, _
                                               ByVal newNaibuID As Integer, _
                                               ByVal newKomonsakiID As String, _
                                               ByVal userID As String, _
                                               Optional ByVal con As SqlConnection = Nothing, _
                                               Optional ByVal trans As SqlTransaction = Nothing, _
                                               Optional ByVal DataVersion As Integer = Nothing) As Integer

            Dim CmmKomonsakiInfoDac As New CmmKomonsakiInfoDac
            Dim reads As DataSet = New DataSet
            Dim IResult As Integer

            '指定された内部IDのデータを取得する
            reads = CmmKomonsakiInfoDac.SelectAllFieldInfo(jimushoID, naibuID, con, trans, DataVersion)
            ' When the source has no row, nothing is rewritten, and InsertAllFieldInfo is still
            ' called with the empty table.
            If 0 < reads.Tables("M_CmmKomonsakiInfo").Rows.Count Then
                ' Only row 0 is rewritten. It gets the new NaibuID and KomonsakiID, and
                ' ZennenNaibuID is set to DBNull before the same DataSet is inserted.
                reads.Tables("M_CmmKomonsakiInfo").Rows(0).Item("NaibuID") = newNaibuID                 '新しい内部IDにする
                reads.Tables("M_CmmKomonsakiInfo").Rows(0).Item("KomonsakiID") = newKomonsakiID           '新しい顧問先IDにする
                reads.Tables("M_CmmKomonsakiInfo").Rows(0).Item("ZennenNaibuID") = System.DBNull.Value    '前年内部IDを設定解除する
            End If

            '上記で取得したデータを挿入する
            IResult = CmmKomonsakiInfoDac.InsertAllFieldInfo(reads, con, trans, DataVersion)
            ' InsertAllFieldInfo's result is returned unchanged.
            Return IResult

        End Function

        ''' <summary>
        ''' Sets ShinkokuKbn and NofuShinkokuKbn to the fixed codes below on the current client's
        ''' M_HtsBasicInfo%NENDO% row and stamps the user and the database time.
        ''' </summary>
        Public Function HtsBasicInfoUpadte(ByVal userContext As UserContextData, _
                                           Optional ByVal con As SqlConnection = Nothing, _
                                           Optional ByVal trans As SqlTransaction = Nothing) As Integer

            Dim jimushoID As String = userContext.JimushoID
            Dim naibuID As Integer = userContext.Komonsaki.NaibuID
            Dim userID As String = userContext.User.UserID
            ' DataVersion, taken from SubSystemVersion, is passed to ExecUpdate together with SQL
            ' that still holds the %NENDO% token, as in every method of this class that uses such
            ' a table.
            Dim DataVersion As Integer = userContext.SubSystemVersion

            Dim shinkokuKbn As String = "1"
            Dim nofuShinkokuKbn As String = "3"
            Dim pc As New ParameterCollection
            Dim sql As String = ""
            Dim IResult As Integer

            sql += "UPDATE M_HtsBasicInfo%NENDO% SET "
            sql += "ShinkokuKbn = @ShinkokuKbn, NofuShinkokuKbn = @NofuShinkokuKbn, "
            sql += "LastUpdateUserID = @UserID, LastUpdateTime = getdate() "
            sql += "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

            ' Parameters are declared by name first and filled afterwards. Each name must match a
            ' placeholder in the SQL text, or the fill by Items(name) has no entry to set.
            pc.Add("@JimushoID")
            pc.Add("@NaibuID")
            pc.Add("@UserID")
            pc.Add("@NofuShinkokuKbn")
            pc.Add("@ShinkokuKbn")

            pc.Items("@JimushoID").Value = jimushoID
            pc.Items("@NaibuID").Value = naibuID
            pc.Items("@UserID").Value = userID
            pc.Items("@ShinkokuKbn").Value = shinkokuKbn
            pc.Items("@NofuShinkokuKbn").Value = nofuShinkokuKbn

            If con Is Nothing Then
                IResult = ExecUpdate(sql, pc, DataVersion)
            Else
                IResult = ExecUpdate(con, trans, sql, pc, DataVersion)
            End If
            Return IResult

        End Function

        ''' <summary>
        ''' Copies the confirmed tax and refund columns into the amendment (Shusei) columns of
        ''' M_HtsB01x%NENDO%. This happens only for clients whose basic-info row passes the HojinKbn
        ''' filter.
        ''' </summary>
        Public Function HtsB01Upadte(ByVal userContext As UserContextData, _
                                           Optional ByVal con As SqlConnection = Nothing, _
                                           Optional ByVal trans As SqlTransaction = Nothing) As Integer

            Dim jimushoID As String = userContext.JimushoID
            Dim naibuID As Integer = userContext.Komonsaki.NaibuID
            Dim userID As String = userContext.User.UserID
            Dim DataVersion As Integer = userContext.SubSystemVersion

            Dim pc As New ParameterCollection
            Dim sql As New StringBuilder
            Dim IResult As Integer

            sql.Append("UPDATE M_HtsB01x%NENDO% SET ")
            ' In a SQL Server UPDATE, every right-hand side reads the row's values from before the
            ' update, so the order of these assignments does not change the result.
            sql.Append("ShuseiHojinZei = KakuteiHojinZei, ")
            sql.Append("ShuseiKampuGakuSoto = KampuTotalSoto, ")
            sql.Append("ShuseiKampuGaku = KampuTotal, ")
            sql.Append("ChihoShuseiKakuteiHojinZeiJiyo =  ChihoKakuteiHojinZei, ")
            sql.Append("ChihoShuseiChukanKampuJiyo =  ChihoKampuZei, ")
            sql.Append("ChihoShuseiKampuJiyo =  ChihoKampuZeiSoto, ")
            sql.Append("LastUpdateUserID = @UserID, LastUpdateTime = getdate() ")
            ' UPDATE ... FROM joins M_HtsBasicInfo%NENDO% as b on the same JimushoID and NaibuID,
            ' so a client with no basic-info row is left unchanged.
            sql.Append("FROM M_HtsBasicInfo%NENDO% b ")
            sql.Append("WHERE (M_HtsB01x%NENDO%.JimushoID = @JimushoID) AND (M_HtsB01x%NENDO%.NaibuID = @NaibuID) AND (M_HtsB01x%NENDO%.JimushoID = b.JimushoID) AND (M_HtsB01x%NENDO%.NaibuID = b.NaibuID) ")
            ' 普通法人・同族会社等（外国親法人等を除く）・清算中の一般社団法人（非営利徹底型）の場合
            sql.Append("  AND ((b.HojinKbn = '0') OR (b.HojinKbn = '4')")
            ' Example: HojinKbn '1' with KoekiHojinKoekiShadanKbn 0 and KoekiHojinIppanShadanKbn 1
            ' passes this filter. A NULL HojinKbn or NULL flags fail every comparison, so such
            ' rows are skipped.
            sql.Append("       OR ((b.HojinKbn = '1') AND (b.KoekiHojinKoekiShadanKbn = 1 OR b.KoekiHojinIppanShadanKbn = 1))")
            sql.Append(" ) ")
            Dim sql2 As String = sql.ToString()

            pc.Add("@JimushoID")
            pc.Add("@NaibuID")
            pc.Add("@UserID")

            pc.Items("@JimushoID").Value = jimushoID
            pc.Items("@NaibuID").Value = naibuID
            pc.Items("@UserID").Value = userID

            If con Is Nothing Then
                IResult = ExecUpdate(sql2, pc, DataVersion)
            Else
                IResult = ExecUpdate(con, trans, sql2, pc, DataVersion)
            End If
            Return IResult

        End Function

        ''' <summary>
        ''' 別表１（二）＜外国親法人を除く＞更新
        ''' ※事業年度期間が短くて合算しない（公・公財・公社・人格なき）場合も含む
        ''' </summary>
        Public Function HtsB01KyodoKumiaiNadoUpadte(ByVal userContext As UserContextData, _
                                           Optional ByVal con As SqlConnection = Nothing, _
                                           Optional ByVal trans As SqlTransaction = Nothing) As Integer


            Dim jimushoID As String = userContext.JimushoID
            Dim naibuID As Integer = userContext.Komonsaki.NaibuID
            Dim userID As String = userContext.User.UserID
            Dim DataVersion As Integer = userContext.SubSystemVersion

            Dim pc As New ParameterCollection
            Dim sql As New StringBuilder
            Dim IResult As Integer

            ' Does the same copy as HtsB01Upadte but leaves out ChihoShuseiChukanKampuJiyo, and it
            ' runs under the filter below instead.
            sql.Append("UPDATE M_HtsB01x%NENDO% SET ")
            sql.Append("ShuseiHojinZei = KakuteiHojinZei, ")
            sql.Append("ShuseiKampuGakuSoto = KampuTotalSoto, ")
            sql.Append("ShuseiKampuGaku = KampuTotal, ")
            sql.Append("ChihoShuseiKakuteiHojinZeiJiyo = ChihoKakuteiHojinZei, ")
            sql.Append("ChihoShuseiKampuJiyo = ChihoKampuZeiSoto, ")
            sql.Append("LastUpdateUserID = @UserID, LastUpdateTime = getdate() ")
            sql.Append("FROM M_HtsBasicInfo%NENDO% b ")
            sql.Append("WHERE (M_HtsB01x%NENDO%.JimushoID = @JimushoID) AND (M_HtsB01x%NENDO%.NaibuID = @NaibuID) AND (M_HtsB01x%NENDO%.JimushoID = b.JimushoID) AND (M_HtsB01x%NENDO%.NaibuID = b.NaibuID) ")
            ' 共同事業体及び公益法人等（投資信託を除く）及び人格のない社団（非営利徹底型）以外の場合
            sql.Append("  AND ((b.HojinKbn IN ('2','3')) ")
            ' This filter and the one in HtsB01Upadte share no case: '2' and '3' here against '0'
            ' and '4' there, and for '1', both flags 0 here against either flag 1 there. So for
            ' one client at most one of the two methods changes a row, and a HojinKbn outside
            ' these values matches neither. Example: '1' with both flags 0 is updated only here.
            sql.Append("       OR (b.HojinKbn = '1' AND b.KoekiHojinKoekiShadanKbn = 0 AND b.KoekiHojinIppanShadanKbn = 0)")
            sql.Append(" ) ")
            Dim sql2 As String = sql.ToString()

            pc.Add("@JimushoID")
            pc.Add("@NaibuID")
            pc.Add("@UserID")

            pc.Items("@JimushoID").Value = jimushoID
            pc.Items("@NaibuID").Value = naibuID
            pc.Items("@UserID").Value = userID

            If con Is Nothing Then
                IResult = ExecUpdate(sql2, pc, DataVersion)
            Else
                IResult = ExecUpdate(con, trans, sql2, pc, DataVersion)
            End If
            Return IResult

        End Function

        ''' <summary>
        ''' Folds each paid (Nofu) amount into its confirmed or interim amount in M_HtsC06x%NENDO%
        ''' and clears the estimate columns to NULL.
        ''' </summary>
        Public Function HtsC06Update(ByVal userContext As UserContextData, _
                                           Optional ByVal con As SqlConnection = Nothing, _
                                           Optional ByVal trans As SqlTransaction = Nothing) As Integer

            Dim jimushoID As String = userContext.JimushoID
            Dim naibuID As Integer = userContext.Komonsaki.NaibuID
            Dim userID As String = userContext.User.UserID
            Dim DataVersion As Integer = userContext.SubSystemVersion

            Dim pc As New ParameterCollection
            Dim sql As String = ""
            Dim IResult As Integer

            sql += "UPDATE M_HtsC06x%NENDO% SET "
            ' isnull treats a missing amount as 0 on both sides, so the sum is never NULL.
            ' Example: 1000 and 5000 give 6000, and NULL and 5000 give 5000. The Nofu columns are
            ' not cleared, so a second call adds the same amounts again.
            sql += "KakuteiToukiHojinZeiwariGaku = isnull(KakuteiToukiHojinZeiwariGaku,0) + isnull(NofuHojinZeiwariGaku,0), "
            sql += "KintowariKakuteiKintowariGaku = isnull(KintowariKakuteiKintowariGaku,0) + isnull(KintowariNofuKintowariGaku,0), "
            ' MikomiNofuZei, NofuJigyoZeiMikomiGaku and MikomiNofuGaku are set to NULL, not 0.
            sql += "MikomiNofuZei = NULL, "
            sql += "KakuteiToukiJigyoZeiGaku = isnull(KakuteiToukiJigyoZeiGaku,0) + isnull(NofuJigyoZeiGaku,0), "
            sql += "ChukanShotokuwariGaku = isnull(ChukanShotokuwariGaku,0) + isnull(NofuJigyoZeiShotokuwariGaku,0),"
            sql += "ChukanFukakachiGaku = isnull(ChukanFukakachiGaku,0) + isnull(NofuJigyoZeiFukakachiGaku,0),"
            sql += "ChukanShihonGaku = isnull(ChukanShihonGaku,0) + isnull(NofuJigyoZeiShihonGaku,0),"
            sql += "ChukanShunyuGaku = isnull(ChukanShunyuGaku,0) + isnull(NofuJigyoZeiShunyuGaku,0),"
            sql += "NofuJigyoZeiMikomiGaku = NULL, "
            sql += "TokiChihohojin = isnull(TokiChihohojin,0) + isnull(NofusubekiTokubetsuzeigaku,0),"
            sql += "MikomiNofuGaku = NULL, "
            sql += "LastUpdateUserID = @UserID, LastUpdateTime = getdate() "
            sql += "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

            pc.Add("@JimushoID")
            pc.Add("@NaibuID")
            pc.Add("@UserID")

            pc.Items("@JimushoID").Value = jimushoID
            pc.Items("@NaibuID").Value = naibuID
            pc.Items("@UserID").Value = userID

            If con Is Nothing Then
                IResult = ExecUpdate(sql, pc, DataVersion)
            Else
                IResult = ExecUpdate(con, trans, sql, pc, DataVersion)
            End If
            Return IResult

        End Function

        ''' <summary>
        ''' Does the same folding as HtsC06Update, for M_HtsC06Sono2x%NENDO%, where the business-tax
        ''' interim amounts are split into a D1 and a D3 group.
        ''' </summary>
        Public Function HtsC06Sono2Update(ByVal userContext As UserContextData, _
                                           Optional ByVal con As SqlConnection = Nothing, _
                                           Optional ByVal trans As SqlTransaction = Nothing) As Integer

            Dim jimushoID As String = userContext.JimushoID
            Dim naibuID As Integer = userContext.Komonsaki.NaibuID
            Dim userID As String = userContext.User.UserID
            Dim DataVersion As Integer = userContext.SubSystemVersion

            Dim pc As New ParameterCollection
            Dim sql As String = ""
            Dim IResult As Integer

            sql += "UPDATE M_HtsC06Sono2x%NENDO% SET "
            sql += "KakuteiToukiHojinZeiwariGaku = isnull(KakuteiToukiHojinZeiwariGaku,0) + isnull(NofuHojinZeiwariGaku,0), "
            sql += "KintowariKakuteiKintowariGaku = isnull(KintowariKakuteiKintowariGaku,0) + isnull(KintowariNofuKintowariGaku,0), "
            sql += "MikomiNofuZei = NULL, "
            sql += "KakuteiToukiJigyoZeiGaku = isnull(KakuteiToukiJigyoZeiGaku,0) + isnull(NofuJigyoZeiGaku,0), "
            ' The D1 group has no Shunyu column, while the D3 group folds ChukanShunyuGaku as
            ' well. The isnull rule and the repeat-call behaviour of HtsC06Update apply here too.
            sql += "D1ChukanShotokuwariGaku = isnull(D1ChukanShotokuwariGaku,0) + isnull(D1NofuJigyoZeiShotokuwariGaku,0),"
            sql += "D1ChukanFukakachiGaku =isnull(D1ChukanFukakachiGaku,0) + isnull(D1NofuJigyoZeiFukakachiGaku,0),"
            sql += "D1ChukanShihonGaku =isnull(D1ChukanShihonGaku,0) + isnull(D1NofuJigyoZeiShihonGaku,0),"
            sql += "D3ChukanShotokuwariGaku = isnull(D3ChukanShotokuwariGaku,0) + isnull(D3NofuJigyoZeiShotokuwariGaku,0),"
            sql += "D3ChukanFukakachiGaku =isnull(D3ChukanFukakachiGaku,0) + isnull(D3NofuJigyoZeiFukakachiGaku,0),"
            sql += "D3ChukanShihonGaku =isnull(D3ChukanShihonGaku,0) + isnull(D3NofuJigyoZeiShihonGaku,0),"
            sql += "D3ChukanShunyuGaku = isnull(D3ChukanShunyuGaku,0) + isnull(D3NofuJigyoZeiShunyuGaku,0),"
            sql += "NofuJigyoZeiMikomiGaku = NULL, "
            sql += "TokiChihohojin = isnull(TokiChihohojin,0) + isnull(NofusubekiTokubetsuzeigaku,0),"
            sql += "MikomiNofuGaku = NULL, "
            sql += "LastUpdateUserID = @UserID, LastUpdateTime = getdate() "
            sql += "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

            pc.Add("@JimushoID")
            pc.Add("@NaibuID")
            pc.Add("@UserID")

            pc.Items("@JimushoID").Value = jimushoID
            pc.Items("@NaibuID").Value = naibuID
            pc.Items("@UserID").Value = userID

            If con Is Nothing Then
                IResult = ExecUpdate(sql, pc, DataVersion)
            Else
                IResult = ExecUpdate(con, trans, sql, pc, DataVersion)
            End If
            Return IResult

        End Function

        ''' <summary>
        ''' 別表２０（二）付表１「中間納付額の計算」更新
        ''' </summary>
        Public Function HtsC20MeisaiUpdate(ByVal userContext As UserContextData, _
                                           Optional ByVal con As SqlConnection = Nothing, _
                                           Optional ByVal trans As SqlTransaction = Nothing) As Integer

            Dim jimushoID As String = userContext.JimushoID
            Dim naibuID As Integer = userContext.Komonsaki.NaibuID
            Dim userID As String = userContext.User.UserID
            Dim DataVersion As Integer = userContext.SubSystemVersion

            Dim pc As New ParameterCollection
            Dim sql As New System.Text.StringBuilder
            Dim sql2 As String = ""
            Dim IResult As Integer

            ' Folds the paid amount and its Kinto counterpart into the confirmed amounts and
            ' clears NofuShichosonMikomiZei, with the same isnull rule as HtsC06Update. The Nofu
            ' columns stay as they are.
            sql2 += "UPDATE M_HtsC20Meisai%NENDO% SET "
            sql2 += "KakuteiToukiHojinZeiwariGaku = isnull(KakuteiToukiHojinZeiwariGaku,0) + isnull(NofuHojinZeiwariGaku,0), "
            sql2 += "KintoKakuteiToukiHojinZeiwariGaku = isnull(KintoKakuteiToukiHojinZeiwariGaku,0) + isnull(KintoNofuHojinZeiwariGaku,0), "
            sql2 += "NofuShichosonMikomiZei = NULL, "
            sql2 += "LastUpdateUserID = @UserID, LastUpdateTime = getdate() "
            sql2 += "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

            pc.Add("@JimushoID")
            pc.Add("@NaibuID")
            pc.Add("@UserID")

            pc.Items("@JimushoID").Value = jimushoID
            pc.Items("@NaibuID").Value = naibuID
            pc.Items("@UserID").Value = userID

            If con Is Nothing Then
                IResult = ExecUpdate(sql2, pc, DataVersion)
            Else
                IResult = ExecUpdate(con, trans, sql2, pc, DataVersion)
            End If
            Return IResult

        End Function

        ''' <summary>
        ''' 別表記載金額等の明細書（共通）（１）更新
        ''' </summary>
        Public Function HtsTekiyogakuMeisaiKyotsuUpdate(ByVal userContext As UserContextData, _
                                           Optional ByVal con As SqlConnection = Nothing, _
                                           Optional ByVal trans As SqlTransaction = Nothing) As Integer

            Dim jimushoID As String = userContext.JimushoID
            Dim naibuID As Integer = userContext.Komonsaki.NaibuID
            Dim userID As String = userContext.User.UserID
            Dim DataVersion As Integer = userContext.SubSystemVersion

            Dim pc As New ParameterCollection
            Dim sql As New System.Text.StringBuilder
            Dim sql2 As String = ""
            Dim IResult As Integer

            ' Sets TeishutsuKbn to '1' on every row of the client. Only the update stamp changes
            ' besides it, so repeating the call writes the same value again.
            sql.Append(" UPDATE M_HtsTekiyogakuMeisaiKyotsu%NENDO% ")
            sql.Append(" SET ")
            sql.Append(" TeishutsuKbn = '1' ")
            sql.Append(" ,LastUpdateUserID = @UserID ")
            sql.Append(" ,LastUpdateTime = getdate() ")
            sql.Append(" WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID)")
            sql2 = sql.ToString()

            pc.Add("@JimushoID")
            pc.Add("@NaibuID")
            pc.Add("@UserID")

            pc.Items("@JimushoID").Value = jimushoID
            pc.Items("@NaibuID").Value = naibuID
            pc.Items("@UserID").Value = userID

            If con Is Nothing Then
                IResult = ExecUpdate(sql2, pc, DataVersion)
            Else
                IResult = ExecUpdate(con, trans, sql2, pc, DataVersion)
            End If
            Return IResult

        End Function


#End Region

    End Class

End Namespace

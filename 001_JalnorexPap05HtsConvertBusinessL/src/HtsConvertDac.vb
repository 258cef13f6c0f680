' Reads, inserts and deletes rows for one jimushoID across several office, client, tax-office,
' tax-rate and municipality tables, all through DacBase's ExecSelect, ExecScalar, ExecInsert and
' ExecDelete helpers. Most public methods take an optional SqlConnection and SqlTransaction: with
' no connection they call the helper overload without one, otherwise the caller's connection and
' transaction are passed through. Each reader pairs with a private parameterless function, passed
' with AddressOf, that builds an empty DataSet holding one named table; callers then find the
' result table under that name. GetZeimuJimushoCode is the one multi-step lookup, narrowing a
' tax-office code in up to three queries. Several SQL texts name tables with a literal %NENDO%
' suffix, which these methods pass on unchanged.
Imports System.Text
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute

''' <summary>
''' Holds no fields, so each call builds its own SQL and parameter collection and keeps no state
''' between calls.
''' </summary>
<ClassVersionAttribute("11.0.0")>
Public Class HtsConvertDac
    Inherits DacBase

#Region " 共通データの公印付き電子申告 取得処理 "

    ''' <summary>
    ''' 取得依頼基本情報(M_DssELtaxZeimuJimusho2)
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="zeimuJimushoName">取扱税務署名</param>
    ''' <param name="todofukenName">都道府県名</param>
    ''' <param name="shichosonName">市町村名</param>
    ''' <param name="zeimokuKbn">税目区分</param>
    ''' <returns>取得依頼基本情報のリスト(DataSet)</returns>
    ''' <remarks></remarks>
    Public Function GetZeimuJimushoCode( _
        jimushoID As String, naibuID As Integer, zeimuJimushoName As String, _
        todofukenName As String, shichosonName As String, zeimokuKbn As String) As DataSet

        ' Stays Nothing only if ExecSelect returns Nothing, and every later stage checks for that
        ' before reading Tables(0).
        Dim _dt As DataSet = Nothing

        Dim _sql As StringBuilder = New StringBuilder()
        Dim _params As DacBase.ParameterCollection

        _params = New DacBase.ParameterCollection

        _sql.Remove(0, _sql.Length)

        ' First stage: all offices matching jimushoID, zeimokuKbn and the handling office name.
        ' The office name is bound to ToriatsukaiShichoName from the zeimuJimushoName argument.
        _sql.Append("SELECT ChihoKokyoCode, ZeimuJimushoCode FROM M_DssELtaxZeimuJimusho2 WHERE ")
        _sql.Append("JimushoID = @JimushoID AND ")
        _sql.Append("ZeimokuKbn = @ZeimokuKbn AND ")
        _sql.Append("ToriatsukaiShichoName = @ToriatsukaiShichoName")

        _params.Add("@JimushoID", jimushoID)
        _params.Add("@ZeimokuKbn", zeimokuKbn)
        _params.Add("@ToriatsukaiShichoName", zeimuJimushoName)

        If todofukenName.Equals(String.Empty) = False Then
            _sql.Append(" AND Todofuken = @Todofuken")
            _params.Add("@Todofuken", todofukenName)
        End If

        ' The factory passed here names the result table; every stage then reads it by position as
        ' Tables(0).
        _dt = ExecSelect(_sql.ToString(), _params, AddressOf GetDssELtaxZeimuJimusho2, 0)

        'データが複数件取得され、都道府県名と市町村名に
        '入力がある場合
        If _dt IsNot Nothing AndAlso _dt.Tables(0).Rows.Count > 1 AndAlso todofukenName.Trim().Length > 0 AndAlso shichosonName.Trim().Length > 0 Then
            '再検索
            _params.Clear()
            ' Second stage runs only when the first found several rows and both prefecture and
            ' municipality names are non-blank. It rebuilds the SQL and parameters from scratch,
            ' so nothing from the first query carries over.
            _params = New DacBase.ParameterCollection()
            _sql.Remove(0, _sql.Length)

            _sql.Append("SELECT A.ChihoKokyoCode, A.ZeimuJimushoCode ")
            _sql.Append("FROM ")
            _sql.Append("M_DssELtaxZeimuJimusho2 AS A, ")
            _sql.Append("M_CmmTodofukenCode AS B, ")
            _sql.Append("M_DssELtaxChihoKokyo AS C ")
            _sql.Append("WHERE ")
            _sql.Append("A.JimushoID = @JimushoID AND ")
            _sql.Append("A.ZeimokuKbn = @ZeimokuKbn AND ")
            _sql.Append("A.Todofuken = @Todofuken AND ")
            _sql.Append("A.ToriatsukaiShichoName = @ToriatsukaiShichoName AND ")
            _sql.Append("B.TodofukenName = A.Todofuken AND ")
            _sql.Append("C.JimushoID = A.JimushoID AND ")
            _sql.Append("C.TodofukenCode = B.TodofukenCode AND ")
            _sql.Append("C.ShikuchosonName = @ShichosonName AND ")
            _sql.Append("A.ChihoKokyoCode = C.ChihoKokyoCode")

            _params.Add("@JimushoID", jimushoID)
            _params.Add("@ZeimokuKbn", zeimokuKbn)
            _params.Add("@ToriatsukaiShichoName", zeimuJimushoName)
            _params.Add("@Todofuken", todofukenName)
            _params.Add("@ShichosonName", shichosonName)

            ' Replaces the first result outright, so zero rows here means zero rows are returned;
            ' the third stage needs more than one row.
            _dt = ExecSelect(_sql.ToString(), _params, AddressOf GetDssELtaxZeimuJimusho2, 0)

        End If

        '上の各対処が実行されて、なお複数まだ行がある場合は
        '下の対処を行う
        If _dt IsNot Nothing AndAlso _dt.Tables(0).Rows.Count > 1 Then
            ' Third stage: still ambiguous, so it looks for which candidate office code is already
            ' recorded for this naibuID in M_DssELtaxNozeishaZeimokuInfo. naibuID is used only in
            ' this stage.
            Dim _naibuWork As DataSet = Nothing
            Dim _i As Integer = 0

            ' Only the first row's ChihoKokyoCode is taken, and it is used both as the filter
            ' below and as the fallback value, even if other candidate rows carry a different
            ' code.
            Dim _chihoKokyoCode As String = NullReplace.NStr(_dt.Tables(0).Rows(0)("ChihoKokyoCode"))

            'ZeimuJimushoCodeのリスト作成
            _sql.Remove(0, _sql.Length)
            _sql.Append("SELECT ChihoKokyoCode, ZeimuJimushoCode ")
            _sql.Append("FROM ")
            _sql.Append("M_DssELtaxNozeishaZeimokuInfo ")
            _sql.Append("WHERE ")
            _sql.Append("JimushoID = @JimushoID AND ")
            _sql.Append("NaibuID = @NaibuID AND ")
            _sql.Append("ChihoKokyoCode = @ChihoKokyoCode AND ")
            _sql.Append("ZeimokuKbn = @ZeimokuKbn AND ")
            ' The IN list gets one numbered placeholder per candidate row. For three rows the text
            ' ends "ZeimuJimushoCode IN (@ZeimuJimushoCode0, @ZeimuJimushoCode1,
            ' @ZeimuJimushoCode2)".
            _sql.Append("ZeimuJimushoCode IN (")

            For _i = 0 To _dt.Tables(0).Rows.Count - 1
                If _i > 0 Then
                    _sql.Append(", ")
                End If
                _sql.Append("@ZeimuJimushoCode")
                _sql.Append(_i)
            Next
            _sql.Append(")")

            _params.Clear()
            _params = New DacBase.ParameterCollection()
            _params.Add("@JimushoID", jimushoID)
            _params.Add("@NaibuID", naibuID)
            _params.Add("@ChihoKokyoCode", _chihoKokyoCode)
            _params.Add("@ZeimokuKbn", zeimokuKbn)
            ' The names built here must match the placeholders written into the SQL above: both
            ' loops run over the same row count and append the same index _i.
            For _i = 0 To _dt.Tables(0).Rows.Count - 1
                _params.Add("@ZeimuJimushoCode" & _i, NullReplace.NStr(_dt.Tables(0).Rows(_i)("ZeimuJimushoCode")))
            Next

            _naibuWork = ExecSelect(_sql.ToString(), _params, AddressOf GetDssELtaxZeimuJimusho2, 0)

            ' No recorded match, or a Nothing result, yields a hand-built set with exactly one
            ' row. That row holds the first candidate's ChihoKokyoCode and an empty
            ' ZeimuJimushoCode, so callers always get one row from this stage.
            If _naibuWork Is Nothing OrElse _naibuWork.Tables(0).Rows.Count = 0 Then
                '今回取得した税務事務所コードをデータセットに追加
                _naibuWork = New DataSet

                ' This table is named "ZeimuJimushoData" rather than the factory's name, so
                ' callers that read the result by position see the same two columns either way.
                _naibuWork.Tables.Add("ZeimuJimushoData")
                _naibuWork.Tables(0).Columns.Add(New DataColumn("ChihoKokyoCode"))
                _naibuWork.Tables(0).Columns.Add(New DataColumn("ZeimuJimushoCode"))
                _naibuWork.Tables(0).Rows.Add(_naibuWork.Tables(0).NewRow())
                _naibuWork.Tables(0).Rows(0)("ChihoKokyoCode") = _chihoKokyoCode
                _naibuWork.Tables(0).Rows(0)("ZeimuJimushoCode") = ""
            End If

            ' When the recorded-code query found rows, those rows are returned as is, which can
            ' still be more than one.
            _dt = _naibuWork
        End If

        ' The result is the first stage's set when it had at most one row, otherwise the set from
        ' the last stage that ran. It is Nothing only if ExecSelect returned Nothing.
        Return _dt
    End Function

    ''' <summary>
    ''' Result-table factory for GetZeimuJimushoCode; all three of its queries use it.
    ''' </summary>
    Private Function GetDssELtaxZeimuJimusho2() As DataSet
        Dim _ds As DataSet = New DataSet
        _ds.Tables.Add("M_DssELtaxZeimuJimusho2")
        Return _ds
    End Function

#End Region


#Region " 業務情報一覧の通知書件数取得"

    ''' <summary>
    ''' Returns the single M_CmmKomonsakiInfo row keyed by jimushoID and naibuID, with an explicit
    ''' column list. A column added to the table does not appear here until it is added to this
    ''' SELECT.
    ''' </summary>
    Public Function GetKomonsakiInfo(JimushoID As String, _
                               NaibuID As Integer, _
                                Optional ByVal con As SqlConnection = Nothing, _
                                Optional ByVal trans As SqlTransaction = Nothing, _
                                Optional DataVersion As Integer = 0) As DataSet
        Dim _params As DacBase.ParameterCollection = New DacBase.ParameterCollection

        Dim _sql As Text.StringBuilder = New Text.StringBuilder()
        _sql.Append("SELECT JimushoID, NaibuID, ")
        _sql.Append("KomonsakiID, KomonsakiName, HojinKojinKbn, FukushaKbn, ShuseishinkokuKbn, FukusuJigyoKbn, ParentKbn, ParentNaibuID, ZennenNaibuID, GroupID, ")
        _sql.Append("HyojiName, KomonsakiNameFurigana, Kensakukey, FromJigyoNendo, ToJigyoNendo, Yago, YagoFurigana, ZipCode, Address1, Address2, ")
        _sql.Append("AddressFurigana1, AddressFurigana2, Tel1, Tel2, Fax, DaihyoshaName, DaihyoshaNameFurigana, DaihyoshaZipCode, DaihyoshaAddress1, DaihyoshaAddress2, ")
        _sql.Append("DaihyoshaAddressFurigana1, DaihyoshaAddressFurigana2, DaihyoshaTel, DaihyoshaKeitaiTel, JigyoShumoku, HomePageAddress, MailAddress, KanyoZeirishi, KanyoZeirishiTel, TantoshaID1, ")
        _sql.Append("TantoshaName1, TantoshaID2, TantoshaName2, TantoshaID3, TantoshaName3, KanyoStartDate, KanyoEndDate, SetsuritsuDate, Kisu, FromKazeiKikan, ")
        _sql.Append("ToKazeiKikan, ShimebiMonth, ShimebiDay, JigyoTsukisu, Shihonkin, ShihonTsumitatekin, HakkoKabusu, HakkozumiKabusu, Todofuken, ShikuchosonName, ")
        _sql.Append("ShikuchosonCode, TeishutsusakiZeimushoCode, TeishutsusakiZeimushoName, SeiriCode, TodofukenZeiJimushoCode, TodofukenZeiJimushoName, ShikuchosonYakubaCode, ShikuchosonYakubaName, AoiroShinkokuKbn, ChushoKigyoKbn, ")
        _sql.Append("KazeiKbn, ShohizeiShoriHoho, ShirekojoAnbunKbn, ShohizeigakuHasuShori, JigyobunruiKbn, JigyoKbn1, JigyoName1, JigyoKbn2, JigyoName2, JigyoKbn3, ")
        _sql.Append("JigyoName3, JigyoKbn4, JigyoName4, JigyoKbn5, JigyoName5, ItemName1, ItemNaiyo1, ItemName2, ItemNaiyo2, ItemName3, ")
        _sql.Append("ItemNaiyo3, ItemName4, ItemNaiyo4, ItemName5, ItemNaiyo5, ItemName6, ItemNaiyo6, NewYearsDayAddress1, NewYearsDayAddress2, ShinkokushoShuruiKbn, ")
        _sql.Append("AoiroSpecialKojoKbn, Birthday, Seibetsu, SetainushiName, Tsudukigara, KanyuGroupName, ShinkokushoSofuKbn, Zeirishiho30Jo, Zeirishiho33Jo2, ")
        _sql.Append("ShikibetsuNumber, RiyoshaID, RowVersion, ")
        _sql.Append("LastUpdateUserID, LastUpdateTime ")
        _sql.Append("FROM  M_CmmKomonsakiInfo ")
        _sql.Append("WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) ")
        _sql.Append("ORDER BY JimushoID, NaibuID")

        Dim _select As String = _sql.ToString()

        _params.Add("@JimushoID", JimushoID)
        _params.Add("@NaibuID", NaibuID)
        ' trans is used only together with con; a transaction passed without a connection is
        ' ignored.
        If con Is Nothing Then
            Return ExecSelect(_select, _params, AddressOf GetCmmKomonsakiInfo, DataVersion)
        Else
            Return ExecSelect(con, trans, _select, _params, AddressOf GetCmmKomonsakiInfo, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' Names the result table "M_CmmKomonsakiInfo", the key callers use to read this method's
    ''' result.
    ''' </summary>
    Private Function GetCmmKomonsakiInfo() As DataSet
        Dim _ds As DataSet = New DataSet
        _ds.Tables.Add("M_CmmKomonsakiInfo")
        Return _ds
    End Function
#End Region

#Region "事務所情報 取得"

    ''' <summary>
    ''' 事務所情報取得します。
    ''' </summary>
    ''' <param name="JimushoID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetJimushoInfo(JimushoID As String, _
                                   Optional ByVal con As SqlConnection = Nothing, _
                                   Optional ByVal trans As SqlTransaction = Nothing, _
                                   Optional DataVersion As Integer = 0) As DataSet

        Dim _params As DacBase.ParameterCollection = New DacBase.ParameterCollection
        Dim _sql As Text.StringBuilder = New Text.StringBuilder()

        ' SELECT * returns every current column of M_CmmJimushoInfo, so the result's shape follows
        ' the table's schema.
        _sql.Append("SELECT * FROM  M_CmmJimushoInfo ")
        _sql.Append("WHERE JimushoID = @JimushoID")

        Dim _select As String = _sql.ToString()

        _params.Add("@JimushoID", JimushoID)

        ' With con given, the read runs inside the caller's transaction and can see its
        ' uncommitted changes.
        If con Is Nothing Then
            Return ExecSelect(_select, _params, AddressOf GetCmmJimushoInfo, DataVersion)
        Else
            Return ExecSelect(con, trans, _select, _params, AddressOf GetCmmJimushoInfo, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' Names the result table "M_CmmJimushoInfo".
    ''' </summary>
    Private Function GetCmmJimushoInfo() As DataSet
        Dim _ds As DataSet = New DataSet
        _ds.Tables.Add("M_CmmJimushoInfo")
        Return _ds
    End Function

#End Region

#Region "業務情報一覧ー営業成績の情報取得"

    ''' <summary>
    ''' 業務情報一覧の営業成績のレコードの取得
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="dataVersion">データのバージョン</param>
    ''' <returns>営業成績のレコード取得（DataSet）</returns>
    ''' <remarks></remarks>
    Public Function GetKomonsakiEigyoSeiseki(ByVal jimushoID As String, _
                                             ByVal naibuID As Integer, _
                                             Optional ByVal con As SqlConnection = Nothing, _
                                             Optional ByVal trans As SqlTransaction = Nothing, _
                                             Optional ByVal dataVersion As Integer = 0) As DataSet

        ' Lists the M_CmmKomonsakiEigyoSeiseki columns by name and has no ORDER BY. If several
        ' rows share a jimushoID and naibuID, for example one per Kisu, they come back in whatever
        ' order the server chooses.
        Dim _sql As StringBuilder = New StringBuilder
        _sql.Append("SELECT JimushoID ")
        _sql.Append("     , NaibuID ")
        _sql.Append("     , Kisu ")
        _sql.Append("     , KishuHiduke ")
        _sql.Append("     , KimatsuHiduke ")
        _sql.Append("     , Uriagedaka ")
        _sql.Append("     , UriageSorieki ")
        _sql.Append("     , EigyoRieki ")
        _sql.Append("     , YakuinHoshu ")
        _sql.Append("     , KeijoRieki ")
        _sql.Append("     , ZeibikimaeTokirieki ")
        _sql.Append("     , KazeiShotoku ")
        _sql.Append("     , HojinzeiShotokuzei ")
        _sql.Append("     , Juminzei ")
        _sql.Append("     , Jigyozei ")
        _sql.Append("     , Shohizei ")
        _sql.Append("     , KurikoshiKessonkin ")
        _sql.Append("     , ShisanTotal ")
        _sql.Append("     , FusaiTotal ")
        _sql.Append("     , ShihonTotal ")
        _sql.Append("     , Shihonkin ")
        _sql.Append("     , Jugyoinsu ")
        _sql.Append("     , KazeiKbn ")
        _sql.Append("     , JigyoKbn1 ")
        _sql.Append("     , JigyoKbn2 ")
        _sql.Append("     , JigyoKbn3 ")
        _sql.Append("     , JigyoKbn4 ")
        _sql.Append("     , JigyoKbn5 ")
        _sql.Append("     , KazeiUriage ")
        _sql.Append("     , KariukeShohizei ")
        _sql.Append("     , KazeiShiire ")
        _sql.Append("     , Setsubitoshi ")
        _sql.Append("     , KaribaraiShohizei ")
        _sql.Append("     , ZeigakuHonsoku ")
        _sql.Append("     , Zeigakukani ")
        _sql.Append("     , TokkiJiko ")
        _sql.Append("     , RowVersion ")
        _sql.Append("     , LastUpdateUserID ")
        _sql.Append("     , LastUpdateTime ")
        _sql.Append("  FROM M_CmmKomonsakiEigyoSeiseki ")
        _sql.Append(" WHERE JimushoID = @JimushoID ")
        _sql.Append("   AND NaibuID = @NaibuID ")

        Dim _param As DacBase.ParameterCollection = New DacBase.ParameterCollection
        _param.Add("@JimushoID", jimushoID)
        _param.Add("@NaibuID", naibuID)

        ' dataVersion is passed straight to ExecSelect; this method does not interpret it.
        If con Is Nothing Then
            Return ExecSelect(_sql.ToString(), _param, AddressOf GetCmmKomonsakiEigyoSeiseki, dataVersion)
        Else
            Return ExecSelect(con, trans, _sql.ToString(), _param, AddressOf GetCmmKomonsakiEigyoSeiseki, dataVersion)
        End If

    End Function
    ''' <summary>
    ''' Names the result table "M_CmmKomonsakiEigyoSeiseki".
    ''' </summary>
    Private Function GetCmmKomonsakiEigyoSeiseki() As DataSet
        Dim _ds As DataSet = New DataSet
        _ds.Tables.Add("M_CmmKomonsakiEigyoSeiseki")
        Return _ds
    End Function

#End Region

#Region "<< 顧問先ツリーページ並び順(M_HtsTreePageOrder%NENDO%) >>"

    '''----------------------------------------------------------
    ''' <summary>
    ''' <p>GetHtsTreePageOrder:最新の顧問先ツリーページ並び順(M_HtsTreePageOrder%NENDO%)情報を取得する</p>
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>DataSet</returns>
    ''' <remarks></remarks>
    '''----------------------------------------------------------
    Public Function GetHtsTreePageOrder(ByVal jimushoID As String, _
                                        Optional ByVal con As SqlConnection = Nothing, _
                                        Optional ByVal trans As SqlTransaction = Nothing, _
                                        Optional ByVal dataVersion As Integer = 0) As DataSet

        ' パラメータコレクション
        Dim _params As DacBase.ParameterCollection = New DacBase.ParameterCollection

        ' ＳＱＬ作成
        Dim _sql As Text.StringBuilder = New Text.StringBuilder()
        ' The FROM clause keeps the literal %NENDO% suffix, while the result table is named
        ' "M_HtsTreePageOrder" without it. InsertHtsTreePageOrder relies on the same split between
        ' the DataTable name and the database table name.
        _sql.Append("SELECT JimushoID, ")
        _sql.Append("MeisaiID, ReleaseVersion, DefaultOrder, CustomOrder, DisplayKbn, GroupName, ")
        _sql.Append("DisplayGroupName, ToolTip, RowVersion, LastUpdateUserID, LastUpdateTime ")
        _sql.Append("FROM  M_HtsTreePageOrder%NENDO% ")
        _sql.Append("WHERE (JimushoID = @JimushoID) ")
        Dim _select As String = _sql.ToString()

        ' パラメータ設定
        _params.Add("@JimushoID", jimushoID)

        ' データセットを実行。
        Dim ds As DataSet = Nothing
        ' Unlike the other readers here, this one goes through ExecSelectFromDssystem. AddressOf
        ' GetHtsTreePageOrder binds to the parameterless overload below, because only that
        ' overload fits the factory delegate.
        If (con Is Nothing) Then
            ds = ExecSelectFromDssystem(_select, _params, AddressOf GetHtsTreePageOrder, dataVersion)
        Else
            ds = ExecSelectFromDssystem(con, trans, _select, _params, AddressOf GetHtsTreePageOrder, dataVersion)
        End If

        ' レコードが取れなければ、Nothing を返却
        If ds.Tables("M_HtsTreePageOrder").Rows.Count = 0 Then
            ' An empty result comes back as Nothing rather than as an empty DataSet, so callers
            ' must test for Nothing before reading rows.
            Return Nothing
        End If

        Return ds

    End Function

    ''' <summary>
    ''' <p>GetHtsTreePageOrder:最新の顧問先ツリーページ並び順(M_HtsTreePageOrder%NENDO%)情報をストアするためのテーブルを作成する</p>
    ''' </summary>
    ''' <returns>作成したテーブルを持つデータセットを返す</returns>
    ''' <remarks></remarks>
    Private Function GetHtsTreePageOrder() As DataSet
        ' The row-count check in the public GetHtsTreePageOrder looks the table up by this exact
        ' name, so renaming it here breaks that check.
        Dim _ds As DataSet = New DataSet
        _ds.Tables.Add("M_HtsTreePageOrder")
        Return _ds
    End Function

#End Region

#Region "<< 顧問先ツリーページ並び順(M_HtsTreePageOrder%NENDO%)の存在チェック >>"

    ''' <summary>
    ''' 指定された事務所IDの顧問先ツリーページ並び順(M_HtsTreePageOrder%NENDO%)の存在チェック
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データのバージョン</param>
    ''' <returns>True:存在する, False:存在しない</returns>
    ''' <remarks></remarks>
    Public Function IsExistsHtsTreePageOrder(ByVal jimushoID As String, _
                                             Optional ByVal con As SqlConnection = Nothing, _
                                             Optional ByVal trans As SqlTransaction = Nothing, _
                                             Optional ByVal dataVersion As Integer = 0) As Boolean

        ' The collection stays empty: the table name sits literally in the SQL text, so nothing
        ' needs binding.
        Dim paramsDB As DacBase.ParameterCollection = New DacBase.ParameterCollection

        ' SQL文
        Dim _sql As Text.StringBuilder = New Text.StringBuilder()
        ' Checks sys.objects for an object with exactly the name 'M_HtsTreePageOrder%NENDO%' as it
        ' reaches the server, and returns 1 or 0 instead of reading any rows.
        _sql.Append("SELECT CASE WHEN ")
        _sql.Append("EXISTS (SELECT * FROM sys.objects ")
        _sql.Append("WHERE name = 'M_HtsTreePageOrder%NENDO%') ")
        _sql.Append("THEN 1 ELSE 0 END ")
        Dim _select As String = _sql.ToString()

        ' 実行
        If (con Is Nothing) Then
            ' The 1 or 0 scalar is converted to the Boolean result by NullReplace.NBool.
            Return Jalnorex.Pap05.Framework.Library.NullReplace.NBool(ExecScalar(_select, paramsDB, dataVersion))
        Else
            Return Jalnorex.Pap05.Framework.Library.NullReplace.NBool(ExecScalar(con, trans, _select, paramsDB, dataVersion))
        End If

    End Function


#End Region

#Region " 不均一対象情報取得 "

    ''' <summary>
    ''' 不均一対象情報テーブルM_HtsFukinitsuTaishoInfo%NENDO%のレコードをすべて取得します。
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データのバージョン</param>
    ''' <returns>対象期間 </returns>
    ''' <remarks></remarks>
    Public Function SelectHtsFukinitsuTaishoInfo(ByVal jimushoID As String, _
                                            Optional ByVal con As SqlConnection = Nothing, _
                                            Optional ByVal trans As SqlTransaction = Nothing, _
                                            Optional ByVal dataVersion As Integer = 0) As DataSet

        Dim _sql As Text.StringBuilder = New Text.StringBuilder()
        ' The IF EXISTS guard makes a missing year table produce no result set at all rather than
        ' a SQL error. The SELECT runs only when sys.objects has that exact name.
        _sql.Append("IF EXISTS(SELECT * FROM sys.objects WHERE name = 'M_HtsFukinitsuTaishoInfo%NENDO%') BEGIN ")
        _sql.Append("SELECT * FROM M_HtsFukinitsuTaishoInfo%NENDO% ")
        _sql.Append("WHERE JimushoID = @JimushoID END")
        Dim _select As String = _sql.ToString()

        Dim _params As DacBase.ParameterCollection = New DacBase.ParameterCollection
        _params.Add("@JimushoID", jimushoID)

        ' Like the other readers, the result comes back from ExecSelect unchanged; with the table
        ' absent the batch yields no rows to fill it.
        If (con Is Nothing) Then
            Return ExecSelect(_select, _params, AddressOf GetHtsFukinitsuTaishoInfo, dataVersion)
        Else
            Return ExecSelect(con, trans, _select, _params, AddressOf GetHtsFukinitsuTaishoInfo, dataVersion)
        End If
    End Function

    ''' <summary>
    ''' Names the result table "M_HtsFukinitsuTaishoInfo", without the %NENDO% suffix used in the
    ''' SQL.
    ''' </summary>
    Private Function GetHtsFukinitsuTaishoInfo() As DataSet
        Dim _ds As DataSet = New DataSet
        _ds.Tables.Add("M_HtsFukinitsuTaishoInfo")
        Return _ds
    End Function

#End Region

#Region "M_HtsTreePageOrder%NENDO%挿入処理"

    ''' <summary>
    ''' 事務所のレコードを挿入します。
    ''' </summary>
    ''' <param name="ds">レコードを追加した、また、追加するテーブルのオブジェクトを含むオブジェクト</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データのバージョン</param>
    ''' <returns>影響を受けた行数</returns>
    ''' <remarks></remarks>
    Public Function InsertHtsTreePageOrder(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, _
                                           Optional ByVal trans As SqlTransaction = Nothing, _
                                           Optional ByVal dataVersion As Integer = 0, _
                                           Optional ByVal userID As String = "") As Integer

        ' The return value starts at 0 and is replaced by the count that ExecInsert reports.
        Dim _returnValue As Integer = 0
        ' The time is taken once before the loop, so every row in one call gets the same
        ' LastUpdateTime.
        Dim _updateTime As Date = System.DateTime.Now
        Dim _row As System.Data.DataRow

        ' The DataSet must contain a table named "M_HtsTreePageOrder", as built by the factory
        ' above; the default userID of "" is stamped on every row when none is given.
        For Each _row In ds.Tables("M_HtsTreePageOrder").Rows
            _row("LastUpdateUserID") = userID
            _row("LastUpdateTime") = _updateTime
        Next

        _returnValue = 0
        If con Is Nothing Then
            ' The DataTable name and the target table name are passed separately: rows are read
            ' from "M_HtsTreePageOrder" and written to the %NENDO% table.
            _returnValue = MyBase.ExecInsert(ds, "M_HtsTreePageOrder", "M_HtsTreePageOrder%NENDO%", dataVersion)
        Else
            _returnValue = MyBase.ExecInsert(ds, "M_HtsTreePageOrder", "M_HtsTreePageOrder%NENDO%", con, trans, dataVersion)
        End If

        Return _returnValue
    End Function

#End Region

#Region "M_HtsTreePageOrder%NENDO%削除処理"

    ''' <summary>
    ''' 事務所のレコードを削除します。
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion"></param>
    ''' <returns>影響を受けた行数</returns>
    ''' <remarks></remarks>
    Public Function DeleteHtsTreePageOrder(ByVal jimushoID As String, _
                                           Optional ByVal con As SqlConnection = Nothing, _
                                           Optional ByVal trans As SqlTransaction = Nothing, _
                                           Optional ByVal DataVersion As Integer = 0) As Integer

        Dim params As DacBase.ParameterCollection = New DacBase.ParameterCollection
        Dim _sql As String = ""

        ' Removes every tree-page-order row of the office. A delete-then-InsertHtsTreePageOrder
        ' sequence on the same con and trans replaces the whole set in one transaction.
        _sql += "DELETE FROM M_HtsTreePageOrder%NENDO% "
        _sql += "WHERE (JimushoID = @JimushoID) "

        params.Add("@JimushoID", jimushoID)

        ' The return is the affected-row count from ExecDelete; zero means the office had no rows.
        If con Is Nothing Then
            Return ExecDelete(_sql, params, DataVersion)
        Else
            Return ExecDelete(con, trans, _sql, params, DataVersion)
        End If
    End Function

#End Region

#Region "M_HtsC06x09Meisai%NENDO%削除処理"

    ''' <summary>
    ''' 法人税等の中間納付額の明細テーブルのレコードを削除します
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="meisaiID">明細ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データのバージョン</param>
    ''' <returns>影響を受けた行数</returns>
    ''' <remarks></remarks>
    Public Function DeleteHtsC06x09Meisai(ByVal jimushoID As String, _
                                          ByVal naibuID As Integer, _
                                          ByVal meisaiID As Integer, _
                                          Optional ByVal con As SqlConnection = Nothing, _
                                          Optional ByVal trans As SqlTransaction = Nothing, _
                                          Optional ByVal dataVersion As Integer = 0) As Integer

        Dim _sql As StringBuilder = New StringBuilder

        ' The same sys.objects guard as the reader above: the DELETE runs only when the year table
        ' exists, and the END closes the guarded block.
        _sql.Append("IF EXISTS(SELECT * FROM sys.objects WHERE name = 'M_HtsC06x09Meisai%NENDO%') BEGIN ")
        _sql.Append("DELETE FROM M_HtsC06x09Meisai%NENDO% ")
        _sql.Append("WHERE (JimushoID = @JimushoID) ")
        _sql.Append("AND (NaibuID = @NaibuID) ")
        _sql.Append("AND (MeisaiID = @MeisaiID) END")

        Dim _param As DacBase.ParameterCollection = New DacBase.ParameterCollection
        _param.Add("@JimushoID", jimushoID)
        _param.Add("@NaibuID", naibuID)
        ' All three keys must match, so one call removes only the rows of one MeisaiID for one
        ' client.
        _param.Add("@MeisaiID", meisaiID)

        If con Is Nothing Then
            Return ExecDelete(_sql.ToString(), _param, dataVersion)
        Else
            Return ExecDelete(con, trans, _sql.ToString(), _param, dataVersion)
        End If

    End Function

#End Region

#Region "消費税の中間納付額の明細の削除処理"

    ''' <summary>
    ''' 消費税の中間納付額のテーブルのレコードを削除します。
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="meisaiID">明細ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データのバージョン</param>
    ''' <returns>影響を受けた行数</returns>
    ''' <remarks></remarks>
    Public Function DeleteHtsC06x02x03Meisai(ByVal jimushoID As String, _
                                             ByVal naibuID As Integer, _
                                             ByVal meisaiID As Integer, _
                                             Optional ByVal con As SqlConnection = Nothing, _
                                             Optional ByVal trans As SqlTransaction = Nothing, _
                                             Optional ByVal dataVersion As Integer = 0) As Integer

        Dim _sql As StringBuilder = New StringBuilder
        ' Same guarded delete as DeleteHtsC06x09Meisai, against the M_HtsC06x02x03Meisai%NENDO%
        ' table.
        _sql.Append("IF EXISTS(SELECT * FROM sys.objects WHERE name = 'M_HtsC06x02x03Meisai%NENDO%') BEGIN ")
        _sql.Append("DELETE FROM M_HtsC06x02x03Meisai%NENDO% ")
        _sql.Append("WHERE (JimushoID = @JimushoID) ")
        _sql.Append("AND (NaibuID = @NaibuID) ")
        _sql.Append("AND (MeisaiID = @MeisaiID) END ")

        Dim _param As DacBase.ParameterCollection = New DacBase.ParameterCollection
        _param.Add("@JimushoID", jimushoID)
        _param.Add("@NaibuID", naibuID)
        _param.Add("@MeisaiID", meisaiID)

        If con Is Nothing Then
            Return ExecDelete(_sql.ToString(), _param, dataVersion)
        Else
            Return ExecDelete(con, trans, _sql.ToString(), _param, dataVersion)
        End If

    End Function

#End Region

#Region "<< 税率テーブルの情報を取得します >>"

    ''' <summary>
    ''' 税率テーブルの情報を取得します
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="tableName">税率情報テーブル名</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <returns>DataSet</returns>
    ''' <remarks></remarks>
    Public Function GetCmmZeiritsuInyo(ByVal jimushoID As String, _
                                       ByVal tableName As String, _
                                       Optional ByVal con As SqlConnection = Nothing, _
                                       Optional ByVal trans As SqlTransaction = Nothing) As DataSet
        Dim _params As DacBase.ParameterCollection = New DacBase.ParameterCollection

        ' ＳＱＬ作成
        Dim _sql As String
        ' The comparison is case-sensitive, so only the exact name "M_CmmZeiritsuShiHojin" takes
        ' the merged query. Any other name reads the Genpon table alone.
        If ("M_CmmZeiritsuShiHojin".Equals(tableName) = True) Then

            ' Merges two sources. The first is user-added rows (UserTsuikaFlg = 1) of
            ' M_CmmZeiritsuShiHojin that have no field-for-field twin in
            ' M_CmmZeiritsuShiHojinGenpon; COALESCE maps NULL dates to '1900/01/01' so that two
            ' NULLs count as equal. The second is all Genpon rows, with UserTsuikaFlg forced to 0.
            ' MeisaiID is then renumbered from 0 per JimushoID by ROW_NUMBER() - 1. For example,
            ' two Genpon rows plus one unmatched user row come back numbered 0, 1 and 2 in
            ' ShikuchosonCode and date order.
            _sql = "SELECT JimushoID, ROW_NUMBER() OVER(PARTITION BY JimushoID ORDER BY ShikuchosonCode, TekiyoZigyonendoFrom, TekiyoZigyonendoFromHani, TekiyoZigyonendoTo, TekiyoZigyonendoHani, Zeiritsu) -1 AS MeisaiID, ShikuchosonCode, TekiyoZigyonendoFrom, TekiyoZigyonendoFromHani, TekiyoZigyonendoTo, TekiyoZigyonendoHani, TodofukenName, ShichosonName, Zeiritsu, Yoken1Shurui, Yoken1Kingaku, Yoken1Hani, YokenSetsuzokushi, Yoken2Shurui, Yoken2Kingaku, Yoken2Hani, UserTsuikaFlg, RowVersion, LastUpdateUserID, LastUpdateTime " & _
                    "FROM (" & _
                    "SELECT * FROM M_CmmZeiritsuShiHojin A " & _
                    "WHERE NOT EXISTS( " & _
                    "SELECT * " & _
                    "FROM M_CmmZeiritsuShiHojinGenpon B " & _
                    "WHERE " & _
                    "A.JimushoID = B.JimushoID AND " & _
                    "A.ShikuchosonCode = B.ShikuchosonCode AND " & _
                    "COALESCE(A.TekiyoZigyonendoFrom, '1900/01/01') = COALESCE(B.TekiyoZigyonendoFrom, '1900/01/01') AND " & _
                    "A.TekiyoZigyonendoFromHani = B.TekiyoZigyonendoFromHani AND " & _
                    "COALESCE(A.TekiyoZigyonendoTo, '1900/01/01') = COALESCE(B.TekiyoZigyonendoTo, '1900/01/01') AND " & _
                    "A.TekiyoZigyonendoHani = B.TekiyoZigyonendoHani AND " & _
                    "A.TodofukenName = B.TodofukenName AND " & _
                    "A.ShichosonName = B.ShichosonName AND " & _
                    "A.Zeiritsu = B.Zeiritsu AND " & _
                    "A.Yoken1Shurui = B.Yoken1Shurui AND " & _
                    "A.Yoken1Kingaku = B.Yoken1Kingaku AND " & _
                    "A.Yoken1Hani = B.Yoken1Hani AND " & _
                    "A.YokenSetsuzokushi = B.YokenSetsuzokushi AND " & _
                    "A.Yoken2Shurui = B.Yoken2Shurui AND " & _
                    "A.Yoken2Kingaku = B.Yoken2Kingaku AND " & _
                    "A.Yoken2Hani = B.Yoken2Hani AND " & _
                    "A.UserTsuikaFlg = 1" & _
                    ") AND A.UserTsuikaFlg = 1" & _
                    "UNION ALL " & _
                    "SELECT JimushoID, MeisaiID, ShikuchosonCode, TekiyoZigyonendoFrom, TekiyoZigyonendoFromHani, TekiyoZigyonendoTo, TekiyoZigyonendoHani, TodofukenName, ShichosonName, Zeiritsu, Yoken1Shurui, Yoken1Kingaku, Yoken1Hani, YokenSetsuzokushi, Yoken2Shurui, Yoken2Kingaku, Yoken2Hani, 0 AS UserTsuikaFlg, RowVersion, LastUpdateUserID, LastUpdateTime " & _
                    "FROM M_CmmZeiritsuShiHojinGenpon" & _
                    ") C " & _
                    "WHERE JimushoID = @JimushoID"

        Else
            ' tableName is joined into the SQL text with "Genpon" appended: a tableName of "T"
            ' reads table "TGenpon". Only jimushoID is bound as a parameter.
            _sql = "SELECT * FROM " + tableName + "Genpon WHERE JimushoID = @JimushoID"

        End If

        ' パラメータ
        _params.Add("@JimushoID", jimushoID)

        If (con Is Nothing) Then
            ' DataVersion is fixed at 0 in both branches; this method takes no dataVersion
            ' argument.
            Return ExecSelect(_sql, _params, AddressOf CmmZeiritsuInyo, 0)
        Else
            Return ExecSelect(con, trans, _sql, _params, AddressOf CmmZeiritsuInyo, 0)
        End If
    End Function

    ''' <summary>
    ''' Names the result table "CmmZeiritsuInyo" whichever tax-rate table was read.
    ''' </summary>
    Private Function CmmZeiritsuInyo() As DataSet
        Dim _ds As DataSet = New DataSet
        _ds.Tables.Add("CmmZeiritsuInyo")

        Return _ds
    End Function
#End Region

#Region "<< 税率テーブルの情報を挿入します >>"

    ''' <summary>
    ''' 税率テーブルの情報を挿入します
    ''' </summary>
    ''' <param name="ds">レコードを追加した、また、追加するテーブルのオブジェクトを含むオブジェクト</param>
    ''' <param name="tableName">税率情報テーブル名</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <returns>影響を受けた行数</returns>
    ''' <remarks></remarks>
    Public Function InsertCmmZeiritsuInyo(ByVal ds As DataSet, _
                 ByVal tableName As String, _
                 Optional ByVal con As SqlConnection = Nothing, _
                 Optional ByVal trans As SqlTransaction = Nothing) As Integer

        ' レコードの挿入
        If (con Is Nothing) Then
            ' tableName serves as both the DataTable name inside ds and the target table. ds must
            ' hold a table with exactly that name.
            Return MyBase.ExecInsert(ds, tableName, tableName, 0)
        Else
            Return MyBase.ExecInsert(ds, tableName, tableName, con, trans, 0)
        End If

    End Function

#End Region

#Region "<< 税率テーブルの情報を削除します >>"

    ''' <summary>
    ''' 税率テーブルの情報を削除します
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="tableName">税率情報テーブル名</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <returns>削除件数</returns>
    ''' <remarks></remarks>
    Public Function DeleteCmmZeiritsuInyo(ByVal jimushoID As String, _
                                          ByVal tableName As String, _
                                          Optional ByVal con As SqlConnection = Nothing, _
                                          Optional ByVal trans As SqlTransaction = Nothing) As Integer

        Dim _sql As StringBuilder = New StringBuilder
        ' Deletes from tableName itself, not from its Genpon counterpart that GetCmmZeiritsuInyo
        ' reads for most names. tableName goes into the SQL text unchanged.
        _sql.AppendFormat("DELETE FROM {0} ", tableName)
        _sql.Append("WHERE (JimushoID = @JimushoID)")

        Dim _params As DacBase.ParameterCollection = New DacBase.ParameterCollection
        _params.Add("@JimushoID", jimushoID)

        If (con Is Nothing) Then
            Return ExecDelete(_sql.ToString(), _params, 0)
        Else
            Return ExecDelete(con, trans, _sql.ToString(), _params, 0)
        End If

    End Function

#End Region

#Region "行政区市町村のデータが存在するかどうか"

    ''' <summary>
    ''' 市区町村コードが行政区である市町村コードがあるかどうかを確認する
    ''' </summary>
    ''' <param name="shikuchosonCodeList">市区町村コード</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <returns>True:ある, False:ない</returns>
    ''' <remarks></remarks>
    Public Function HasGyoseikuShikuchoson(ByVal shikuchosonCodeList As List(Of String), _
                                           Optional ByVal con As SqlConnection = Nothing, _
                                           Optional ByVal trans As SqlTransaction = Nothing) As Boolean

        ' Stays False for a Nothing or empty list, without touching the database.
        Dim _return As Boolean = False
        If (shikuchosonCodeList IsNot Nothing AndAlso shikuchosonCodeList.Count > 0) Then
            Dim _params As DacBase.ParameterCollection = New DacBase.ParameterCollection
            Dim _exists As StringBuilder = New StringBuilder(200)
            _exists.Append("SELECT TOP 1 1 FROM M_CmmShikuchosonCode ")
            _exists.Append(" WHERE ShikuchosonCode IN ( ")

            ' Builds one placeholder per code. For a list of two codes the clause becomes
            ' "ShikuchosonCode IN ( @ShikuchosonCode0,@ShikuchosonCode1) ".
            For _index As Integer = 0 To shikuchosonCodeList.Count - 1
                If (_index > 0) Then
                    _exists.Append(",")
                End If

                ' The code parameters are added before @ShikuchosonKbn, so at this point the entry
                ' at _index is the one just added.
                _params.Add(String.Format("@ShikuchosonCode{0}", _index), shikuchosonCodeList(_index))
                ' The placeholder text is read back from the parameter just added, so the SQL and
                ' the collection cannot disagree on the name.
                _exists.Append(_params(_index).ParameterName)
            Next
            _exists.Append(") ")
            _exists.Append("   AND ShikuchosonKbn = @ShikuchosonKbn ")
            ' Only rows whose ShikuchosonKbn equals "2" count. The rest of the list only has to
            ' match ShikuchosonCode.
            _params.Add("@ShikuchosonKbn", "2")

            If (con Is Nothing) Then
                ' SELECT TOP 1 1 stops at the first qualifying row. Its scalar value is converted
                ' by NullReplace.NBool into the Boolean result.
                _return = NullReplace.NBool(MyBase.ExecScalar(_exists.ToString(), _params, 0))
            Else
                _return = NullReplace.NBool(MyBase.ExecScalar(con, trans, _exists.ToString(), _params, 0))
            End If
        End If

        Return _return
    End Function

#End Region

End Class

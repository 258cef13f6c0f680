' Upgrades a saved return's DataSet from the 2016 table layout to the 2017 layout, then applies a
' second change within 2017, by copying each DataTable, reshaping its columns and filling in new
' values. MenuConvertController checks IsRevisionCheck and RequireConvert, runs the in-year stage
' through ConvertFrom1To2 and then sets ConvertFlg. The base class calls ConvertTables,
' RemoveTables and Convert2. ConvertTables first brings the data up to the 2016 revision,
' snapshots lookup tables into a condition DataSet, sends each table to a converter by name and
' renames it. Converters that take the condition DataSet read row 0 of several of its tables, so
' those tables must each hold at least one row.
Imports System.Data
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.NullReplace

''' <summary>
''' HtsConvert2017用ロジック
''' </summary>
''' <remarks></remarks>
Public Class HtsConvert2017Logic
    Inherits HtsConvertBase

#Region "定数"
    ''' <summary>
    '''  変換後バージョン
    ''' </summary>
    ''' <remarks></remarks>
    Private Const ConvertedVersion As String = "20170901"

    ''' <summary>
    '''  改正リビジョン
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Revision As String = "29.1.0"

    ''' <summary>
    '''  普通法人
    ''' </summary>
    ''' <remarks></remarks>
    Private Const HojinKbnFutsu As String = "0"

    ''' <summary>
    '''  公益法人等
    ''' </summary>
    ''' <remarks></remarks>
    Private Const HojinKbnKoeki As String = "1"

    ''' <summary>
    '''  清算法人
    ''' </summary>
    ''' <remarks></remarks>
    Private Const SeisanKbnSeisan As String = "2"
#End Region

    ''' <summary>
    ''' 現在のVersion
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Overrides ReadOnly Property CurrentVersion() As Integer
        Get
            ' Returned as the source year. ConvertTables also passes it as the last argument to
            ' HtsConvert2016Logic.Convert when the data must first be brought up to the 2016
            ' revision.
            Return 2016
        End Get
    End Property

    ''' <summary>
    ''' 変換後Version
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Overrides ReadOnly Property NextVersion() As Integer
        Get
            ' Passed to SelectHtsFukinitsuTaishoInfo when ConvertTables loads that lookup for the
            ' condition DataSet.
            Return 2017
        End Get
    End Property

#Region "改正箇所(変換区分)"
    ''' <summary>
    ''' メニュー変換コントロール
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="convertKbn"></param>
    ''' <param name="originalData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function MenuConvertController(ByVal userContext As UserContextData, _
                                      ByVal convertKbn As Boolean, _
                                      ByVal originalData As DataSet, _
                                      ByVal updateVersion As String, _
                                      ByVal connection As SqlConnection, _
                                      ByVal transaction As SqlTransaction) As DataSet
        'はじめに初期化。
        Dim findFlg As Boolean = False
        ' Both branches below assign convertedData, so this empty DataSet is only a placeholder
        ' until one of them runs.
        Dim convertedData As New DataSet
        ' Both checks must pass, and AndAlso skips RequireConvert when IsRevisionCheck fails. For
        ' example, data whose UpdateVersion already equals ConvertedVersion is returned as is even
        ' when the revision check passes.
        If IsRevisionCheck(userContext, Revision) AndAlso _
           RequireConvert(updateVersion) Then
            ' Only the in-year stage runs here. ConvertFrom1To2 copies every table before editing
            ' it, so the tables in originalData are left unchanged and a new DataSet comes back.
            convertedData = ConvertFrom1To2(userContext, convertKbn, originalData, connection, transaction)
            findFlg = True
        Else
            '改正がないときはそのまま返す
            convertedData = originalData
        End If
        ' findFlg ties the flag update to the branch that built new tables. On the pass-through
        ' branch convertedData is the caller's own DataSet, and its ConvertFlg is left as it was.
        ' When the flag is updated, convertedData must contain M_HtsBasicInfo2017.
        If findFlg Then
            ''変換をおこなったときのみ区分フラグを更新
            UpdateConvertFlg(userContext, convertKbn, convertedData)
        End If
        Return convertedData
    End Function

    ''' <summary>
    ''' 変換要否判定
    ''' </summary>
    ''' <param name="updateVersion"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function RequireConvert(ByVal updateVersion As String) As Boolean
        ' String.Equals does an ordinal comparison with ConvertedVersion, and any other value
        ' means conversion is needed. updateVersion must not be Nothing, because Equals is called
        ' on it.
        If updateVersion.Equals(ConvertedVersion) Then
            Return False
        Else
            Return True
        End If
    End Function
#End Region


    ''' <summary>
    ''' テーブルの変換メソッドをコールする
    ''' </summary>
    ''' <param name="userContext">操作情報</param>
    ''' <param name="convertedData">変換後データセット</param>
    ''' <param name="originalData">オリジナルデータセット</param>
    ''' <param name="convertKbn">変換区分(true:保存時に変換 false:印刷時に変換)</param>
    ''' <param name="connection">接続情報</param>
    ''' <param name="transaction">トランザクション</param>
    ''' <remarks></remarks>
    Protected Overrides Sub ConvertTables(ByVal userContext As UserContextData, _
                                          ByVal convertKbn As Boolean, _
                                          ByVal convertedData As DataSet, _
                                          ByVal originalData As DataSet, _
                                          ByVal connection As SqlConnection, _
                                          ByVal transaction As SqlTransaction)
        ' Reads row 0 of M_HtsBasicInfo2016, so that table must exist and hold at least one row.
        ' When UpdateVersion already holds the 2016 revision value, the earlier stage is skipped;
        ' any other value runs it.
        If NStr(originalData.Tables("M_HtsBasicInfo2016").Rows(0)("UpdateVersion")).Equals("20160901") Then
            'VersionがM_HtsBasicInfo2016に改正版をセットしていたら何もしない
        Else
            ' 2016の変換処理をまず実行する
            Dim v2016Logic As New HtsConvert2016Logic
            ' Reassigning the ByVal parameter only changes the local reference. Every later lookup
            ' in this method reads the 2016-converted set, which is why this call comes before the
            ' snapshots below.
            originalData = v2016Logic.Convert(userContext, originalData, convertKbn, connection, transaction, CurrentVersion)
        End If

        Dim tmpConvertData As DataTable = Nothing
        ' Collects lookup tables from three sources into one DataSet keyed by table name.
        ' Converters can then read reference data and pre-conversion values without touching the
        ' tables the loop is converting.
        Dim convertConditionData As New DataSet
        Dim convertCheckDac As New HtsConvertDac

        '改正前データ保持
        Dim jimushoInfoData As DataSet = convertCheckDac.GetJimushoInfo(userContext.JimushoID, connection, transaction, 0)
        ' Converters read row 0 of M_CmmKomonsakiInfo for KanyoZeirishi, so this lookup must
        ' return at least one row for the current NaibuID. The same applies to M_CmmJimushoInfo
        ' from the office lookup above.
        Dim komonsakiInfoData As DataSet = convertCheckDac.GetKomonsakiInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, connection, transaction, 0)
        ' Unlike the office and client lookups, this one may be empty. ConvertHtsC20Meisai treats
        ' an empty M_HtsFukinitsuTaishoInfo as making every detail row a target.
        Dim fukinitsuTaishoInfoData As DataSet = convertCheckDac.SelectHtsFukinitsuTaishoInfo(userContext.JimushoID, connection, transaction, NextVersion)

        ' Copies are merged, so the condition set keeps the pre-conversion columns.
        ' ConvertHtsTokubetsuKojoMeisai, for instance, drops Dai1go2goChokaKoseigakuToki from its
        ' own copy but still reads the old value from here.
        convertConditionData.Merge(originalData.Tables("M_HtsJigyoshoInfo2016").Copy)           '事業所情報
        convertConditionData.Merge(fukinitsuTaishoInfoData.Tables("M_HtsFukinitsuTaishoInfo").Copy) '不均一課税適用対象情報
        convertConditionData.Merge(jimushoInfoData.Tables("M_CmmJimushoInfo").Copy)               '事務所名に関する判断
        convertConditionData.Merge(komonsakiInfoData.Tables("M_CmmKomonsakiInfo").Copy)           '課税の有無に関する判断
        ' ConvertHtsB06x06, ConvertHtsB06x07 and ConvertHtsTokubetsuKojoMeisai read
        ' ShikenKenkyuhiChohyoKbn from row 0 of this snapshot rather than from the converted basic
        ' info table.
        convertConditionData.Merge(originalData.Tables("M_HtsBasicInfo2016").Copy)                '本社判断
        ' Row 0 supplies KojoTaishoTokubetsuShikenKenkyuhiGaku, TokiHojinzeigaku and its flag to
        ' the new (7) and (8) tables built after the loop, as well as to the (6) converter.
        convertConditionData.Merge(originalData.Tables("M_HtsB06x06x2016").Copy)                  'B06x06x01合計表
        ' Row 0 supplies the old item values that ConvertHtsTokubetsuKojoMeisai moves to their new
        ' item numbers.
        convertConditionData.Merge(originalData.Tables("M_HtsB06x23x2016").Copy)                  '第六表(二十三)

        ' Each input table produces exactly one output table, and output tables are added in input
        ' order. Tables without a case are copied as they are by Case Else.
        For Each dataTableOne As DataTable In originalData.Tables

            ' Reset on each pass. Every case below assigns it, so the rename after the Select
            ' always works on this iteration's table.
            tmpConvertData = Nothing

            '関係ブロックの大きいテーブルから
            'テーブルに対するメソッドの切り分け
            Select Case dataTableOne.TableName
                ' Each converter returns a new table built from a copy and leaves dataTableOne
                ' untouched, so the rename Select below can still match on the old 2016 name.
                Case "M_HtsBasicInfo2016"
                    tmpConvertData = ConvertHtsBasicInfo(userContext, dataTableOne)
                Case "M_HtsB010Common2016"
                    ' Needs the condition set for the office name, ZeirishiHoujinKbn and
                    ' KanyoZeirishi used in the one-time name fill.
                    tmpConvertData = ConvertHtsB010Common(dataTableOne, convertConditionData)
                Case "M_HtsB01x01x2016"
                    ' Also takes userContext, because the rate it writes depends on the client's
                    ' fiscal-year start.
                    tmpConvertData = ConvertHtsB01x01(userContext, dataTableOne)
                Case "M_HtsB03x01x2016"
                    tmpConvertData = ConvertHtsB03x01(dataTableOne)
                Case "M_HtsB04x2016"
                    tmpConvertData = ConvertHtsB04(dataTableOne)
                Case "M_HtsB05x02x2016"
                    tmpConvertData = ConvertHtsB05x02(dataTableOne)
                Case "M_HtsB06x01x2016"
                    ' The three detail converters that follow drop rows whose MeisaiKbn is "0"
                    ' before removing that column.
                    tmpConvertData = ConvertHtsB06x01(dataTableOne)
                Case "M_HtsB06x01KobetsuMeisai2016"
                    tmpConvertData = ConvertHtsB06x01KobetsuMeisai(dataTableOne)
                Case "M_HtsB06x01KambenMeisai2016"
                    tmpConvertData = ConvertHtsB06x01KambenMeisai(dataTableOne)
                Case "M_HtsB06x01OtherMeisai2016"
                    tmpConvertData = ConvertHtsB06x01OtherMeisai(dataTableOne)
                Case "M_HtsB06x06x2016"
                    ' Takes the condition set because the (6) converter reads
                    ' ShikenKenkyuhiChohyoKbn and the original (6) row.
                    tmpConvertData = ConvertHtsB06x06(dataTableOne, convertConditionData)
                Case "M_HtsB06x07x2016"
                    ' Old (7) is handled by the (9) converter because its items move to table (9);
                    ' the second Select renames it to match. The pairs (10)→(12), (16)→(19),
                    ' (18)→(21) and (19)→(23) below follow the same pattern.
                    tmpConvertData = ConvertHtsB06x09(dataTableOne)
                Case "M_HtsB06x10x2016"
                    tmpConvertData = ConvertHtsB06x12(dataTableOne)
                Case "M_HtsB06x16x2016"
                    tmpConvertData = ConvertHtsB06x19(dataTableOne)
                Case "M_HtsB06x16f2016"
                    tmpConvertData = ConvertHtsB06x19f(dataTableOne)
                Case "M_HtsB06x23x2016"
                    ' The old (23) table becomes M_HtsTokubetsuKojoMeisai2017. Its converter needs
                    ' the snapshot, because it removes columns and adds new ones with the same
                    ' names.
                    tmpConvertData = ConvertHtsTokubetsuKojoMeisai(dataTableOne, convertConditionData)
                Case "M_HtsB06x23f2016"
                    tmpConvertData = ConvertHtsChokaKoseigakuMeisaiKei(dataTableOne)
                Case "M_HtsB06x23fMeisai2016"
                    ' Takes userContext because it appends new item-14 rows keyed by the current
                    ' office and client ids.
                    tmpConvertData = ConvertHtsChokaKoseigakuMeisaiMeisai(userContext, dataTableOne)
                Case "M_HtsB06x18x2016"
                    tmpConvertData = ConvertHtsB06x21(dataTableOne)
                Case "M_HtsB06x19x2016"
                    tmpConvertData = ConvertHtsB06x23(dataTableOne)
                Case "M_HtsB07x01x2016"
                    tmpConvertData = ConvertHtsB07x01(dataTableOne)
                Case "M_HtsB11x01x02x2016"
                    tmpConvertData = ConvertHtsB11x01x02(dataTableOne)
                Case "M_HtsC06x2016"
                    ' Takes the condition set for the 2016 office info used to total the
                    ' BunkatsuKijun columns, and for the name fill.
                    tmpConvertData = ConvertHtsC06(dataTableOne, convertConditionData)
                Case "M_HtsC06x04x03x2016"
                    tmpConvertData = ConvertHtsC06x04x03(dataTableOne)
                Case "M_HtsC20Meisai2016"
                    ' Takes the condition set for the non-uniform taxation target list and the
                    ' name fill.
                    tmpConvertData = ConvertHtsC20Meisai(dataTableOne, convertConditionData)
                Case "M_HtsC20JigyoshoMeisai2016"
                    tmpConvertData = ConvertHtsC20JigyoshoMeisai(dataTableOne)
                Case "M_HtsY07x2016"
                    tmpConvertData = ConvertHtsY07(dataTableOne, convertConditionData)
                Case "M_HtsC20x03x2016"
                    tmpConvertData = ConvertHtsC20x03(dataTableOne, convertConditionData)
                Case "M_HtsC20x03xMeisai2016"
                    tmpConvertData = ConvertHtsC20x03xMeisai(dataTableOne)
                Case "M_HtsY06x04x03x2016"
                    tmpConvertData = ConvertHtsY06x04x03(dataTableOne)
                Case "M_HtsNoufuListMeisai2016"
                    tmpConvertData = ConvertHtsNoufuListMeisai(dataTableOne)
                Case Else
                    ' Copy yields a table that no DataSet owns yet, which Tables.Add requires;
                    ' adding the original would fail because it still belongs to originalData.
                    tmpConvertData = dataTableOne.Copy
            End Select

            'テーブル名に改正バージョンをセットする
            tmpConvertData.TableName = ReplaceVersion(dataTableOne.TableName)

            '変換対象以外のテーブル名差し替え
            Select Case dataTableOne.TableName
                ' A listed case replaces whatever name ReplaceVersion produced with a renumbered
                ' 2017 name, for example M_HtsB06x07x2016 becomes M_HtsB06x09x2017. Tables not
                ' listed keep the name ReplaceVersion produced.
                Case "M_HtsB06x06Meisai2016"
                    tmpConvertData.TableName = "M_HtsB06x08Meisai2017"
                Case "M_HtsB06x07x2016"
                    tmpConvertData.TableName = "M_HtsB06x09x2017"
                Case "M_HtsB06x08x2016"
                    tmpConvertData.TableName = "M_HtsB06x10x2017"
                Case "M_HtsB06x08xUriageMeisai2016"
                    tmpConvertData.TableName = "M_HtsB06x10xUriageMeisai2017"
                Case "M_HtsB06x08xShikenMeisai2016"
                    tmpConvertData.TableName = "M_HtsB06x10xShikenMeisai2017"
                Case "M_HtsB06x10x2016"
                    tmpConvertData.TableName = "M_HtsB06x12x2017"
                Case "M_HtsB06x10Meisai2016"
                    tmpConvertData.TableName = "M_HtsB06x12Meisai2017"
                Case "M_HtsB06x16x2016"
                    tmpConvertData.TableName = "M_HtsB06x19x2017"
                Case "M_HtsB06x16f2016"
                    tmpConvertData.TableName = "M_HtsB06x19f2017"
                Case "M_HtsB06x23x2016"
                    tmpConvertData.TableName = "M_HtsTokubetsuKojoMeisai2017"
                Case "M_HtsB06x23f2016"
                    tmpConvertData.TableName = "M_HtsChokaKoseigakuMeisaiKei2017"
                Case "M_HtsB06x23fMeisai2016"
                    tmpConvertData.TableName = "M_HtsChokaKoseigakuMeisaiMeisai2017"
                Case "M_HtsB06x18x2016"
                    tmpConvertData.TableName = "M_HtsB06x21x2017"
                Case "M_HtsB06x18Meisai2016"
                    tmpConvertData.TableName = "M_HtsB06x21Meisai2017"
                Case "M_HtsB06x19x2016"
                    tmpConvertData.TableName = "M_HtsB06x23x2017"
                Case "M_HtsB06x20x2016"
                    tmpConvertData.TableName = "M_HtsB06x24x2017"
                Case "M_HtsB06x20Meisai2016"
                    tmpConvertData.TableName = "M_HtsB06x24Meisai2017"
            End Select

            ' Names must be unique within convertedData. The renumbering above moves the old (7)
            ' and (8) tables out of those names, which the two tables built next then use.
            convertedData.Tables.Add(tmpConvertData)
        Next

        ' 第六表(七)
        convertedData = ConvertHtsB06x07(userContext, convertedData, convertConditionData)

        ' 第六表(八)
        convertedData = ConvertHtsB06x08(userContext, convertedData, convertConditionData)

    End Sub

    ''' <summary>
    ''' テーブルの追加メソッドをコールする
    ''' </summary>
    ''' <param name="userContext">操作情報</param>
    ''' <param name="convertedData">変換後データセット</param>
    ''' <param name="convertKbn">変換区分(true:保存時に変換 false:印刷時に変換)</param>
    ''' <param name="connection">接続情報</param>
    ''' <param name="transaction">トランザクション</param>
    ''' <remarks></remarks>
    Protected Overrides Sub AddTables(ByVal userContext As UserContextData, _
                                      ByVal convertKbn As Boolean, _
                                      ByVal convertedData As DataSet, _
                                      ByVal connection As SqlConnection, _
                                      ByVal transaction As SqlTransaction)

    End Sub

    ''' <summary>
    ''' テーブルの削除を行う
    ''' </summary>
    ''' <param name="userContext">操作情報</param>
    ''' <param name="convertedData">変換後データセット</param>
    ''' <param name="convertKbn">変換区分(True:保存時に変換 False:印刷時に変換)</param>
    ''' <param name="connection">接続情報</param>
    ''' <param name="transaction">トランザクション</param>
    ''' <remarks></remarks>
    Protected Overrides Sub RemoveTables(ByVal userContext As UserContextData, _
                                     ByVal convertKbn As Boolean, _
                                     ByVal convertedData As DataSet, _
                                     ByVal connection As SqlConnection, _
                                     ByVal transaction As SqlTransaction)

        '削除
        convertedData.Tables.Remove("M_HtsFukkoB01x2017")                   '第六表(六)
        ' Remove by name throws ArgumentException when the table is absent, so all five names must
        ' be present in convertedData whenever the base calls this.
        convertedData.Tables.Remove("M_HtsFukkoB02x2017")                   '第六表(六)付表
        convertedData.Tables.Remove("M_HtsB06x05x02x2017")                  '第十三表の二(二)
        convertedData.Tables.Remove("M_HtsB06x05x02KasanMeisai2017")        '第十三表の二(二)加算明細書
        convertedData.Tables.Remove("M_HtsB06x05x02GenzanMeisai2017")       '第十三表の二(二)減算明細書

    End Sub

    ''' <summary>
    ''' バージョンAからBへの変換を行う
    ''' </summary>
    ''' <param name="userContext">操作情報</param>
    ''' <param name="originalData">元データセット</param>
    ''' <param name="convertKbn">変換区分</param>
    ''' <param name="connection">接続情報</param>
    ''' <param name="transaction">トランザクション</param>
    ''' <param name="oldVerUpdateFlg">バージョンアップ済みフラグ</param>
    ''' <returns>変換後データセット</returns>
    ''' <remarks></remarks>
    Protected Overrides Function Convert2(ByVal userContext As UserContextData, _
                                          ByVal originalData As DataSet, _
                                          ByVal convertKbn As Boolean, _
                                          ByVal connection As SqlConnection, _
                                          ByVal transaction As SqlTransaction, _
                                          ByVal oldVerUpdateFlg As Boolean) As DataSet
        Dim tmpOriginalData As DataSet
        ' MatchTablesFrom1To2 adds M_HtsC06x11x2017, so its presence shows the data was already
        ' reshaped. Reshaping again would add columns and tables that already exist and throw.
        ' Without oldVerUpdateFlg the reshape always runs. The Tables indexer returns Nothing for
        ' a missing name.
        If oldVerUpdateFlg AndAlso Not (IsNothing(originalData.Tables("M_HtsC06x11x2017"))) Then                     'バージョン更新済み且つM_HtsC06x11x2017が存在している場合はテーブル整理をしない
            tmpOriginalData = originalData
        Else
            ' Builds a new DataSet of copied, reshaped tables. Filling in values is left to
            ' ConvertFrom1To2, so that step also runs on data that skipped the reshape.
            tmpOriginalData = MatchTablesFrom1To2(userContext, convertKbn, originalData, connection, transaction)
        End If
        'バージョンAからBへの変換を行う
        Return ConvertFrom1To2(userContext, convertKbn, tmpOriginalData, connection, transaction)
    End Function


#Region "テーブル追加"
    ''' <summary>
    ''' M_HtsB06x07x2017値追加用
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function AddTableHtsB06x07() As DataTable
        ' Schema only; ConvertHtsB06x07 adds the single row. Apart from the identifiers,
        ' KojoTaishoTokubetsuShikenKenkyuhiGaku and the TokiHojinzeigaku pair, every column stays
        ' DBNull after conversion.
        Dim newTable As New DataTable("M_HtsB06x07x2017")

        newTable.Columns.Add("JimushoID", GetType(String))
        newTable.Columns.Add("NaibuID", GetType(Integer))
        newTable.Columns.Add("KojoTaishoTokubetsuShikenKenkyuhiGaku", GetType(Decimal))
        newTable.Columns.Add("KojoTaishoShikenKenkyuhiGaku", GetType(Decimal))
        newTable.Columns.Add("HikakuShikenKenkyuhi", GetType(Decimal))
        newTable.Columns.Add("ZogenShikenKenkyuhi", GetType(Decimal))
        newTable.Columns.Add("ZogenShikenKenkyuhiRate", GetType(Decimal))
        newTable.Columns.Add("ZeigakuKojoRate", GetType(Decimal))
        newTable.Columns.Add("ChushoKigyoKojoGendoGaku", GetType(Decimal))
        newTable.Columns.Add("TokiHojinzeigaku", GetType(Decimal))
        newTable.Columns.Add("TokiHojinzeigakuKbn", GetType(Boolean))
        newTable.Columns.Add("HeikinUriageKingaku", GetType(Decimal))
        newTable.Columns.Add("ShikenKenkyuhiRate", GetType(Decimal))
        newTable.Columns.Add("TokureiKasanRate", GetType(Decimal))
        newTable.Columns.Add("ZeigakuKojoRateOver5Per", GetType(Decimal))
        newTable.Columns.Add("KenkyuhiTokiZeigakuKijungaku", GetType(Decimal))
        newTable.Columns.Add("SogakuKojoKanogaku", GetType(Decimal))
        newTable.Columns.Add("SogakuChokaKoseigaku", GetType(Decimal))
        newTable.Columns.Add("SogakuTokiKojoGaku", GetType(Decimal))

        ' Bookkeeping columns that also appear in the other schemas built in this class. They are
        ' left empty on the new rows created here.
        newTable.Columns.Add("RowVersion", GetType(Byte()))
        newTable.Columns.Add("LastUpdateUserID", GetType(String))
        newTable.Columns.Add("LastUpdateTime", GetType(DateTime))

        Return newTable
    End Function

    ''' <summary>
    ''' M_HtsB06x08x2017値追加用
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function AddTableHtsB06x08() As DataTable
        ' Schema for the new (8) table. ConvertHtsB06x08 fills only the identifiers and the
        ' TokiHojinzeigaku pair, so the Special amount columns start DBNull.
        Dim newTable As New DataTable("M_HtsB06x08x2017")

        newTable.Columns.Add("JimushoID", GetType(String))
        newTable.Columns.Add("NaibuID", GetType(Integer))
        newTable.Columns.Add("SpecialKenkyuGaku", GetType(Decimal))
        newTable.Columns.Add("SpecialKojoTaishoSpecialShikenKenkyuhiGaku", GetType(Decimal))
        newTable.Columns.Add("SashihikiSpecialShikenKenkyuhiGaku", GetType(Decimal))
        newTable.Columns.Add("KojoRateSpecialShikenKenkyuhiGaku", GetType(Decimal))
        newTable.Columns.Add("SpecialKenkyuGakuGendoGaku", GetType(Decimal))
        newTable.Columns.Add("TokiHojinzeigaku", GetType(Decimal))
        newTable.Columns.Add("TokiHojinzeigakuKbn", GetType(Boolean))
        newTable.Columns.Add("SpecialTokiZeigakuKijunGaku", GetType(Decimal))
        newTable.Columns.Add("SpecialTokiKojoKanoGaku", GetType(Decimal))
        newTable.Columns.Add("SpecialHojinzeiChokaKoseiGaku", GetType(Decimal))
        newTable.Columns.Add("HojinZeiGakuSpecialKojoGaku", GetType(Decimal))
        newTable.Columns.Add("SpecialShikenKenkyuhiGakuTotal", GetType(Decimal))
        newTable.Columns.Add("SpecialShikenKenkyuhiGakuDai1GoTotal", GetType(Decimal))

        newTable.Columns.Add("RowVersion", GetType(Byte()))
        newTable.Columns.Add("LastUpdateUserID", GetType(String))
        newTable.Columns.Add("LastUpdateTime", GetType(DateTime))

        Return newTable
    End Function
#End Region

#Region "データセット間の変換処理"
    '変換対象データセットのテーブルの列追加・削除とテーブルのAdd,Removeを行う
    Private Function MatchTablesFrom1To2(ByVal userContext As UserContextData, _
                                         ByVal convertKbn As Boolean, _
                                         ByVal originalData As DataSet, _
                                         ByVal connection As SqlConnection, _
                                         ByVal transaction As SqlTransaction) As DataSet
        ' Builds a new DataSet with one copied table per input table, in input order, so
        ' originalData keeps its layout.
        Dim matchedDS = New DataSet
        Dim convertTable As DataTable
        Dim originalTable As DataTable
        For Each originalTable In originalData.Tables
            convertTable = Nothing
            ' The copy carries both rows and schema and is not yet owned by any DataSet, so it can
            ' be added to matchedDS.
            convertTable = originalTable.Copy()
            ' Column changes are made per table here. Whole-table additions and removals happen
            ' after the loop, and tables without a case pass through unchanged. Adding a column
            ' name that already exists throws DuplicateNameException, which is why Convert2 skips
            ' this method for data already reshaped.
            Select Case convertTable.TableName
                '列追加
                Case "M_HtsB16x01x2017"         '第十六表(一)内訳書（その一）
                    convertTable = AddColumnHtsB16x01(convertTable)
                Case "M_HtsB16x01Meisai2017"    '第十六表(一)内訳明細書
                    convertTable = AddColumnHtsB16x01Meisai(convertTable)
                Case "M_HtsB16x02x2017"         '第十六表(二)外貨建資産等損金額の計算に関する明細書
                    convertTable = AddColumnHtsB16x02(convertTable)
                Case "M_HtsB16x02Meisai2017"    '第十六表(二)外貨建資産等損金額の計算に関する明細書内訳書
                    convertTable = AddColumnHtsB16x02Meisai(convertTable)
                '列削除
                Case "M_HtsChihoBasicInfo2017"  '地方税額控除明細書第一表情報
                    convertTable = RemoveColumnHtsChihoBasicInfo(convertTable)

                    '列追加(元処理でなにもしていないテーブルだけど、M_HtsC06x05x07x2017は処理の中で参照しているため正規化テーブル作成要)
                Case "M_HtsC06x2017"            '第六表(十八)
                    ' This table gets two new columns and loses six; its new value comes later
                    ' from ConvertHtsC06From1To2.
                    convertTable = AddColumnHtsC06(convertTable)
                Case "M_HtsC06x05x2017"        '第十表别表八（十六）
                    convertTable = AddColumnM_HtsC06x05(convertTable)
                Case "M_HtsC06x05x06x2017"      '第十表別表八(十六) 平均給与支給増加率の計算
                    convertTable = AddColumnHtsC06x05x06(convertTable)
                Case "M_HtsC06x05x07x2017"      '第十表の五
                    convertTable = AddColumnHtsC06x05x07(convertTable)
            End Select
            ' Each table enters matchedDS under its unchanged 2017 name; this stage renames
            ' nothing.
            matchedDS.Tables.Add(convertTable)
        Next

        '追加
        AddTablesFrom1To2(matchedDS)

        '削除
        RemoveTablesFrom1To2(matchedDS)

        Return matchedDS
    End Function

    'データセット間の変換処理
    Private Function ConvertFrom1To2(ByVal userContext As UserContextData, _
                                     ByVal convertKbn As Boolean, _
                                     ByVal originalData As DataSet, _
                                     ByVal connection As SqlConnection, _
                                     ByVal transaction As SqlTransaction) As DataSet
        ' ConvertTablesFrom1To2 fills this DataSet in place with one copied table per input table.
        Dim convertedData As New DataSet
        ConvertTablesFrom1To2(userContext, convertKbn, convertedData, originalData, connection, transaction)
        Return convertedData
    End Function

    ''' <summary>
    ''' Sends each table to a converter by name like ConvertTables, but keeps the 2017 names, so no
    ''' renaming step follows.
    ''' </summary>
    Private Sub ConvertTablesFrom1To2(ByVal userContext As UserContextData, _
                                      ByVal convertKbn As Boolean, _
                                      ByVal convertedData As DataSet, _
                                      ByVal originalData As DataSet, _
                                      ByVal connection As SqlConnection, _
                                      ByVal transaction As SqlTransaction)
        ' Holds copies of lookup tables taken from the input and from the client lookup. Only the
        ' C06 converters read it.
        Dim convertConditionData As New DataSet
        Dim convertCheckDac As New HtsConvertDac
        Dim originalTable As DataTable
        Dim convertTable As DataTable

        '改正前データ保持
        Dim komonsakiInfoData As DataSet = convertCheckDac.GetKomonsakiInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, connection, transaction, 0)
        ' Row 0 is read from each of these: HojinKbn, SeisanHojinKbn and FutsuHojinIppanShadanKbn
        ' from basic info, KaisanShihonkin from B010Common, KessonkinSonkinSannyuKbn from B07x01
        ' and Shihonkin from the client info. Each table must exist with a row, or the C06
        ' converters fail.
        convertConditionData.Merge(originalData.Tables("M_HtsBasicInfo2017").Copy)                   '本社判断
        convertConditionData.Merge(originalData.Tables("M_HtsB010Common2017").Copy)                  '課税の有無及び免除適用の有無
        convertConditionData.Merge(originalData.Tables("M_HtsB07x01x2017").Copy)                     '分割資産
        convertConditionData.Merge(komonsakiInfoData.Tables("M_CmmKomonsakiInfo").Copy)               '資本金額

        'テーブル単位での変換
        For Each originalTable In originalData.Tables
            convertTable = Nothing
            ' The copy is made before the Select, so each converter edits the copy and tables
            ' without a case pass through as copies.
            convertTable = originalTable.Copy
            'テーブルに対するメソッドの切り分け
            Select Case originalTable.TableName
                ' Each case edits the table it is given and returns that same table.
                Case "M_HtsBasicInfo2017"                       '申告書基本情報
                    convertTable = ConvertHtsBasicInfoFrom1To2(convertTable)
                Case "M_HtsB16x01Meisai2017"                    '第十六表(一)
                    convertTable = ConvertHtsB16x01MeisaiFrom1To2(convertTable)
                Case "M_HtsB16x02Meisai2017"                    '第十六表(二)
                    convertTable = ConvertHtsB16x02MeisaiFrom1To2(convertTable)
                Case "M_HtsC06x2017"                            '第六表(十八)
                    convertTable = ConvertHtsC06From1To2(userContext, convertTable, convertConditionData)
                Case "M_HtsC06x05x2017"                         '第十表別表八(十六)
                    convertTable = ConvertHtsC06x05From1To2(convertTable, convertConditionData)
                Case "M_HtsC06x05x06x2017"                      '第十表別表八(十六) 平均給与支給増加率の計算
                    convertTable = ConvertHtsC06x05x06From1To2(convertTable)
                ' Both C06x11 tables are cleared and filled again whatever they held, including
                ' when Convert2 skipped the reshape.
                Case "M_HtsC06x11x2017"                         '第十表の二
                    convertTable = ConvertHtsC06x11From1To2(userContext, convertTable)
                Case "M_HtsC06x11Meisai2017"                    '第十表の二内訳明細書
                    convertTable = ConvertHtsC06x11MeisaiFrom1To2(userContext, convertTable)

            End Select
            '変換後のDataSetへAdd
            convertedData.Tables.Add(convertTable)
        Next
    End Sub

    ''' <summary>
    ''' テーブルの追加メソッドをコールする
    ''' </summary>
    ''' <param name="convertedData">変換後データセット</param>
    ''' <remarks></remarks>
    Private Sub AddTablesFrom1To2(ByVal convertedData As DataSet)
        ' Adds empty schemas; their rows are created later by ConvertHtsC06x11From1To2 and
        ' ConvertHtsC06x11MeisaiFrom1To2. Adding a name that already exists throws, which the
        ' M_HtsC06x11x2017 check in Convert2 avoids.
        convertedData.Tables.Add(AddTableHtsC06x11)
        convertedData.Tables.Add(AddTableHtsC06x11Meisai)
    End Sub

    ''' <summary>
    ''' テーブルの削除
    ''' </summary>
    ''' <param name="convertedData">変換後データセット</param>
    ''' <remarks></remarks>
    Private Sub RemoveTablesFrom1To2(ByVal convertedData As DataSet)
        ' Remove by name throws when a table is absent, so all five tables must be present in the
        ' reshaped set.
        convertedData.Tables.Remove("M_HtsC09x02xNew2017")                     '第九表(二) 内訳書
        convertedData.Tables.Remove("M_HtsC09x02KobetsuMeisaiNew2017")         '第九表(二) 個別明細書
        convertedData.Tables.Remove("M_HtsC09x02KambenMeisaiNew2017")          '第九表(二) 還付金分明細書
        convertedData.Tables.Remove("M_HtsC09x03x2017")                        '第九表の三
        convertedData.Tables.Remove("M_HtsC09x03Meisai2017")                   '第九表の三 明細
    End Sub

    '追加する
    Private Function AddTableHtsC06x11() As DataTable
        ' Target schema for the single row that ConvertHtsC06x11From1To2 creates. That method sets
        ' only the identifiers and KurikoshiKessonGakuKbn, leaving every amount DBNull.
        Dim newTable As New DataTable("M_HtsC06x11x2017")
        newTable.Columns.Add("JimushoID", GetType(String))
        newTable.Columns.Add("NaibuID", GetType(Integer))
        newTable.Columns.Add("SaimuMenjoGaku", GetType(Decimal))                                            '29年追加
        newTable.Columns.Add("ShizaiTeikyoGaku", GetType(Decimal))                                          '29年追加
        newTable.Columns.Add("ShizaiTeikyoOtherGaku", GetType(Decimal))                                     '29年追加
        newTable.Columns.Add("RiekiTotal", GetType(Decimal))                                                '29年追加
        newTable.Columns.Add("KurikoshiKessonGaku", GetType(Decimal))                                       '28年追加 繰越欠損金の控除額
        newTable.Columns.Add("KurikoshiKessonGakuKbn", GetType(Boolean))                                    '29年追加
        newTable.Columns.Add("ShihonTotal", GetType(Decimal))                                               '29年追加
        newTable.Columns.Add("KessonGaku", GetType(Decimal))                                                '29年追加
        newTable.Columns.Add("SashihikiKessonGaku", GetType(Decimal))                                       '29年追加
        newTable.Columns.Add("ShotokuKojogoGakuAfter", GetType(Decimal))                                   '29年追加
        newTable.Columns.Add("ShotokuKojogoGakuBefore", GetType(Decimal))                                   '29年追加
        newTable.Columns.Add("TokiKojoGakuJodan", GetType(Decimal))                                         '29年追加
        newTable.Columns.Add("TokiKojoGakuGedan", GetType(Decimal))                                         '29年追加
        newTable.Columns.Add("ChoseimaeKessonYokukiKurikoshi", GetType(Decimal))                            '28年追加 調整前損益金の翌期繰越額
        newTable.Columns.Add("KessonJogaiGaku", GetType(Decimal))                                           '28年追加 欠損金の額で控除をされない金額
        newTable.Columns.Add("ChoseimaeKessonYokukiKurikoshiTotal", GetType(Decimal))                       '28年追加
        newTable.Columns.Add("KessonJogaiGakuTotal", GetType(Decimal))                                      '28年追加
        newTable.Columns.Add("SashihikKessonYokukiKurikoshiTotal", GetType(Decimal))                         '29年追加 差引欠損金の翌期繰越額の計
        newTable.Columns.Add("RowVersion", GetType(Byte()))
        newTable.Columns.Add("LastUpdateUserID", GetType(String))
        newTable.Columns.Add("LastUpdateTime", GetType(DateTime))
        Return newTable
    End Function

    '追加する
    Private Function AddTableHtsC06x11Meisai() As DataTable
        ' Detail schema. ConvertHtsC06x11MeisaiFrom1To2 adds nine rows keyed by MeisaiID 0 to 8,
        ' setting no dates or amounts.
        Dim newTable As New DataTable("M_HtsC06x11Meisai2017")
        newTable.Columns.Add("JimushoID", GetType(String))
        newTable.Columns.Add("NaibuID", GetType(Integer))
        newTable.Columns.Add("MeisaiID", GetType(Integer))
        newTable.Columns.Add("JigyoNendoDateFrom", GetType(DateTime))
        newTable.Columns.Add("JigyoNendoDateTo", GetType(DateTime))
        newTable.Columns.Add("ChoseimaeKessonYokukiKurikoshi", GetType(Decimal))                            '28年追加 調整前損益金の翌期繰越額
        newTable.Columns.Add("KessonJogaiGaku", GetType(Decimal))                                           '28年追加 欠損金の額で控除をされない金額
        newTable.Columns.Add("SashihikKessonYokukiKurikoshi", GetType(Decimal))                             '29年追加 差引欠損金の翌期繰越額
        newTable.Columns.Add("RowVersion", GetType(Byte()))
        newTable.Columns.Add("LastUpdateUserID", GetType(String))
        newTable.Columns.Add("LastUpdateTime", GetType(DateTime))

        Return newTable
    End Function

#End Region

#Region "1から2への変換するテーブル列追加"

    '第十六表(一)内訳書（その一） 欠損等の金額の損金不算入に関する明細書
    '繰越欠損金の損金算入等に関する明細書　行追加
    Private Function AddColumnHtsB16x01(ByVal convertTable As DataTable) As DataTable
        ' Existing rows get DBNull in the new column, and nothing in this class fills
        ' ZenkiFusokuGakuSoto.
        convertTable.Columns.Add("ZenkiFusokuGakuSoto", GetType(Decimal))                                 '28年追加

        Return convertTable
    End Function

    '第十六表(一)内訳明細書
    '繰越欠損金の損金算入等に関する明細書（その一）　行追加
    '繰越欠損金の損金算入等に関する明細書（その三）　行追加
    Private Function AddColumnHtsB16x01Meisai(ByVal convertTable As DataTable) As DataTable
        ' ConvertHtsB16x01MeisaiFrom1To2 then sets TekiyoKbn to False on every row;
        ' ZenkiFusokuGakuSoto stays DBNull.
        convertTable.Columns.Add("TekiyoKbn", GetType(Boolean))                                             '29年追加 適用関係明細書にある「適用」
        convertTable.Columns.Add("ZenkiFusokuGakuSoto", GetType(Decimal))                                   '28年追加

        Return convertTable
    End Function

    '第十六表(二)外貨建資産等損金額の計算に関する明細書内訳書
    Private Function AddColumnHtsB16x02(ByVal convertTable As DataTable) As DataTable
        ' Same single-column addition as for B16x01; the new value stays DBNull.
        convertTable.Columns.Add("ZenkiFusokuGakuSoto", GetType(Decimal))                                 '28年追加

        Return convertTable
    End Function

    '第十六表(二)外貨建資産等損金額の計算に関する明細書内訳書
    '第十六表(三)特定株式等以外の有価証券等の評価の必要経費算入に関する明細書内訳書
    Private Function AddColumnHtsB16x02Meisai(ByVal convertTable As DataTable) As DataTable
        ' ConvertHtsB16x02MeisaiFrom1To2 sets TekiyoKbn to False on every row; the Decimal column
        ' stays DBNull.
        convertTable.Columns.Add("TekiyoKbn", GetType(Boolean))                                            '29年追加 適用関係明細書にある「適用」
        convertTable.Columns.Add("ZenkiFusokuGakuSoto", GetType(Decimal))                                   '28年追加

        Return convertTable
    End Function

    '地方税額控除明細書第一表情報
    Private Function RemoveColumnHtsChihoBasicInfo(ByVal convertTable As DataTable) As DataTable

        ' The listed names are collected and passed together with the table to RemoveColumns; no
        ' new column takes their values.
        Dim remove_columns As New RemovedColumnCollection
        With remove_columns
            '列の削除
            .Add("KazeiStandardSpecialKojoGaku2")       '課税標準となる法人税の額
            .Add("KokusaiSenryakuSpecialKojoGaku")      '地方税額控除の適用を受けるかどうか（国際戦略総合特区）
            .Add("KokusaiSenryakuSpecialKojoGakuKbn")   '地方税額控除の額（国際戦略総合特区）
            .Add("RishiwariGaku")                       '29年追加_内国法人の配当等の額に係る外国税額の控除額（28年削除）
            .Add("SeikyuRishiwariGaku")                 '29年追加_内国法人の配当等の額に係る外国税額の控除額（28年削除）
        End With
        RemoveColumns(convertTable, remove_columns)
        Return convertTable
    End Function

    '第六表(十八)
    Private Function AddColumnHtsC06(ByVal convertTable As DataTable) As DataTable
        ' Added before the removals. Both new columns start DBNull, because ConvertHtsC06From1To2
        ' writes only ShotokuwariZeiritsu.
        convertTable.Columns.Add("SashihikiJigyoZeiGaku", GetType(Decimal))
        convertTable.Columns.Add("SashihikiTokubetsuZeiGaku", GetType(Decimal))

        Dim remove_columns As New RemovedColumnCollection
        With remove_columns
            '列の削除
            .Add("RishiwariKojoGaku")
            .Add("KampuRishiwariNofuGaku")
            .Add("RishiwarikojoKingaku")
            .Add("RishiwariMikojoGaku")
            .Add("KampuSeikyuRishiwariOverGaku")
            .Add("KanpuRishiwariGaku")
        End With
        RemoveColumns(convertTable, remove_columns)

        Return convertTable
    End Function

    ' 第十表の五
    Private Function AddColumnM_HtsC06x05(ByVal convertTable As DataTable) As DataTable
        ' ConvertHtsC06x05From1To2 fills SaimuKessonToukiKojoGakuKbn from M_HtsB07x01x2017;
        ' KasanKasaiSonshitsuKessonGaku stays DBNull.
        convertTable.Columns.Add("KasanKasaiSonshitsuKessonGaku", GetType(Decimal))            '差し引き翌期繰越欠損金
        convertTable.Columns.Add("SaimuKessonToukiKojoGakuKbn", GetType(Boolean))
        Return convertTable
    End Function

    '第十表別表八(十六) 平均給与支給増加率の計算
    Private Function AddColumnHtsC06x05x06(ByVal convertTable As DataTable) As DataTable
        ' ConvertHtsC06x05x06From1To2 sets only the Kbn column to False; the two amounts stay
        ' DBNull.
        convertTable.Columns.Add("HeikinKyuyoShikyuZokagaku", GetType(Decimal))            '平均給与支給増加額
        convertTable.Columns.Add("HeikinKyuyoShikyuZokaRate", GetType(Decimal))            '平均給与支給増加率
        convertTable.Columns.Add("HeikinKyuyoShikyuZokaRateKbn", GetType(Boolean))         '平均給与支給増加率（表示・非表示）
        Return convertTable
    End Function


    'HTS11-744 2017/10/11
    '         完成後のレビュー時に改正時からの追加列入力値が保持されていないのに気づく
    '         顧客データのため、既存の列入力値は保持するように遡って修正する必要あり
    ' 第十表の七
    Private Function AddColumnHtsC06x05x07(ByVal convertTable As DataTable) As DataTable
        ' The four numbered columns start DBNull in every copied row. Nothing in this method
        ' copies values into them from the two columns removed below.
        convertTable.Columns.Add("Kojogaku30OkuUnderNewZeigaku3", GetType(Decimal))        '新成長法人特定税額（3）(2)の(ⅰ)＋(2)の(ⅱ)30億円以下又は設立事業年度 HTS11-744
        convertTable.Columns.Add("Kojogaku40OkuMimanNewZeigaku3", GetType(Decimal))        '新成長法人特定税額（3）(2)の(ⅰ)＋(2)の(ⅱ)40億円未満 HTS11-744
        convertTable.Columns.Add("Kojogaku30OkuUnderNewZeigaku4", GetType(Decimal))        '新成長法人特定税額（4）(2)の(ⅰ)＋(2)の(ⅱ)30億円以下又は設立事業年度 HTS11-744
        convertTable.Columns.Add("Kojogaku40OkuMimanNewZeigaku4", GetType(Decimal))        '新成長法人特定税額（4）(2)の(ⅰ)＋(2)の(ⅱ)40億円未満 HTS11-744

        Dim remove_columns As New RemovedColumnCollection
        With remove_columns
            '列の削除
            .Add("Kojogaku30OkuUnderNewZeigaku")       '新成長法人特定税額（日）30億円以下 HTS11-744
            .Add("Kojogaku40OkuMimanNewZeigaku")       '新成長法人特定税額（日）40億円未満 HTS11-744
        End With
        RemoveColumns(convertTable, remove_columns)

        Return convertTable
    End Function
#End Region

#Region "個別の変換処理"

    '申告書基本情報
    Private Function ConvertHtsBasicInfoFrom1To2(ByVal convertTable As DataTable) As DataTable
        Dim tmpDr As DataRow

        ' Writing ConvertedVersion into UpdateVersion makes RequireConvert return False next time,
        ' so the in-year stage does not run again. ChihoYoshikiSelectKbn is reset to False on
        ' every row.
        For Each tmpDr In convertTable.Rows
            ''更新版
            SetValue(tmpDr, "UpdateVersion", ConvertedVersion)
            ''自動計算フラグ　通常参照
            SetValue(tmpDr, "ChihoYoshikiSelectKbn", False)

        Next

        Return convertTable
    End Function

    '第十六表(一)　内訳書
    Private Function ConvertHtsB16x01MeisaiFrom1To2(ByVal convertTable As DataTable) As DataTable
        Dim tmpDr As DataRow

        ' Every existing row gets TekiyoKbn False in the column MatchTablesFrom1To2 added; other
        ' values are kept.
        For Each tmpDr In convertTable.Rows
            ''適用
            SetValue(tmpDr, "TekiyoKbn", False)
        Next

        Return convertTable
    End Function

    '第十六表(二)外貨建資産等損金額の計算に関する明細書内訳書
    Private Function ConvertHtsB16x02MeisaiFrom1To2(ByVal convertTable As DataTable) As DataTable
        Dim tmpDr As DataRow

        ' Same default as the B16x01 detail table: TekiyoKbn False on each row.
        For Each tmpDr In convertTable.Rows
            ''適用
            SetValue(tmpDr, "TekiyoKbn", False)
        Next

        Return convertTable
    End Function

    '第六表(十八)
    Private Function ConvertHtsC06From1To2(ByVal userContext As UserContextData, ByVal convertTable As DataTable, ByVal convertConditionData As DataSet) As DataTable
        ' The four inputs come from row 0 of the condition tables and are read once before the row
        ' loop.
        Dim SeisanHojinKbn As String = NStr(convertConditionData.Tables("M_HtsBasicInfo2017").Rows(0).Item("SeisanHojinKbn"))     '普通法人 or 清算法人
        ' NDec turns the stored capital into a Decimal for the strict 100,000,000 comparison
        ' below.
        Dim ShihonkinKingaku As Decimal = NDec(convertConditionData.Tables("M_CmmKomonsakiInfo").Rows(0).Item("Shihonkin"))       '資本金額
        ' Takes the place of Shihonkin in that comparison when SeisanHojinKbn equals
        ' SeisanKbnSeisan.
        Dim KaishaTotalKingaku As Decimal = NDec(convertConditionData.Tables("M_HtsB010Common2017").Rows(0).Item("KaisanShihonkin"))  '解散時の資本金額等の合計金額
        ' For date-only values the three windows are back to back, and ToritomeDateKijunbi is True
        ' exactly when one of the H26, H27 or H28 flags is True.
        Dim ToritomeDateH26 As Boolean = If(DateValue("2014/10/01") <= userContext.Komonsaki.FromJigyoNendo AndAlso userContext.Komonsaki.FromJigyoNendo <= DateValue("2015/03/31"), True, False)    '取扱日2014年10月1日～2015年3月31日
        Dim ToritomeDateH27 As Boolean = If(DateValue("2015/04/01") <= userContext.Komonsaki.FromJigyoNendo AndAlso userContext.Komonsaki.FromJigyoNendo <= DateValue("2016/03/31"), True, False)    '取扱日2015年4月1日～2016年3月31日
        Dim ToritomeDateH28 As Boolean = If(DateValue("2016/04/01") <= userContext.Komonsaki.FromJigyoNendo, True, False)   '取扱日2016年4月1日以降
        Dim ToritomeDateKijunbi As Boolean = If(DateValue("2014/10/01") <= userContext.Komonsaki.FromJigyoNendo, True, False)    '取扱日2014年10月1日以降

        ' Every row gets the same rate, because the inputs to the decision come only from row 0 of
        ' the condition tables.
        For Each tmpDr As DataRow In convertTable.Rows
            ' HojinKbn is read inside the loop but always from row 0 of M_HtsBasicInfo2017.
            Select Case NStr(convertConditionData.Tables("M_HtsBasicInfo2017").Rows(0).Item("HojinKbn"))     '法人区分
                Case HojinKbnFutsu                          '普通法人
                    ' Example: HojinKbn "0", FutsuHojinIppanShadanKbn False, SeisanHojinKbn not
                    ' "2", Shihonkin 200,000,000 and a fiscal-year start in the H27 window give
                    ' 93.5. With Shihonkin 50,000,000 the row takes the lower branch and gets
                    ' 43.2; exactly 100,000,000 also goes lower because the comparison is strict.
                    If NBool(convertConditionData.Tables("M_HtsBasicInfo2017").Rows(0).Item("FutsuHojinIppanShadanKbn")) = False AndAlso _
                       ((SeisanHojinKbn <> SeisanKbnSeisan AndAlso 100000000 < ShihonkinKingaku) OrElse _
                        (SeisanHojinKbn = SeisanKbnSeisan AndAlso 100000000 < KaishaTotalKingaku)) Then
                        ' The first window that matches wins. A start before all three windows
                        ' leaves every flag False and gives 148.
                        If ToritomeDateH26 = True Then
                            tmpDr("ShotokuwariZeiritsu") = 67.4D
                        ElseIf ToritomeDateH27 = True Then
                            tmpDr("ShotokuwariZeiritsu") = 93.5D
                        ElseIf ToritomeDateH28 = True Then
                            tmpDr("ShotokuwariZeiritsu") = 414.2D
                        Else
                            tmpDr("ShotokuwariZeiritsu") = 148D
                        End If
                    Else
                        ' Same two-way choice as the HojinKbnKoeki and Case Else branches below.
                        If ToritomeDateKijunbi = True Then
                            tmpDr("ShotokuwariZeiritsu") = 43.2D
                        Else
                            tmpDr("ShotokuwariZeiritsu") = 81D
                        End If
                    End If
                ' HojinKbnKoeki and every other HojinKbn value follow the lower ordinary rule:
                ' 43.2 from the first window onward, 81 before it.
                Case HojinKbnKoeki                          '公益法人等
                    If ToritomeDateKijunbi = True Then
                        tmpDr("ShotokuwariZeiritsu") = 43.2D
                    Else
                        tmpDr("ShotokuwariZeiritsu") = 81D
                    End If
                Case Else
                    If ToritomeDateKijunbi = True Then
                        tmpDr("ShotokuwariZeiritsu") = 43.2D
                    Else
                        tmpDr("ShotokuwariZeiritsu") = 81D
                    End If
            End Select
        Next
        Return convertTable
    End Function

    '第十表別表八(十六)
    Private Function ConvertHtsC06x05From1To2(ByVal convertTable As DataTable, ByVal convertConditionData As DataSet) As DataTable
        ' Only the exact text "1" turns the flag on, and any other value sets False. The source is
        ' row 0 of M_HtsB07x01x2017, so every row gets the same value.
        Dim SaimuKessonToukiKojoGaku As String = NStr(convertConditionData.Tables("M_HtsB07x01x2017").Rows(0).Item("KessonkinSonkinSannyuKbn"))                                               '損金算入= "1"
        For Each tmpDr As DataRow In convertTable.Rows
            If SaimuKessonToukiKojoGaku = "1" Then                                                                                                                                             '損金算入 = "1"
                Call SetValue(tmpDr, "SaimuKessonToukiKojoGakuKbn", True)
            Else
                Call SetValue(tmpDr, "SaimuKessonToukiKojoGakuKbn", False)
            End If
        Next
        Return convertTable
    End Function

    '第十表別表八(十六) 平均給与支給増加率の計算  ※ALL False
    Private Function ConvertHtsC06x05x06From1To2(ByVal convertTable As DataTable) As DataTable
        For Each tmpDr As DataRow In convertTable.Rows
            Call SetValue(tmpDr, "HeikinKyuyoShikyuZokaRateKbn", False)
        Next

        Return convertTable
    End Function

    '第十表の二
    Private Function ConvertHtsC06x11From1To2(ByVal userContext As UserContextData, ByVal convertTable As DataTable) As DataTable
        ' Existing rows are thrown away and exactly one row is added with the identifiers from
        ' userContext and KurikoshiKessonGakuKbn False. Because the table is cleared first,
        ' running this again resets it.
        convertTable.Rows.Clear()
        Dim tmpDatarow As DataRow = convertTable.NewRow
        Call SetValue(tmpDatarow, "JimushoID", userContext.JimushoID)
        Call SetValue(tmpDatarow, "NaibuID", userContext.Komonsaki.NaibuID)
        Call SetValue(tmpDatarow, "KurikoshiKessonGakuKbn", False)                                                                          '区分名省略
        convertTable.Rows.Add(tmpDatarow)

        Return convertTable
    End Function

    '内訳明細書
    Private Function ConvertHtsC06x11MeisaiFrom1To2(ByVal userContext As UserContextData, ByVal convertTable As DataTable) As DataTable
        convertTable.Rows.Clear()
        Dim TmpDatarow As DataRow
        ' Nine rows, MeisaiID 0 through 8, each keyed by the current office and client ids; the
        ' dates and amounts stay DBNull.
        For i As Integer = 0 To 8
            TmpDatarow = convertTable.NewRow
            Call SetValue(TmpDatarow, "JimushoID", userContext.JimushoID)
            Call SetValue(TmpDatarow, "NaibuID", userContext.Komonsaki.NaibuID)
            Call SetValue(TmpDatarow, "MeisaiID", i)
            convertTable.Rows.Add(TmpDatarow)
        Next
        Return convertTable
    End Function
#End Region

#Region "変換区分UPDATE"
    '変換区分UPDATE
    Private Sub UpdateConvertFlg(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, ByVal convertedData As DataSet)
        Dim tmpDr As DataRow
        ' M_HtsBasicInfo2017 must be in convertedData, because the Tables indexer returns Nothing
        ' for a missing name and the loop would then fail. convertKbn is not consulted, so the
        ' flag is set for both save-time and print-time conversions.
        For Each tmpDr In convertedData.Tables("M_HtsBasicInfo2017").Rows
            Call SetValue(tmpDr, "ConvertFlg", True)
        Next
    End Sub
#End Region

#Region "個別の変換処理～値は入れるが構成は変わらない部分"

    ''' <summary>
    ''' 申告書基本情報
    ''' </summary>
    ''' <param name="userContext">操作情報クラス</param>
    ''' <param name="originalTable">変換元テーブル</param>
    ''' <returns></returns>
    Private Function ConvertHtsBasicInfo(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        '列「ConvertFlg2」を追加
        ConvertHtsBasicInfo = originalTable.Copy
        ' Assigning to the function name makes the copy the return value, and the method ends
        ' without an explicit Return; the other converters below use the same pattern. The two
        ' flag columns are added before the loop so SetValue can write them on each row.
        ConvertHtsBasicInfo.Columns.Add("ConvertFlg2", GetType(Boolean))
        ConvertHtsBasicInfo.Columns.Add("FukinitsuMessageFlg", GetType(Boolean))

        'Version→29年
        For Each tmpDr As DataRow In ConvertHtsBasicInfo.Rows
            ' B06x08Kbn becomes "2" only when the fiscal-year start is on or after the cutoff;
            ' earlier starts keep their stored value.
            If DateValue("2017/4/1") <= userContext.Komonsaki.FromJigyoNendo Then
                Call SetValue(tmpDr, "B06x08Kbn", "2")
            End If
            ' Sets UpdateVersion, ConvertFlg True, ConvertFlg2 False and FukinitsuMessageFlg False
            ' on every row.
            Call SetValue(tmpDr, "UpdateVersion", ConvertedVersion)
            Call SetValue(tmpDr, "ConvertFlg", True)
            Call SetValue(tmpDr, "ConvertFlg2", False)
            Call SetValue(tmpDr, "FukinitsuMessageFlg", False)                     '不均等課税適用対象法人のメッセージフラグ
        Next
    End Function


    ''' <summary>
    ''' 第一表の共通部分
    ''' </summary>
    ''' <param name="originalTable">変換元テーブル</param>
    ''' <returns></returns>
    Private Function ConvertHtsB010Common(ByVal originalTable As DataTable, ByVal convertConditionData As DataSet) As DataTable
        ConvertHtsB010Common = originalTable.Copy      '第一表共通

        ' The name fields are filled only once. After this pass both Kbn flags are True, so the
        ' conditions fail on any later run and the stored names are kept.
        For Each tmpDr As DataRow In ConvertHtsB010Common.Rows
            '本社設定
            If NBool(convertConditionData.Tables("M_CmmJimushoInfo").Rows(0).Item("ZeirishiHoujinKbn")) = True AndAlso NBool(tmpDr("HtsJimushoNameKbn")) = False Then
                ' The office name from row 0 of M_CmmJimushoInfo replaces HtsJimushoName only when
                ' ZeirishiHoujinKbn there is True and the row's HtsJimushoNameKbn is still False.
                Call SetValue(tmpDr, "HtsJimushoName", NStr(convertConditionData.Tables("M_CmmJimushoInfo").Rows(0).Item("JimushoName")))
            End If
            ' ZeirishiName is refreshed from KanyoZeirishi whenever its own flag is False,
            ' whatever ZeirishiHoujinKbn says.
            If NBool(tmpDr("ZeirishiNameKbn")) = False Then
                Call SetValue(tmpDr, "ZeirishiName", NStr(convertConditionData.Tables("M_CmmKomonsakiInfo").Rows(0).Item("KanyoZeirishi")))
            End If
            Call SetValue(tmpDr, "HtsJimushoNameKbn", True)
            Call SetValue(tmpDr, "ZeirishiNameKbn", True)
        Next
    End Function

    ''' <summary>
    ''' 第六表(一)
    ''' </summary>
    ''' <param name="userContext">操作情報クラス</param>
    ''' <param name="originalTable">変換元テーブル</param>
    ''' <returns></returns>
    Private Function ConvertHtsB01x01(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        ConvertHtsB01x01 = originalTable.Copy
        For Each tmpDr As DataRow In ConvertHtsB01x01.Rows
            ' Both rates get the same value on every row: 23.4 when the fiscal year starts on or
            ' before the cutoff and 23.2 after it, replacing what was stored.
            If userContext.Komonsaki.FromJigyoNendo <= DateValue("2018/3/31") Then
                Call SetValue(tmpDr, "ChushoOverRate", 23.4D)
                Call SetValue(tmpDr, "OtherHojinRate", 23.4D)
            Else
                Call SetValue(tmpDr, "ChushoOverRate", 23.2D)
                Call SetValue(tmpDr, "OtherHojinRate", 23.2D)
            End If
        Next
    End Function

    ''' <summary>
    ''' 第三表(三)
    ''' </summary>
    ''' <param name="originalTable">変換元テーブル</param>
    ''' <returns></returns>
    Private Function ConvertHtsB03x01(ByVal originalTable As DataTable) As DataTable
        ' Adds one empty column; no row values change.
        ConvertHtsB03x01 = originalTable.Copy

        ' 28年追加
        Call ConvertHtsB03x01.Columns.Add("ShotokuChukanSaigaiKessonEkikinSannyuGaku", GetType(Decimal))
    End Function

    ''' <summary>
    ''' 第四表(一)
    ''' </summary>
    ''' <param name="originalTable">変換元テーブル</param>
    ''' <returns></returns>
    Private Function ConvertHtsB04(ByVal originalTable As DataTable) As DataTable
        ConvertHtsB04 = originalTable.Copy

        ' 28年追加
        ConvertHtsB04.Columns.Add("ChukanKurimodoshiKampuSaigaiKessonEkikinSogaku", GetType(Decimal))
        ConvertHtsB04.Columns.Add("ChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku", GetType(Decimal))
        ConvertHtsB04.Columns.Add("ChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingakuKbn", GetType(Boolean))

        ' Only the new Kbn flag is set to False; the two new amount columns start DBNull.
        For Each tmpDr As DataRow In ConvertHtsB04.Rows
            Call SetValue(tmpDr, "ChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingakuKbn", False)
        Next

        ' 列削除
        Dim remove_columns As New RemovedColumnCollection
        ' The removal runs after the new columns and flags are in place, and the removed values do
        ' not go into any new column.
        With remove_columns
            .Add("SonkinSannyuDofukemminZeiRishiwariSogaku")
            .Add("SonkinSannyuDofukemminZeiRishiwariRyuho")
        End With

        RemoveColumns(ConvertHtsB04, remove_columns)
    End Function

    ''' <summary>
    ''' 第五表(二)
    ''' </summary>
    ''' <param name="originalTable">変換元テーブル</param>
    ''' <returns></returns>
    Private Function ConvertHtsB05x02(ByVal originalTable As DataTable) As DataTable
        ' Only removes columns: the rows are kept, minus the five columns listed.
        ConvertHtsB05x02 = originalTable.Copy

        Dim remove_columns As New RemovedColumnCollection
        With remove_columns
            .Add("DofukenRishiToukiHasseiZei")                      '道府県民税に係る繰越控除対象外の道府県民税額
            .Add("DofukenRishiJutoTorikuzushiNofu")                 '道府県民税に係る当期納付した受取利息の金額
            .Add("DofukenRishiKaribaraiKeiriNofu")                  '道府県民税に係る当期納付した仮払経理をした納付すべき税額
            .Add("DofukenRishiSonkinKeiriNofu")                     '道府県民税に係る当期納付した損金経理をした納付すべき税額
            .Add("DofukenRishiKimatsuMinouZei")                     '道府県民税に係る期末現在の未納の道府県民税額
        End With

        RemoveColumns(ConvertHtsB05x02, remove_columns)
    End Function

    ''' <summary>
    ''' 第六表(一)
    ''' </summary>
    ''' <param name="originalTable">変換元テーブル</param>
    ''' <returns></returns>
    Private Function ConvertHtsB06x01(ByVal originalTable As DataTable) As DataTable
        ConvertHtsB06x01 = originalTable.Copy

        ' Sixteen columns are added: fifteen Boolean flags, each set to False in the loop below,
        ' and one Decimal, KojoShotokuTotal1Uchi, which stays DBNull.
        ConvertHtsB06x01.Columns.Add("ReikiHaitoShunyu1Kbn", GetType(Boolean))
        ConvertHtsB06x01.Columns.Add("ReikiHaitoKazeiShotoku1Kbn", GetType(Boolean))
        ConvertHtsB06x01.Columns.Add("ReikiHaitoKojoShotoku1Kbn", GetType(Boolean))
        ConvertHtsB06x01.Columns.Add("ShintakuShuekiShunyuUchi1Kbn", GetType(Boolean))
        ConvertHtsB06x01.Columns.Add("ShintakuShuekiShunyu1Kbn", GetType(Boolean))
        ConvertHtsB06x01.Columns.Add("ShintakuShuekiKazeiShotokuUchi1Kbn", GetType(Boolean))
        ConvertHtsB06x01.Columns.Add("ShintakuShuekiKazeiShotoku1Kbn", GetType(Boolean))
        ConvertHtsB06x01.Columns.Add("ShintakuShuekiKojoShotokuUchi1Kbn", GetType(Boolean))
        ConvertHtsB06x01.Columns.Add("ShintakuShuekiKojoShotoku1Kbn", GetType(Boolean))
        ConvertHtsB06x01.Columns.Add("WaribikisaiShunyu1Kbn", GetType(Boolean))
        ConvertHtsB06x01.Columns.Add("WaribikisaiKazeiShotoku1Kbn", GetType(Boolean))
        ConvertHtsB06x01.Columns.Add("WaribikisaiKojoShotoku1Kbn", GetType(Boolean))
        ConvertHtsB06x01.Columns.Add("OtherShunyu1Kbn", GetType(Boolean))
        ConvertHtsB06x01.Columns.Add("OtherKazeiShotoku1Kbn", GetType(Boolean))
        ConvertHtsB06x01.Columns.Add("OtherKojoShotoku1Kbn", GetType(Boolean))
        ConvertHtsB06x01.Columns.Add("KojoShotokuTotal1Uchi", GetType(Decimal))

        For Each tmpDr As DataRow In ConvertHtsB06x01.Rows
            Call SetValue(tmpDr, "ReikiHaitoShunyu1Kbn", False)
            Call SetValue(tmpDr, "ReikiHaitoKazeiShotoku1Kbn", False)
            Call SetValue(tmpDr, "ReikiHaitoKojoShotoku1Kbn", False)
            Call SetValue(tmpDr, "ShintakuShuekiShunyuUchi1Kbn", False)
            Call SetValue(tmpDr, "ShintakuShuekiShunyu1Kbn", False)
            Call SetValue(tmpDr, "ShintakuShuekiKazeiShotokuUchi1Kbn", False)
            Call SetValue(tmpDr, "ShintakuShuekiKazeiShotoku1Kbn", False)
            Call SetValue(tmpDr, "ShintakuShuekiKojoShotokuUchi1Kbn", False)
            Call SetValue(tmpDr, "ShintakuShuekiKojoShotoku1Kbn", False)
            Call SetValue(tmpDr, "WaribikisaiShunyu1Kbn", False)
            Call SetValue(tmpDr, "WaribikisaiKazeiShotoku1Kbn", False)
            Call SetValue(tmpDr, "WaribikisaiKojoShotoku1Kbn", False)
            Call SetValue(tmpDr, "OtherShunyu1Kbn", False)
            Call SetValue(tmpDr, "OtherKazeiShotoku1Kbn", False)
            Call SetValue(tmpDr, "OtherKojoShotoku1Kbn", False)
        Next

        ' 列削除
        Dim remove_columns As New RemovedColumnCollection
        With remove_columns
            .Add("YochokinShunyuKin")
            .Add("YochokinKazeiShotokuZei")
            .Add("YochokinKojoShotokuZei")
            .Add("KoshasaiShunyuSubTotal")                  '公社債投資信託及び公社債等運用投資信託等の収入金額小計
            .Add("KoshasaiShunyuSoto")                      '公社債投資信託及び公社債等運用投資信託等の収入金額うち平成26年改正法附則第114条第8項の規定による公社債の収入金額
            .Add("KoshasaiShunyuTotal")                     '公社債投資信託及び公社債等運用投資信託等の収入金額合計(29年列追加)
            .Add("KoshasaiKazeiShotokuSubTotal")            '公社債投資信託及び公社債等運用投資信託等の課税所得金額小計(29年列追加)
            .Add("KoshasaiKazeiShotokuSoto")                '公社債投資信託及び公社債等運用投資信託等の課税所得金額うち平成26年改正法附則第114条第8項の規定による公社債の収入金額
            .Add("KoshasaiKazeiShotokuTotal")               '公社債投資信託及び公社債等運用投資信託等の課税所得金額合計(29年列追加)
            .Add("KoshasaiKojoShotokuSubTotal")             '公社債投資信託及び公社債等運用投資信託等の控除額等小計
            .Add("KoshasaiKojoShotokuSoto")                 '公社債投資信託及び公社債等運用投資信託等の控除額等うち平成26年改正法附則第114条第8項の規定による公社債の収入金額
            .Add("KoshasaiKojoShotokuTotal")                '公社債投資信託及び公社債等運用投資信託等の控除額等合計(29年列追加)
            .Add("ReikiHaitoShunyuSubTotal")                '小計 -上記以外-
            .Add("ReikiHaitoShunyuSoto")                    'うち平成26年改正法附則第114条第8項の規定による取得の対価
            .Add("ReikiHaitoShunyuTotal")                   '合計　-上記以外-
            .Add("ReikiHaitoKazeiShotokuSubTotal")          '小計 -上記以外-
            .Add("ReikiHaitoKazeiShotokuSoto")              'うち平成26年改正法附則第114条第8項の規定による取得の対価
            .Add("ReikiHaitoKazeiShotokuTotal")             '合計　-上記以外-
            .Add("ReikiHaitoKojoShotokuSubTotal")           '小計 -上記以外-
            .Add("ReikiHaitoKojoShotokuSoto")               'うち平成26年改正法附則第114条第8項の規定による取得の対価
            .Add("ReikiHaitoKojoShotokuTotal")              '合計　-上記以外-
            .Add("ShintakuShuekiShunyuSubTotal")            '小計
            .Add("ShintakuShuekiShunyuSoto")                'うち平成26年改正法附則第114条第8項の規定による受益権に係る信託に該当するもの
            .Add("ShintakuShuekiShunyuUchi")                'うち平成26年改正法附則第114条第8項の規定による受益権に係る信託に該当するもの
            .Add("ShintakuShuekiShunyuTotal")               '合計　-上記以外-
            .Add("ShintakuShuekiKazeiShotokuSubTotal")      '小計
            .Add("ShintakuShuekiKazeiShotokuSoto")          'うち平成26年改正法附則第114条第8項の規定による受益権に係る信託に該当するもの
            .Add("ShintakuShuekiKazeiShotokuUchi")          'うち平成26年改正法附則第114条第8項の規定による受益権に係る信託に該当するもの
            .Add("ShintakuShuekiKazeiShotokuTotal")         '合計　-上記以外-
            .Add("ShintakuShuekiKojoShotokuSubTotal")       '小計
            .Add("ShintakuShuekiKojoShotokuSoto")           'うち平成26年改正法附則第114条第8項の規定による受益権に係る信託に該当するもの
            .Add("ShintakuShuekiKojoShotokuUchi")           'うち平成26年改正法附則第114条第8項の規定による受益権に係る信託に該当するもの
            .Add("ShintakuShuekiKojoShotokuTotal")          '合計　-上記以外-
            .Add("OtherShunyuUchi")
            .Add("OtherShunyuTotal")                        '29年列追加
            .Add("OtherKazeiShotokuUchi")
            .Add("OtherKazeiShotokuTotal")                  '29年列追加
            .Add("OtherKojoShotokuUchi")
            .Add("OtherKojoShotokuTotal")                   '29年列追加
            .Add("ShunyuTotal")                             '29年列追加
            .Add("KazeiShotokuTotal")                       '29年列追加
            .Add("KojoShotokuTotal")                        '29年列追加
            .Add("OtherMeisaiShunyuTotal")                  '29年列追加
            .Add("OtherShotokuTotal")                       '29年列追加
            .Add("TokiKojoShotokuZeigaku1")                 '当期の控除所得金額に対する法人税額1 29年列追加削除
        End With

        ' The long removal list runs last, after the new flags are written, so the converted table
        ' keeps only the added columns and the untouched originals.
        RemoveColumns(ConvertHtsB06x01, remove_columns)
    End Function

    ''' <summary>
    ''' 第六表(一)別紙　公社債投資信託及び公社債等運用投資信託等の収益の分配等に係る所得の計算に関する明細書　その１
    ''' </summary>
    ''' <param name="originalTable">変換元テーブル</param>
    ''' <returns></returns>
    Private Function ConvertHtsB06x01KobetsuMeisai(ByVal originalTable As DataTable) As DataTable
        ConvertHtsB06x01KobetsuMeisai = originalTable.Copy

        ' 明細区分"0"のレコードを削除
        Dim i As Integer
        ' The loop runs backwards so that RemoveAt does not shift the next row into the
        ' current index and skip it. It removes rows whose MeisaiKbn is "0".
        ' The filter must run before MeisaiKbn is dropped below.
        For i = ConvertHtsB06x01KobetsuMeisai.Rows.Count - 1 To 0 Step -1
            With ConvertHtsB06x01KobetsuMeisai.Rows(i)
                Dim meisaiKbn As String = NStr(.Item("MeisaiKbn"))
                If meisaiKbn = "0" Then
                    ConvertHtsB06x01KobetsuMeisai.Rows.RemoveAt(i)
                End If
            End With
        Next

        ' 復興増額分の所得税額の源泉徴収税額に対する割合の計算
        ConvertHtsB06x01KobetsuMeisai.Columns.Add("KojoShotokuZeiKbn", GetType(Boolean))
        ' Unlike the Kamben and Other detail converters, this one adds KojoShotokuZeiKbn and sets
        ' it False on the rows that survived the filter.
        For Each tmpDr As DataRow In ConvertHtsB06x01KobetsuMeisai.Rows
            Call SetValue(tmpDr, "KojoShotokuZeiKbn", False)
        Next

        ' 列削除
        Dim remove_columns As New RemovedColumnCollection
        With remove_columns
            .Add("MeisaiKbn")                           '不要 or PK構成←結構多いけど略と確認済み
            .Add("FukkoShotokuZei")                     '改正で列名変更、型不明、不可
            .Add("KojoFukkoShotokuZei")                 '改正で列名変更、型不明、不可
        End With
        RemoveColumns(ConvertHtsB06x01KobetsuMeisai, remove_columns)
    End Function

    ''' <summary>
    ''' 第六表(一)別紙　公社債投資信託及び公社債等運用投資信託等の収益の分配等に係る所得の計算に関する明細書(続)
    ''' </summary>
    ''' <param name="originalTable">変換元テーブル</param>
    ''' <returns></returns>
    Private Function ConvertHtsB06x01KambenMeisai(ByVal originalTable As DataTable) As DataTable
        ConvertHtsB06x01KambenMeisai = originalTable.Copy

        '★　明細区分"0"のレコードを削除
        Dim i As Integer
        ' Same backward filter on MeisaiKbn "0". This table gets no new column, and
        ' KojoFukkoShotokuZeiKbn is dropped along with the three columns the Kobetsu table loses.
        For i = ConvertHtsB06x01KambenMeisai.Rows.Count - 1 To 0 Step -1
            With ConvertHtsB06x01KambenMeisai.Rows(i)
                Dim meisaiKbn As String = NStr(.Item("MeisaiKbn"))
                If meisaiKbn = "0" Then
                    ConvertHtsB06x01KambenMeisai.Rows.RemoveAt(i)
                End If
            End With
        Next

        ' 列削除
        Dim remove_columns As New RemovedColumnCollection
        With remove_columns
            .Add("MeisaiKbn")                           '不要 or PK構成←結構多いけど略と確認済み
            .Add("FukkoShotokuZei")                     '改正で列名変更、型不明、不可
            .Add("KojoFukkoShotokuZei")                 '改正で列名変更、型不明、不可
            .Add("KojoFukkoShotokuZeiKbn")                 '改正で列名変更、型不明、不可
        End With
        RemoveColumns(ConvertHtsB06x01KambenMeisai, remove_columns)
    End Function

    ''' <summary>
    ''' 第六表(一)内訳書　公社債投資信託及び公社債等運用投資信託等の収益の分配等に係る所得の計算に関する明細書(続)のその他明細
    ''' </summary>
    '''<value>String MeisaiKbn 明細区分</value>
    ''' <param name="originalTable">変換元テーブル</param>
    ''' <returns></returns>
    Private Function ConvertHtsB06x01OtherMeisai(ByVal originalTable As DataTable) As DataTable
        ConvertHtsB06x01OtherMeisai = originalTable.Copy

        '★　明細区分"0"のレコードを削除
        Dim i As Integer
        ' Backward filter as above; here FukkoSanko and its Kbn are dropped in place of
        ' FukkoShotokuZei.
        For i = ConvertHtsB06x01OtherMeisai.Rows.Count - 1 To 0 Step -1
            With ConvertHtsB06x01OtherMeisai.Rows(i)
                Dim meisaiKbn As String = NStr(.Item("MeisaiKbn"))
                If meisaiKbn = "0" Then
                    ConvertHtsB06x01OtherMeisai.Rows.RemoveAt(i)
                End If
            End With
        Next

        ' 列削除
        Dim remove_columns As New RemovedColumnCollection
        With remove_columns
            .Add("MeisaiKbn")                           '不要 or PK構成←結構多いけど略と確認済み
            .Add("KojoFukkoShotokuZei")                 '改正で列名変更、型不明、不可
            .Add("FukkoSanko")                          '改正で列名変更、型不明、不可
            .Add("FukkoSankoKbn")                          '改正で列名変更、型不明、不可
        End With
        RemoveColumns(ConvertHtsB06x01OtherMeisai, remove_columns)
    End Function

    ''' <summary>
    ''' 第六表(六)
    ''' </summary>
    ''' <param name="originalTable">変換元テーブル</param>
    ''' <returns></returns>
    Private Function ConvertHtsB06x06(ByVal originalTable As DataTable, ByVal convertConditionData As DataSet) As DataTable
        ConvertHtsB06x06 = originalTable.Copy
        ' Row 0 of the snapshot supplies the old values, and the same snapshot row is used for
        ' every row of the copy.
        Dim dr As DataRow = convertConditionData.Tables("M_HtsB06x06x2016").Rows(0)
        Dim HtsBasicInfoData As DataRow = convertConditionData.Tables("M_HtsBasicInfo2016").Rows(0)

        ' Renaming first frees ZeigakuKojoRateOver and ZeigakuKojoRateUnder so they can be added
        ' again as new columns below, since Columns.Add with a name still in use throws
        ' DuplicateNameException. The old values stay under the BeforeH20170401 names, and the new
        ' columns start DBNull.
        ConvertHtsB06x06.Columns("ZeigakuKojoRateOver").ColumnName = "ZeigakuKojoRateOverBeforeH20170401"
        ConvertHtsB06x06.Columns("ZeigakuKojoRateUnder").ColumnName = "ZeigakuKojoRateUnderBeforeH20170401"  '28年改正前

        ' 28年改正
        ConvertHtsB06x06.Columns.Add("ZeigakuKojoRateResultBeforeH20170401", GetType(Decimal))              '28年
        ConvertHtsB06x06.Columns.Add("HikakuShikenKenkyuhi", GetType(Decimal))
        ConvertHtsB06x06.Columns.Add("ZogenShikenKenkyuhi", GetType(Decimal))
        ConvertHtsB06x06.Columns.Add("ZogenShikenKenkyuhiRate", GetType(Decimal))
        ' 29年改正
        ConvertHtsB06x06.Columns.Add("ZeigakuKojoRateOver", GetType(Decimal))                               '29年
        ConvertHtsB06x06.Columns.Add("ZeigakuKojoRateUnder", GetType(Decimal))                              '29年
        ConvertHtsB06x06.Columns.Add("ZeigakuKojoRateResult", GetType(Decimal))                             '29年
        ConvertHtsB06x06.Columns.Add("TokureiKasanRate", GetType(Decimal))                                  '29年
        ConvertHtsB06x06.Columns.Add("ChushoKigyoSetsuritsuKbn", GetType(Boolean))                          '29年
        ' Each row also gets ChushoKigyoSetsuritsuKbn False; the other new columns stay DBNull.
        For Each tmpDr As DataRow In ConvertHtsB06x06.Rows
            ' Mirror of ConvertHtsB06x07. With ShikenKenkyuhiChohyoKbn "1" the old amount stays in
            ' (6) and (7) gets 0; otherwise (6) gets 0 and (7) receives the amount.
            If NStr(HtsBasicInfoData.Item("ShikenKenkyuhiChohyoKbn")).Equals("1") = True Then        '試験研究費特定控除額の調整後の金額を出力する場合
                SetValue(tmpDr, "KojoTaishoTokubetsuShikenKenkyuhiGaku", dr("KojoTaishoTokubetsuShikenKenkyuhiGaku"))
            Else
                SetValue(tmpDr, "KojoTaishoTokubetsuShikenKenkyuhiGaku", 0D)
            End If
            SetValue(tmpDr, "ChushoKigyoSetsuritsuKbn", False)                                          '中小企業者設立事業年度
        Next

        ' 列削除
        Dim remove_columns As New RemovedColumnCollection
        With remove_columns
            .Add("GendogakuPrintDelLineKbnLeft")                                                            '中小企業者の所得の金額＋調整額　左側削除線表示区分
            .Add("GendogakuPrintDelLineKbnRight")                                                            '中小企業者の所得の金額＋調整額　右側削除線表示区分
            .Add("ChushoKigyoKojoGendoGaku")                                                   '中小企業者の当期控除可能金額
            .Add("SpecialKenkyuGaku")                                                          '試験研究費の額
            'V.X.2.4 当期の控除所得金額に対する法人税額の金額の計算
            .Add("SpecialKojoTaishoSpecialShikenKenkyuhiGaku")                                 '再掲：控除対象特別試験研究費の額
            .Add("SashihikiSpecialShikenKenkyuhiGaku")                                         '差引超過額
            .Add("KojoRateSpecialShikenKenkyuhiGaku")                                          '控除率適用額
            'V.X.2.5 特別試験研究費の額の税額控除額
            .Add("SpecialKenkyuGakuGendoGaku")                                                 '試験研究費の額
            .Add("SpecialTokiZeigakuKijunGaku")                                                '当期税額控除可能法人税額
            .Add("SpecialTokiKojoKanoGaku")                                                    '当期控除可能額
            .Add("SpecialHojinzeiChokaKoseiGaku")                                              '法人税額から控除される特別控除額
            .Add("SpecialTokiKojoGaku")                                                        '(13)又は(14)の当期控除額
            .Add("HojinZeiGakuSpecialKojoGaku")                                                '法人税額から控除される特別控除額
            .Add("SpecialShikenKenkyuhiGakuTotal")                                             '計 29年列追加
            .Add("SpecialShikenKenkyuhiGakuDai1GoTotal")                                       '21E/21x/21KE=20EE+20F+20G-20Hの計　第1号 29年列追加
        End With

        ' Removed after the loop; KojoTaishoTokubetsuShikenKenkyuhiGaku, which the loop writes, is
        ' not in this list and stays.
        RemoveColumns(ConvertHtsB06x06, remove_columns)
    End Function

    ''' <summary>
    ''' 第六表(七)
    ''' </summary>
    ''' <param name="ds">変換後データセット</param>
    ''' <returns></returns>
    Private Function ConvertHtsB06x07(ByVal userContext As UserContextData, ByVal ds As DataSet, ByVal convertConditionData As DataSet) As DataSet

        ' 1. 新テーブルのスキーマを追加する
        ds.Tables.Add(AddTableHtsB06x07())

        ' 2. 旧テーブルの値を新テーブルにコピー
        Dim dr As DataRow = convertConditionData.Tables("M_HtsB06x06x2016").Rows(0)
        ' Reads the basic info snapshot rather than the converted table, so this choice matches
        ' the one made in ConvertHtsB06x06.
        Dim HtsBasicInfoData As DataRow = convertConditionData.Tables("M_HtsBasicInfo2016").Rows(0)
        Dim newDr As DataRow

        ' A single row is created, whatever the old (6) table held.
        newDr = ds.Tables("M_HtsB06x07x2017").NewRow()

        SetValue(newDr, "JimushoID", userContext.JimushoID)
        SetValue(newDr, "NaibuID", userContext.Komonsaki.NaibuID)

        If NStr(HtsBasicInfoData.Item("ShikenKenkyuhiChohyoKbn")).Equals("1") = True Then        '試験研究費特定控除額の調整後の金額を出力する場合
            SetValue(newDr, "KojoTaishoTokubetsuShikenKenkyuhiGaku", 0D)
        Else
            SetValue(newDr, "KojoTaishoTokubetsuShikenKenkyuhiGaku", dr("KojoTaishoTokubetsuShikenKenkyuhiGaku"))
        End If

        ' TokiHojinzeigaku is copied only when its flag was set. Otherwise the amount stays DBNull
        ' and the flag is written as False.
        If NBool(dr.Item("TokiHojinzeigakuKbn")) Then
            SetValue(newDr, "TokiHojinzeigaku", dr.Item("TokiHojinzeigaku"))
            SetValue(newDr, "TokiHojinzeigakuKbn", True)
        Else
            SetValue(newDr, "TokiHojinzeigakuKbn", False)
        End If


        ds.Tables("M_HtsB06x07x2017").Rows.Add(newDr)

        ' Returns the DataSet it was given, after changing it, so the caller's reassignment keeps
        ' the same reference.
        Return ds
    End Function

    ''' <summary>
    ''' 第六表(八)
    ''' </summary>
    ''' <param name="ds">変換後データセット</param>
    ''' <returns></returns>
    Private Function ConvertHtsB06x08(ByVal userContext As UserContextData, ByVal ds As DataSet, ByVal convertConditionData As DataSet) As DataSet

        ' 1. 新テーブルのスキーマを追加する
        ds.Tables.Add(AddTableHtsB06x08())

        ' 2. 旧テーブルの値を新テーブルにコピー
        Dim dr As DataRow = convertConditionData.Tables("M_HtsB06x06x2016").Rows(0)
        Dim newDr As DataRow

        newDr = ds.Tables("M_HtsB06x08x2017").NewRow()

        SetValue(newDr, "JimushoID", userContext.JimushoID)
        SetValue(newDr, "NaibuID", userContext.Komonsaki.NaibuID)

        ' Same rule as (7): TokiHojinzeigaku is copied only when its flag is set. The Special
        ' amount columns in this schema are not filled here.
        If NBool(dr.Item("TokiHojinzeigakuKbn")) Then
            SetValue(newDr, "TokiHojinzeigaku", dr.Item("TokiHojinzeigaku"))
            SetValue(newDr, "TokiHojinzeigakuKbn", True)
        Else
            SetValue(newDr, "TokiHojinzeigakuKbn", False)
        End If


        ds.Tables("M_HtsB06x08x2017").Rows.Add(newDr)

        Return ds
    End Function

    ''' <summary>
    ''' 第六表(九)
    ''' </summary>
    ''' <param name="originalTable">変換元テーブル</param>
    ''' <returns></returns>
    Private Function ConvertHtsB06x09(ByVal originalTable As DataTable) As DataTable
        ' Removes the two display columns; the rows are kept, and the caller renames the table to
        ' (9).
        ConvertHtsB06x09 = originalTable.Copy

        Dim remove_columns As New RemovedColumnCollection
        With remove_columns
            .Add("KenkyuhiZoukaKoujogendogakuPrintDelLineKbnLeft")                                              '研究開発費の増加額の特別控除額の金額の38％　左側削除線表示区分
            .Add("KenkyuhiZoukaKoujogendogakuPrintDelLineKbnRight")                                             '研究開発費の増加額の特別控除額の金額の38％　右側削除線表示区分
        End With
        RemoveColumns(ConvertHtsB06x09, remove_columns)
    End Function

    ''' <summary>
    ''' Converts the old (10) table, which the caller renames to (12); one new flag column is added
    ''' and set False on every row.
    ''' </summary>
    Private Function ConvertHtsB06x12(ByVal originalTable As DataTable) As DataTable
        ConvertHtsB06x12 = originalTable.Copy

        ConvertHtsB06x12.Columns.Add("ZenkiKijunZanGakuKbn", GetType(Boolean))

        For Each tmpDr As DataRow In ConvertHtsB06x12.Rows
            Call SetValue(tmpDr, "ZenkiKijunZanGakuKbn", False)
        Next
    End Function

    '第六表(十九)
    '列追加・列削除
    Private Function ConvertHtsB06x19(ByVal originalTable As DataTable) As DataTable
        ConvertHtsB06x19 = originalTable.Copy
        ConvertHtsB06x19.Columns.Add("TokiZenjitsuKoyoshasu", GetType(Integer))                             '前期の雇用者数(29年新規)
        ConvertHtsB06x19.Columns.Add("CalcKojoTaishoTokuteiNewKoyoshaSu", GetType(Integer))
        ConvertHtsB06x19.Columns.Add("CalcHiTokuteiNewKoyoshaSuTotal", GetType(Integer))
        ConvertHtsB06x19.Columns.Add("CalcHiTokuteiNewKoyoshaChokaSu", GetType(Integer))
        ConvertHtsB06x19.Columns.Add("CalcZeigakuKojoGendoGakuOver", GetType(Decimal))
        ConvertHtsB06x19.Columns.Add("CalcZeigakuKojoGendoGakuUnder", GetType(Decimal))
        ' The six columns added above start DBNull in every row.
        For Each tmpDr As DataRow In ConvertHtsB06x19.Rows
            Call SetValue(tmpDr, "KijunKoyoshaWariaiKbn", False)
        Next

        ' 列削除
        Dim remove_columns As New RemovedColumnCollection
        With remove_columns
            .Add("NewKoyoshaSu")                                                                    '雇用者の数
            .Add("TokuteiGyomuNewKoyoshaSu")                                                           '特定業務雇用者数
            .Add("MinashiKoyoshaSu")                                                                '見なし雇用者数
            .Add("CalcZeigakuKojoGendoGakuPrintDelLineKbnLeft")                                     '③一定の奨励金等の額　左側削除線表示区分
            .Add("CalcZeigakuKojoGendoGakuPrintDelLineKbnRight")                                    '③一定の奨励金等の額　右側削除線表示区分
        End With
        RemoveColumns(ConvertHtsB06x19, remove_columns)
    End Function

    '第六表(十九)付表
    '列追加・列削除
    Private Function ConvertHtsB06x19f(ByVal originalTable As DataTable) As DataTable
        ' Changes only the schema: twenty-seven Integer columns are added, all DBNull in existing
        ' rows, and three Uchi columns are removed. No row values are set.
        ConvertHtsB06x19f = originalTable.Copy
        ConvertHtsB06x19f.Columns.Add("KijunKoyoDoiKoyoNewKoyoshaSu", GetType(Integer))
        ConvertHtsB06x19f.Columns.Add("KijunKoyoDoiKoyoTokuteiNewKoyoshaSu", GetType(Integer))
        ConvertHtsB06x19f.Columns.Add("KijunKoyoDoiKoyoSashihikiTokiKoyoshaSu", GetType(Integer))
        ConvertHtsB06x19f.Columns.Add("KijunKoyoDoiKoyoSashihikiNewKoyoshaSu", GetType(Integer))
        ConvertHtsB06x19f.Columns.Add("KijunKoyoDoiKoyoSashihikiZenkiKoyoshaSu", GetType(Integer))
        ConvertHtsB06x19f.Columns.Add("KijunKoyoDoiKoyoSashihikiKoreiKoyoshaSu", GetType(Integer))
        ConvertHtsB06x19f.Columns.Add("KijunKoyoDoiKoyoSashihikiKijunKoyoshaSu", GetType(Integer))

        ConvertHtsB06x19f.Columns.Add("KijunKoyoTokuteiNewKoyoshaSuUchi", GetType(Integer))
        ConvertHtsB06x19f.Columns.Add("KijunKoyoTokuteiNewKoyoshaSu", GetType(Integer))
        ConvertHtsB06x19f.Columns.Add("KijunKoyoTokuteiSohoTekiyoTokiKoyoshaSu", GetType(Integer))
        ConvertHtsB06x19f.Columns.Add("KijunKoyoTokuteiSohoTekiyoNewKoyoshaSuUchi", GetType(Integer))
        ConvertHtsB06x19f.Columns.Add("KijunKoyoTokuteiSohoTekiyoNewKoyoshaSu", GetType(Integer))
        ConvertHtsB06x19f.Columns.Add("KijunKoyoTokuteiSohoTekiyoZenkiKoyoshaSu", GetType(Integer))
        ConvertHtsB06x19f.Columns.Add("KijunKoyoTokuteiSohoTekiyoKoreiKoyoshaSu", GetType(Integer))
        ConvertHtsB06x19f.Columns.Add("KijunKoyoTokuteiSohoTekiyoKijunKoyoshaSu", GetType(Integer))
        ConvertHtsB06x19f.Columns.Add("KijunKoyoTokuteiSashihikiTokiKoyoshaSu", GetType(Integer))
        ConvertHtsB06x19f.Columns.Add("KijunKoyoTokuteiSashihikiNewKoyoshaSuUchi", GetType(Integer))
        ConvertHtsB06x19f.Columns.Add("KijunKoyoTokuteiSashihikiNewKoyoshaSu", GetType(Integer))
        ConvertHtsB06x19f.Columns.Add("KijunKoyoTokuteiSashihikiZenkiKoyoshaSu", GetType(Integer))
        ConvertHtsB06x19f.Columns.Add("KijunKoyoTokuteiSashihikiKoreiKoyoshaSu", GetType(Integer))
        ConvertHtsB06x19f.Columns.Add("KijunKoyoTokuteiSashihikiKijunKoyoshaSu", GetType(Integer))

        ConvertHtsB06x19f.Columns.Add("TokuteiNewKoyoshaSu", GetType(Integer))
        ConvertHtsB06x19f.Columns.Add("NewKoyoshaSuTotal", GetType(Integer))
        ConvertHtsB06x19f.Columns.Add("NewKoyoshaSuTotal40Per", GetType(Integer))
        ConvertHtsB06x19f.Columns.Add("HiTokuteiNewKoyoshaSu", GetType(Integer))
        ConvertHtsB06x19f.Columns.Add("HiNewKijunKoyoshaSu", GetType(Integer))
        ConvertHtsB06x19f.Columns.Add("HiTokuteiNewKoyoshaChokaSu", GetType(Integer))

        ' 列削除
        Dim remove_columns As New RemovedColumnCollection
        With remove_columns
            .Add("KijunKoyoTokuteiTokiKoyoshaSuUchi")
            .Add("KijunKoyoTokuteiZenkiKoyoshaSuUchi")
            .Add("KijunKoyoTokuteiKoreiKoyoshaSuUchi")
        End With
        RemoveColumns(ConvertHtsB06x19f, remove_columns)
    End Function

    '第十七表の二(一)
    '27年までは別表十七（二の二）へを出力していたが、28年から行きの変換処理で
    '第六表へ移管するためここの処理は不要
    ' 第十七表の二(一)『第六表(二十三)より』 第十七表の二(二)『第六表(二十三の二)より』
    'は不要ですが変換手続きの簡便のため、そのままにしておく
    Private Function ConvertHtsTokubetsuKojoMeisai(ByVal originalTable As DataTable, ByVal convertConditionData As DataSet) As DataTable
        ConvertHtsTokubetsuKojoMeisai = originalTable.Copy
        ' This snapshot row is needed because the method drops columns such as
        ' Dai12goChokaKoseigakuToki and then adds columns with the same names. The dropped values
        ' can only be read back from the snapshot taken before conversion.
        Dim dr As DataRow = convertConditionData.Tables("M_HtsB06x23x2016").Rows(0)
        Dim HtsBasicInfoData As DataRow = convertConditionData.Tables("M_HtsBasicInfo2016").Rows(0)
        Dim remove_columns As New RemovedColumnCollection

        With remove_columns
            .Add("Dai1go2goKojoKanogakuToki")
            .Add("Dai1go2goChokaKoseigakuToki")
            .Add("Dai8goKojoKanogakuKei")
            .Add("Dai8goChokaKoseigakuKei")
            .Add("Dai9goKojoKanogakuKei")
            .Add("Dai9goChokaKoseigakuKei")
            .Add("Dai11go2KojoKanogakuToki")
            .Add("Dai11go2oChokaKoseigakuToki")
            .Add("Dai12goKojoKanogakuKei")
            .Add("Dai12goChokaKoseigakuKei")
            .Add("Dai12goKojoKanogakuToki")
            .Add("Dai12goChokaKoseigakuToki")
            .Add("Dai13goKojoKanogakuToki")
            .Add("Dai13goChokaKoseigakuToki")
            .Add("Dai14goKojoKanogakuToki")
            .Add("Dai14goKojoKanogakuTokiKbn")                                                 '第14号当期控除額の計算　計　均等
            .Add("Dai14goChokaKoseigakuToki")
            .Add("Dai15goKojoKanogakuKei")
            .Add("Dai15goChokaKoseigakuKei")
        End With
        ' Removal must come before the additions. Names such as Dai12goKojoKanogakuToki,
        ' Dai13goKojoKanogakuToki and Dai14goKojoKanogakuToki are in both lists, and adding one
        ' that is still present would throw DuplicateNameException.
        RemoveColumns(ConvertHtsTokubetsuKojoMeisai, remove_columns)

        ' Every added column starts DBNull. The loop below fills only some of them from the
        ' snapshot, and the rest, such as Dai16goKojoKanogakuKei, stay empty.
        ConvertHtsTokubetsuKojoMeisai.Columns.Add("Dai1goKojoKanogakuToki", GetType(Decimal))                      '第1号小規模事業者等当期控除額の計算　割合適用後　⑩のうち当期で控除される額参照
        ConvertHtsTokubetsuKojoMeisai.Columns.Add("Dai1goChokaKoseigakuToki", GetType(Decimal))                    '第1号小規模事業者等当期控除額の計算　割合適用後　⑪のうち当期で控除される額参照
        ConvertHtsTokubetsuKojoMeisai.Columns.Add("Dai2goKojoKanogakuToki", GetType(Decimal))                      '第2号中小事業者等賃上げ促進税制の計算　減価償却資産　⑫のうち当期で控除される額参照
        ConvertHtsTokubetsuKojoMeisai.Columns.Add("Dai2goChokaKoseigakuToki", GetType(Decimal))                    '第2号中小事業者等賃上げ促進税制の計算　雇用者数の増加に伴う給与等支給額の増加額　⑬のうち当期で控除される額参照
        ConvertHtsTokubetsuKojoMeisai.Columns.Add("Dai9go2KojoKanogakuToki", GetType(Decimal))                     '第9号のロ給与等支給額から控除する金額に係る控除対象所得税額　得されなかった金額　⑦のうち翌期に繰り越す額参照
        ConvertHtsTokubetsuKojoMeisai.Columns.Add("Dai9go2ChokaKoseigakuToki", GetType(Decimal))                   '第9号のロの超過額　⑧のうち翌期に繰り越す額参照
        ConvertHtsTokubetsuKojoMeisai.Columns.Add("Dai12goKojoKanogakuToki", GetType(Decimal))                     '第12号当期控除額の計算　当期中において交付を受けた給付金の額を基礎として計算した金額　⑫参照
        ConvertHtsTokubetsuKojoMeisai.Columns.Add("Dai12goChokaKoseigakuToki", GetType(Decimal))                   '第12号超過額　⑪のうち行超過額参照
        ConvertHtsTokubetsuKojoMeisai.Columns.Add("Dai13goKojoKanogakuKei", GetType(Decimal))                      '第13号給与等の支給額の增加した金額のうち　育児等をしている従業員を雇用している場合　⑮参照
        ConvertHtsTokubetsuKojoMeisai.Columns.Add("Dai13goChokaKoseigakuKei", GetType(Decimal))                    '第13号給与等の支給額の增加した金額のうち　超過額　⑰のうち行超過額参照
        ConvertHtsTokubetsuKojoMeisai.Columns.Add("Dai13goKojoKanogakuToki", GetType(Decimal))                     '第13号給与等の支給額の增加した金額のうち　育児等をしている従業員を雇用している場合　⑮参照
        ConvertHtsTokubetsuKojoMeisai.Columns.Add("Dai13goChokaKoseigakuToki", GetType(Decimal))                   '第13号給与等の支給額の增加した金額のうち　超過額　⑰のうち当期限超過額参照
        ConvertHtsTokubetsuKojoMeisai.Columns.Add("Dai14goKojoKanogakuKei", GetType(Decimal))                      '第14号情報相当債務の増加額　イ 償却額　⑲ 計　行 参照
        ConvertHtsTokubetsuKojoMeisai.Columns.Add("Dai14goChokaKoseigakuKei", GetType(Decimal))                    '第14号情報相当債務の増加額　イ 償却額　⑲ 超過額　⑳ のうち　計　行めり越す額参照
        ConvertHtsTokubetsuKojoMeisai.Columns.Add("Dai14goKojoKanogakuToki", GetType(Decimal))                     '第14号情報相当債務の増加額　イ 償却額　⑲ 当期で控除される額　21 (上段)　均等配分額 行 参照
        ConvertHtsTokubetsuKojoMeisai.Columns.Add("Dai14goChokaKoseigakuToki", GetType(Decimal))                   '第14号情報相当債務の増加額　イ 償却額　⑲ 超過額　⑳ のうち　均等配分額 行　繰り越す額参照
        ConvertHtsTokubetsuKojoMeisai.Columns.Add("Dai15goKojoKanogakuToki", GetType(Decimal))                     '第15号被災代替資産等特別償却額に係る法人税額の特別控除額　イ 被災代替資産等特別償却額　当期で控除される額　⑬ 参照
        ConvertHtsTokubetsuKojoMeisai.Columns.Add("Dai15goChokaKoseigakuToki", GetType(Decimal))                   '第15号被災代替資産等特別償却額に係る法人税額の特別控除額　イ 被災代替資産等特別償却額　⑬ のうち 繰り越す額　参照
        ConvertHtsTokubetsuKojoMeisai.Columns.Add("Dai16goKojoKanogakuKei", GetType(Decimal))                      '第16号沖縄の特定地域における工業用機械等 ⑥から⑧までの計　計の行 参照
        ConvertHtsTokubetsuKojoMeisai.Columns.Add("Dai16goChokaKoseigakuKei", GetType(Decimal))                    '第16号沖縄の特定地域における工業用機械等 ⑨　計の行 参照
        ConvertHtsTokubetsuKojoMeisai.Columns.Add("Before28Dai14goKojoKanogakuToki", GetType(Decimal))             '第14号情報相当債務の増加額　イ 償却額　⑭ 当期で控除される額　15 (上段)　均等配分額 行 参照   該当列行を残さないため
        ConvertHtsTokubetsuKojoMeisai.Columns.Add("Before28Dai14goKojoKanogakuTokiKbn", GetType(Boolean))         '第14号情報相当債務の増加額　イ 償却額　⑭ 当期で控除される額　15 (上段)　均等配分額 行 参照   該当列行を残さないため
        ConvertHtsTokubetsuKojoMeisai.Columns.Add("Before28Dai14goChokaKoseigakuToki", GetType(Decimal))           '第14号情報相当債務の増加額　イ 償却額　⑭ 超過額　16 のうち　均等配分額　行　繰り越す額参照


        ' Old items move to new numbers: 11-2 becomes 12, 12 becomes 13, 13 becomes 15, and old
        ' 14's excess goes to the Before28 column. Example: old Dai11go2oChokaKoseigakuToki 300
        ' and old Dai12goChokaKoseigakuToki 500 become Dai12goChokaKoseigakuToki 300 and
        ' Dai13goChokaKoseigakuToki 500.
        For Each tmpDr As DataRow In ConvertHtsTokubetsuKojoMeisai.Rows
            ' The old combined 1-2 excess goes to item 1 when ShikenKenkyuhiChohyoKbn is "1" and
            ' to item 2 otherwise; the other item gets 0.
            If NStr(HtsBasicInfoData.Item("ShikenKenkyuhiChohyoKbn")).Equals("1") = True Then        '試験研究費特定控除額の調整後の金額を出力する場合
                SetValue(tmpDr, "Dai1goChokaKoseigakuToki", dr.Item("Dai1go2goChokaKoseigakuToki"))
                SetValue(tmpDr, "Dai2goChokaKoseigakuToki", 0D)
            Else
                SetValue(tmpDr, "Dai1goChokaKoseigakuToki", 0D)
                SetValue(tmpDr, "Dai2goChokaKoseigakuToki", dr.Item("Dai1go2goChokaKoseigakuToki"))
            End If
            SetValue(tmpDr, "Dai12goKojoKanogakuToki", dr.Item("Dai11go2KojoKanogakuToki"))                     '改正前の11号-2は12号になる
            SetValue(tmpDr, "Dai12goChokaKoseigakuToki", dr.Item("Dai11go2oChokaKoseigakuToki"))                '改正前の11号-2は12号になる
            SetValue(tmpDr, "Dai13goChokaKoseigakuToki", dr.Item("Dai12goChokaKoseigakuToki"))                  '改正前の12号は13号になる
            SetValue(tmpDr, "Dai15goChokaKoseigakuToki", dr.Item("Dai13goChokaKoseigakuToki"))                  '改正前の13号は15号になる
            SetValue(tmpDr, "Before28Dai14goKojoKanogakuTokiKbn", False)
            SetValue(tmpDr, "Before28Dai14goChokaKoseigakuToki", dr.Item("Dai14goChokaKoseigakuToki"))          '第14号情報相当債務の増加額　イ 償却額　⑭ 超過額　16 のうち　均等配分額　行　繰り越す額参照   該当列行を残さないため
        Next
    End Function

    ''' <summary>
    ''' 第六表(二十三)
    ''' </summary>
    ''' <param name="originalTable">変換元テーブル</param>
    ''' <returns></returns>
    Private Function ConvertHtsChokaKoseigakuMeisaiKei(ByVal originalTable As DataTable) As DataTable
        ConvertHtsChokaKoseigakuMeisaiKei = originalTable.Copy

        ' 29年列追加
        '第13号給与等の支給額の增加した金額のうち　計　行
        '第13号給与等の支給額の增加した金額のうち　計　行
        '第14号情報相当債務の増加額　イ 償却額　⑲ 計　行
        '第14号情報相当債務の増加額　イ 償却額　⑲ 超過額　⑳ のうち　計　行
        '第16号沖縄の特定地域における工業用機械等 ⑥から⑧までの計　計の行
        '第16号沖縄の特定地域における工業用機械等 ⑨　計の行
        ConvertHtsChokaKoseigakuMeisaiKei.Columns.Add("Dai13goKojoKanogakuKei", GetType(Decimal))
        ' The added Kei columns start DBNull in every existing row; nothing in this method writes
        ' them.
        ConvertHtsChokaKoseigakuMeisaiKei.Columns.Add("Dai13goChokaKoseigakuKei", GetType(Decimal))
        ConvertHtsChokaKoseigakuMeisaiKei.Columns.Add("Dai14goKojoKanogakuKei", GetType(Decimal))
        ConvertHtsChokaKoseigakuMeisaiKei.Columns.Add("Dai14goChokaKoseigakuKei", GetType(Decimal))
        ConvertHtsChokaKoseigakuMeisaiKei.Columns.Add("Dai16goKojoKanogakuKei", GetType(Decimal))
        ConvertHtsChokaKoseigakuMeisaiKei.Columns.Add("Dai16goChokaKoseigakuKei", GetType(Decimal))

        ' 列削除
        Dim remove_columns As New RemovedColumnCollection
        ' Unlike the (23) main table, no removed name is added back here, so the order of adding
        ' and removing does not matter in this method.
        With remove_columns
            .Add("Dai8goKojoKanogakuKei")       '22A-22B＋22C計　第8号 28年列削除
            .Add("Dai8goChokaKoseigakuKei")    '22B／22AE　第8号 28年列削除
            .Add("Dai9goKojoKanogakuKei")      '23A-23B＋23C＋23D計　第9号 28年列削除
            .Add("Dai9goChokaKoseigakuKei")    '23B／23A　第9号 28年列削除
            .Add("Dai12goKojoKanogakuKei")      '27A、27EまたはCHAM/27A、27EAまたはCHEM　第12号 28年列削除
            .Add("Dai12goChokaKoseigakuKei")   '27B_29年列追加
            .Add("Dai15goKojoKanogakuKei")      '30A、30EまたはCIAO/30A、30EAまたはCIEO　第15号 28年列削除
            .Add("Dai15goChokaKoseigakuKei")   '30B_29年列追加
        End With
        RemoveColumns(ConvertHtsChokaKoseigakuMeisaiKei, remove_columns)
    End Function

    ''' <summary>
    ''' 第六表(二十三)
    ''' </summary>
    ''' <param name="originalTable">変換元テーブル</param>
    ''' <returns></returns>
    Private Function ConvertHtsChokaKoseigakuMeisaiMeisai(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        ConvertHtsChokaKoseigakuMeisaiMeisai = originalTable.Copy

        ' Example: rows with MeisaiKbn 08, 12, 15 and 14 end up as follows: 08 is removed, 12
        ' becomes 13, 15 becomes 16 and 14 is left alone.
        For i As Integer = ConvertHtsChokaKoseigakuMeisaiMeisai.Rows.Count - 1 To 0 Step -1
            Dim dr As DataRow = ConvertHtsChokaKoseigakuMeisaiMeisai.Rows(i)
            ' Each row's case is checked once, so a row just renumbered to 13 is not remapped. The
            ' renumbering changes MeisaiKbn in place and keeps MeisaiID.
            Select Case NStr(dr.Item("MeisaiKbn"))
                Case "08", "09"       ' 第8号・第9号
                    ConvertHtsChokaKoseigakuMeisaiMeisai.Rows.RemoveAt(i)
                Case "12"       ' 第12号は第13号になる
                    SetValue(dr, "MeisaiKbn", "13")
                Case "15"       ' 第15号は第16号になる
                    SetValue(dr, "MeisaiKbn", "16")
            End Select
        Next
        Dim i2 As Integer = 0
        ' Runs after the loop, so the two new rows are not renumbered. They get MeisaiKbn "14"
        ' with MeisaiID 0 and 1 and carry only the identifiers.
        Do While i2 <= 1
            Dim dr As DataRow = ConvertHtsChokaKoseigakuMeisaiMeisai.NewRow
            SetValue(dr, "JimushoID", userContext.JimushoID)
            SetValue(dr, "NaibuID", userContext.Komonsaki.NaibuID)
            SetValue(dr, "MeisaiKbn", "14")
            SetValue(dr, "MeisaiID", i2)
            Call ConvertHtsChokaKoseigakuMeisaiMeisai.Rows.Add(dr)
            i2 += 1
        Loop
    End Function


    ''' <summary>
    ''' 第十表の六の二
    ''' </summary>
    ''' <param name="originalTable">変換元テーブル</param>
    ''' <returns></returns>
    Private Function ConvertHtsB06x21(ByVal originalTable As DataTable) As DataTable
        ConvertHtsB06x21 = originalTable.Copy
        ' One new flag column, set False on every row.
        ConvertHtsB06x21.Columns.Add("HojinZenkiSashihikiKijunzangakuKbn", GetType(Boolean))
        For Each tmpDr As DataRow In ConvertHtsB06x21.Rows
            Call SetValue(tmpDr, "HojinZenkiSashihikiKijunzangakuKbn", False)
        Next
    End Function


    ''' <summary>
    ''' 第十表の六の四
    ''' </summary>
    ''' <param name="originalTable">変換元テーブル</param>
    ''' <returns></returns>
    Private Function ConvertHtsB06x23(ByVal originalTable As DataTable) As DataTable
        ConvertHtsB06x23 = originalTable.Copy
        ' Eight columns are added. Only HeikinKyuyoShikyuZokaRateKbn is set (False); the seven
        ' amounts start DBNull.
        ConvertHtsB06x23.Columns.Add("HeikinKyuyoShikyuZokagaku", GetType(Decimal))
        ConvertHtsB06x23.Columns.Add("HeikinKyuyoShikyuZokaRate", GetType(Decimal))
        ConvertHtsB06x23.Columns.Add("HeikinKyuyoShikyuZokaRateKbn", GetType(Boolean))
        ConvertHtsB06x23.Columns.Add("HojinKojoKasanKijungaku", GetType(Decimal))
        ConvertHtsB06x23.Columns.Add("HojinChushoIgaiKojoKasangaku", GetType(Decimal))
        ConvertHtsB06x23.Columns.Add("HojinChushoIgaiKojoLimit", GetType(Decimal))
        ConvertHtsB06x23.Columns.Add("HojinChushoKojoKasangaku", GetType(Decimal))
        ConvertHtsB06x23.Columns.Add("HojinChushoKojoLimit", GetType(Decimal))

        For Each tmpDr As DataRow In ConvertHtsB06x23.Rows
            Call SetValue(tmpDr, "HeikinKyuyoShikyuZokaRateKbn", False)
        Next
    End Function

    ''' <summary>
    ''' 第七表(一)
    ''' </summary>
    ''' <param name="originalTable">変換元テーブル</param>
    ''' <returns></returns>
    Private Function ConvertHtsB07x01(ByVal originalTable As DataTable) As DataTable

        ConvertHtsB07x01 = originalTable.Copy

        ' The six new Decimal columns start DBNull; the loop below changes only an existing flag.
        ConvertHtsB07x01.Columns.Add("TokiSaigaiKurimodoshiGaku", GetType(Decimal))
        ConvertHtsB07x01.Columns.Add("KampuSaigaiSonshitsuTanaoroshiGaku", GetType(Decimal))
        ConvertHtsB07x01.Columns.Add("KampuSaigaiSonshitsuKoteiGaku", GetType(Decimal))
        ConvertHtsB07x01.Columns.Add("KampuSaigaiSonshitsuTotal", GetType(Decimal))
        ConvertHtsB07x01.Columns.Add("ChukanSaigaiSonshitsuKurimodoshiTotal", GetType(Decimal))
        ConvertHtsB07x01.Columns.Add("KurimodoshiSaigaiSonshitsuTotal", GetType(Decimal))

        For Each tmpDr As DataRow In ConvertHtsB07x01.Rows
            ' Clears the override flag only when it is set and the selected value is "1". For
            ' example, override True with "2" stays as it is, while override True with "1" becomes
            ' False.
            If NBool(tmpDr.Item("ShotokuKojoGendoWariaiKbnUwagakiKbn")) AndAlso NStr(tmpDr.Item("ShotokuKojoGendoWariaiKbn")).Equals("1") Then
                Call SetValue(tmpDr, "ShotokuKojoGendoWariaiKbnUwagakiKbn", False)

            End If
        Next
    End Function

    ''' <summary>
    ''' 別表十一（一）（二）
    ''' </summary>
    ''' <param name="originalTable">変換元テーブル</param>
    ''' <returns></returns>
    Private Function ConvertHtsB11x01x02(ByVal originalTable As DataTable) As DataTable
        ConvertHtsB11x01x02 = originalTable.Copy

        ' 列削除
        Dim remove_columns As New RemovedColumnCollection
        ' A single column is removed; the rows and all other columns stay as they were.
        With remove_columns
            ' 僻地小売店舗 or 過疎地域医療
            .Add("KaiseiTekiyoKbn")
        End With
        RemoveColumns(ConvertHtsB11x01x02, remove_columns)
    End Function

    ''' <summary>
    ''' 別表六
    ''' </summary>
    ''' <param name="originalTable">変換元テーブル</param>
    ''' <returns></returns>
    Private Function ConvertHtsC06(ByVal originalTable As DataTable, ByVal convertConditionData As DataSet) As DataTable
        ConvertHtsC06 = originalTable.Copy
        ' Rows of the 2016 office info snapshot are matched against each row by JimushoID and by
        ' the prefecture prefix of ShichosonCode.
        Dim jigyoshoInfo As DataTable = convertConditionData.Tables("M_HtsJigyoshoInfo2016")                    '事業所情報

        ' 28年...
        ConvertHtsC06.Columns.Add("HojinZeiwariRitsuKbn", GetType(Boolean))
        ConvertHtsC06.Columns.Add("KintowariNenGakuKbn", GetType(Boolean))                  '_年額_ NewKintowariNenGaku

        '東京都は特別法人8.4%とする
        ConvertHtsC06.Columns.Add("TokyoSpecialKazeiRitsuKbn", GetType(Boolean))
        '東京都は特別5%、市町村11.4%とする
        ConvertHtsC06.Columns.Add("TokyoshichosonlKazeiRitsuKbn", GetType(Boolean))
        '所得割軽減時　所得400万円以下　均等割額は不均一の実額を表示する
        ConvertHtsC06.Columns.Add("Shotokuwari400UnderZeiRitsuKbn", GetType(Boolean))
        '所得割軽減時　所得800万円以下　均等割額は不均一の実額を表示する
        ConvertHtsC06.Columns.Add("Shotokuwari800UnderZeiRitsuKbn", GetType(Boolean))
        '所得割軽減時　所得800万円超　割合適用前、割合適用後をOFFにする
        ConvertHtsC06.Columns.Add("Shotokuwari800OverZeiRitsuKbn", GetType(Boolean))
        '所得割軽減時　適用税率を表示する非表示にする
        ConvertHtsC06.Columns.Add("ShotokuwariKeigenZeiRitsuKbn", GetType(Boolean))
        '不均一な課税税率が適用される場合　表示する
        ConvertHtsC06.Columns.Add("FukakachiZeiRitsuKbn", GetType(Boolean))
        'absortの法人税率資本金額参照処理で削除
        ConvertHtsC06.Columns.Add("ShihonZeiRitsuKbn", GetType(Boolean))
        '第六表(十六)内訳書
        ConvertHtsC06.Columns.Add("BunkatsuKijunJigyoZei", GetType(Decimal))
        ConvertHtsC06.Columns.Add("BunkatsuKijunHojinzeiwari", GetType(Decimal))
        ConvertHtsC06.Columns.Add("BunkatsuKijunTokubetsuku", GetType(Decimal))
        ConvertHtsC06.Columns.Add("BunkatsuKijunShichoson", GetType(Decimal))
        ' Working totals for the current row. Each is assigned in the branch that writes it, so
        ' nothing carries over from the previous row.
        Dim jimushoInfoDatarow() As DataRow = Nothing                                                         '該当事業所
        Dim BunkatsuKijunKingaku As Decimal = Nothing                                                         '該当数
        Dim BunkatsuKijunKingaku2() As DataRow = Nothing
        Dim BunkatsuKijunKingaku3() As DataRow = Nothing
        Dim JuminzeiJigyoshoSu3 As Decimal = 0
        Dim BunkatsuKijunKingaku5 As Decimal = 0
        Dim BunkatsuKijunKingaku6 As Decimal = 0

        ' Ten display flags default to False. The four BunkatsuKijun columns are then worked out
        ' from the matching office rows.
        For Each tmpDr As DataRow In ConvertHtsC06.Rows
            SetValue(tmpDr, "HojinZeiwariRitsuKbn", False)
            SetValue(tmpDr, "KintowariNenGakuKbn", False)                                                '★年額 該当列を残さないため
            SetValue(tmpDr, "TokyoSpecialKazeiRitsuKbn", False)
            SetValue(tmpDr, "TokyoshichosonlKazeiRitsuKbn", False)
            SetValue(tmpDr, "Shotokuwari400UnderZeiRitsuKbn", False)
            SetValue(tmpDr, "Shotokuwari800UnderZeiRitsuKbn", False)
            SetValue(tmpDr, "Shotokuwari800OverZeiRitsuKbn", False)
            SetValue(tmpDr, "ShotokuwariKeigenZeiRitsuKbn", False)
            SetValue(tmpDr, "FukakachiZeiRitsuKbn", False)
            SetValue(tmpDr, "ShihonZeiRitsuKbn", False)

            '第六表(十六)内訳書
            jimushoInfoDatarow = (From dr In jigyoshoInfo _
                                  Where dr.Field(Of String)("JimushoID") = NStr(tmpDr("JimushoID")) AndAlso _
                                  Left(NStr(dr("ShichosonCode")), 2) = NStr(tmpDr("TodofukenCode")) _
                                  Select dr).ToArray
            If jimushoInfoDatarow.Length <> 0 Then
                ' Example: two matching offices with Jigyozei 3 and Jigyoshosu 2, and with
                ' Jigyozei 1 and Jigyoshosu 1, give BunkatsuKijunJigyoZei 7. Their Juminzei values
                ' are summed separately, and no match gives 0 for both.
                BunkatsuKijunKingaku = (From dr In jimushoInfoDatarow
                                        Select NDec(dr("Jigyozei")) + NDec(dr("Jigyoshosu"))).Sum
                JuminzeiJigyoshoSu3 = (From dr In jimushoInfoDatarow
                                Select NDec(dr("Juminzei"))).Sum
            Else
                BunkatsuKijunKingaku = 0
                JuminzeiJigyoshoSu3 = 0
            End If

            SetValue(tmpDr, "BunkatsuKijunJigyoZei", BunkatsuKijunKingaku)                                                                    '該当事業所
            If Not NStr(tmpDr("TodofukenCode")).Equals("13") Then                                                                             '該当道府県が東京都以外
                SetValue(tmpDr, "BunkatsuKijunHojinzeiwari", JuminzeiJigyoshoSu3)
                SetValue(tmpDr, "BunkatsuKijunTokubetsuku", 0D)
                SetValue(tmpDr, "BunkatsuKijunShichoson", 0D)
            Else
                ' For "13", BunkatsuKijunHojinzeiwari is 0, and the Juminzei total is split by the
                ' first three characters of ShichosonCode instead of using the prefecture sum.
                SetValue(tmpDr, "BunkatsuKijunHojinzeiwari", 0D)
                '特別区
                BunkatsuKijunKingaku2 = (From dr In jigyoshoInfo _
                                         Where dr.Field(Of String)("JimushoID") = NStr(tmpDr("JimushoID")) AndAlso _
                                         Left(NStr(dr("ShichosonCode")), 3) = "131" _
                                         Select dr).ToArray
                ' Only offices whose prefix is exactly "131" feed BunkatsuKijunTokubetsuku; with
                ' none it is 0.
                If BunkatsuKijunKingaku2.Length <> 0 Then
                    BunkatsuKijunKingaku5 = (From dr In BunkatsuKijunKingaku2
                                             Select NDec(dr("Juminzei"))).Sum
                Else
                    BunkatsuKijunKingaku5 = 0
                End If
                SetValue(tmpDr, "BunkatsuKijunTokubetsuku", BunkatsuKijunKingaku5)                                                                    '特別区
                '市町村
                BunkatsuKijunKingaku3 = (From dr In jigyoshoInfo _
                                         Where dr.Field(Of String)("JimushoID") = NStr(tmpDr("JimushoID")) AndAlso _
                                         "131" < Left(NStr(dr("ShichosonCode")), 3) AndAlso _
                                         Left(NStr(dr("ShichosonCode")), 3) < "140" _
                                         Select dr).ToArray
                ' Prefixes strictly between "131" and "140" by string comparison count here, so
                ' "132" to "139" are included while "131" and "140" and above are not. For example
                ' "13201" counts and "14100" does not.
                If BunkatsuKijunKingaku3.Length <> 0 Then
                    BunkatsuKijunKingaku6 = (From dr In BunkatsuKijunKingaku3
                                             Select NDec(dr("Juminzei"))).Sum
                Else
                    BunkatsuKijunKingaku6 = 0
                End If
                SetValue(tmpDr, "BunkatsuKijunShichoson", BunkatsuKijunKingaku6)                                                                    '市町村
            End If

            ' Same one-time name fill as ConvertHtsB010Common, but writing KanyoZeirishiName under
            ' its own Kbn flag.
            If NBool(convertConditionData.Tables("M_CmmJimushoInfo").Rows(0).Item("ZeirishiHoujinKbn")) = True AndAlso NBool(tmpDr("HtsJimushoNameKbn")) = False Then    '本社設定
                Call SetValue(tmpDr, "HtsJimushoName", NStr(convertConditionData.Tables("M_CmmJimushoInfo").Rows(0).Item("JimushoName")))
            End If
            If NBool(tmpDr("KanyoZeirishiNameKbn")) = False Then
                Call SetValue(tmpDr, "KanyoZeirishiName", NStr(convertConditionData.Tables("M_CmmKomonsakiInfo").Rows(0).Item("KanyoZeirishi")))
            End If
            Call SetValue(tmpDr, "HtsJimushoNameKbn", True)
            Call SetValue(tmpDr, "KanyoZeirishiNameKbn", True)
        Next
    End Function

    ''' <summary>
    ''' 別表六(一の四) -> 別表六(一の二)
    ''' </summary>
    ''' <param name="originalTable">変換元テーブル</param>
    ''' <returns></returns>
    Private Function ConvertHtsC06x04x03(ByVal originalTable As DataTable) As DataTable
        ConvertHtsC06x04x03 = originalTable.Copy

        ' Twenty flags are added and each set False per row; nothing else changes.
        ConvertHtsC06x04x03.Columns.Add("SpecialShuOverNengakuKbn", GetType(Boolean))
        ConvertHtsC06x04x03.Columns.Add("SpecialShuOverCalcUpKbn", GetType(Boolean))
        ConvertHtsC06x04x03.Columns.Add("SpecialShuOverCalcDownKbn", GetType(Boolean))
        ConvertHtsC06x04x03.Columns.Add("SpecialShuUnderNengakuKbn", GetType(Boolean))
        ConvertHtsC06x04x03.Columns.Add("SpecialShuUnderCalcUpKbn", GetType(Boolean))
        ConvertHtsC06x04x03.Columns.Add("SpecialShuUnderCalcDownKbn", GetType(Boolean))
        ConvertHtsC06x04x03.Columns.Add("SpecialJuOverNengakuKbn", GetType(Boolean))
        ConvertHtsC06x04x03.Columns.Add("SpecialJuOverCalcUpKbn", GetType(Boolean))
        ConvertHtsC06x04x03.Columns.Add("SpecialJuOverCalcDownKbn", GetType(Boolean))
        ConvertHtsC06x04x03.Columns.Add("SpecialJuUnderNengakuKbn", GetType(Boolean))
        ConvertHtsC06x04x03.Columns.Add("SpecialJuUnderCalcUpKbn", GetType(Boolean))
        ConvertHtsC06x04x03.Columns.Add("SpecialJuUnderCalcDownKbn", GetType(Boolean))
        ConvertHtsC06x04x03.Columns.Add("OtherDofukenNengakuKbn", GetType(Boolean))
        ConvertHtsC06x04x03.Columns.Add("OtherDofukenCalcKbn", GetType(Boolean))
        ConvertHtsC06x04x03.Columns.Add("OtherSpecialOverNengakuKbn", GetType(Boolean))
        ConvertHtsC06x04x03.Columns.Add("OtherSpecialOverCalcUpKbn", GetType(Boolean))
        ConvertHtsC06x04x03.Columns.Add("OtherSpecialOverCalcDownKbn", GetType(Boolean))
        ConvertHtsC06x04x03.Columns.Add("OtherSpecialUnderNengakuKbn", GetType(Boolean))
        ConvertHtsC06x04x03.Columns.Add("OtherSpecialUnderCalcUpKbn", GetType(Boolean))
        ConvertHtsC06x04x03.Columns.Add("OtherSpecialUnderCalcDownKbn", GetType(Boolean))

        For Each tmpDr As DataRow In ConvertHtsC06x04x03.Rows
            Call SetValue(tmpDr, "SpecialShuOverNengakuKbn", False)
            Call SetValue(tmpDr, "SpecialShuOverCalcUpKbn", False)
            Call SetValue(tmpDr, "SpecialShuOverCalcDownKbn", False)
            Call SetValue(tmpDr, "SpecialShuUnderNengakuKbn", False)
            Call SetValue(tmpDr, "SpecialShuUnderCalcUpKbn", False)
            Call SetValue(tmpDr, "SpecialShuUnderCalcDownKbn", False)
            Call SetValue(tmpDr, "SpecialJuOverNengakuKbn", False)
            Call SetValue(tmpDr, "SpecialJuOverCalcUpKbn", False)
            Call SetValue(tmpDr, "SpecialJuOverCalcDownKbn", False)
            Call SetValue(tmpDr, "SpecialJuUnderNengakuKbn", False)
            Call SetValue(tmpDr, "SpecialJuUnderCalcUpKbn", False)
            Call SetValue(tmpDr, "SpecialJuUnderCalcDownKbn", False)
            Call SetValue(tmpDr, "OtherDofukenNengakuKbn", False)
            Call SetValue(tmpDr, "OtherDofukenCalcKbn", False)
            Call SetValue(tmpDr, "OtherSpecialOverNengakuKbn", False)
            Call SetValue(tmpDr, "OtherSpecialOverCalcUpKbn", False)
            Call SetValue(tmpDr, "OtherSpecialOverCalcDownKbn", False)
            Call SetValue(tmpDr, "OtherSpecialUnderNengakuKbn", False)
            Call SetValue(tmpDr, "OtherSpecialUnderCalcUpKbn", False)
            Call SetValue(tmpDr, "OtherSpecialUnderCalcDownKbn", False)
        Next
    End Function

    ''' <summary>
    ''' 別表六(一の四) -> 別表六(一の二)
    ''' HTSに該当テーブルなし
    ''' </summary>
    ''' <param name="originalTable">変換元テーブル</param>
    ''' <returns></returns>
    Private Function ConvertHtsY06x04x03(ByVal originalTable As DataTable) As DataTable
        ' Same column additions and False defaults as ConvertHtsC06x04x03, applied to the Y table.
        ConvertHtsY06x04x03 = originalTable.Copy

        ConvertHtsY06x04x03.Columns.Add("SpecialShuOverNengakuKbn", GetType(Boolean))
        ConvertHtsY06x04x03.Columns.Add("SpecialShuOverCalcUpKbn", GetType(Boolean))
        ConvertHtsY06x04x03.Columns.Add("SpecialShuOverCalcDownKbn", GetType(Boolean))
        ConvertHtsY06x04x03.Columns.Add("SpecialShuUnderNengakuKbn", GetType(Boolean))
        ConvertHtsY06x04x03.Columns.Add("SpecialShuUnderCalcUpKbn", GetType(Boolean))
        ConvertHtsY06x04x03.Columns.Add("SpecialShuUnderCalcDownKbn", GetType(Boolean))
        ConvertHtsY06x04x03.Columns.Add("SpecialJuOverNengakuKbn", GetType(Boolean))
        ConvertHtsY06x04x03.Columns.Add("SpecialJuOverCalcUpKbn", GetType(Boolean))
        ConvertHtsY06x04x03.Columns.Add("SpecialJuOverCalcDownKbn", GetType(Boolean))
        ConvertHtsY06x04x03.Columns.Add("SpecialJuUnderNengakuKbn", GetType(Boolean))
        ConvertHtsY06x04x03.Columns.Add("SpecialJuUnderCalcUpKbn", GetType(Boolean))
        ConvertHtsY06x04x03.Columns.Add("SpecialJuUnderCalcDownKbn", GetType(Boolean))
        ConvertHtsY06x04x03.Columns.Add("OtherDofukenNengakuKbn", GetType(Boolean))
        ConvertHtsY06x04x03.Columns.Add("OtherDofukenCalcKbn", GetType(Boolean))
        ConvertHtsY06x04x03.Columns.Add("OtherSpecialOverNengakuKbn", GetType(Boolean))
        ConvertHtsY06x04x03.Columns.Add("OtherSpecialOverCalcUpKbn", GetType(Boolean))
        ConvertHtsY06x04x03.Columns.Add("OtherSpecialOverCalcDownKbn", GetType(Boolean))
        ConvertHtsY06x04x03.Columns.Add("OtherSpecialUnderNengakuKbn", GetType(Boolean))
        ConvertHtsY06x04x03.Columns.Add("OtherSpecialUnderCalcUpKbn", GetType(Boolean))
        ConvertHtsY06x04x03.Columns.Add("OtherSpecialUnderCalcDownKbn", GetType(Boolean))

        For Each tmpDr As DataRow In ConvertHtsY06x04x03.Rows
            Call SetValue(tmpDr, "SpecialShuOverNengakuKbn", False)
            Call SetValue(tmpDr, "SpecialShuOverCalcUpKbn", False)
            Call SetValue(tmpDr, "SpecialShuOverCalcDownKbn", False)
            Call SetValue(tmpDr, "SpecialShuUnderNengakuKbn", False)
            Call SetValue(tmpDr, "SpecialShuUnderCalcUpKbn", False)
            Call SetValue(tmpDr, "SpecialShuUnderCalcDownKbn", False)
            Call SetValue(tmpDr, "SpecialJuOverNengakuKbn", False)
            Call SetValue(tmpDr, "SpecialJuOverCalcUpKbn", False)
            Call SetValue(tmpDr, "SpecialJuOverCalcDownKbn", False)
            Call SetValue(tmpDr, "SpecialJuUnderNengakuKbn", False)
            Call SetValue(tmpDr, "SpecialJuUnderCalcUpKbn", False)
            Call SetValue(tmpDr, "SpecialJuUnderCalcDownKbn", False)
            Call SetValue(tmpDr, "OtherDofukenNengakuKbn", False)
            Call SetValue(tmpDr, "OtherDofukenCalcKbn", False)
            Call SetValue(tmpDr, "OtherSpecialOverNengakuKbn", False)
            Call SetValue(tmpDr, "OtherSpecialOverCalcUpKbn", False)
            Call SetValue(tmpDr, "OtherSpecialOverCalcDownKbn", False)
            Call SetValue(tmpDr, "OtherSpecialUnderNengakuKbn", False)
            Call SetValue(tmpDr, "OtherSpecialUnderCalcUpKbn", False)
            Call SetValue(tmpDr, "OtherSpecialUnderCalcDownKbn", False)
        Next
    End Function

    ''' <summary>
    ''' 別表七(一)
    ''' </summary>
    ''' <param name="originalTable">変換元テーブル</param>
    ''' <returns></returns>
    Private Function ConvertHtsY07(ByVal originalTable As DataTable, ByVal convertConditionData As DataSet) As DataTable
        ConvertHtsY07 = originalTable.Copy
        ConvertHtsY07.Columns.Add("TominzeiKintowariCalcKbn", GetType(String))

        ' Same one-time name fill as the other form converters; TominzeiKintowariCalcKbn is
        ' written for every row.
        For Each tmpDr As DataRow In ConvertHtsY07.Rows
            If NBool(convertConditionData.Tables("M_CmmJimushoInfo").Rows(0).Item("ZeirishiHoujinKbn")) = True AndAlso NBool(tmpDr("HtsJimushoNameKbn")) = False Then    '本社設定
                Call SetValue(tmpDr, "HtsJimushoName", NStr(convertConditionData.Tables("M_CmmJimushoInfo").Rows(0).Item("JimushoName")))
            End If
            If NBool(tmpDr("KanyoZeirishiNameKbn")) = False Then
                Call SetValue(tmpDr, "KanyoZeirishiName", NStr(convertConditionData.Tables("M_CmmKomonsakiInfo").Rows(0).Item("KanyoZeirishi")))
            End If

            '税率計算表示
            Call SetValue(tmpDr, "TominzeiKintowariCalcKbn", False)
            Call SetValue(tmpDr, "HtsJimushoNameKbn", True)
            Call SetValue(tmpDr, "KanyoZeirishiNameKbn", True)
        Next
    End Function


    ''' <summary>
    ''' 別表二十明細書
    ''' </summary>
    ''' <param name="originalTable">変換元テーブル</param>
    ''' <returns></returns>
    Private Function ConvertHtsC20Meisai(ByVal originalTable As DataTable, ByVal convertConditionData As DataSet) As DataTable
        ConvertHtsC20Meisai = originalTable.Copy
        ' May be empty, and the loop then treats every detail row as a target.
        Dim fukinitsuTaishoInfo As DataTable = convertConditionData.Tables("M_HtsFukinitsuTaishoInfo")

        ConvertHtsC20Meisai.Columns.Add("KazeiStandardHojinZeiritsuKbn", GetType(Boolean))            'その他の事業年度の所得金額又は欠損金額②
        ConvertHtsC20Meisai.Columns.Add("KazeiStandardHojinZeiritsuMultiKbn", GetType(String))        'その他の事業年度の所得金額又は欠損金額②
        ConvertHtsC20Meisai.Columns.Add("KintoGakuKbn", GetType(Boolean))                             '均等額（年額用）
        Dim FukinitsuTaishoInfofindFlg As Boolean = False
        For Each tmpDr As DataRow In ConvertHtsC20Meisai.Rows

            '不均一対象の法人が明細情報に１つもない場合
            If fukinitsuTaishoInfo.Rows.Count = 0 Then
                FukinitsuTaishoInfofindFlg = True
            Else
                ' FirstOrDefault takes FukinitsuTaishoKbn from the first row matching both
                ' JimushoID and ShikuchosonCode. With no match it yields False, the Boolean
                ' default. The flag is worked out again for each row.
                FukinitsuTaishoInfofindFlg = (From dr In fukinitsuTaishoInfo _
                       Where dr.Field(Of String)("JimushoID") = NStr(tmpDr.Item("JimushoID")) _
                       AndAlso NStr(dr("ShikuchosonCode")) = NStr(tmpDr.Item("ShikuchosonCode")) _
                       Select NBool(dr("FukinitsuTaishoKbn"))).FirstOrDefault

            End If

            ' Example: with the lookup filled and a matching row flagged True, a row with
            ' KazeiStandardHojinZeiritsu 0 still gets False, while 12,000 gets True. With the
            ' lookup empty, any non-zero amount gets True.
            If NDec(tmpDr.Item("KazeiStandardHojinZeiritsu")) = 0 Then            'その他の事業年度の所得金額又は欠損金額—課税標準額㉟
                Call SetValue(tmpDr, "KazeiStandardHojinZeiritsuKbn", False)
            ElseIf FukinitsuTaishoInfofindFlg = True Then
                Call SetValue(tmpDr, "KazeiStandardHojinZeiritsuKbn", True)
            Else
                Call SetValue(tmpDr, "KazeiStandardHojinZeiritsuKbn", False)
            End If

            ' The same three-way rule is applied to KazeiStandardHojinZeiritsuMulti.
            If NDec(tmpDr.Item("KazeiStandardHojinZeiritsuMulti")) = 0 Then            'その他の事業年度の所得金額又は欠損金額—課税標準額㉟
                Call SetValue(tmpDr, "KazeiStandardHojinZeiritsuMultiKbn", False)
            ElseIf FukinitsuTaishoInfofindFlg = True Then
                Call SetValue(tmpDr, "KazeiStandardHojinZeiritsuMultiKbn", True)
            Else
                Call SetValue(tmpDr, "KazeiStandardHojinZeiritsuMultiKbn", False)
            End If


            If NBool(convertConditionData.Tables("M_CmmJimushoInfo").Rows(0).Item("ZeirishiHoujinKbn")) = True AndAlso NBool(tmpDr("HtsJimushoNameKbn")) = False Then     '本社設定
                Call SetValue(tmpDr, "HtsJimushoName", NStr(convertConditionData.Tables("M_CmmJimushoInfo").Rows(0).Item("JimushoName")))
            End If
            If NBool(tmpDr("KanyoZeirishiNameKbn")) = False Then
                Call SetValue(tmpDr, "KanyoZeirishiName", NStr(convertConditionData.Tables("M_CmmKomonsakiInfo").Rows(0).Item("KanyoZeirishi")))
            End If
            ' KintoGakuKbn defaults to False, then both name flags are set True so the name fill
            ' above happens only once.
            Call SetValue(tmpDr, "KintoGakuKbn", False)
            Call SetValue(tmpDr, "HtsJimushoNameKbn", True)
            Call SetValue(tmpDr, "KanyoZeirishiNameKbn", True)
        Next

    End Function

    ''' <summary>
    ''' 別表二十事業所明細書
    ''' </summary>
    ''' <param name="originalTable">変換元テーブル</param>
    ''' <returns></returns>
    Private Function ConvertHtsC20JigyoshoMeisai(ByVal originalTable As DataTable) As DataTable
        ConvertHtsC20JigyoshoMeisai = originalTable.Copy
        ' One new column is added and set False per row; nothing else changes.
        ConvertHtsC20JigyoshoMeisai.Columns.Add("KintowariGakuKbn", GetType(String))
        For Each tmpDr As DataRow In ConvertHtsC20JigyoshoMeisai.Rows
            Call SetValue(tmpDr, "KintowariGakuKbn", False)
        Next
    End Function

    ''' <summary>
    ''' 別表二十(一)
    ''' </summary>
    ''' <param name="originalTable">変換元テーブル</param>
    ''' <returns></returns>
    Private Function ConvertHtsC20x03(ByVal originalTable As DataTable, ByVal convertConditionData As DataSet) As DataTable
        ConvertHtsC20x03 = originalTable.Copy
        ' Same name fill and flag pattern as ConvertHtsY07, with KintoWarigakuKingakuKbn as the
        ' added default.
        ConvertHtsC20x03.Columns.Add("KintoWarigakuKingakuKbn", GetType(String))

        For Each tmpDr As DataRow In ConvertHtsC20x03.Rows
            If NBool(convertConditionData.Tables("M_CmmJimushoInfo").Rows(0).Item("ZeirishiHoujinKbn")) = True AndAlso NBool(tmpDr("HtsJimushoNameKbn")) = False Then    '本社設定
                Call SetValue(tmpDr, "HtsJimushoName", NStr(convertConditionData.Tables("M_CmmJimushoInfo").Rows(0).Item("JimushoName")))
            End If
            If NBool(tmpDr("KanyoZeirishiNameKbn")) = False Then
                Call SetValue(tmpDr, "KanyoZeirishiName", NStr(convertConditionData.Tables("M_CmmKomonsakiInfo").Rows(0).Item("KanyoZeirishi")))
            End If

            Call SetValue(tmpDr, "KintoWarigakuKingakuKbn", False)
            Call SetValue(tmpDr, "HtsJimushoNameKbn", True)                                                                   '第一表事業所名の非表示
            Call SetValue(tmpDr, "KanyoZeirishiNameKbn", True)                                                            '課税標準計算表
        Next
    End Function

    ''' <summary>
    ''' 別表二十(一の三)
    ''' </summary>
    ''' <param name="originalTable">変換元テーブル</param>
    ''' <returns></returns>
    Private Function ConvertHtsC20x03xMeisai(ByVal originalTable As DataTable) As DataTable
        ConvertHtsC20x03xMeisai = originalTable.Copy
        ' Same single-column default as the office detail table.
        ConvertHtsC20x03xMeisai.Columns.Add("KintowariGakuKbn", GetType(String))
        For Each tmpDr As DataRow In ConvertHtsC20x03xMeisai.Rows
            Call SetValue(tmpDr, "KintowariGakuKbn", False)
        Next
    End Function

    ''' <summary>
    ''' 納付一覧表明細
    ''' </summary>
    ''' <param name="originalTable">変換元テーブル</param>
    ''' <returns></returns>
    Private Function ConvertHtsNoufuListMeisai(ByVal originalTable As DataTable) As DataTable
        ConvertHtsNoufuListMeisai = originalTable.Copy
        '後発控除・割合地方税欄を追加した際の28年改正後の行に対する対応

        For Each tmpDr As DataRow In ConvertHtsNoufuListMeisai.Rows

            '納付一覧表の追加部分に旧金額の移し変えが発生しないよう改正後の追加列の金額項目をNULLに変換する
            Select Case NStr(tmpDr("MeisaiID"))
                ' Rows are picked by MeisaiID compared as text, so only rows whose NStr form is
                ' "17" or "18" change. Their amounts become DBNull and their display flags False;
                ' other rows stay as they are.
                Case "17", "18"
                    Call SetValue(tmpDr, "Nenzei", DBNull.Value)                                        '年税額金額
                    Call SetValue(tmpDr, "YoteichukanNofu", DBNull.Value)                               '予定中間納付額金額
                    Call SetValue(tmpDr, "YoteichukanNofuKbn", False)                                   '予定中間納付額の非表示区分
                    Call SetValue(tmpDr, "ShinkokuNofuUp", DBNull.Value)                                '確定申告で納付する（⑰ - ⑱)＞0の時の金額
                    Call SetValue(tmpDr, "ShinkokuNofuDown", DBNull.Value)                              '確定申告で納付する（⑰ - ⑱)≦0の時の金額
                    Call SetValue(tmpDr, "ShinkokuNofuDownKbn", False)                                  '確定申告で納付する（⑰ - ⑱)≦0の時の非表示区分
                    Call SetValue(tmpDr, "MikomiNofu", DBNull.Value)                                    '確定申告時に見込納付する金額
                    Call SetValue(tmpDr, "SashihikiNofuUp", DBNull.Value)                               '差引納付額の絶対値の金額（納付額の時）
                    Call SetValue(tmpDr, "SashihikiNofuUpKbn", False)                                   '差引納付額の絶対値の区分（納付額の時）
                    Call SetValue(tmpDr, "SashihikiNofuDown", DBNull.Value)                             '差引納付額の絶対値の金額（納付額ではない時）
                    Call SetValue(tmpDr, "SashihikiNofuDownKbn", False)                                 '差引納付額の絶対値の非表示区分（納付額ではない時）
                    Call SetValue(tmpDr, "RaikiyoteiNofu", DBNull.Value)                                '翌期へ予定納付する金額
                    Call SetValue(tmpDr, "RaikiyoteiNofuKbn", False)                                    '翌期へ予定納付する金額の非表示区分
            End Select
        Next
    End Function



#End Region

End Class

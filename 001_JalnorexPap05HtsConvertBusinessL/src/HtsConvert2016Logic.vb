' Converts a client's tax-form dataset from the 2015 table layout to the 2016 layout by working on
' copies of the source DataTables. ConvertTables first brings older data up to the latest 2015
' state. It then adds, drops or fills columns table by table and renames each table to its 2016
' name. Last, it builds the new per-office detail tables from the renamed office table. AddTables
' appends fixed-shape tables with starter rows, and RemoveTables drops two 2016 names. A second
' stage (MatchTablesFrom1To2, then ConvertFrom1To2 and ConvertTablesFrom1To2) reshapes data
' already in 2016 form, rebuilds the B06x02 tables from the B06x05x02 tables and rewrites the tax
' rates; MenuConvertController and Convert2 both lead into it. Many steps read Rows(0) of the
' header tables copied into a scratch DataSet, so those tables need at least one row.
Imports System.Text
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Strings
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Library
Imports System.Data.SqlClient

''' <summary>2016年基準データ変換処理</summary>
<ClassVersionAttribute("11.4.13")> _
Public Class HtsConvert2016Logic
    Inherits HtsConvertBase


    ''' <summary>
    ''' Marker that RequireConvert compares UpdateVersion against, and that
    ''' ConvertHtsBasicInfoFrom1To2 writes into every M_HtsBasicInfo2016 row. Once the second stage
    ''' has run, RequireConvert returns False for that data, and MenuConvertController passes it
    ''' through without converting it again.
    ''' </summary>
    Private Const ConvertedVersion As String = "20160901"

    ''' <summary>
    ''' Passed to the inherited IsRevisionCheck in MenuConvertController. A False result there skips
    ''' conversion whatever the stored version marker says.
    ''' </summary>
    Private Const Revision As String = "28.1.0"

    ''' <summary>普通法人区分</summary>
    Private Const HojinKbnFutsu As String = "0"
    ''' <summary>公益法人等区分</summary>
    Private Const HojinKbnKoeki As String = "1"

    ''' <summary>清算区分(清算)</summary>
    Private Const SeisanKbnSeisan As String = "2"

#Region "公開 プロパティ"

    ''' <summary>データ変換元となる年度</summary>
    Friend Overrides ReadOnly Property CurrentVersion() As Integer
        Get
            ' Also passed as the last argument to HtsConvert2015Logic.Convert when ConvertTables
            ' first upgrades out-of-date 2015 data.
            Return 2015
        End Get
    End Property

    ''' <summary>データ変換先となる年度</summary>
    Friend Overrides ReadOnly Property NextVersion() As Integer
        Get
            ' Paired with CurrentVersion; nothing in this class reads it directly.
            Return 2016
        End Get
    End Property

#End Region

#Region "Publicメソッド"

    ''' <summary>基準テーブル変換処理</summary>
    ''' <param name="userContext">ユーザー作業領域</param>
    ''' <param name="convertKbn">変換区分</param>
    ''' <param name="originalData">変換元データ</param>
    ''' <param name="updateVersion">バージョン</param>
    ''' <param name="connection"></param>
    ''' <param name="transaction"></param>
    Public Function MenuConvertController(ByVal userContext As UserContextData, _
                                         ByVal convertKbn As Boolean, _
                                         ByVal originalData As DataSet, _
                                         ByVal updateVersion As String, _
                                         ByVal connection As SqlConnection, _
                                         ByVal transaction As SqlTransaction) As DataSet
        ' updateFlg records whether ConvertFrom1To2 ran, which decides if ConvertFlg is set;
        ' revisionCkFlg keeps the inherited revision check result.
        Dim updateFlg, revisionCkFlg As Boolean
        ' The function name doubles as the result variable. It starts as an empty DataSet and is
        ' then replaced either by the converted set or by the caller's own originalData.
        MenuConvertController = Nothing
        updateFlg = False
        MenuConvertController = New DataSet

        '書式改正チェック
        revisionCkFlg = Me.IsRevisionCheck(userContext, Revision)

        ' Conversion runs only when both checks pass: the revision check, and RequireConvert
        ' seeing an UpdateVersion other than ConvertedVersion. Example: an updateVersion equal to
        ' ConvertedVersion makes RequireConvert False, so the Else branch hands back originalData
        ' untouched.
        If revisionCkFlg AndAlso Me.RequireConvert(updateVersion) Then
            ' Goes straight to the second-stage conversion. That stage expects originalData to
            ' hold the 2016-named tables, among them M_HtsBasicInfo2016, M_HtsB010Common2016 and
            ' the three M_HtsB06x05x02 tables, and its result is a new DataSet, not originalData.
            MenuConvertController = Me.ConvertFrom1To2(userContext, _
                                                       convertKbn, _
                                                       originalData, _
                                                       connection, _
                                                       transaction)
            'データを変換したらtrueにする。
            updateFlg = True
        Else
            ' Here the very DataSet object the caller passed is returned, and no ConvertFlg is set
            ' on it.
            MenuConvertController = originalData
        End If

        '【変換対象】データを変換した場合
        If updateFlg Then
            'M_HtsBasicInfo2016のConvertFlgを立てる
            Me.UpdateConvertFlg(userContext, convertKbn, MenuConvertController, connection, transaction)
        End If
        ' The caller gets either a new DataSet whose M_HtsBasicInfo2016 rows all carry ConvertFlg
        ' True, or its own input.
        Return MenuConvertController
    End Function

    ''' <summary>基準テーブル変換処理を行う必要がある場合True</summary>
    ''' <param name="updateVersion">バージョン</param>
    Public Function RequireConvert(ByVal updateVersion As String) As Boolean
        ' String.Equals is an exact, case-sensitive comparison, and calling it on a Nothing
        ' updateVersion throws NullReferenceException instead of returning True. Example: a value
        ' that differs only by trailing spaces from ConvertedVersion still counts as needing
        ' conversion.
        Return Not updateVersion.Equals(ConvertedVersion)
    End Function

#End Region

#Region "Privateメソッド"
#Region "Override"
    ''' <summary>各テーブル変換処理をする</summary>
    ''' <param name="userContext">ユーザー作業領域</param>
    ''' <param name="convertKbn">変換区分</param>
    ''' <param name="convertedData">変換先データ</param>
    ''' <param name="originalData">変換元データ</param>
    ''' <param name="connection"></param>
    ''' <param name="transaction"></param>
    Protected Overrides Sub ConvertTables(ByVal userContext As UserContextData, _
                                            ByVal convertKbn As Boolean, _
                                            ByVal convertedData As DataSet, _
                                            ByVal originalData As DataSet, _
                                            ByVal connection As SqlConnection, _
                                            ByVal transaction As SqlTransaction)

        ' convertTable holds the one output table built for each source table in the loop below.
        Dim convertTable As DataTable
        ' Scratch set of copied header tables plus client info. Several per-table converters read
        ' Rows(0) of its tables, so each merged table needs at least one row.
        Dim convertConditionData As DataSet

        '変換元データが最新の2015年版でなければ、先に2015年版へ変換する。
        If Not NullReplace.NStr(originalData.Tables("M_HtsBasicInfo2015").Rows(0)("UpdateVersion")).Equals("20150901") Then
            ' When the M_HtsBasicInfo2015 UpdateVersion is not the latest 2015 marker, the data is
            ' first run through the 2015 converter. originalData is rebound to that result, so
            ' every later step here reads the upgraded set; the caller's own reference is
            ' unaffected because the parameter is ByVal. Reading Rows(0) needs BasicInfo to have a
            ' row.
            Dim convertLogic As New HtsConvert2015Logic
            ' The connection and transaction are handed on unchanged, so the preliminary
            ' conversion works in the same transaction context as this call.
            originalData = convertLogic.Convert(userContext, originalData, convertKbn, connection, transaction, CurrentVersion)
        End If

        '基準テーブル変換用のデータソースを用意する
        convertConditionData = New DataSet

        '申告先情報を取得する
        Dim dac As New HtsConvertDac
        ' Client information is read through the caller's connection and transaction. Only its
        ' M_CmmKomonsakiInfo table is used here, as the source of Shihonkin for the capital test
        ' in the C06 rate setters.
        Dim komonsakiDataSet As DataSet = dac.GetKomonsakiInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, connection, transaction, 0)

        '変換対象のJigyoshoInfotableをデータソースに追加する
        convertConditionData.Merge(originalData.Tables("M_HtsJigyoshoInfo2015").Copy())

        '変換対象のBasicinfotableをデータソースに追加する
        convertConditionData.Merge(originalData.Tables("M_HtsBasicInfo2015").Copy)

        'B_010Commonをデータソースに追加する
        convertConditionData.Merge(originalData.Tables("M_HtsB010Common2015").Copy)

        'B06x07tableをデータソースに追加する
        convertConditionData.Merge(originalData.Tables("M_HtsB06x07x2015").Copy)

        'B06x18tableをデータソースに追加する
        convertConditionData.Merge(originalData.Tables("M_HtsB06x18x2015").Copy)

        ' These copies are taken before any table is converted. Converters that need another
        ' table's values therefore read the untouched 2015 rows, including columns the loop later
        ' drops from the converted copies: B06x06 reads B06x07, B06x16f reads B06x18,
        ' ChihoBasicInfo reads the office table, and C06 reads BasicInfo, B010Common and client
        ' info.
        convertConditionData.Merge(komonsakiDataSet.Tables("M_CmmKomonsakiInfo").Copy)

        ' Each source table gives at most one output table. Unlisted tables are copied as they
        ' are, and the tables in the skip case are left out of the result entirely.
        For Each originalTable As DataTable In originalData.Tables
            ' Every Case below assigns convertTable except the skip case, which leaves the loop
            ' body before the variable is used.
            convertTable = Nothing

            ' The dispatch passes userContext only to converters whose defaults depend on the
            ' client's fiscal-year start or IDs, and convertConditionData only to those that read
            ' other tables.
            Select Case originalTable.TableName
                Case "M_HtsBasicInfo2015"
                    convertTable = ConvertHtsBasicInfo(userContext, originalTable)
                Case "M_HtsB010Common2015"
                    convertTable = ConvertHtsB010Common(originalTable)
                Case "M_HtsB01x01x2015"
                    convertTable = ConvertHtsB01x01(userContext, originalTable)
                Case "M_HtsB03x01x2015"
                    convertTable = ConvertHtsB03x01(originalTable)
                Case "M_HtsB06x01KambenMeisai2015"
                    convertTable = ConvertHtsB06x01KambenMeisai(originalTable)
                Case "M_HtsB06x02x02x2015"
                    convertTable = ConvertHtsB06x02x02(originalTable)
                Case "M_HtsB06x03x2015"
                    convertTable = ConvertHtsB06x03(originalTable)
                Case "M_HtsB06x03fx01x2015"
                    convertTable = ConvertHtsB06x03fx01(originalTable)
                Case "M_HtsB06x06x2015"
                    ' B06x06 takes three values from the first row of the 2015 B06x07 copy. That
                    ' table is itself never copied to the output; see the skip case below.
                    convertTable = ConvertHtsB06x06(originalTable, convertConditionData)
                Case "M_HtsB06x12x2015"
                    ' Source M_HtsB06x12x2015 is handled by the B06x10 method, matching its
                    ' renamed target M_HtsB06x10x2016 set further down.
                    convertTable = ConvertHtsB06x10(originalTable)
                Case "M_HtsB06x18x2015"
                    ' The same number shift continues: the 2015 B06x18 tables go to the B06x16
                    ' methods, B06x20 to B06x18, B06x21 to B06x19 and B06x25 to B06x23. The rename
                    ' Select below gives each the matching 2016 name.
                    convertTable = ConvertHtsB06x16(originalTable)
                Case "M_HtsB06x18f2015"
                    convertTable = ConvertHtsB06x16f(originalTable, convertConditionData)
                Case "M_HtsB06x20x2015"
                    convertTable = ConvertHtsB06x18(originalTable)
                Case "M_HtsB06x21x2015"
                    convertTable = ConvertHtsB06x19(originalTable)
                Case "M_HtsB06x25x2015"
                    convertTable = ConvertHtsB06x23(originalTable)
                Case "M_HtsB06x25f2015"
                    convertTable = ConvertHtsB06x23f(originalTable)
                Case "M_HtsB06x25fMeisai2015"
                    convertTable = ConvertHtsB06x23fMeisai(originalTable)
                Case "M_HtsB07x01x2015"
                    convertTable = ConvertHtsB07x01(originalTable)
                Case "M_HtsB07x03x2015"
                    convertTable = ConvertHtsB07x03(originalTable)
                Case "M_HtsB08x01x2015"
                    convertTable = ConvertHtsB08x01(originalTable)
                Case "M_HtsB11x01x2015"
                    convertTable = ConvertHtsB11x01(originalTable)
                Case "M_HtsB11x01Meisai2015"
                    convertTable = ConvertHtsB11x01Meisai(originalTable)
                Case "M_HtsB11x01x02x2015"
                    convertTable = ConvertHtsB11x01x02(originalTable)
                Case "M_HtsChihoBasicInfo2015"
                    ' ChihoBasicInfo needs the office table copy for its Juminzei sum over codes
                    ' that start with 13.
                    convertTable = ConvertHtsChihoBasicInfo(originalTable, convertConditionData)
                Case "M_HtsC06x2015"
                    ' C06 and C06x14 need the fiscal-year start from userContext, and HojinKbn,
                    ' SeisanHojinKbn and both capital amounts from the condition set.
                    convertTable = ConvertHtsC06(userContext, originalTable, convertConditionData)
                Case "M_HtsC06x14x2015"
                    convertTable = ConvertHtsC06x14(userContext, originalTable, convertConditionData)
                Case "M_HtsY07x2015"
                    convertTable = ConvertHtsY07(originalTable)
                Case "M_HtsC20Meisai2015"
                    convertTable = ConvertHtsC20Meisai(originalTable)
                Case "M_HtsC20x03x2015"
                    convertTable = ConvertHtsC20x03(originalTable)
                Case "M_HtsFukkoB01x2015"
                    convertTable = ConvertHtsFukkoB01(originalTable)
                ' None of these source tables reaches convertedData. For four of them (B06x07x,
                ' B06x08x, B06x18Meisai and B06x19x), the 2016 name with the same number is
                ' produced by renaming another table below; for example, M_HtsB06x09x2015 becomes
                ' M_HtsB06x07x2016. DataSet.Tables.Add rejects a second table with an existing
                ' name.
                Case "M_HtsB06x07x2015", "M_HtsB06x08x2015", "M_HtsB06x18Meisai2015", "M_HtsB06x19x2015",
                     "M_HtsB06x21Meisai2015", "M_HtsB10x07x2015", "M_HtsB10x07Meisai2015"
                    'これらのテーブルは変換してはいけない
                    Continue For
                Case Else
                    ' Tables without a dedicated converter keep all their rows and columns; only
                    ' their name changes below.
                    convertTable = originalTable.Copy()
            End Select

            ' ReplaceVersion is inherited. Its result is the name that is kept unless the Select
            ' below overrides it for tables whose form number changes between the two years.
            convertTable.TableName = Me.ReplaceVersion(originalTable.TableName)

            ' Overrides the name for tables whose number shifts; for example, M_HtsB06x12x2015
            ' becomes M_HtsB06x10x2016 instead of a B06x12 name. Later steps, here and in the
            ' second stage, look tables up by these exact 2016 names, such as M_HtsB06x05x02x2016
            ' and M_HtsJigyoshoInfo2016, so changing an entry here means changing those lookups
            ' too.
            Select Case originalTable.TableName
                Case "M_HtsB06x02x2015" : convertTable.TableName = "M_HtsB06x05x02x2016"
                Case "M_HtsB06x02KasanMeisai2015" : convertTable.TableName = "M_HtsB06x05x02KasanMeisai2016"
                Case "M_HtsB06x02GenzanMeisai2015" : convertTable.TableName = "M_HtsB06x05x02GenzanMeisai2016"
                Case "M_HtsB06x08Meisai2015" : convertTable.TableName = "M_HtsB06x06Meisai2016"
                Case "M_HtsB06x09x2015" : convertTable.TableName = "M_HtsB06x07x2016"
                Case "M_HtsB06x10x2015" : convertTable.TableName = "M_HtsB06x08x2016"
                Case "M_HtsB06x10xUriageMeisai2015" : convertTable.TableName = "M_HtsB06x08xUriageMeisai2016"
                Case "M_HtsB06x10xShikenMeisai2015" : convertTable.TableName = "M_HtsB06x08xShikenMeisai2016"
                Case "M_HtsB06x12x2015" : convertTable.TableName = "M_HtsB06x10x2016"
                Case "M_HtsB06x12Meisai2015" : convertTable.TableName = "M_HtsB06x10Meisai2016"
                Case "M_HtsB06x18x2015" : convertTable.TableName = "M_HtsB06x16x2016"
                Case "M_HtsB06x18f2015" : convertTable.TableName = "M_HtsB06x16f2016"
                Case "M_HtsB06x20x2015" : convertTable.TableName = "M_HtsB06x18x2016"
                Case "M_HtsB06x20Meisai2015" : convertTable.TableName = "M_HtsB06x18Meisai2016"
                Case "M_HtsB06x21x2015" : convertTable.TableName = "M_HtsB06x19x2016"
                Case "M_HtsB06x22x2015" : convertTable.TableName = "M_HtsB06x20x2016"
                Case "M_HtsB06x22Meisai2015" : convertTable.TableName = "M_HtsB06x20Meisai2016"
                Case "M_HtsB06x25x2015" : convertTable.TableName = "M_HtsB06x23x2016"
                Case "M_HtsB06x25f2015" : convertTable.TableName = "M_HtsB06x23f2016"
                Case "M_HtsB06x25fMeisai2015" : convertTable.TableName = "M_HtsB06x23fMeisai2016"
                Case "M_HtsB14x04x2015" : convertTable.TableName = "M_HtsB14x05x2016"
                Case "M_HtsB14x04Meisai2015" : convertTable.TableName = "M_HtsB14x05Meisai2016"
                Case "M_HtsB14x07x2015" : convertTable.TableName = "M_HtsB14x08x2016"
            End Select

            ' Tables.Add throws DuplicateNameException if convertedData already holds a table with
            ' this name, so every name produced above has to be unique across the whole loop.
            convertedData.Tables.Add(convertTable)
        Next

        'HtsC07x02データセットの作成と変換処理
        convertedData = Me.Convert2HtsC07x02(userContext, convertedData)

        'HtsC07x02Sono1Meisaiの追加
        convertedData = Me.ConvertHtsC07x02Sono1Meisai(userContext, convertedData)

        'HtsC07x02Sono2Meisaiの追加
        convertedData = Me.ConvertHtsC07x02Sono2Meisai(userContext, convertedData)

        'HtsC07x02x02Meisaiの追加
        convertedData = Me.ConvertHtsC07x02x02Meisai(userContext, convertedData)

        'HtsC20x04Meisaiの追加
        convertedData = Me.ConvertHtsC20x04Meisai(userContext, convertedData)

        'HtsC20x04x02Meisaiの追加
        convertedData = Me.ConvertHtsC20x04x02Meisai(userContext, convertedData)
    End Sub

    ''' <summary>各テーブルを追加する</summary>
    ''' <param name="userContext">ユーザー作業領域</param>
    ''' <param name="convertKbn">変換区分</param>
    ''' <param name="convertedData">変換先データ</param>
    ''' <param name="connection"></param>
    ''' <param name="transaction"></param>
    Protected Overrides Sub AddTables(ByVal userContext As UserContextData, _
                                            ByVal convertKbn As Boolean, _
                                            ByVal convertedData As DataSet, _
                                            ByVal connection As SqlConnection, _
                                            ByVal transaction As SqlTransaction)

        ' Each builder returns a new table with fixed starter rows keyed by the client's JimushoID
        ' and NaibuID: six rows with MeisaiID 0 to 5 for C07x02Meisai and C07x02x01Meisai, and a
        ' single row for each of the other three.
        convertedData.Tables.Add(Me.ConvertHtsC07x02Meisai(userContext))
        convertedData.Tables.Add(Me.ConvertHtsC07x02x01(userContext))
        convertedData.Tables.Add(Me.ConvertHtsC07x02x01Meisai(userContext))
        ' C07x02x02 starts with HoseigoJugyoshaSuCalcRitsu 3.2, the multiplier named in its
        ' TokyoSpecialZeiritsu column label.
        convertedData.Tables.Add(Me.ConvertHtsC07x02x02(userContext))
        ' C20x04x02 starts with HoseigoJugyoshaSuCalcRitsu 9.7, the multiplier named in its own
        ' TokyoSpecialZeiritsu column label.
        convertedData.Tables.Add(Me.ConvertHtsC20x04x02(userContext))
    End Sub

    ''' <summary>各テーブルを削除する</summary>
    ''' <param name="userContext">ユーザー作業領域</param>
    ''' <param name="convertKbn">変換区分</param>
    ''' <param name="convertedData">変換先データ</param>
    ''' <param name="connection"></param>
    ''' <param name="transaction"></param>
    Protected Overrides Sub RemoveTables(ByVal userContext As UserContextData, _
                                            ByVal convertKbn As Boolean, _
                                            ByVal convertedData As DataSet, _
                                            ByVal connection As SqlConnection, _
                                           ByVal transaction As SqlTransaction)

        ' DataTableCollection.Remove(String) throws ArgumentException when no table has that name,
        ' so both tables must be in convertedData when this runs.
        convertedData.Tables.Remove("M_HtsB06x17x2016")
        convertedData.Tables.Remove("M_HtsB06x19Meisai2016")

    End Sub

    ''' <summary>変換処理②</summary>
    ''' <param name="userContext">ユーザー作業領域</param>
    ''' <param name="originalData">変換元データ</param>
    ''' <param name="convertKbn">変換区分</param>
    ''' <param name="connection"></param>
    ''' <param name="transaction"></param>
    ''' <param name="oldVerUpdateFlg">旧バージョンの編集フラグ</param>
    Protected Overrides Function Convert2(ByVal userContext As UserContextData, _
                                          ByVal originalData As DataSet, _
                                          ByVal convertKbn As Boolean, _
                                          ByVal connection As SqlClient.SqlConnection, _
                                          ByVal transaction As SqlClient.SqlTransaction, _
                                          ByVal oldVerUpdateFlg As Boolean) As DataSet
        ' Holds either the caller's set as it is, or a reshaped copy made by MatchTablesFrom1To2.
        Dim updateOriginalData As DataSet
        ' 変換元データ、B06X02の存在確認
        If oldVerUpdateFlg AndAlso Not IsNothing(originalData.Tables("M_HtsB06x02x2016")) Then
            ' Data marked as edited by the old version that already contains M_HtsB06x02x2016 is
            ' treated as already matched to the second-stage layout and goes straight to
            ' ConvertFrom1To2.
            updateOriginalData = originalData
        Else
            ' Otherwise the tables are copied with the second-stage column changes, and the three
            ' empty B06x02 tables are appended for ConvertTablesFrom1To2 to fill.
            updateOriginalData = MatchTablesFrom1To2(userContext, convertKbn, originalData, connection, transaction)
        End If

        ' ConvertFrom1To2 builds a new DataSet from table copies, so the returned set shares no
        ' tables with originalData.
        Return ConvertFrom1To2(userContext, convertKbn, updateOriginalData, connection, transaction)
    End Function
#End Region

#Region "個別変換処理"

    'HtsBasicInfo
    Private Function ConvertHtsBasicInfo(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        'データ自体の書き換え

        'テーブルコピーでデータテーブルを作成する
        ConvertHtsBasicInfo = originalTable.Copy

        'データテーブルの行分イテレータする
        For Each row As DataRow In ConvertHtsBasicInfo.Rows
            'バージョン更新
            SetValue(row, "UpdateVersion", "20160601")

            '本決算事業年度開始日が平成28年4月1日以後の場合
            If #4/1/2016# <= userContext.Komonsaki.FromJigyoNendo Then
                ' Only clients whose fiscal year starts on or after the literal boundary date get
                ' JigyoZeiritsuHenkoFlg2 reset to False; earlier starts keep the stored value. The
                ' UpdateVersion written just above is an intermediate marker, not
                ' ConvertedVersion; ConvertHtsBasicInfoFrom1To2 replaces it in the second stage.
                SetValue(row, "JigyoZeiritsuHenkoFlg2", False) '事業税率変更区分2
            End If

        Next row

        'データ列の削除
        Dim removedColumns As New HtsConvertBase.RemovedColumnCollection

        ' The four trial-research-cost columns are dropped after the row loop, and this method
        ' carries their values nowhere else.
        removedColumns.Add("ShikenKenkyuhiTonen") '[今期]試験研究費
        removedColumns.Add("ShikenKenkyuhiZennen") '[前期]試験研究費
        removedColumns.Add("ZenJigyonedoTsukisu") '前期の月数
        removedColumns.Add("KaiteiKenkyuhiZennen") '改訂研究費（前期分）

        ' RemoveColumns is inherited and gets the whole list at once; it runs after the row loop,
        ' which never touches these columns.
        RemoveColumns(ConvertHtsBasicInfo, removedColumns)
    End Function


    'HtsB010Common
    Private Function ConvertHtsB010Common(ByVal originalTable As DataTable) As DataTable
        'データ自体は書き換わらない

        'テーブルコピーでデータテーブルを作成する
        ConvertHtsB010Common = originalTable.Copy

        'データ列の追加
        ConvertHtsB010Common.Columns.Add("HtsJimushoName", GetType(String)) 'HTS事務所名
        ' HtsJimushoName is added empty; only its display flag gets a value in the loop below.
        ConvertHtsB010Common.Columns.Add("HtsJimushoNameKbn", GetType(Boolean)) 'HTS事務所名表示区分

        'データ設定
        For Each row As DataRow In ConvertHtsB010Common.Rows
            ' Every existing row gets the display flag True; a table with no rows simply gains the
            ' two columns.
            SetValue(row, "HtsJimushoNameKbn", True) 'HTS事務所名表示区分
        Next row

        Return ConvertHtsB010Common
    End Function

    'HtsB01x01
    Private Function ConvertHtsB01x01(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        'データ自体の書き換え

        'テーブルコピーでデータテーブルを作成する
        ConvertHtsB01x01 = originalTable.Copy

        'データテーブルの行分イテレータする
        For Each row As DataRow In ConvertHtsB01x01.Rows
            '事業年度開始日に応じてデフォルトを変更する
            Select Case userContext.Komonsaki.FromJigyoNendo
                ' The fiscal-year start picks the rate written to both columns of every row. The
                ' ranges are inclusive, so a start exactly on a window's first or last day belongs
                ' to that window. Example: a start inside the first window writes 23.9 to
                ' ChushoOverRate and OtherHojinRate.
                Case #4/1/2015# To #3/31/2016#
                    SetValue(row, "ChushoOverRate", 23.9D) '　　　中小法人のうち資本金1億円超え
                    SetValue(row, "OtherHojinRate", 23.9D) ' 　　　その他の法人
                Case #4/1/2016# To #3/31/2018#
                    SetValue(row, "ChushoOverRate", 23.4D) '　　　中小法人のうち資本金1億円超え
                    SetValue(row, "OtherHojinRate", 23.4D) ' 　　　その他の法人
                ' The last case is open-ended, so any start on or after its date, however late,
                ' gets 23.2.
                Case Is >= #4/1/2018#
                    SetValue(row, "ChushoOverRate", 23.2D) '　　　中小法人のうち資本金1億円超え
                    SetValue(row, "OtherHojinRate", 23.2D) ' 　　　その他の法人
                ' Starts before the first window keep whatever rates the 2015 rows held.
                Case Else
                    'デフォルトとして何もしない
            End Select
        Next row

        Return ConvertHtsB01x01
    End Function

    '(前年度参考)事業所所在地の変更用変換
    Private Function ConvertHtsB03x01(ByVal originalTable As DataTable) As DataTable
        'データ変換

        'テーブルコピーでデータテーブルを作成する
        ConvertHtsB03x01 = originalTable.Copy

        '各列の追加
        ConvertHtsB03x01.Columns.Add("TokuteiKifukinKojoGaku", GetType(Decimal)) '特定寄付金控除額
        ' All five added Decimal columns stay DBNull in every row. Although there is no Return
        ' statement, VB returns the copy assigned to the function name.
        ConvertHtsB03x01.Columns.Add("ChoseiChihoZeiKojoGaku", GetType(Decimal)) '調整地方税控除額
        ConvertHtsB03x01.Columns.Add("JuminzeiKojoGaku", GetType(Decimal)) '住民税控除額
        ConvertHtsB03x01.Columns.Add("SashihikiTokiJuminzei", GetType(Decimal)) '差引当期法人住民税
        ConvertHtsB03x01.Columns.Add("ShotokuKokusaiSenryakuSonEkiSannyuGaku", GetType(Decimal)) '所得国際戦略総合特区内事務所等の所得金額

    End Function

    'B06x01
    Private Function ConvertHtsB06x01KambenMeisai(ByVal originalTable As DataTable) As DataTable
        'データ自体の書き換え

        'テーブルコピーでデータテーブルを作成する
        ConvertHtsB06x01KambenMeisai = originalTable.Copy

        '保存する必要のない行を削除する
        Dim deleteRows() As DataRow
        ' whereStr builds a DataTable.Select filter matching rows whose six fields are all NULL,
        ' empty or zero; only such fully blank rows are deleted.
        Dim whereStr As New StringBuilder

        ' The conditions are joined with AND, so a single non-empty field keeps the row. Example:
        ' ShunyuKin 1 with everything else blank does not match, and the row survives.
        With whereStr
            '名称
            .Append("(MeigaraName IS NULL OR MeigaraName = '') AND ")
            '収入金額
            .Append("(ShunyuKin IS NULL OR ShunyuKin = 0) AND ")
            '課税所得金額
            .Append("(KazeiShotokuZei IS NULL OR KazeiShotokuZei = 0) AND ")
            '期末保有株式数
            .Append("(KimatsuGamponSu IS NULL OR KimatsuGamponSu = 0) AND ")
            '期首保有株式数
            .Append("(KishuGamponSu IS NULL OR KishuGamponSu = 0) AND ")
            '復興特例所得金額
            .Append("(FukkoShotokuZei IS NULL OR FukkoShotokuZei = 0)")
        End With

        '保存する必要のない行を抽出する
        deleteRows = ConvertHtsB06x01KambenMeisai.Select(whereStr.ToString)

        '保存する必要のない行を削除する
        If 0 < deleteRows.Length Then
            ' Select returns a separate array, so removing its rows from the table one by one does
            ' not disturb this loop.
            For i As Integer = 0 To deleteRows.Length - 1
                ConvertHtsB06x01KambenMeisai.Rows.Remove(deleteRows(i))
            Next i
        End If

        '明細IDの振り直し
        Dim btvw As DataView = ConvertHtsB06x01KambenMeisai.DefaultView

        ' MeisaiID is renumbered from 0 within each MeisaiKbn group, in ascending order of the old
        ' IDs. Example: MeisaiKbn '0' rows left with IDs 0, 2 and 5 become 0, 1 and 2. Rows whose
        ' MeisaiKbn is neither '0' nor '1' keep their IDs.
        With btvw
            .Sort = "MeisaiID ASC"
            .RowFilter = "MeisaiKbn = '0'" '配当等,有価証券譲渡収入,保有株式数
            If 0 < .Count Then
                For i As Integer = 0 To .Count - 1
                    .Item(i)("MeisaiID") = i
                Next
            End If

            ' Changing RowFilter re-evaluates the same view, so the second group is numbered from
            ' 0 on its own.
            .RowFilter = "MeisaiKbn = '1'" 'みなし配当
            If 0 < .Count Then
                For i As Integer = 0 To .Count - 1
                    .Item(i)("MeisaiID") = i
                Next
            End If
        End With

        Return ConvertHtsB06x01KambenMeisai

    End Function

    'B06x02x02
    Private Function ConvertHtsB06x02x02(ByVal originalTable As DataTable) As DataTable
        'データ自体は書き換わらない

        'テーブルコピーでデータテーブルを作成する
        ConvertHtsB06x02x02 = originalTable.Copy

        'データ列の追加
        ConvertHtsB06x02x02.Columns.Add("NofuKojoForeignHojinZeiKbn", GetType(Boolean)) '納付控除外国法人税区分
        ' Both new flags are set to False for every copied row in the loop below.
        ConvertHtsB06x02x02.Columns.Add("MinashiKojoForeignHojinZeiKbn", GetType(Boolean)) 'みなし控除外国法人税区分

        'データ設定
        For Each row As DataRow In ConvertHtsB06x02x02.Rows
            SetValue(row, "NofuKojoForeignHojinZeiKbn", False) '納付控除外国法人税区分
            SetValue(row, "MinashiKojoForeignHojinZeiKbn", False) 'みなし控除外国法人税区分
        Next row

        Return ConvertHtsB06x02x02
    End Function

    'B06x03
    Private Function ConvertHtsB06x03(ByVal originalTable As DataTable) As DataTable
        'データ自体の書き換え

        'テーブルコピーでデータテーブルを作成する
        ConvertHtsB06x03 = originalTable.Copy


        'データ列の追加
        ConvertHtsB06x03.Columns.Add("KojoGendogakuHojinzeiKbn", GetType(Boolean)) '控除限度額法人税区分
        ' The two new flags start False in every row; the two Soto columns removed below are not
        ' carried into them.
        ConvertHtsB06x03.Columns.Add("KojoGendogakuChihoHojinzeiKbn", GetType(Boolean)) '控除限度額地方法人税区分  

        'データ初期化
        For Each row As DataRow In ConvertHtsB06x03.Rows
            SetValue(row, "KojoGendogakuHojinzeiKbn", False) '控除限度額法人税区分
            SetValue(row, "KojoGendogakuChihoHojinzeiKbn", False) '控除限度額地方法人税区分  
        Next row

        '項目の削除
        Dim removedColumns As New HtsConvertBase.RemovedColumnCollection
        ' Values in the dropped outer-entry columns are discarded; nothing in this method moves
        ' them elsewhere.
        removedColumns.Add("KojoGendogakuHojinzeiSoto") '控除限度額法人税（外書）
        removedColumns.Add("KojoGendogakuTotalSoto") '控除限度額合計（外書）

        RemoveColumns(ConvertHtsB06x03, removedColumns)
    End Function

    'B06x03fx01
    Private Function ConvertHtsB06x03fx01(ByVal originalTable As DataTable) As DataTable
        'データ自体の書き換え

        'テーブルコピーでデータテーブルを作成する
        ConvertHtsB06x03fx01 = originalTable.Copy

        'データ列の追加
        ConvertHtsB06x03fx01.Columns.Add("HojinzeiKojoGendogakuKbn", GetType(Boolean)) '法人税の控除限度額の計算方法

        'データ初期化
        For Each row As DataRow In ConvertHtsB06x03fx01.Rows
            ' With no Return statement, VB returns the value assigned to the function name, which
            ' here is the modified copy.
            SetValue(row, "HojinzeiKojoGendogakuKbn", False) '法人税の控除限度額の計算方法
        Next row

    End Function


    'HtsB06x06
    Private Function ConvertHtsB06x06(ByVal originalTable As DataTable, ByVal convertConditionData As DataSet) As DataTable
        'データ自体の書き換え


        'テーブルコピーでデータテーブルを作成する
        ConvertHtsB06x06 = originalTable.Copy
        ' Reads the first row of the 2015 B06x07 copy in the condition set. An empty B06x07 table
        ' makes Rows(0) throw, so this converter needs that table to have a row. The same row
        ' feeds every B06x06 row.
        Dim b06x07Row As DataRow = convertConditionData.Tables("M_HtsB06x07x2015").Rows(0)

        'データ列の追加
        ConvertHtsB06x06.Columns.Add("ChushoKigyoKojoGendoGaku", GetType(Decimal)) '中小企業者等の特別税額控除限度額
        ' All thirteen added Decimal columns stay DBNull; nothing here derives them from the
        ' columns removed below.
        ConvertHtsB06x06.Columns.Add("SogakuTokiKojoGaku", GetType(Decimal)) '総額当期控除額
        ConvertHtsB06x06.Columns.Add("SpecialKojoTaishoSpecialShikenKenkyuhiGaku", GetType(Decimal)) '試験研究費
        ConvertHtsB06x06.Columns.Add("SashihikiSpecialShikenKenkyuhiGaku", GetType(Decimal)) '比較試験研究費
        ConvertHtsB06x06.Columns.Add("KojoRateSpecialShikenKenkyuhiGaku", GetType(Decimal)) '控除率
        ConvertHtsB06x06.Columns.Add("SpecialKenkyuGakuGendoGaku", GetType(Decimal)) '控除限度額
        ConvertHtsB06x06.Columns.Add("SpecialTokiZeigakuKijunGaku", GetType(Decimal)) '当期税額基準額
        ConvertHtsB06x06.Columns.Add("SpecialTokiKojoKanoGaku", GetType(Decimal)) '当期控除可能額
        ConvertHtsB06x06.Columns.Add("SpecialHojinzeiChokaKoseiGaku", GetType(Decimal)) '法人税額超過構成額
        ConvertHtsB06x06.Columns.Add("SpecialTokiKojoGaku", GetType(Decimal)) '当期控除額
        ConvertHtsB06x06.Columns.Add("HojinZeiGakuSpecialKojoGaku", GetType(Decimal)) '繰越控除前の法人税額
        ConvertHtsB06x06.Columns.Add("SpecialShikenKenkyuhiGakuTotal", GetType(Decimal)) '試験研究費（計）
        ConvertHtsB06x06.Columns.Add("SpecialShikenKenkyuhiGakuDai1GoTotal", GetType(Decimal)) '試験研究費の額の一部

        'データ初期化
        For Each row As DataRow In ConvertHtsB06x06.Rows
            '帳票表示区分が「1」の場合は変換しない
            If Not NullReplace.NStr(convertConditionData.Tables("M_HtsBasicInfo2015").Rows(0)("ShikenKenkyuhiChohyoKbn")).Equals("1") Then
                ' When the BasicInfo ShikenKenkyuhiChohyoKbn is anything other than '1', three
                ' B06x07 values overwrite this row's columns; with '1', the copied B06x06 values
                ' stay. These three target columns must already exist in the 2015 table, since
                ' none of them is added here.
                SetValue(row, "KojoTaishoTokubetsuShikenKenkyuhiGaku", b06x07Row("KojoTaishoTokubetsuShikenKenkyuhiGaku")) '控除対象特別試験研究費
                SetValue(row, "TokiHojinzeigaku", b06x07Row("TokiHojinzei")) '当期法人税額から控除する金額
                SetValue(row, "TokiHojinzeigakuKbn", b06x07Row("TokiHojinzeiKbn")) '当期法人税額から控除する金額
            End If
        Next row

        '項目の削除
        Dim removedColumns As New HtsConvertBase.RemovedColumnCollection
        ' Removal happens after the loop and applies only to this table's own columns; the B06x07
        ' values read above come from the separate condition copy.
        removedColumns.Add("SogakuPrintDelLineKbnLeft") '削除線表示区分
        removedColumns.Add("SogakuPrintDelLineKbnRight") '削除線表示区分

        removedColumns.Add("TokiSpecialKojogaku") '当期控除額（合計額）
        removedColumns.Add("SpecialKenkyuRate") '控除率
        removedColumns.Add("SpecialKenkyuzeiGendogaku") '試験研究費の額に係る控除限度額
        removedColumns.Add("TokiZeigakuKijunZangaku") '当期税額基準超過額
        removedColumns.Add("TokubetsuKojoKanogaku") '繰越控除対象額
        removedColumns.Add("TokubetsuChokaKoseigaku") '当期税額基準超過額
        removedColumns.Add("TokiTokubetsukoujogaku") '当期控除額（特別）
        removedColumns.Add("SashihikiTokiKijungaku") '当期税額基準控除額（差引額）
        removedColumns.Add("KurikoshiTokiGendogaku") '翌期繰越控除限度額
        removedColumns.Add("ZenkiKojoKanogaku") '前期控除可能額
        removedColumns.Add("ZenkiChokaKoseigaku") '前期超過構成額
        removedColumns.Add("KurikoshiTokiKojogaku") '繰越額のうち当期控除額


        ' The special-deduction amount and its three pairs of category and amount columns are
        ' dropped with their total.
        removedColumns.Add("HojinzeiSpecialKojogaku") '法人税額の特別控除額
        removedColumns.Add("SpecialKojogakuPrintDelLineKbnLeft") '削除線表示区分
        removedColumns.Add("SpecialKojogakuPrintDelLineKbnRight") '削除線表示区分
        removedColumns.Add("SpecialKenkyuNaiyo1") '試験研究費の額の区分
        removedColumns.Add("SpecialKenkyuGaku1") '試験研究費の額
        removedColumns.Add("SpecialKenkyuNaiyo2") '試験研究費の額の区分
        removedColumns.Add("SpecialKenkyuGaku2") '試験研究費の額
        removedColumns.Add("SpecialKenkyuNaiyo3") '試験研究費の額の区分
        removedColumns.Add("SpecialKenkyuGaku3") '試験研究費の額
        removedColumns.Add("SpecialKenkyuGakuKei") '試験研究費の額の計

        ' Both carry-forward year slots are dropped as a block, together with their four total
        ' columns.
        removedColumns.Add("KurikoshiJigyonendoFrom1") '事業年度開始の日From（１）
        removedColumns.Add("KurikoshiJigyonendoTo1") '事業年度開始の日To（１）
        removedColumns.Add("KurikoshiGendogakuSogaku1") '控除限度額（総額）（１）
        removedColumns.Add("KurikoshiGendogakuToku1") '控除限度額（特別）（１）
        removedColumns.Add("KurikoshiKanogakuSogaku1") '控除可能額（総額）（１）
        removedColumns.Add("KurikoshiKanogakuToku1") '控除可能額（特別）（１）
        removedColumns.Add("KurikoshiJigyonendoFrom2") '事業年度開始の日From（２）
        removedColumns.Add("KurikoshiJigyonendoTo2") '事業年度開始の日To（２）
        removedColumns.Add("KurikoshiGendogakuSogaku2") '控除限度額（総額）（２）
        removedColumns.Add("KurikoshiGendogakuToku2") '控除限度額（特別）（２）
        removedColumns.Add("KurikoshiKanogakuSogaku2") '控除可能額（総額）（２）
        removedColumns.Add("KurikoshiKanogakuToku2") '控除可能額（特別）（２）
        removedColumns.Add("KurikoshiGendogakuSogakuKei") '計（１）＋（２）_控除限度額（総額）
        removedColumns.Add("KurikoshiGendogakuTokuKei") '計（１）＋（２）_控除限度額（特別）
        removedColumns.Add("KurikoshiKanogakuSogakuKei") '計（１）＋（２）_控除可能額（総額）
        removedColumns.Add("KurikoshiKanogakuTokuKei") '計（１）＋（２）_控除可能額（特別）

        RemoveColumns(ConvertHtsB06x06, removedColumns)


    End Function

    'HtsB06x10
    Private Function ConvertHtsB06x10(ByVal originalTable As DataTable) As DataTable
        'データ自体の書き換え

        'テーブルコピーでデータテーブルを作成する
        ConvertHtsB06x10 = originalTable.Copy

        '項目の削除
        Dim removedColumns As New HtsConvertBase.RemovedColumnCollection
        ' Only columns are removed; all rows and the remaining values carry over.
        removedColumns.Add("ZenkiTokuteiShutokuGakuTotal") '　　 前期税額控除超過額の加算額（合計）
        removedColumns.Add("ZenkiTokuteiShutokuGakuTotalKbn") '　　 (区分)前期税額控除超過額の加算額（合計）
        removedColumns.Add("ZenkiTokuteiKurikoshiGendoChokaKasanGaku") ' 　　(控除限度超過額)前期税額控除超過額の加算額（合計）
        removedColumns.Add("YokukiChoka2ToukiKojoSoto") '翌期繰越額のうち２年目

        RemoveColumns(ConvertHtsB06x10, removedColumns)

    End Function

    'HtsB06x16
    Private Function ConvertHtsB06x16(ByVal originalTable As DataTable) As DataTable
        'データ自体の書き換え


        'テーブルコピーでデータテーブルを作成する
        ConvertHtsB06x16 = originalTable.Copy

        ' Holds each row's SpecialCalcTokubetsuKijunKoyoshaSu in row order before that column is
        ' dropped and recreated, because dropping a column discards its values.
        Dim splcialCalcTokubetsuKijunKoyoshaSuList As New List(Of Decimal)
        For Each row As DataRow In ConvertHtsB06x16.Rows
            ' NDec converts each cell before it is stored in the Decimal list.
            splcialCalcTokubetsuKijunKoyoshaSuList.Add(NullReplace.NDec(row("SpecialCalcTokubetsuKijunKoyoshaSu"))) '特別税額控除の基準雇用者数
        Next row


        '削除する列
        Dim removedColumns As New HtsConvertBase.RemovedColumnCollection

        removedColumns.Add("KijunTekiyoNendoKoyoshasu") '　　 当該事業年度開始の時現在における雇用者数
        removedColumns.Add("KijunMaejigyoNendoKoyoshasu") '　 前事業年度終了の時における雇用者数
        removedColumns.Add("KijunKoreiKoyoshasu") '　　 高年齢雇用者数

        removedColumns.Add("KijungakuPrintDelLineKbnLeft") '基準額の欄削除線表示区分
        removedColumns.Add("KijungakuPrintDelLineKbnRight") '基準額の欄削除線表示区分

        removedColumns.Add("CalcTokiEndDateKoyoshaSu") '（計算の基礎になる雇用者数）
        removedColumns.Add("CalcTokiPrevDayKoyoshaSu") '（計算の基礎になる雇用者数）
        removedColumns.Add("CalcTokiEndDateKoreiKoyoshaSu") '（計算の基礎になる雇用者数）
        ' SpecialCalcTokubetsuKijunKoyoshaSu is dropped here and added back below. That moves it
        ' after the new count columns and empties it until the restore loop runs.
        removedColumns.Add("SpecialCalcTokubetsuKijunKoyoshaSu") '（特別税額控除の基準雇用者数）

        RemoveColumns(ConvertHtsB06x16, removedColumns)

        'データ列の追加
        ConvertHtsB06x16.Columns.Add("NewKoyoshaSu", GetType(Integer)) '　（新規雇用者の数）
        ' The five new Integer count columns start DBNull in every row.
        ConvertHtsB06x16.Columns.Add("TokuteiGyomuNewKoyoshaSu", GetType(Integer)) '　（特定業務新規雇用者の数）
        ConvertHtsB06x16.Columns.Add("MinashiKoyoshaSu", GetType(Integer)) '　（みなし雇用者の数）
        ConvertHtsB06x16.Columns.Add("TokuteiAreaKoyoshaSu", GetType(Integer)) '　（特定地域内雇用者の数）
        ConvertHtsB06x16.Columns.Add("ChoseiKijunKoyoshaSu", GetType(Integer)) '　（調整基準雇用者の数）
        ' The recreated column is typed Decimal, whatever its type was in the 2015 table.
        ConvertHtsB06x16.Columns.Add("SpecialCalcTokubetsuKijunKoyoshaSu", GetType(Decimal)) '（特別税額控除の基準雇用者数）

        'データ再設定
        For i As Integer = 0 To ConvertHtsB06x16.Rows.Count - 1
            ' Values are restored by position: row i gets list item i, which relies on the row
            ' order being the same as when the list was filled. Example: rows that held 3 and 5
            ' get 3 and 5 back in the recreated column.
            SetValue(ConvertHtsB06x16.Rows(i), "SpecialCalcTokubetsuKijunKoyoshaSu", splcialCalcTokubetsuKijunKoyoshaSuList(i)) '特別税額控除の基準雇用者数
        Next
    End Function

    ''' <summary>
    ''' Fills the new B06x16f employee-count columns from the first row of the 2015 B06x18 copy in
    ''' convertConditionData, whose source columns ConvertHtsB06x16 drops from its own output. That
    ''' table needs at least one row. The same B06x18 values go to every B06x16f row, and counts
    ''' with no source column stay DBNull.
    ''' </summary>
    Private Function ConvertHtsB06x16f(ByVal originalTable As DataTable, ByVal convertConditionData As DataSet) As DataTable
        'データ自体の書き換え

        'テーブルコピーでデータテーブルを作成する
        ConvertHtsB06x16f = originalTable.Copy
        Dim b06x18Row As DataRow = convertConditionData.Tables("M_HtsB06x18x2015").Rows(0)
        'データ列の追加
        ConvertHtsB06x16f.Columns.Add("KijunKoyoHojinTokiKoyoshaSu", GetType(Integer))   '事業年度終了の時現在の雇用者数
        ConvertHtsB06x16f.Columns.Add("KijunKoyoHojinZenkiKoyoshaSu", GetType(Integer)) '前事業年度終了の時現在の雇用者数
        ConvertHtsB06x16f.Columns.Add("KijunKoyoHojinKoreiKoyoshaSu", GetType(Integer)) '65歳以上雇用者数
        ConvertHtsB06x16f.Columns.Add("KijunKoyoHojinKijunKoyoshaSu", GetType(Integer)) '基準となる雇用者数
        ConvertHtsB06x16f.Columns.Add("KijunKoyoDoiKoyoTokiKoyoshaSu", GetType(Integer))  '当期
        ConvertHtsB06x16f.Columns.Add("KijunKoyoDoiKoyoZenkiKoyoshaSu", GetType(Integer)) '前期
        ConvertHtsB06x16f.Columns.Add("KijunKoyoDoiKoyoKoreiKoyoshaSu", GetType(Integer)) '高年齢
        ConvertHtsB06x16f.Columns.Add("KijunKoyoDoiKoyoKijunKoyoshaSu", GetType(Integer))   '基準雇用者数
        ConvertHtsB06x16f.Columns.Add("KijunKoyoDoiKoyoTokuteiTokiKoyoshaSu", GetType(Integer))  '当期
        ConvertHtsB06x16f.Columns.Add("KijunKoyoDoiKoyoTokuteiZenkiKoyoshaSu", GetType(Integer)) '前期
        ConvertHtsB06x16f.Columns.Add("KijunKoyoDoiKoyoTokuteiKoreiKoyoshaSu", GetType(Integer)) '高年齢
        ConvertHtsB06x16f.Columns.Add("KijunKoyoDoiKoyoTokuteiKijunKoyoshaSu", GetType(Integer))   '基準雇用者数

        ' The four Uchi columns, the DoiKoyo columns and both KijunKoyoshaSu totals are added but
        ' never set here.
        ConvertHtsB06x16f.Columns.Add("KijunKoyoTokuteiTokiKoyoshaSuUchi", GetType(Integer))
        ConvertHtsB06x16f.Columns.Add("KijunKoyoTokuteiTokiKoyoshaSu", GetType(Integer))
        ConvertHtsB06x16f.Columns.Add("KijunKoyoTokuteiZenkiKoyoshaSuUchi", GetType(Integer))
        ConvertHtsB06x16f.Columns.Add("KijunKoyoTokuteiZenkiKoyoshaSu", GetType(Integer))
        ConvertHtsB06x16f.Columns.Add("KijunKoyoTokuteiKoreiKoyoshaSuUchi", GetType(Integer))
        ConvertHtsB06x16f.Columns.Add("KijunKoyoTokuteiKoreiKoyoshaSu", GetType(Integer))
        ConvertHtsB06x16f.Columns.Add("KijunKoyoTokuteiKijunKoyoshaSu", GetType(Integer)) '基準となる雇用者数

        'データ初期化
        For Each row As DataRow In ConvertHtsB06x16f.Rows
            ' Three counts from the B06x18 header row go to the KijunKoyoHojin columns, and three
            ' more, below, go to the KijunKoyoTokutei columns.
            SetValue(row, "KijunKoyoHojinTokiKoyoshaSu", b06x18Row("KijunTekiyoNendoKoyoshasu"))
            SetValue(row, "KijunKoyoHojinZenkiKoyoshaSu", b06x18Row("KijunMaejigyoNendoKoyoshasu")) '前事業年度終了の時の雇用者数
            SetValue(row, "KijunKoyoHojinKoreiKoyoshaSu", b06x18Row("KijunKoreiKoyoshasu"))


            SetValue(row, "KijunKoyoTokuteiTokiKoyoshaSu", b06x18Row("CalcTokiEndDateKoyoshaSu"))
            SetValue(row, "KijunKoyoTokuteiZenkiKoyoshaSu", b06x18Row("CalcTokiPrevDayKoyoshaSu"))
            SetValue(row, "KijunKoyoTokuteiKoreiKoyoshaSu", b06x18Row("CalcTokiEndDateKoreiKoyoshaSu")) '65歳以上雇用者数
        Next row

    End Function

    'HtsB06x18
    Private Function ConvertHtsB06x18(ByVal originalTable As DataTable) As DataTable
        'データ自体の書き換え

        'テーブルコピーでデータテーブルを作成する
        ConvertHtsB06x18 = originalTable.Copy

        '項目の削除
        Dim removedColumns As New HtsConvertBase.RemovedColumnCollection
        ' A single carried column is dropped; rows and other values pass through.
        removedColumns.Add("Yokuki2TokiKojoKanogakuSoto")

        RemoveColumns(ConvertHtsB06x18, removedColumns)
    End Function

    'HtsB06x19
    Private Function ConvertHtsB06x19(ByVal originalTable As DataTable) As DataTable
        'データ自体の書き換え

        'テーブルコピーでデータテーブルを作成する
        ConvertHtsB06x19 = originalTable.Copy

        'データ列の追加
        ConvertHtsB06x19.Columns.Add("KoyoshaKyuyoShikyuZokaKojogaku", GetType(Decimal)) '雇用者給与等支給増加
        ' Both added columns stay DBNull; the function returns the copy held in its own name.
        ConvertHtsB06x19.Columns.Add("KoyoshaKyuyoShikyuZokagaku", GetType(Decimal)) '雇用者給与等支給増加

    End Function

    'HtsB06x23
    Private Function ConvertHtsB06x23(ByVal originalTable As DataTable) As DataTable
        'データ自体の書き換え

        'テーブルコピーでデータテーブルを作成する
        ConvertHtsB06x23 = originalTable.Copy

        'データ列の追加
        ConvertHtsB06x23.Columns.Add("Dai1go2goKojoKanogakuToki", GetType(Decimal))
        ' The four added columns start DBNull and are not computed from the sixteen columns
        ' removed below.
        ConvertHtsB06x23.Columns.Add("Dai1go2goChokaKoseigakuToki", GetType(Decimal))
        ConvertHtsB06x23.Columns.Add("Dai11go2KojoKanogakuToki", GetType(Decimal))
        ConvertHtsB06x23.Columns.Add("Dai11go2oChokaKoseigakuToki", GetType(Decimal))

        '項目の削除
        Dim removedColumns As New HtsConvertBase.RemovedColumnCollection

        removedColumns.Add("Dai1goKojoKanogakuSogakuKei")
        removedColumns.Add("Dai1goChokaKoseigakuSogakuKei")
        removedColumns.Add("Dai1goKojoKanogakuTokuKei")
        removedColumns.Add("Dai1goChokaKoseigakuTokuKei")
        removedColumns.Add("Dai1goKojoKanogakuSogakuToki")
        removedColumns.Add("Dai1goChokaKoseigakuSogakuToki")
        removedColumns.Add("Dai1goKojoKanogakuTokuToki")
        removedColumns.Add("Dai1goChokaKoseigakuTokuToki")
        removedColumns.Add("Dai2goKojoKanogakuKei")
        removedColumns.Add("Dai2goChokaKoseigakuKei")
        removedColumns.Add("Dai2goKojoKanogakuToki")
        removedColumns.Add("Dai2goChokaKoseigakuToki")
        removedColumns.Add("Before24Dai7goKojoKanogakuToki")
        removedColumns.Add("Before24Dai7goChokaKoseigakuToki")
        removedColumns.Add("Before27Dai10goKojoKanogakuToki")
        removedColumns.Add("Before27Dai10goChokaKoseigakuToki")

        RemoveColumns(ConvertHtsB06x23, removedColumns)
    End Function

    'HtsB06x23f
    Private Function ConvertHtsB06x23f(ByVal originalTable As DataTable) As DataTable
        ConvertHtsB06x23f = originalTable.Copy

        '項目の削除
        Dim removedColumns As New HtsConvertBase.RemovedColumnCollection
        ' The six per-item total columns are dropped; no replacement column is added here.
        removedColumns.Add("Dai1goKojoKanogakuSogakuKei")
        removedColumns.Add("Dai1goChokaKoseigakuSogakuKei")
        removedColumns.Add("Dai1goKojoKanogakuTokuKei")
        removedColumns.Add("Dai1goChokaKoseigakuTokuKei")
        removedColumns.Add("Dai2goKojoKanogakuKei")
        removedColumns.Add("Dai2goChokaKoseigakuKei")

        RemoveColumns(ConvertHtsB06x23f, removedColumns)
    End Function

    ''' <summary>
    ''' Drops the detail rows whose MeisaiKbn is '01' or '02', and two carry-forward columns. All
    ''' other rows keep their data and their order.
    ''' </summary>
    Private Function ConvertHtsB06x23fMeisai(ByVal originalTable As DataTable) As DataTable
        'データ自体の書き換え
        'テーブルコピーでデータテーブルを作成する
        ConvertHtsB06x23fMeisai = originalTable.Copy

        'データテーブルの行分イテレータする
        Dim row As DataRow
        ' Walking from the last index down means RemoveAt only shifts rows that were already
        ' visited, so no row is skipped. Example: with rows A('01') and B('03'), index 1 is kept
        ' first, then index 0 is removed, leaving B.
        For rowIndex As Integer = ConvertHtsB06x23fMeisai.Rows.Count - 1 To 0 Step -1
            row = ConvertHtsB06x23fMeisai.Rows(rowIndex)
            ' MeisaiKbn is compared as exact text, so a stored '1' does not match '01' and that
            ' row stays.
            Select Case NullReplace.NStr(row("MeisaiKbn"))

                Case "01", "02"

                    ConvertHtsB06x23fMeisai.Rows.RemoveAt(rowIndex)
            End Select
        Next rowIndex

        '項目の削除
        Dim removedColumns As New HtsConvertBase.RemovedColumnCollection
        removedColumns.Add("ZenkiKurikoshiTokiKojoKanogakuToku")
        removedColumns.Add("ZenkiKurikoshiChokaKoseigakuToku")

        RemoveColumns(ConvertHtsB06x23fMeisai, removedColumns)


    End Function

    'HtsB07x01
    Private Function ConvertHtsB07x01(ByVal originalTable As DataTable) As DataTable
        'データ自体は書き換わらない

        'Copy
        ConvertHtsB07x01 = originalTable.Copy

        ' Every row gets the override flag reset to False. No column is added here, so the flag
        ' column comes from the 2015 table.
        For Each row As DataRow In ConvertHtsB07x01.Rows
            SetValue(row, "ShotokuKojoGendoWariaiKbnUwagakiKbn", False) '所得控除限度額の所得金額の割合（区分／上書き区分）
        Next row

    End Function

    'HtsB07x03
    Private Function ConvertHtsB07x03(ByVal originalTable As DataTable) As DataTable
        'データ自体の書き換え

        'テーブルコピーでデータテーブルを作成する
        ConvertHtsB07x03 = originalTable.Copy

        '項目の削除
        Dim removedColumns As New HtsConvertBase.RemovedColumnCollection
        ' Only the calculation-kind column is dropped; no default replaces it.
        removedColumns.Add("ShotokuSashihikiTotalCalcKbn") '所得差引額計算区分

        RemoveColumns(ConvertHtsB07x03, removedColumns)

    End Function

    'HtsB08x01
    Private Function ConvertHtsB08x01(ByVal originalTable As DataTable) As DataTable
        'データ自体の書き換え

        'テーブルコピーでデータテーブルを作成する
        ConvertHtsB08x01 = originalTable.Copy

        'データ列の削除
        Dim removedColumns As New HtsConvertBase.RemovedColumnCollection
        ' Thirteen interest and book-value columns are removed; no replacement columns are added,
        ' and the remaining values carry over.
        removedColumns.Add("TonenKankeiHojinSpecialRishiGaku") '関係法人特別利子の額
        removedColumns.Add("TonenSonohokaChoboGaku")
        removedColumns.Add("TonenSonohokaKojoFusaiRishiGaku")
        removedColumns.Add("KijunKankeiHojinSpecialRishiGaku") '関係法人特別利子の額
        removedColumns.Add("KijunSonohoka120331FusaiRishiTotal")
        removedColumns.Add("KijunSonohokaFusaiRishiKojoRate")
        removedColumns.Add("KijunSonohokaKojoFusaiRishiGaku")
        removedColumns.Add("ZenkiOtherChoboGaku")
        removedColumns.Add("ZenkiShokenChoboPercentGaku")
        removedColumns.Add("TokiOtherChoboGaku")
        removedColumns.Add("TokiShokenChoboPercentGaku")
        removedColumns.Add("OtherChoboTotal")
        removedColumns.Add("ShokenChoboPercentTotal")

        RemoveColumns(ConvertHtsB08x01, removedColumns)

    End Function

    'B11x01
    Private Function ConvertHtsB11x01(ByVal originalTable As DataTable) As DataTable
        'データ自体の書き換え

        'テーブルコピーでデータテーブルを作成する
        ConvertHtsB11x01 = originalTable.Copy

        '項目の削除
        Dim removedColumns As New HtsConvertBase.RemovedColumnCollection
        ' The total column and both of its strike-line flags go together.
        removedColumns.Add("KuriireKeikasochiTotal") '計
        removedColumns.Add("KuriireKeikasochiTotalDelLineKbn1") '計(削除線表示区分1)
        removedColumns.Add("KuriireKeikasochiTotalDelLineKbn2") '計(削除線表示区分2)

        RemoveColumns(ConvertHtsB11x01, removedColumns)

    End Function

    'HtsB11x01Meisai
    Private Function ConvertHtsB11x01Meisai(ByVal originalTable As DataTable) As DataTable
        'データ自体の書き換え

        'テーブルコピーでデータテーブルを作成する
        ConvertHtsB11x01Meisai = originalTable.Copy

        '項目の削除
        Dim removedColumns As New HtsConvertBase.RemovedColumnCollection
        ' The transitional-measure flag and amount are dropped from each detail row.
        removedColumns.Add("KeikasochiTekiyoKbn") '経過措置特例区分
        removedColumns.Add("KuriireKeikasochi") '繰入れた経過措置特例額

        RemoveColumns(ConvertHtsB11x01Meisai, removedColumns)

    End Function

    'HtsB11x01x02
    Private Function ConvertHtsB11x01x02(ByVal originalTable As DataTable) As DataTable
        'データ自体の書き換え

        'テーブルコピーでデータテーブルを作成する
        ConvertHtsB11x01x02 = originalTable.Copy

        '項目の削除
        Dim removedColumns As New HtsConvertBase.RemovedColumnCollection
        ' The same transitional columns are dropped here, together with the two strike-line flags.
        removedColumns.Add("KeikasochiTekiyoKbn") '経過措置特例区分
        removedColumns.Add("KuriireKeikasochiPrintDelLineKbn1") '計(削除線表示区分1)
        removedColumns.Add("KuriireKeikasochiPrintDelLineKbn2") '計(削除線表示区分2)
        removedColumns.Add("KuriireKeikasochi") '繰入れた経過措置特例額

        RemoveColumns(ConvertHtsB11x01x02, removedColumns)

    End Function

    'HtsChihoBasicInfo
    Private Function ConvertHtsChihoBasicInfo(ByVal originalTable As DataTable, ByVal convertConditionData As DataSet) As DataTable
        'データ自体の書き換え

        'テーブルコピーでデータテーブルを作成する
        ConvertHtsChihoBasicInfo = originalTable.Copy

        'データ列の追加
        ConvertHtsChihoBasicInfo.Columns.Add("ChihoForeignZeiChohyoKbn", GetType(Boolean)) '地方税額控除外国税額使用帳票区分

        ' Starts False and becomes True only when the sum below is positive; the one result is
        ' written to every row.
        Dim convertedChihoForeignZeiChohyoKbn As Boolean = False

        'Jigyoshotableの住民税の合計が正の値ならTrue
        If NullReplace.NInt(convertConditionData.Tables("M_HtsJigyoshoInfo2015").Compute("SUM(Juminzei)", "ShichosonCode LIKE '13*'")) > 0 Then
            ' Compute sums Juminzei over office rows whose ShichosonCode starts with 13 ('*' is a
            ' trailing wildcard in DataColumn expressions), and the flag turns True only when that
            ' sum, as NInt returns it, is above zero. Example: Juminzei 1,000 and -200 sum to 800,
            ' giving True; a sum of exactly 0 gives False.
            convertedChihoForeignZeiChohyoKbn = True
        End If

        'データ設定
        For Each row As DataRow In ConvertHtsChihoBasicInfo.Rows
            ' Every ChihoBasicInfo row gets the same flag, since it is derived from the whole
            ' office table.
            SetValue(row, "ChihoForeignZeiChohyoKbn", convertedChihoForeignZeiChohyoKbn) '地方税額控除外国税額使用帳票区分
        Next row

    End Function

    'HtsC06
    Private Function ConvertHtsC06(ByVal userContext As UserContextData, _
                                    ByVal originalTable As DataTable, ByVal convertConditionData As DataSet) As DataTable
        'データ自体の書き換え
        'テーブルコピーでデータテーブルを作成する
        ConvertHtsC06 = originalTable.Copy

        'データ列の追加
        ConvertHtsC06.Columns.Add("ForeignHojinKojoGakuKbn", GetType(Boolean)) '外国法人税額控除額使用区分
        ' The name and payment-number text columns stay DBNull; only their display flags are set
        ' in the loop.
        ConvertHtsC06.Columns.Add("HtsJimushoName", GetType(String)) 'HTS事務所名
        ConvertHtsC06.Columns.Add("HtsJimushoNameKbn", GetType(Boolean)) 'HTS事務所名表示区分
        ConvertHtsC06.Columns.Add("NofuKanriNumber", GetType(String)) '納付明細管理番号
        ConvertHtsC06.Columns.Add("NofuKanriNumberKbn", GetType(Boolean)) '納付明細管理番号表示区分

        ' The three date flags classify the fiscal-year start once, before the loop, because every
        ' row uses the same start date and header values.
        Dim geninnnashiFlag As Boolean
        Dim kikan201410To201503Flag As Boolean
        Dim myantei2016Flag As Boolean
        Dim seisanKbn As String
        Dim shihonkin As Decimal
        Dim kaisankin As Decimal

        ' All three header values come from Rows(0) of the condition tables, so BasicInfo, client
        ' info and B010Common each need a row.
        seisanKbn = NullReplace.NStr(convertConditionData.Tables("M_HtsBasicInfo2015").Rows(0)("SeisanHojinKbn"))
        shihonkin = NullReplace.NDec(convertConditionData.Tables("M_CmmKomonsakiInfo").Rows(0)("Shihonkin"))
        kaisankin = NullReplace.NDec(convertConditionData.Tables("M_HtsB010Common2015").Rows(0)("KaisanShihonkin"))
        'データ設定

        '平成26年10月1日から平成27年3月31日までに開始する事業年度
        kikan201410To201503Flag = DateValue("2014/10/01") <= userContext.Komonsaki.FromJigyoNendo _
                                  AndAlso userContext.Komonsaki.FromJigyoNendo <= DateValue("2015/03/31")

        '平成26年10月1日以後開始事業年度
        geninnnashiFlag = DateValue("2014/10/01") <= userContext.Komonsaki.FromJigyoNendo

        '平成27年4月1日以後開始事業年度
        myantei2016Flag = DateValue("2015/04/01") <= userContext.Komonsaki.FromJigyoNendo


        ' Each row's ShotokuwariZeiritsu is chosen as follows. An ordinary corporation without the
        ' FutsuHojinIppanShadanKbn flag and with capital over 100,000,000 takes a large-company
        ' rate; everyone else takes the general rate. Example: HojinKbn '0', flag False, not
        ' liquidating, Shihonkin 150,000,000 and a start on or after the myantei2016Flag boundary
        ' gives 93.5.
        For Each row As DataRow In ConvertHtsC06.Rows
            ' ForeignHojinKojoGakuKbn becomes True only for a nonzero amount; for zero, the new
            ' column stays DBNull rather than False.
            If 0 <> NullReplace.NDec(row("ForeignHojinKojoGaku")) Then
                SetValue(row, "ForeignHojinKojoGakuKbn", True) '外国法人税額控除額使用区分
            End If
            ' Both display flags are set before the rate branches, so the Continue For below
            ' cannot skip them.
            SetValue(row, "HtsJimushoNameKbn", True) 'HTS事務所名表示区分
            SetValue(row, "NofuKanriNumberKbn", False) '納付明細管理番号表示区分

            ' HojinKbn is read from the single BasicInfo header row on every pass, so every row of
            ' this table takes the same branch.
            If HojinKbnFutsu.Equals(NullReplace.NStr(convertConditionData.Tables("M_HtsBasicInfo2015").Rows(0)("HojinKbn"))) Then
                '普通法人
                If Not NullReplace.NBool(convertConditionData.Tables("M_HtsBasicInfo2015").Rows(0)("FutsuHojinIppanShadanKbn")) Then
                    ' The threshold is strictly greater: exactly 100,000,000 does not qualify. A
                    ' liquidating company (SeisanHojinKbn equal to SeisanKbnSeisan) is tested on
                    ' KaisanShihonkin, everyone else on Shihonkin.
                    If (Not SeisanKbnSeisan.Equals(seisanKbn) AndAlso 100000000D < shihonkin) _
                       OrElse (SeisanKbnSeisan.Equals(seisanKbn) AndAlso 100000000D < kaisankin) Then
                        '資本金（清算中は解散時の資本金）1億円超
                        If kikan201410To201503Flag Then
                            ' Starts inside the narrow window get 67.4, starts on or after the
                            ' myantei2016Flag boundary get 93.5, and earlier starts get 148. The
                            ' two flags cover disjoint ranges.
                            row("ShotokuwariZeiritsu") = 67.4D
                        ElseIf myantei2016Flag Then
                            row("ShotokuwariZeiritsu") = 93.5D
                        Else
                            row("ShotokuwariZeiritsu") = 148D
                        End If
                        ' Continue For keeps the general rate below from overwriting the
                        ' large-company rate just set.
                        Continue For
                    End If
                End If

                '所得割の税率
                If geninnnashiFlag Then
                    ' General rate: 43.2 when the start is on or after the geninnnashiFlag
                    ' boundary, otherwise 81. Example: Shihonkin 50,000,000 with a late start
                    ' lands here and gets 43.2.
                    row("ShotokuwariZeiritsu") = 43.2D
                Else
                    row("ShotokuwariZeiritsu") = 81D
                End If
            ElseIf HojinKbnKoeki.Equals(NullReplace.NStr(convertConditionData.Tables("M_HtsBasicInfo2015").Rows(0)("HojinKbn"))) Then
                '公益法人等
                If geninnnashiFlag Then
                    ' The Koeki kind uses the same pair as the general path, with no capital test.
                    row("ShotokuwariZeiritsu") = 43.2D
                Else
                    row("ShotokuwariZeiritsu") = 81D
                End If
            Else
                '普通法人、公益法人等以外
                If geninnnashiFlag Then
                    '所得割の税率
                    row("ShotokuwariZeiritsu") = 43.2D
                Else
                    '所得割の税率
                    row("ShotokuwariZeiritsu") = 81D
                End If
            End If
        Next row

        Return ConvertHtsC06

    End Function

    'HtsC06x14
    Private Function ConvertHtsC06x14(ByVal userContext As UserContextData, _
                                    ByVal originalTable As DataTable, ByVal convertConditionData As DataSet) As DataTable
        'データ自体の書き換え

        'テーブルコピーでデータテーブルを作成する
        ConvertHtsC06x14 = originalTable.Copy

        Dim geninnnashiFlag As Boolean
        Dim kikan201410To201503Flag As Boolean
        Dim myantei2016Flag As Boolean
        Dim seisanKbn As String
        Dim shihonkin As Decimal
        Dim kaisankin As Decimal

        seisanKbn = NullReplace.NStr(convertConditionData.Tables("M_HtsBasicInfo2015").Rows(0)("SeisanHojinKbn"))
        shihonkin = NullReplace.NDec(convertConditionData.Tables("M_CmmKomonsakiInfo").Rows(0)("Shihonkin"))
        kaisankin = NullReplace.NDec(convertConditionData.Tables("M_HtsB010Common2015").Rows(0)("KaisanShihonkin"))

        'データ設定

        '平成26年10月1日から平成27年3月31日までに開始する事業年度
        kikan201410To201503Flag = DateValue("2014/10/01") <= userContext.Komonsaki.FromJigyoNendo _
                                  AndAlso userContext.Komonsaki.FromJigyoNendo <= DateValue("2015/03/31")

        '平成26年10月1日以後開始事業年度
        geninnnashiFlag = DateValue("2014/10/01") <= userContext.Komonsaki.FromJigyoNendo

        '平成27年4月1日以後開始事業年度
        myantei2016Flag = DateValue("2015/04/01") <= userContext.Komonsaki.FromJigyoNendo

        ' The classification matches ConvertHtsC06, but four rate columns are set per branch
        ' instead of one. Example: an ordinary corporation over the capital threshold that starts
        ' inside the narrow window gets 2.2, 3.2, 4.3 and 4.3.
        For Each row As DataRow In ConvertHtsC06x14.Rows

            If HojinKbnFutsu.Equals(NullReplace.NStr(convertConditionData.Tables("M_HtsBasicInfo2015").Rows(0)("HojinKbn"))) Then
                '普通法人
                If Not NullReplace.NBool(convertConditionData.Tables("M_HtsBasicInfo2015").Rows(0)("FutsuHojinIppanShadanKbn")) Then
                    ' Same strict 100,000,000 test as ConvertHtsC06, with KaisanShihonkin standing
                    ' in for liquidating companies.
                    If (Not SeisanKbnSeisan.Equals(seisanKbn) AndAlso 100000000D < shihonkin) _
                       OrElse (SeisanKbnSeisan.Equals(seisanKbn) AndAlso 100000000D < kaisankin) Then
                        '資本金（清算中は解散時の資本金）1億円超
                        If kikan201410To201503Flag Then
                            ' In every branch KeigenZeiritsu equals the top-bracket rate
                            ' Nen800ChoZeiritsu, except in the fallback kind, where it follows
                            ' Nen800ikaZeiritsu.
                            row("Nen400ikaZeiritsu") = 2.2D '年400万円以下の所得の税率
                            row("Nen800ikaZeiritsu") = 3.2D '年800万円以下の所得の税率
                            row("Nen800ChoZeiritsu") = 4.3D '年800万円超の所得の税率
                            row("KeigenZeiritsu") = 4.3D '軽減税率不適用法人の税率
                        ElseIf myantei2016Flag Then
                            row("Nen400ikaZeiritsu") = 1.6D '年400万円以下の所得の税率
                            row("Nen800ikaZeiritsu") = 2.3D '年800万円以下の所得の税率
                            row("Nen800ChoZeiritsu") = 3.1D '年800万円超の所得の税率
                            row("KeigenZeiritsu") = 3.1D '軽減税率不適用法人の税率
                        Else
                            row("Nen400ikaZeiritsu") = 1.5D '年400万円以下の所得の税率
                            row("Nen800ikaZeiritsu") = 2.2D '年800万円以下の所得の税率
                            row("Nen800ChoZeiritsu") = 2.9D '年800万円超の所得の税率
                            row("KeigenZeiritsu") = 2.9D '軽減税率不適用法人の税率
                        End If
                        ' Skips the general rates so the large-company values stay.
                        Continue For
                    End If
                End If

                ' General four-rate set: 3.4, 5.1, 6.7 and 6.7 from the geninnnashiFlag boundary
                ' on, otherwise 2.7, 4, 5.3 and 5.3.
                If geninnnashiFlag Then
                    '平成26年10月1日以後開始事業年度
                    row("Nen400ikaZeiritsu") = 3.4D '年400万円以下の所得の税率
                    row("Nen800ikaZeiritsu") = 5.1D '年800万円以下の所得の税率
                    row("Nen800ChoZeiritsu") = 6.7D '年800万円超の所得の税率
                    row("KeigenZeiritsu") = 6.7D '軽減税率不適用法人の税率
                Else
                    row("Nen400ikaZeiritsu") = 2.7D '年400万円以下の所得の税率
                    row("Nen800ikaZeiritsu") = 4D '年800万円以下の所得の税率
                    row("Nen800ChoZeiritsu") = 5.3D '年800万円超の所得の税率
                    row("KeigenZeiritsu") = 5.3D '軽減税率不適用法人の税率
                End If

            ElseIf HojinKbnKoeki.Equals(NullReplace.NStr(convertConditionData.Tables("M_HtsBasicInfo2015").Rows(0)("HojinKbn"))) Then
                '公益法人等
                If geninnnashiFlag Then
                    '平成26年10月1日以後開始事業年度
                    row("Nen400ikaZeiritsu") = 3.4D '年400万円以下の所得の税率
                    row("Nen800ikaZeiritsu") = 5.1D '年800万円以下の所得の税率
                    row("Nen800ChoZeiritsu") = 6.7D '年800万円超の所得の税率
                    row("KeigenZeiritsu") = 6.7D '軽減税率不適用法人の税率
                Else
                    row("Nen400ikaZeiritsu") = 2.7D '年400万円以下の所得の税率
                    row("Nen800ikaZeiritsu") = 4D '年800万円以下の所得の税率
                    row("Nen800ChoZeiritsu") = 5.3D '年800万円超の所得の税率
                    row("KeigenZeiritsu") = 5.3D '軽減税率不適用法人の税率
                End If

            Else
                '普通法人、公益法人等以外
                If geninnnashiFlag Then
                    '平成26年10月1日以後開始事業年度
                    row("Nen400ikaZeiritsu") = 3.4D '年400万円以下の所得の税率
                    ' The fallback kind gets only two tiers: KeigenZeiritsu copies
                    ' Nen800ikaZeiritsu, for example 4.6 and 4.6 for a late start.
                    row("Nen800ikaZeiritsu") = 4.6D '年800万円以下の所得の税率
                    row("KeigenZeiritsu") = 4.6D '軽減税率不適用法人の税率
                Else
                    row("Nen400ikaZeiritsu") = 2.7D '年400万円以下の所得の税率
                    row("Nen800ikaZeiritsu") = 3.6D '年800万円以下の所得の税率
                    row("KeigenZeiritsu") = 3.6D '軽減税率不適用法人の税率
                End If
                ' Cleared after either date branch, so this kind never keeps a top-bracket rate
                ' from the 2015 data.
                row("Nen800ChoZeiritsu") = DBNull.Value '年800万円超の所得の税率
            End If
        Next row

    End Function

    'HtsY07
    Private Function ConvertHtsY07(ByVal originalTable As DataTable) As DataTable
        'データ自体の書き換え

        'テーブルコピーでデータテーブルを作成する
        ConvertHtsY07 = originalTable.Copy

        '新しい項目を追加
        ConvertHtsY07.Columns.Add("HtsJimushoName", GetType(String)) 'HTS事務所名
        ' The text columns stay DBNull; only the two display flags get values below.
        ConvertHtsY07.Columns.Add("HtsJimushoNameKbn", GetType(Boolean)) 'HTS事務所名表示区分
        ConvertHtsY07.Columns.Add("NofuKanriNumber", GetType(String)) '納付明細管理番号
        ConvertHtsY07.Columns.Add("NofuKanriNumberKbn", GetType(Boolean)) '納付明細管理番号表示区分


        'データ設定
        For Each row As DataRow In ConvertHtsY07.Rows
            ' Each row gets the name flag True and the number flag False, the same defaults used
            ' in C06, C20Meisai and C20x03.
            SetValue(row, "HtsJimushoNameKbn", True) 'HTS事務所名表示区分
            SetValue(row, "NofuKanriNumberKbn", False) '納付明細管理番号表示区分

        Next row

    End Function


#Region "Hts別表一施行分"

    ''' <summary>HtsC07x02の変換</summary>
    ''' <param name="userContext">ユーザー作業領域</param>
    Private Function ConvertHtsC07x02(ByVal userContext As UserContextData) As DataTable
        Dim B_03_01tbl As DataTable

        ' Builds the C07x02 table with one header row for the client. The flags set here start
        ' False, and every amount column stays DBNull until the user enters data.
        B_03_01tbl = Me.AddTableHtsC07x02

        With B_03_01tbl
            Dim row As DataRow = .NewRow
            SetValue(row, "JimushoID", userContext.JimushoID)
            SetValue(row, "NaibuID", userContext.Komonsaki.NaibuID)
            SetValue(row, "SeireiDofukenTekiyoUmu", False)
            SetValue(row, "SeireiShichosonTekiyoUmu", False)
            SetValue(row, "TokiHojinzeiWarigakuJodanKbn", False)
            SetValue(row, "TokiHojinzeiWarigakuGedanKbn", False)
            SetValue(row, "YokukiKurikoshigakuTokiJodanKbn", False)
            SetValue(row, "YokukiKurikoshigakuTokiGedanKbn", False)
            SetValue(row, "SpecialTodofukenHojinzeiWarigakuKbn", False)
            SetValue(row, "SpecialShichosonHojinzeiWarigakuKbn", False)
            ' Exactly one row is added; Convert2HtsC07x02 later writes into Rows(0) of this table.
            .Rows.Add(row)
        End With

        Return B_03_01tbl
    End Function

    ''' <summary>HtsC07x02の作成</summary>
    ''' <param name="usercontext">ユーザー作業領域</param>
    ''' <param name="ds">変換先データ</param>
    ''' <returns>作成後データセット</returns>
    Private Function Convert2HtsC07x02(ByVal usercontext As UserContextData, ByVal ds As DataSet) As DataSet

        'C_07_02の追加

        ds.Tables.Add(Me.ConvertHtsC07x02(usercontext))

        '東京都（特別区）の事業所の数量
        Dim countTokyoJigyosho As Integer
        '総数量
        Dim countZensu As Integer
        'テーブルの各行で参照する変数を用意する
        'それぞれ（一般の事業所一覧用の変数と主たる事業所選択用の変数）

        Dim jigyoshosByJigyoshoNo() As DataRow
        ' Stays Nothing when no office has a code starting with 131; the condition further down
        ' treats that as "leave the special fields empty".
        Dim jigyoshosByMainRow As DataRow = Nothing

        '事業所一覧、主たる事業所一覧の取得
        jigyoshosByJigyoshoNo = ds.Tables("M_HtsJigyoshoInfo2016").Select("ShichosonCode LIKE '131%' AND Shurui <> '3'", "JigyoshoNumber")
        '事業所数の総数

        countZensu = NullReplace.NInt(ds.Tables("M_HtsJigyoshoInfo2016").Compute("COUNT(JimushoID)", " Shurui NOT LIKE '3'"))
        ' countZensu counts every office except Shurui '3', and countTokyoJigyosho counts only
        ' those whose ShichosonCode starts with 131. Equal counts mean every office is in that
        ' group. Example: four offices, all 131-prefixed, give 4 = 4, so the special fields are
        ' cleared.
        countTokyoJigyosho = NullReplace.NInt(ds.Tables("M_HtsJigyoshoInfo2016").Compute("COUNT(JimushoID)", "ShichosonCode LIKE '131%' AND Shurui NOT LIKE '3'"))

        ' Offices are scanned in JigyoshoNumber order, and the first one flagged ShuJigyoshoKbn is
        ' taken.
        For Each row As DataRow In jigyoshosByJigyoshoNo
            If NullReplace.NBool(row.Item("ShuJigyoshoKbn")) Then
                '主たる事業所であれば代入し、ループを抜ける
                jigyoshosByMainRow = row
                Exit For
            End If
        Next row

        '主たる事業所がない場合、一般事業所の0番目を参照させる
        If jigyoshosByMainRow Is Nothing AndAlso 0 < jigyoshosByJigyoshoNo.Length Then
            ' Without a flagged main office, the 131 office with the lowest JigyoshoNumber stands
            ' in; with no such office the variable stays Nothing.
            jigyoshosByMainRow = jigyoshosByJigyoshoNo(0)
        End If

        '都道府県分割区分が「0」「4」、全事業所が特別区内、または特別区内に事業所がない場合は設定しない
        If NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo2016").Rows(0)("TodofukenBunkatukbn")).Equals("0") OrElse NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo2016").Rows(0)("TodofukenBunkatukbn")).Equals("4") _
           OrElse countTokyoJigyosho = countZensu OrElse jigyoshosByMainRow Is Nothing Then

            ' The three fields are cleared when the prefecture division kbn is '0' or '4', when
            ' every counted office starts with 131, or when none does.
            ds.Tables("M_HtsC07x02x2016").Rows(0)("SpecialName") = DBNull.Value '事業所の名称
            ds.Tables("M_HtsC07x02x2016").Rows(0)("SpecialNameKasho") = DBNull.Value '主として事業を行う事業所の名称の箇所
            ds.Tables("M_HtsC07x02x2016").Rows(0)("SpecialAddress") = DBNull.Value '事業所の所在地

        Else
            '特別区内の主たる事業所を設定する
            ds.Tables("M_HtsC07x02x2016").Rows(0)("SpecialName") = MidB(NullReplace.NStr(jigyoshosByMainRow("JigyoshoName")), 1, 40) '事業所の名称

            ' SpecialNameKasho is the number of selected 131 offices minus one; for example, three
            ' such offices give 2. The count is stored in a String column.
            ds.Tables("M_HtsC07x02x2016").Rows(0)("SpecialNameKasho") = jigyoshosByJigyoshoNo.Length - 1 '主として事業を行う事業所の名称の箇所
            ds.Tables("M_HtsC07x02x2016").Rows(0)("SpecialAddress") = MidB(NullReplace.NStr(jigyoshosByMainRow("Todoufuken")).TrimEnd + NullReplace.NStr(jigyoshosByMainRow("Shichoson")).TrimEnd + NullReplace.NStr(jigyoshosByMainRow("Address")), 1, 40) '事業所の所在地
        End If

        ' Returns the same DataSet it was given, now holding M_HtsC07x02x2016.
        Return ds


    End Function

    ''' <summary>
    ''' Creates the C07x02Meisai table with six blank detail rows, MeisaiID 0 to 5, for the client;
    ''' all amount columns stay DBNull.
    ''' </summary>
    Private Function ConvertHtsC07x02Meisai(ByVal userContext As UserContextData) As DataTable
        Dim currentTable As DataTable
        'マスターの作成
        currentTable = Me.AddTableHtsC07x02Meisai
        For i As Integer = 0 To 5
            With currentTable
                Dim row As DataRow = .NewRow
                SetValue(row, "JimushoID", userContext.JimushoID)
                SetValue(row, "NaibuID", userContext.Komonsaki.NaibuID)
                SetValue(row, "MeisaiID", i)

                .Rows.Add(row)
            End With
        Next
        Return currentTable

    End Function

    ''' <summary>
    ''' Adds M_HtsC07x02Sono1Meisai to ds. Unless the prefecture division kbn is '0' or '4' or no
    ''' office qualifies, it fills one row per run of offices whose codes do not start with 13 and
    ''' that share the first two ShichosonCode characters. The table is added even when it stays
    ''' empty.
    ''' </summary>
    Private Function ConvertHtsC07x02Sono1Meisai(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

        ds.Tables.Add(Me.AddTableHtsC07x02Sono1Meisai)

        Dim jigyoshos() As DataRow

        Dim cnt As Integer
        Dim rowClone As DataRow
        Dim drMainJigyosho As DataRow = Nothing

        '事業所一覧、主たる事業所一覧の取得
        jigyoshos = ds.Tables("M_HtsJigyoshoInfo2016").Select("ShichosonCode NOT LIKE '13%' AND Shurui <> '3'", "JigyoshoNumber")

        ' An early Return still leaves the new table in ds, just with no rows.
        If NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo2016").Rows(0)("TodofukenBunkatukbn")).Equals("0") OrElse NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo2016").Rows(0)("TodofukenBunkatukbn")).Equals("4") OrElse jigyoshos.Length = 0 Then
            '分割区分が「0」「4」、または対象の事業所がない場合は作成しない
            Return ds
        End If

        ' cnt numbers the output rows from 0 in the order the runs are met.
        cnt = 0
        ' Rows are ordered by JigyoshoNumber, not by code, so a group is a run of consecutive rows
        ' with the same two-character prefix. The inner While advances i to the run's last row,
        ' and the For step then moves past it, since VB lets the body change the loop counter.
        ' Example: codes AA1, AA2, BB1, AA3 in number order give three rows: AA, BB, then AA
        ' again.
        For i As Integer = 0 To jigyoshos.Length - 1
            'ブレイク項目
            Dim newTodoufukenCode As String = Left(NullReplace.NStr(jigyoshos(i)("ShichosonCode")), 2) '都道府県コード
            '代わりとなる事業所を取得する
            drMainJigyosho = jigyoshos(i)

            'ブレイク項目が変わるまで繰り返し
            While True
                ' 主たる事業所がある場合、取得する
                If NullReplace.NBool(jigyoshos(i)("ShuJigyoshoKbn")) Then
                    ' A flagged main office in the run replaces the first-row default; if several
                    ' are flagged, the last one in the run wins.
                    drMainJigyosho = jigyoshos(i)
                End If
                ' ブレイク項目が変わるか、最終行の時
                If i >= jigyoshos.Length - 1 OrElse Not newTodoufukenCode.Equals(Left(NullReplace.NStr(jigyoshos(i + 1)("ShichosonCode")), 2)) Then
                    'ループを抜ける
                    Exit While
                End If
                i += 1
            End While
            '行は都道府県ごとに作成する
            rowClone = ds.Tables("M_HtsC07x02Sono1Meisai2016").NewRow
            rowClone.Item("JimushoID") = userContext.JimushoID
            rowClone.Item("NaibuID") = userContext.Komonsaki.NaibuID
            rowClone.Item("MeisaiID") = cnt
            rowClone.Item("TodofukenCode") = newTodoufukenCode '事業所の都道府県コード
            rowClone.Item("ShikuchosonCode") = drMainJigyosho.Item("ShichosonCode") '事業所の市区町村コード
            rowClone.Item("Name") = MidB(NullReplace.NStr(drMainJigyosho.Item("JigyoshoName")), 1, 40) '事業所の名称
            ' NameKasho counts every non-'3' office in the whole table with this prefix, not only
            ' the run, minus one; five matching offices give 4.
            rowClone.Item("NameKasho") = NullReplace.NInt(ds.Tables("M_HtsJigyoshoInfo2016").Compute("COUNT(JimushoID)", String.Format("ShichosonCode LIKE '{0}%' AND Shurui <> '3'", newTodoufukenCode))) - 1 '事業所の名称の箇所数
            rowClone.Item("Address") = MidB(NullReplace.NStr(drMainJigyosho.Item("Todoufuken")).TrimEnd + NullReplace.NStr(drMainJigyosho.Item("Shichoson")).TrimEnd + NullReplace.NStr(drMainJigyosho.Item("Address")), 1, 40) '事業所の所在地
            ' The four amount columns are set to DBNull so each new row starts without figures.
            rowClone.Item("JugyoshaSu") = DBNull.Value  '　（１）従業者数
            rowClone.Item("KojoSubekiForeignZei") = DBNull.Value '　（２）当該事業年度において控除すべき外国法人税額
            rowClone.Item("HojinzeiWarigaku") = DBNull.Value '　（３）道府県民税に係る部分の法人税割額
            rowClone.Item("KojoForeignZei") = DBNull.Value '　（４）上記（３）の額に係る控除外国法人税額
            ds.Tables("M_HtsC07x02Sono1Meisai2016").Rows.Add(rowClone)
            cnt += 1
        Next

        Return ds

    End Function


    'HtsC07x02Sono2Meisai の追加
    Private Function ConvertHtsC07x02Sono2Meisai(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

        ' Always added to ds. It is filled only when ShichosonBunkatukbn is neither '0' nor '2'
        ' and at least one non-'3' office has a code not starting with 131.
        ds.Tables.Add(Me.AddTableHtsC07x02Sono2Meisai)

        Dim jigyoshos() As DataRow

        Dim cnt As Integer
        Dim rowClone As DataRow
        Dim drMainJigyosho As DataRow = Nothing

        '事業所一覧、主たる事業所一覧の取得
        jigyoshos = ds.Tables("M_HtsJigyoshoInfo2016").Select("ShichosonCode NOT LIKE '131%' AND Shurui <> '3'", "JigyoshoNumber")


        ' Here the check uses the municipal division kbn and its values '0' and '2', unlike Sono1,
        ' which checks the prefecture kbn.
        If NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo2016").Rows(0)("ShichosonBunkatukbn")).Equals("0") OrElse NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo2016").Rows(0)("ShichosonBunkatukbn")).Equals("2") _
           OrElse jigyoshos.Length = 0 Then
            '　分割区分が「0」「2」、または対象の事業所がない場合は作成しない
            Return ds
        End If

        Dim newShichosonCode As String


        cnt = 0
        ' Groups consecutive rows with an identical full ShichosonCode. Codes starting with 13 but
        ' not 131 are included, while 131 codes are excluded by the Select above.
        For i As Integer = 0 To jigyoshos.Length - 1
            'ブレイク項目
            newShichosonCode = NullReplace.NStr(jigyoshos(i)("ShichosonCode")) '市区町村コード
            drMainJigyosho = jigyoshos(i)

            'ブレイク項目が変わるまで繰り返し
            While True
                ' 主たる事業所がある場合、取得する
                If NullReplace.NBool(jigyoshos(i)("ShuJigyoshoKbn")) Then
                    ' As in Sono1, the last flagged main office in a run wins.
                    drMainJigyosho = jigyoshos(i)
                End If
                ' ブレイク項目が変わるか、最終行の時
                If i >= jigyoshos.Length - 1 OrElse Not newShichosonCode.Equals(NullReplace.NStr(jigyoshos(i + 1)("ShichosonCode"))) Then
                    'ループを抜ける
                    Exit While
                End If
                i += 1
            End While

            rowClone = ds.Tables("M_HtsC07x02Sono2Meisai2016").NewRow
            rowClone.Item("JimushoID") = userContext.JimushoID
            rowClone.Item("NaibuID") = userContext.Komonsaki.NaibuID
            rowClone.Item("MeisaiID") = cnt
            rowClone.Item("TodofukenCode") = Microsoft.VisualBasic.Left(newShichosonCode, 2) '事業所の都道府県コード
            rowClone.Item("ShikuchosonCode") = newShichosonCode '事業所の市区町村コード
            rowClone.Item("Name") = MidB(NullReplace.NStr(drMainJigyosho.Item("JigyoshoName")), 1, 40) '事業所の名称
            ' NameKasho counts all non-'3' offices with exactly this code, minus one.
            rowClone.Item("NameKasho") = NullReplace.NInt(ds.Tables("M_HtsJigyoshoInfo2016").Compute("COUNT(JimushoID)", String.Format("ShichosonCode = '{0}' AND Shurui <> '3'", newShichosonCode))) - 1 '事業所の名称の箇所数
            rowClone.Item("Address") = MidB(NullReplace.NStr(drMainJigyosho.Item("Todoufuken")).TrimEnd + NullReplace.NStr(drMainJigyosho.Item("Shichoson")).TrimEnd + NullReplace.NStr(drMainJigyosho.Item("Address")), 1, 40) '事業所の所在地
            ' All eight prefecture and municipal amount columns start DBNull.
            rowClone.Item("TodofukenJugyoshaSu") = DBNull.Value '都道府県分（１）従業者数
            rowClone.Item("TodofukenKojoSubekiForeignZei") = DBNull.Value '都道府県分（２）当該事業年度において控除すべき外国法人税額
            rowClone.Item("TodofukenHojinzeiWarigaku") = DBNull.Value '都道府県分（３）道府県民税に係る部分の法人税割額
            rowClone.Item("TodofukenKojoForeignZei") = DBNull.Value '都道府県分（４）上記（３）の額に係る控除外国法人税額
            rowClone.Item("ShichosonJugyoshaSu") = DBNull.Value '市区町村分（１）従業者数
            rowClone.Item("ShichosonKojoSubekiForeignZei") = DBNull.Value '市区町村分（２）当該事業年度において控除すべき外国法人税額
            rowClone.Item("ShichosonHojinzeiWarigaku") = DBNull.Value '市区町村分（３）市町村民税に係る部分の法人税割額
            rowClone.Item("ShichosonKojoForeignZei") = DBNull.Value '市区町村分（４）上記（３）の額に係る控除外国法人税額
            ds.Tables("M_HtsC07x02Sono2Meisai2016").Rows.Add(rowClone)
            cnt += 1
        Next


        Return ds

    End Function


    ''' <summary>
    ''' One header row with five False flags. The three Soto columns this table is created with are
    ''' among those RemoveColumnHtsC07x02x01 drops when data goes through MatchTablesFrom1To2.
    ''' </summary>
    Private Function ConvertHtsC07x02x01(ByVal userContext As UserContextData) As DataTable
        Dim currentTable As DataTable
        'マスターの作成
        currentTable = Me.AddTableHtsC07x02x01()
        With currentTable
            Dim row As DataRow = .NewRow
            SetValue(row, "JimushoID", userContext.JimushoID)
            SetValue(row, "NaibuID", userContext.Komonsaki.NaibuID)
            SetValue(row, "KojoGendogakuHojinzeiSotoKbn", False)
            SetValue(row, "KojoGendogakuHojinzeiKbn", False)
            SetValue(row, "KojoGendogakuChihoHojinzeiKbn", False)
            SetValue(row, "KojoGendogakuDofukenZeiKbn", False)
            SetValue(row, "KojoGendogakuShichosonZeiKbn", False)

            .Rows.Add(row)
        End With

        Return currentTable
    End Function

    ''' <summary>
    ''' Six blank detail rows, MeisaiID 0 to 5, keyed by the client's IDs.
    ''' </summary>
    Private Function ConvertHtsC07x02x01Meisai(ByVal userContext As UserContextData) As DataTable
        Dim currentTable As DataTable
        'マスターの作成
        currentTable = Me.AddTableHtsC07x02x01Meisai()
        For i As Integer = 0 To 5
            With currentTable
                Dim row As DataRow = .NewRow
                SetValue(row, "JimushoID", userContext.JimushoID)
                SetValue(row, "NaibuID", userContext.Komonsaki.NaibuID)
                SetValue(row, "MeisaiID", i)

                .Rows.Add(row)
            End With
        Next

        Return currentTable
    End Function

    'HtsC07x02x02の追加
    Private Function ConvertHtsC07x02x02(ByVal userContext As UserContextData) As DataTable
        ' Single header row with TokyoSpecialZeiritsuKbn False and HoseigoJugyoshaSuCalcRitsu 3.2;
        ' the other amount columns stay DBNull.
        Dim currentTable As DataTable
        'マスターの作成
        currentTable = Me.AddTableHtsC07x02x02()
        With currentTable
            Dim row As DataRow = .NewRow

            SetValue(row, "JimushoID", userContext.JimushoID)
            SetValue(row, "NaibuID", userContext.Komonsaki.NaibuID)
            SetValue(row, "TokyoSpecialZeiritsuKbn", False)
            SetValue(row, "HoseigoJugyoshaSuCalcRitsu", 3.2D)

            .Rows.Add(row)
        End With


        Return currentTable
    End Function

    ''' <summary>
    ''' Adds M_HtsC07x02x02Meisai to ds and fills one row per prefecture run of offices. A run of
    ''' 13-prefixed codes instead gives up to two rows: one for a 131-prefixed representative and
    ''' one for a representative of the other 13 codes. Filling is skipped when the prefecture kbn
    ''' is '0' or '4', when every office is in one of those two 13 groups, or when no office
    ''' qualifies.
    ''' </summary>
    Private Function ConvertHtsC07x02x02Meisai(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        Dim rowClone As DataRow
        Dim jigyoshos() As DataRow

        ds.Tables.Add(Me.AddTableHtsC07x02x02Meisai)

        '東京都（特別区）と（市町村）の事業所の数量
        Dim countTokyoTokubetsuku As Integer
        Dim countTokyoShichoson As Integer

        '総数量
        Dim countZensu As Integer


        '事業所一覧、主たる事業所一覧の取得
        jigyoshos = ds.Tables("M_HtsJigyoshoInfo2016").Select("Shurui <> '3'", "JigyoshoNumber")
        '事業所数の総数
        countZensu = NullReplace.NInt(ds.Tables("M_HtsJigyoshoInfo2016").Compute("COUNT(JimushoID)", " Shurui NOT LIKE '3'"))

        countTokyoTokubetsuku = NullReplace.NInt(ds.Tables("M_HtsJigyoshoInfo2016").Compute("COUNT(JimushoID)", "ShichosonCode LIKE '131%' AND Shurui NOT LIKE '3'"))
        ' countTokyoShichoson counts 13-prefixed codes that do not start with 131; with
        ' countTokyoTokubetsuku it lets the check below skip sets where all offices sit in just
        ' one group. Example: three offices, all 131-prefixed, give countZensu 3 = 3, so nothing
        ' is filled.
        countTokyoShichoson = NullReplace.NInt(ds.Tables("M_HtsJigyoshoInfo2016").Compute("COUNT(JimushoID)", "ShichosonCode LIKE '13%' AND ShichosonCode NOT LIKE '131%' AND Shurui NOT LIKE '3'"))

        '分割区分が「0」「4」、全事業所が東京都特別区内または東京都市町村内、または事業所がない場合は作成しない
        If NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo2016").Rows(0)("TodofukenBunkatukbn")).Equals("0") OrElse NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo2016").Rows(0)("TodofukenBunkatukbn")).Equals("4") _
           OrElse countZensu = countTokyoTokubetsuku OrElse countZensu = countTokyoShichoson OrElse jigyoshos.Length = 0 Then
            ' The table stays in ds with no rows.
            Return ds
        End If

        Dim tmpTodofuken As String
        Dim jigyoshosByMainRowTokubetsuku As DataRow = Nothing
        Dim jigyoshosByMainRowShichoson As DataRow = Nothing

        Dim jigyoshosByMainRow As DataRow = Nothing

        ' Collects the representatives of the 13 run in the order they are set. The list and both
        ' representative variables are declared outside the loop.
        Dim tokubetsujigyosho As New List(Of DataRow)

        ' cnt gives MeisaiID across all runs, so the 13 run's one or two rows take consecutive
        ' IDs.
        Dim cnt As Integer = 0
        ' j is advanced inside the While loops to the end of each run, so each For step starts the
        ' next run.
        For j As Integer = 0 To jigyoshos.Length - 1
            '都道府県単位で処理する
            tmpTodofuken = Left(NullReplace.NStr(jigyoshos(j)("ShichosonCode")), 2)

            '東京都の場合
            If tmpTodofuken.Equals("13") Then
                '同じ都道府県コードであればループする
                While True
                    ' The first 131-prefixed office met becomes the ward representative, and the
                    ' first other 13 office becomes the non-ward one; each is taken only once.
                    If jigyoshosByMainRowTokubetsuku Is Nothing AndAlso Left(NullReplace.NStr(jigyoshos(j)("ShichosonCode")), 3).Equals("131") Then
                        'まだ事業所が取得されていなくかつ、東京都特別区の場合
                        jigyoshosByMainRowTokubetsuku = jigyoshos(j)
                        tokubetsujigyosho.Add(jigyoshosByMainRowTokubetsuku)

                    ElseIf jigyoshosByMainRowShichoson Is Nothing AndAlso Not Left(NullReplace.NStr(jigyoshos(j)("ShichosonCode")), 3).Equals("131") Then
                        'まだ事業所が取得されていなくかつ、東京都市町村の場合
                        jigyoshosByMainRowShichoson = jigyoshos(j)
                        tokubetsujigyosho.Add(jigyoshosByMainRowShichoson)

                    End If
                    '主たる事業所がある場合、差し替える
                    If NullReplace.NBool(jigyoshos(j)("ShuJigyoshoKbn")) Then
                        If Left(NullReplace.NStr(jigyoshos(j)("ShichosonCode")), 3).Equals("131") Then
                            '東京都特別区の場合
                            tokubetsujigyosho.Remove(jigyoshosByMainRowTokubetsuku)
                            ' A flagged main office replaces the representative of its own kind:
                            ' the old one is removed from the list and the new one appended, which
                            ' moves it to the end. Example: W1 (131), C1 (other 13), then W2
                            ' flagged gives the list C1, W2, so the non-ward row is written first
                            ' with MeisaiID 0.
                            jigyoshosByMainRowTokubetsuku = jigyoshos(j)
                            tokubetsujigyosho.Add(jigyoshosByMainRowTokubetsuku)

                        ElseIf Not Left(NullReplace.NStr(jigyoshos(j)("ShichosonCode")), 3).Equals("131") Then
                            '東京都市町村の場合
                            tokubetsujigyosho.Remove(jigyoshosByMainRowShichoson)
                            jigyoshosByMainRowShichoson = jigyoshos(j)
                            tokubetsujigyosho.Add(jigyoshosByMainRowShichoson)

                        End If
                    End If

                    'ブレイク項目が変わるか、最終行の時
                    If j >= jigyoshos.Length - 1 OrElse Not tmpTodofuken.Equals(Left(NullReplace.NStr(jigyoshos(j + 1)("ShichosonCode")), 2)) Then
                        ' At the end of the run, one detail row is written per collected
                        ' representative; ToArray iterates a snapshot of the list.
                        For Each drcurrent As DataRow In tokubetsujigyosho.ToArray
                            '取得した事業所ごとに行を作成する
                            If Not drcurrent Is Nothing Then
                                rowClone = ds.Tables("M_HtsC07x02x02Meisai2016").NewRow
                                rowClone.Item("JimushoID") = userContext.JimushoID
                                rowClone.Item("NaibuID") = userContext.Komonsaki.NaibuID
                                rowClone.Item("MeisaiID") = cnt
                                rowClone.Item("TodofukenCode") = tmpTodofuken '事業所の都道府県コード
                                rowClone.Item("ShikuchosonCode") = drcurrent.Item("ShichosonCode") '事業所の市区町村コード
                                'データの市区町村で判定し、データを入れる
                                If Left(NullReplace.NStr(drcurrent.Item("ShichosonCode")), 3).Equals("131") Then
                                    '東京都特別区
                                    rowClone.Item("TodofukenName") = "東京都(特別区)"
                                Else
                                    '東京都市区町村
                                    rowClone.Item("TodofukenName") = "東京都(市町村)"

                                End If

                                rowClone.Item("JugyoshaSu") = DBNull.Value  '　従業者数
                                rowClone.Item("AnbunHojinzeiKojoGendogaku") = DBNull.Value '　按分した法人税額の控除限度額
                                rowClone.Item("Zeiritsu") = DBNull.Value '　税率
                                rowClone.Item("DofukenZeiKojoGendogaku") = DBNull.Value '　道府県民税の控除限度額
                                rowClone.Item("HoseigoJugyoshaSu") = DBNull.Value '補正後従業者数
                                ds.Tables("M_HtsC07x02x02Meisai2016").Rows.Add(rowClone)
                                cnt += 1
                            End If
                        Next
                        ' Exit While leaves j on the run's last row, and the For step then moves
                        ' on.
                        Exit While
                    End If
                    j += 1
                End While
                '東京都以外のループ
            Else
                'ブレイク項目
                Dim newTodoufukenCode As String = tmpTodofuken '都道府県コード
                '代わりとなる事業所を取得する
                jigyoshosByMainRow = jigyoshos(j)

                'ブレイク項目が変わるまで繰り返し
                While True
                    ' 主たる事業所がある場合、取得する
                    If NullReplace.NBool(jigyoshos(j)("ShuJigyoshoKbn")) Then
                        ' For other prefixes, the run's first row is the default representative,
                        ' and any flagged main office replaces it, the last flagged one winning.
                        jigyoshosByMainRow = jigyoshos(j)
                    End If
                    ' ブレイク項目が変わるか、最終行の時
                    If j >= jigyoshos.Length - 1 OrElse Not newTodoufukenCode.Equals(Left(NullReplace.NStr(jigyoshos(j + 1)("ShichosonCode")), 2)) Then
                        'ループを抜ける
                        Exit While
                    End If
                    j += 1
                End While
                '行は都道府県ごとに作成する
                rowClone = ds.Tables("M_HtsC07x02x02Meisai2016").NewRow
                ' Each non-13 run gives exactly one row, keyed by the client's IDs.
                rowClone.Item("JimushoID") = userContext.JimushoID
                rowClone.Item("NaibuID") = userContext.Komonsaki.NaibuID
                rowClone.Item("MeisaiID") = cnt
                rowClone.Item("TodofukenCode") = newTodoufukenCode '事業所の都道府県コード
                rowClone.Item("ShikuchosonCode") = jigyoshosByMainRow.Item("ShichosonCode") '事業所の市区町村コード
                rowClone.Item("TodofukenName") = jigyoshosByMainRow("Todoufuken") '　都道府県名
                ' All five amount columns start DBNull.
                rowClone.Item("JugyoshaSu") = DBNull.Value  '　従業者数
                rowClone.Item("AnbunHojinzeiKojoGendogaku") = DBNull.Value '　按分した法人税額の控除限度額
                rowClone.Item("Zeiritsu") = DBNull.Value '　税率
                rowClone.Item("DofukenZeiKojoGendogaku") = DBNull.Value '道府県民税の控除限度額
                rowClone.Item("HoseigoJugyoshaSu") = DBNull.Value '補正後従業者数
                ds.Tables("M_HtsC07x02x02Meisai2016").Rows.Add(rowClone)
                cnt += 1
            End If
        Next

        Return ds

    End Function

#End Region

#Region "Hts別表一"

    ''' <summary>
    ''' Adds the ForeignHojinKojoGaku flag and the name and payment-number columns. The flag is set
    ''' True only for a nonzero amount and otherwise left DBNull, and every row gets the name
    ''' display flag True and the number display flag False.
    ''' </summary>
    Private Function ConvertHtsC20Meisai(ByVal originalTable As DataTable) As DataTable
        'データ自体の書き換え

        'テーブルコピーでデータテーブルを作成する
        ConvertHtsC20Meisai = originalTable.Copy

        '新しい項目を追加
        ConvertHtsC20Meisai.Columns.Add("ForeignHojinKojoGakuKbn", GetType(Boolean)) '外国法人税額控除額使用区分
        ConvertHtsC20Meisai.Columns.Add("HtsJimushoName", GetType(String)) 'HTS事務所名
        ConvertHtsC20Meisai.Columns.Add("HtsJimushoNameKbn", GetType(Boolean)) 'HTS事務所名表示区分
        ConvertHtsC20Meisai.Columns.Add("NofuKanriNumber", GetType(String)) '納付明細管理番号
        ConvertHtsC20Meisai.Columns.Add("NofuKanriNumberKbn", GetType(Boolean)) '納付明細管理番号表示区分

        'データを設定
        For Each row As DataRow In ConvertHtsC20Meisai.Rows
            ' Reads the existing ForeignHojinKojoGaku column of the 2015 row; zero leaves the new
            ' flag empty.
            If 0 <> NullReplace.NDec(row("ForeignHojinKojoGaku")) Then
                SetValue(row, "ForeignHojinKojoGakuKbn", True) '外国法人税額控除額使用区分
            End If
            SetValue(row, "HtsJimushoNameKbn", True) 'HTS事務所名表示区分
            SetValue(row, "NofuKanriNumberKbn", False) '納付明細管理番号表示区分

        Next row

    End Function

    ''' <summary>
    ''' Adds the name and payment-number columns with empty text, then sets the name display flag
    ''' True and the number display flag False on every row.
    ''' </summary>
    Private Function ConvertHtsC20x03(ByVal originalTable As DataTable) As DataTable
        'データ自体の書き換え

        'テーブルコピーでデータテーブルを作成する
        ConvertHtsC20x03 = originalTable.Copy

        '新しい項目を追加
        ConvertHtsC20x03.Columns.Add("HtsJimushoName", GetType(String)) 'HTS事務所名
        ConvertHtsC20x03.Columns.Add("HtsJimushoNameKbn", GetType(Boolean)) 'HTS事務所名表示区分
        ConvertHtsC20x03.Columns.Add("NofuKanriNumber", GetType(String)) '納付明細管理番号
        ConvertHtsC20x03.Columns.Add("NofuKanriNumberKbn", GetType(Boolean)) '納付明細管理番号表示区分

        'データを設定
        For Each row As DataRow In ConvertHtsC20x03.Rows
            SetValue(row, "HtsJimushoNameKbn", True) 'HTS事務所名表示区分
            SetValue(row, "NofuKanriNumberKbn", False) '納付明細管理番号表示区分

        Next row

    End Function


#Region "Hts別表一合併施行分"

    ''' <summary>
    ''' Adds M_HtsC20x04Meisai to ds and fills it run by run. A run of consecutive 131-prefixed
    ''' offices collapses into a single row, while other offices are grouped by identical full
    ''' ShichosonCode. Filling is skipped when ShichosonBunkatukbn is '0' or '2' or no non-'3'
    ''' office exists.
    ''' </summary>
    Private Function ConvertHtsC20x04Meisai(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        Dim cnt As Integer
        Dim rowClone As DataRow
        Dim jigyoshos() As DataRow
        Dim tmpShichosonCode As String
        'C2004
        'マスターの作成
        ds.Tables.Add(Me.AddTableHtsC20x04Meisai)

        '事業所一覧、主たる事業所一覧の取得
        jigyoshos = ds.Tables("M_HtsJigyoshoInfo2016").Select("Shurui <> '3'", "JigyoshoNumber")


        ' The table stays in ds empty when this check returns early.
        If NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo2016").Rows(0)("ShichosonBunkatukbn")).Equals("0") OrElse NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo2016").Rows(0)("ShichosonBunkatukbn")).Equals("2") _
           OrElse jigyoshos.Length = 0 Then
            '　分割区分が「0」「2」、または事業所がない場合は作成しない
            Return ds
        End If

        Dim jigyoshosByMainRowTokubetsuKu As DataRow = Nothing
        Dim jigyoshosByMainRowShichoson As DataRow = Nothing

        cnt = 0
        ' The Select orders by JigyoshoNumber, so runs follow that order; i is advanced inside the
        ' While loops to each run's last row.
        For i As Integer = 0 To jigyoshos.Length - 1
            '東京都（特別区）、その他の市町村の表示でループする
            tmpShichosonCode = NullReplace.NStr(jigyoshos(i)("ShichosonCode"))

            ' A 131 run continues while the next row also starts with 131, whatever the rest of
            ' its code. Example: codes 131AA, 131BB, XXX give two rows: one for both 131 offices
            ' and one for XXX.
            If Left(tmpShichosonCode, 3).Equals("131") Then
                '東京都（特別区）の処理
                '代わりとなる事業所を取得する
                jigyoshosByMainRowTokubetsuKu = jigyoshos(i)
                'ブレイク項目が変わるまで繰り返し
                While True
                    '主たる事業所がある場合、取得する
                    If NullReplace.NBool(jigyoshos(i)("ShuJigyoshoKbn")) Then
                        ' The last flagged main office within the run replaces the first-row
                        ' default.
                        jigyoshosByMainRowTokubetsuKu = jigyoshos(i)
                    End If

                    ' ブレイク項目が変わるか、最終行の時
                    If i >= jigyoshos.Length - 1 OrElse Not Left(NullReplace.NStr(jigyoshos(i + 1)("ShichosonCode")), 3).Equals("131") Then
                        'ループを抜ける
                        Exit While
                    End If
                    i += 1
                End While

                rowClone = ds.Tables("M_HtsC20x04Meisai2016").NewRow
                rowClone.Item("JimushoID") = userContext.JimushoID
                rowClone.Item("NaibuID") = userContext.Komonsaki.NaibuID
                rowClone.Item("MeisaiID") = cnt
                ' The 131 run is stored under the code of its main or first office, not under a
                ' shared code.
                rowClone.Item("ShikuchosonCode") = jigyoshosByMainRowTokubetsuKu.Item("ShichosonCode") '事業所の市区町村コード
                rowClone.Item("Name") = MidB(NullReplace.NStr(jigyoshosByMainRowTokubetsuKu.Item("JigyoshoName")), 1, 40) '事業所の名称
                ' NameKasho counts every non-'3' office starting with 131 in the whole table,
                ' minus one.
                rowClone.Item("NameKasho") = NullReplace.NInt(ds.Tables("M_HtsJigyoshoInfo2016").Compute("COUNT(JimushoID)", "ShichosonCode LIKE '131%' AND Shurui <> '3'")) - 1 '事業所の名称の箇所数

                rowClone.Item("Address") = MidB(NullReplace.NStr(jigyoshosByMainRowTokubetsuKu.Item("Todoufuken")).TrimEnd + NullReplace.NStr(jigyoshosByMainRowTokubetsuKu.Item("Shichoson")).TrimEnd + NullReplace.NStr(jigyoshosByMainRowTokubetsuKu.Item("Address")), 1, 40) '事業所の所在地

                rowClone.Item("JugyoshaSu") = DBNull.Value  '　（１）従業者数
                rowClone.Item("KojoSubekiForeignZei") = DBNull.Value '　（２）当該事業年度において控除すべき外国法人税額
                rowClone.Item("HojinzeiWarigaku") = DBNull.Value '　（３）法人税割額
                rowClone.Item("KojoForeignZei") = DBNull.Value '　（４）上記（３）の額に係る控除外国法人税額
                ds.Tables("M_HtsC20x04Meisai2016").Rows.Add(rowClone)
                cnt += 1

            Else

                'ブレイク項目
                Dim newShichosonCode As String = tmpShichosonCode '市区町村コード
                '代わりとなる事業所を取得する
                jigyoshosByMainRowShichoson = jigyoshos(i)
                'ブレイク項目が変わるまで繰り返し
                While True

                    '主たる事業所を取得
                    If NullReplace.NBool(jigyoshos(i)("ShuJigyoshoKbn")) Then
                        ' Same representative rule for the per-code runs: the first row by
                        ' default, replaced by the last flagged one.
                        jigyoshosByMainRowShichoson = jigyoshos(i)
                    End If
                    ' ブレイク項目が変わるか、最終行の時
                    If i >= jigyoshos.Length - 1 OrElse Not newShichosonCode.Equals(NullReplace.NStr(jigyoshos(i + 1)("ShichosonCode"))) Then
                        'ループを抜ける
                        Exit While
                    End If
                    i += 1
                End While

                '行は市区町村ごとに作成する
                rowClone = ds.Tables("M_HtsC20x04Meisai2016").NewRow
                rowClone.Item("JimushoID") = userContext.JimushoID
                rowClone.Item("NaibuID") = userContext.Komonsaki.NaibuID
                rowClone.Item("MeisaiID") = cnt
                ' Other runs are stored under their shared code.
                rowClone.Item("ShikuchosonCode") = newShichosonCode '事業所の市区町村コード
                rowClone.Item("Name") = MidB(NullReplace.NStr(jigyoshosByMainRowShichoson.Item("JigyoshoName")), 1, 40) '事業所の名称
                ' NameKasho counts all non-'3' offices with exactly this code, minus one; one
                ' office gives 0.
                rowClone.Item("NameKasho") = NullReplace.NInt(ds.Tables("M_HtsJigyoshoInfo2016").Compute("COUNT(JimushoID)", String.Format("ShichosonCode = '{0}' AND Shurui <> '3'", newShichosonCode))) - 1 '事業所の名称の箇所数

                rowClone.Item("Address") = MidB(NullReplace.NStr(jigyoshosByMainRowShichoson.Item("Todoufuken")).TrimEnd + NullReplace.NStr(jigyoshosByMainRowShichoson.Item("Shichoson")).TrimEnd + NullReplace.NStr(jigyoshosByMainRowShichoson.Item("Address")), 1, 40) '事業所の所在地

                rowClone.Item("JugyoshaSu") = DBNull.Value  '　（１）従業者数
                rowClone.Item("KojoSubekiForeignZei") = DBNull.Value '　（２）当該事業年度において控除すべき外国法人税額
                rowClone.Item("HojinzeiWarigaku") = DBNull.Value '　（３）法人税割額
                rowClone.Item("KojoForeignZei") = DBNull.Value '　（４）上記（３）の額に係る控除外国法人税額
                ds.Tables("M_HtsC20x04Meisai2016").Rows.Add(rowClone)
                cnt += 1


            End If
        Next


        Return ds
    End Function

    'HtsC20x04x02の追加
    Private Function ConvertHtsC20x04x02(ByVal userContext As UserContextData) As DataTable
        ' One header row with TokyoSpecialZeiritsuKbn False and HoseigoJugyoshaSuCalcRitsu 9.7.
        Dim clone1 As DataTable
        'マスターの作成
        clone1 = Me.AddTableHtsC20x04x02()
        With clone1
            Dim row As DataRow = .NewRow

            SetValue(row, "JimushoID", userContext.JimushoID)
            SetValue(row, "NaibuID", userContext.Komonsaki.NaibuID)
            SetValue(row, "TokyoSpecialZeiritsuKbn", False)
            SetValue(row, "HoseigoJugyoshaSuCalcRitsu", 9.7D)

            .Rows.Add(row)
        End With


        Return clone1
    End Function

    'HtsC20x04x02Meisaiの追加
    Private Function ConvertHtsC20x04x02Meisai(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        Dim cnt As Integer
        Dim rowClone As DataRow
        Dim jigyoshos() As DataRow

        ' Always added. It is filled with one row per 131 run and per run of identical other
        ' codes, unless ShichosonBunkatukbn is '0' or '2', every office is in the 131 group or in
        ' the other 13 group, or no office qualifies.
        ds.Tables.Add(Me.AddTableHtsC20x04x02Meisai)

        '東京都（特別区）と（市町村）の事業所の数量
        Dim countTokyoTokubetsuku As Integer
        Dim countTokyoShichoson As Integer
        Dim countZensu As Integer

        '事業所一覧、主たる事業所一覧の取得
        jigyoshos = ds.Tables("M_HtsJigyoshoInfo2016").Select("Shurui <> '3'", "JigyoshoNumber")
        '事業所数の総数
        countZensu = NullReplace.NInt(ds.Tables("M_HtsJigyoshoInfo2016").Compute("COUNT(JimushoID)", " Shurui NOT LIKE '3'"))

        countTokyoTokubetsuku = NullReplace.NInt(ds.Tables("M_HtsJigyoshoInfo2016").Compute("COUNT(JimushoID)", "ShichosonCode LIKE '131%' AND Shurui NOT LIKE '3'"))
        ' The counts mirror those in ConvertHtsC07x02x02Meisai, but the check below pairs them
        ' with the municipal division kbn.
        countTokyoShichoson = NullReplace.NInt(ds.Tables("M_HtsJigyoshoInfo2016").Compute("COUNT(JimushoID)", "ShichosonCode LIKE '13%' AND ShichosonCode NOT LIKE '131%' AND Shurui NOT LIKE '3'"))

        '分割区分が「0」「2」、全事業所が東京都特別区内または東京都市町村内、または事業所がない場合は作成しない
        If NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo2016").Rows(0)("ShichosonBunkatukbn")).Equals("0") OrElse NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo2016").Rows(0)("ShichosonBunkatukbn")).Equals("2") _
           OrElse countZensu = countTokyoTokubetsuku OrElse countZensu = countTokyoShichoson OrElse jigyoshos.Length = 0 Then
            Return ds
        End If

        Dim tmpShichosonCode As String
        Dim jigyoshosByMainRowTokubetsuKu As DataRow = Nothing
        Dim jigyoshosByMainRowShichoson As DataRow = Nothing

        cnt = 0
        For i As Integer = 0 To jigyoshos.Length - 1
            '東京都（特別区）、その他の市町村の表示でループする
            tmpShichosonCode = NullReplace.NStr(jigyoshos(i)("ShichosonCode"))

            ' A 131 run becomes one row with the fixed special-ward label. There is no separate
            ' branch for non-131 codes starting with 13 here; they fall into the per-code branch.
            If Left(tmpShichosonCode, 3).Equals("131") Then
                '東京都（特別区）の処理
                '代わりとなる事業所を取得する
                jigyoshosByMainRowTokubetsuKu = jigyoshos(i)
                'ブレイク項目が変わるまで繰り返し
                While True
                    '主たる事業所がある場合、取得する
                    If NullReplace.NBool(jigyoshos(i)("ShuJigyoshoKbn")) Then
                        jigyoshosByMainRowTokubetsuKu = jigyoshos(i)
                    End If
                    'ブレイク項目が変わるか、最終行の時
                    If i >= jigyoshos.Length - 1 OrElse Not Left(NullReplace.NStr(jigyoshos(i + 1)("ShichosonCode")), 3).Equals("131") Then
                        'ループを抜ける
                        Exit While
                    End If
                    i += 1
                End While

                '行の作成
                rowClone = ds.Tables("M_HtsC20x04x02Meisai2016").NewRow
                rowClone.Item("JimushoID") = userContext.JimushoID
                rowClone.Item("NaibuID") = userContext.Komonsaki.NaibuID
                rowClone.Item("MeisaiID") = cnt
                rowClone.Item("TodofukenCode") = Left(tmpShichosonCode, 2) '都道府県コード
                rowClone.Item("ShikuchosonCode") = jigyoshosByMainRowTokubetsuKu.Item("ShichosonCode") '　市区町村コード

                rowClone.Item("ShikuchosonName") = "東京都(特別区)" '　都道府県市区町村名
                rowClone.Item("JugyoshaSu") = DBNull.Value  '　従業者数
                rowClone.Item("AnbunKokuzeiKojoGendogaku") = DBNull.Value '　按分した国税の控除限度額
                rowClone.Item("Zeiritsu") = DBNull.Value '　税率
                rowClone.Item("ShichosonZeiKojoGendogaku") = DBNull.Value '　市町村民税の控除限度額
                rowClone.Item("HoseigoJugyoshaSu") = DBNull.Value '補正後従業者数
                ds.Tables("M_HtsC20x04x02Meisai2016").Rows.Add(rowClone)
                cnt += 1
            Else
                '市区町村の処理
                'ブレイク項目
                Dim newShichosonCode As String = tmpShichosonCode '市区町村コード
                '代わりとなる事業所を取得する
                jigyoshosByMainRowShichoson = jigyoshos(i)

                'ブレイク項目が変わるまで繰り返し
                While True
                    ' 主たる事業所がある場合、取得する
                    If NullReplace.NBool(jigyoshos(i)("ShuJigyoshoKbn")) Then
                        jigyoshosByMainRowShichoson = jigyoshos(i)
                    End If
                    ' ブレイク項目が変わるか、最終行の時
                    If i >= jigyoshos.Length - 1 OrElse Not newShichosonCode.Equals(NullReplace.NStr(jigyoshos(i + 1)("ShichosonCode"))) Then
                        'ループを抜ける
                        Exit While
                    End If
                    i += 1
                End While

                '行の作成
                rowClone = ds.Tables("M_HtsC20x04x02Meisai2016").NewRow
                rowClone.Item("JimushoID") = userContext.JimushoID
                rowClone.Item("NaibuID") = userContext.Komonsaki.NaibuID
                rowClone.Item("MeisaiID") = cnt
                rowClone.Item("TodofukenCode") = Left(tmpShichosonCode, 2) '都道府県コード
                rowClone.Item("ShikuchosonCode") = jigyoshosByMainRowShichoson.Item("ShichosonCode") '　市区町村コード
                '市区町村
                rowClone.Item("ShikuchosonName") = NullReplace.NStr(jigyoshosByMainRowShichoson.Item("Todoufuken")) + NullReplace.NStr(jigyoshosByMainRowShichoson.Item("Shichoson"))

                ' All five amount columns start DBNull.
                rowClone.Item("JugyoshaSu") = DBNull.Value  '　従業者数
                rowClone.Item("AnbunKokuzeiKojoGendogaku") = DBNull.Value '　按分した国税の控除限度額
                rowClone.Item("Zeiritsu") = DBNull.Value '　税率
                rowClone.Item("ShichosonZeiKojoGendogaku") = DBNull.Value '　市町村民税の控除限度額
                rowClone.Item("HoseigoJugyoshaSu") = DBNull.Value '補正後従業者数
                ds.Tables("M_HtsC20x04x02Meisai2016").Rows.Add(rowClone)
                cnt += 1

            End If
        Next


        Return ds
    End Function

#End Region
#End Region

#Region "Hts別表一復興法人税額計算書用"

    ''' <summary>
    ''' In every row, resets the automatic-calculation flag to False and clears five amount fields
    ''' to DBNull, so none of those five values carries over from 2015.
    ''' </summary>
    Private Function ConvertHtsFukkoB01(ByVal originalTable As DataTable) As DataTable
        'データ自体の書き換え
        'テーブルコピーでデータテーブルを作成する
        ConvertHtsFukkoB01 = originalTable.Copy

        For Each row As DataRow In ConvertHtsFukkoB01.Rows
            SetValue(row, "FukkoHojinZeiCalcKbn", False) '復興法人税額自動計算区分
            SetValue(row, "ShuseiKazeiStandardHojinZei", DBNull.Value) '修正後課税標準法人税額
            SetValue(row, "ShuseiKojoZei", DBNull.Value) '修正後控除税額
            SetValue(row, "ShuseiFukkoHojinZei", DBNull.Value) '修正後復興特別法人税額
            SetValue(row, "ShuseiKampuKingaku", DBNull.Value) '修正後還付金額
            SetValue(row, "ForeignZei", DBNull.Value) '外国法人税額
        Next row

    End Function

#End Region

#Region "個別項目セットメソッド"

#Region "Hts別表一施行分"

#Region "テーブル追加処理"

    'テーブル追加の時、マスタ作成メソッドを呼ぶ

    Private Function AddTableHtsC07x02() As DataTable
        ' Defines the columns of M_HtsC07x02x2016. ConvertHtsC07x02 and Convert2HtsC07x02 write to
        ' JimushoID, NaibuID, the Kbn flags and the Special name fields by these exact names.
        Dim currentTable As DataTable

        'マスターの作成
        currentTable = New DataTable("M_HtsC07x02x2016")

        '列の追加
        currentTable.Columns.Add("JimushoID", GetType(String))
        currentTable.Columns.Add("NaibuID", GetType(Integer))
        currentTable.Columns.Add("SeireiDofukenTekiyoUmu", GetType(Boolean))
        currentTable.Columns.Add("SeireiShichosonTekiyoUmu", GetType(Boolean))
        currentTable.Columns.Add("KojoTaishoTokiKojoForeignZei", GetType(Decimal))
        currentTable.Columns.Add("KojoTaishoGendoChokaForeignZei", GetType(Decimal))
        currentTable.Columns.Add("KojoTaishoKei", GetType(Decimal))
        currentTable.Columns.Add("TokiKokuzeiKojoGendogaku", GetType(Decimal))
        currentTable.Columns.Add("TokiChokaForeignZeiJodan", GetType(Decimal))
        currentTable.Columns.Add("TokiChokaForeignZeiGedan", GetType(Decimal))
        currentTable.Columns.Add("TokiDofukenKojoGendogaku", GetType(Decimal))
        currentTable.Columns.Add("TokiShichosonKojoGendogaku", GetType(Decimal))
        currentTable.Columns.Add("TokiKojoYoyugakuJodan", GetType(Decimal))
        currentTable.Columns.Add("TokiKojoYoyugakuGedan", GetType(Decimal))
        currentTable.Columns.Add("TokiKeiJodan", GetType(Decimal))
        currentTable.Columns.Add("TokiKeiGedan", GetType(Decimal))
        currentTable.Columns.Add("TokibunKojoForeignZeiJodan", GetType(Decimal))
        currentTable.Columns.Add("TokibunKojoForeignZeiGedan", GetType(Decimal))
        currentTable.Columns.Add("KojoMisaiForeignZeiJodan", GetType(Decimal))
        currentTable.Columns.Add("KojoMisaiForeignZeiGedan", GetType(Decimal))
        currentTable.Columns.Add("TokiHojinzeiWarigakuJodan", GetType(Decimal))
        currentTable.Columns.Add("TokiHojinzeiWarigakuJodanKbn", GetType(Boolean))
        currentTable.Columns.Add("TokiHojinzeiWarigakuGedan", GetType(Decimal))
        currentTable.Columns.Add("TokiHojinzeiWarigakuGedanKbn", GetType(Boolean))
        currentTable.Columns.Add("TokiKojoForeignZeiJodan", GetType(Decimal))
        currentTable.Columns.Add("TokiKojoForeignZeiGedan", GetType(Decimal))
        currentTable.Columns.Add("KojoMisaiForeignZeiKeiJodan", GetType(Decimal))
        currentTable.Columns.Add("KojoMisaiForeignZeiKeiGedan", GetType(Decimal))
        currentTable.Columns.Add("TokiKojogakuKeiJodan", GetType(Decimal))
        currentTable.Columns.Add("TokiKojogakuKeiGedan", GetType(Decimal))
        currentTable.Columns.Add("Dai7go2YokukiKurikoshigakuKei", GetType(Decimal))
        currentTable.Columns.Add("Dai20go4YokukiKurikoshigakuKei", GetType(Decimal))
        currentTable.Columns.Add("YokukiKurikoshigakuKeiJodan", GetType(Decimal))
        currentTable.Columns.Add("YokukiKurikoshigakuKeiGedan", GetType(Decimal))
        currentTable.Columns.Add("YokukiKurikoshigakuTokiJodan", GetType(Decimal))
        currentTable.Columns.Add("YokukiKurikoshigakuTokiJodanKbn", GetType(Boolean))
        currentTable.Columns.Add("YokukiKurikoshigakuTokiGedan", GetType(Decimal))
        currentTable.Columns.Add("YokukiKurikoshigakuTokiGedanKbn", GetType(Boolean))
        currentTable.Columns.Add("YokukiKurikoshigakuYokukiKeiJodan", GetType(Decimal))
        currentTable.Columns.Add("YokukiKurikoshigakuYokukiKeiGedan", GetType(Decimal))
        currentTable.Columns.Add("SpecialgaiShokeiTodofukenKojoSubekiForeignZei", GetType(Decimal))
        currentTable.Columns.Add("SpecialgaiShokeiShichosonKojoSubekiForeignZei", GetType(Decimal))
        currentTable.Columns.Add("SpecialgaiShokeiTodofukenHojinzeiWarigaku", GetType(Decimal))
        currentTable.Columns.Add("SpecialgaiShokeiShichosonHojinzeiWarigaku", GetType(Decimal))
        currentTable.Columns.Add("SpecialgaiShokeiTodofukenKojoForeignZei", GetType(Decimal))
        currentTable.Columns.Add("SpecialgaiShokeiShichosonKojoForeignZei", GetType(Decimal))
        currentTable.Columns.Add("SpecialName", GetType(String))
        ' SpecialNameKasho is a String column, although Convert2HtsC07x02 computes an Integer
        ' count for it.
        currentTable.Columns.Add("SpecialNameKasho", GetType(String))
        currentTable.Columns.Add("SpecialAddress", GetType(String))
        currentTable.Columns.Add("SpecialTodofukenJugyoshaSu", GetType(Decimal))
        currentTable.Columns.Add("SpecialShichosonJugyoshaSu", GetType(Decimal))
        currentTable.Columns.Add("SpecialTodofukenKojoSubekiForeignZei", GetType(Decimal))
        currentTable.Columns.Add("SpecialShichosonKojoSubekiForeignZei", GetType(Decimal))
        currentTable.Columns.Add("SpecialTodofukenHojinzeiWarigaku", GetType(Decimal))
        currentTable.Columns.Add("SpecialTodofukenHojinzeiWarigakuKbn", GetType(Boolean))
        currentTable.Columns.Add("SpecialShichosonHojinzeiWarigaku", GetType(Decimal))
        currentTable.Columns.Add("SpecialShichosonHojinzeiWarigakuKbn", GetType(Boolean))
        currentTable.Columns.Add("SpecialTodofukenKojoForeignZei", GetType(Decimal))
        currentTable.Columns.Add("SpecialShichosonKojoForeignZei", GetType(Decimal))
        currentTable.Columns.Add("TotalTodofukenJugyoshaSu", GetType(Decimal))
        currentTable.Columns.Add("TotalShichosonJugyoshaSu", GetType(Decimal))
        currentTable.Columns.Add("TotalTodofukenKojoSubekiForeignZei", GetType(Decimal))
        currentTable.Columns.Add("TotalShichosonKojoSubekiForeignZei", GetType(Decimal))
        currentTable.Columns.Add("TotalTodofukenHojinzeiWarigaku", GetType(Decimal))
        currentTable.Columns.Add("TotalShichosonHojinzeiWarigaku", GetType(Decimal))
        currentTable.Columns.Add("TotalTodofukenKojoForeignZei", GetType(Decimal))
        currentTable.Columns.Add("TotalShichosonKojoForeignZei", GetType(Decimal))
        currentTable.Columns.Add("KojoMisaiKurikoshigakuTodofuken", GetType(Decimal))
        currentTable.Columns.Add("KojoMisaiKurikoshigakuShichoson", GetType(Decimal))
        ' RowVersion, LastUpdateUserID and LastUpdateTime close every table built in this class,
        ' and no code here sets them.
        currentTable.Columns.Add("RowVersion", GetType(Byte()))
        currentTable.Columns.Add("LastUpdateUserID", GetType(String))
        currentTable.Columns.Add("LastUpdateTime", GetType(DateTime))


        Return currentTable

    End Function


    ''' <summary>
    ''' Schema for the six-row C07x02Meisai detail, holding prefecture and municipal amounts per
    ''' MeisaiID.
    ''' </summary>
    Private Function AddTableHtsC07x02Meisai() As DataTable
        Dim currentTable As DataTable

        'マスターの作成
        currentTable = New DataTable("M_HtsC07x02Meisai2016")

        '列の追加
        currentTable.Columns.Add("JimushoID", GetType(String))
        currentTable.Columns.Add("NaibuID", GetType(Integer))
        currentTable.Columns.Add("MeisaiID", GetType(Integer))
        currentTable.Columns.Add("DofukenKojoMisaiGaikokuzei", GetType(Decimal))
        currentTable.Columns.Add("DofukenTokiKojogaku", GetType(Decimal))
        currentTable.Columns.Add("DofukenYokukiKurikoshigaku", GetType(Decimal))
        currentTable.Columns.Add("ShichosonKojoMisaiGaikokuzei", GetType(Decimal))
        currentTable.Columns.Add("ShichosonTokiKojogaku", GetType(Decimal))
        currentTable.Columns.Add("ShichosonYokukiKurikoshigaku", GetType(Decimal))
        currentTable.Columns.Add("RowVersion", GetType(Byte()))
        currentTable.Columns.Add("LastUpdateUserID", GetType(String))
        currentTable.Columns.Add("LastUpdateTime", GetType(DateTime))


        Return currentTable

    End Function

    ''' <summary>
    ''' Schema filled by ConvertHtsC07x02Sono1Meisai: one row per prefecture run, with name, address
    ''' and four amount columns.
    ''' </summary>
    Private Function AddTableHtsC07x02Sono1Meisai() As DataTable
        Dim currentTable As DataTable

        'マスターの作成
        currentTable = New DataTable("M_HtsC07x02Sono1Meisai2016")

        '列の追加
        currentTable.Columns.Add("JimushoID", GetType(String)) '事務所ID
        currentTable.Columns.Add("NaibuID", GetType(Integer)) '内部管理ID
        currentTable.Columns.Add("MeisaiID", GetType(Integer)) '明細ID
        currentTable.Columns.Add("TodofukenCode", GetType(String)) '事業所の都道府県コード
        currentTable.Columns.Add("ShikuchosonCode", GetType(String)) '事業所の市区町村コード
        currentTable.Columns.Add("Name", GetType(String)) '事業所の名称
        currentTable.Columns.Add("NameKasho", GetType(String)) '事業所の名称の箇所
        currentTable.Columns.Add("Address", GetType(String)) '事業所の所在地
        currentTable.Columns.Add("JugyoshaSu", GetType(Decimal)) '　（１）従業者数
        currentTable.Columns.Add("KojoSubekiForeignZei", GetType(Decimal)) '　（２）当該事業年度において控除すべき外国法人税額
        currentTable.Columns.Add("HojinzeiWarigaku", GetType(Decimal)) '　（３）道府県民税に係る部分の法人税割額
        currentTable.Columns.Add("KojoForeignZei", GetType(Decimal)) '　（４）上記（３）の額に係る控除外国法人税額
        currentTable.Columns.Add("RowVersion", GetType(Byte()))
        currentTable.Columns.Add("LastUpdateUserID", GetType(String))
        currentTable.Columns.Add("LastUpdateTime", GetType(DateTime))

        Return currentTable

    End Function

    ''' <summary>
    ''' Schema filled by ConvertHtsC07x02Sono2Meisai: one row per municipal code run, with separate
    ''' prefecture and municipal amount sets.
    ''' </summary>
    Private Function AddTableHtsC07x02Sono2Meisai() As DataTable
        Dim currentTable As DataTable

        'マスターの作成
        currentTable = New DataTable("M_HtsC07x02Sono2Meisai2016")

        '列の追加
        currentTable.Columns.Add("JimushoID", GetType(String)) '事務所ID
        currentTable.Columns.Add("NaibuID", GetType(Integer)) '内部管理ID
        currentTable.Columns.Add("MeisaiID", GetType(Integer)) '明細ID
        currentTable.Columns.Add("TodofukenCode", GetType(String)) '事業所の都道府県コード
        currentTable.Columns.Add("ShikuchosonCode", GetType(String)) '事業所の市区町村コード
        currentTable.Columns.Add("Name", GetType(String)) '事業所の名称
        currentTable.Columns.Add("NameKasho", GetType(String)) '事業所の名称の箇所
        currentTable.Columns.Add("Address", GetType(String)) '事業所の住所

        currentTable.Columns.Add("TodofukenJugyoshaSu", GetType(Decimal)) '都道府県分（１）従業者数
        currentTable.Columns.Add("TodofukenKojoSubekiForeignZei", GetType(Decimal)) '都道府県分（２）当該事業年度において控除すべき外国法人税額
        currentTable.Columns.Add("TodofukenHojinzeiWarigaku", GetType(Decimal)) '都道府県分（３）道府県民税に係る部分の法人税割額
        currentTable.Columns.Add("TodofukenKojoForeignZei", GetType(Decimal)) '都道府県分（４）上記（３）の額に係る控除外国法人税額
        currentTable.Columns.Add("ShichosonJugyoshaSu", GetType(Decimal)) '市区町村分（１）従業者数
        currentTable.Columns.Add("ShichosonKojoSubekiForeignZei", GetType(Decimal)) '市区町村分（２）当該事業年度において控除すべき外国法人税額
        currentTable.Columns.Add("ShichosonHojinzeiWarigaku", GetType(Decimal)) '市区町村分（３）市町村民税に係る部分の法人税割額
        currentTable.Columns.Add("ShichosonKojoForeignZei", GetType(Decimal)) '市区町村分（４）上記（３）の額に係る控除外国法人税額
        currentTable.Columns.Add("RowVersion", GetType(Byte()))
        currentTable.Columns.Add("LastUpdateUserID", GetType(String))
        currentTable.Columns.Add("LastUpdateTime", GetType(DateTime))

        Return currentTable

    End Function


    ''' <summary>
    ''' Schema of the C07x02x01 header. Its Soto columns are dropped again by
    ''' RemoveColumnHtsC07x02x01 during second-stage matching.
    ''' </summary>
    Private Function AddTableHtsC07x02x01() As DataTable
        Dim currentTable As DataTable

        'マスターの作成
        currentTable = New DataTable("M_HtsC07x02x01x2016")

        '列の追加
        currentTable.Columns.Add("JimushoID", GetType(String)) '事務所ID
        currentTable.Columns.Add("NaibuID", GetType(Integer)) '内部管理ID
        currentTable.Columns.Add("KojoGendogakuHojinzeiSoto", GetType(Decimal)) '控除限度額法人税（外書）
        currentTable.Columns.Add("KojoGendogakuHojinzeiSotoKbn", GetType(Boolean)) '控除限度額法人税（外書）(区分)
        currentTable.Columns.Add("KojoGendogakuHojinzei", GetType(Decimal)) '控除限度額法人税
        currentTable.Columns.Add("KojoGendogakuHojinzeiKbn", GetType(Boolean)) '控除限度額法人税(区分)

        currentTable.Columns.Add("KojoGendogakuChihoHojinzei", GetType(Decimal)) '控除限度額地方法人税
        currentTable.Columns.Add("KojoGendogakuChihoHojinzeiKbn", GetType(Boolean)) '控除限度額地方法人税(区分)
        currentTable.Columns.Add("KojoGendogakuDofukenZei", GetType(Decimal)) '控除限度額都道府県民税
        currentTable.Columns.Add("KojoGendogakuDofukenZeiKbn", GetType(Boolean)) '控除限度額都道府県民税（区分）
        currentTable.Columns.Add("KojoGendogakuShichosonZei", GetType(Decimal)) '控除限度額市区町村民税
        currentTable.Columns.Add("KojoGendogakuShichosonZeiKbn", GetType(Boolean)) '控除限度額市区町村民税（区分）

        currentTable.Columns.Add("KojoGendogakuKeiSoto", GetType(Decimal)) '控除限度額計（外書）
        currentTable.Columns.Add("KojoGendogakuKei", GetType(Decimal)) '控除限度額計

        currentTable.Columns.Add("KojoForeignZeigaku", GetType(Decimal)) '控除外国法人税額
        currentTable.Columns.Add("KojoYoyuGakuKokuzei", GetType(Decimal)) '控除余裕額国税
        currentTable.Columns.Add("KojoYoyuGakuDofukenZei", GetType(Decimal)) '控除余裕額都道府県民税
        currentTable.Columns.Add("KojoYoyuGakuShichosonZei", GetType(Decimal)) '控除余裕額市区町村民税
        currentTable.Columns.Add("KojoYoyuGakuKei", GetType(Decimal)) '控除余裕額計
        currentTable.Columns.Add("KojoGendogakuOver", GetType(Decimal)) '控除限度超過額
        currentTable.Columns.Add("TotalKokuzeiYoyugakuZenkikurikoshigaku", GetType(Decimal))
        currentTable.Columns.Add("TotalKokuzeiYoyugakuTokiKasangaku", GetType(Decimal))
        currentTable.Columns.Add("TotalKokuzeiYoyugakuYokukiKurikoshigaku", GetType(Decimal))
        currentTable.Columns.Add("TotalDofukenYoyugakuZenkikurikoshigaku", GetType(Decimal))
        currentTable.Columns.Add("TotalDofukenYoyugakuTokiKasangaku", GetType(Decimal))
        currentTable.Columns.Add("TotalDofukenYoyugakuYokukiKurikoshigaku", GetType(Decimal))
        currentTable.Columns.Add("TotalShichosonYoyugakuZenkikurikoshigaku", GetType(Decimal))
        currentTable.Columns.Add("TotalShichosonYoyugakuTokiKasangaku", GetType(Decimal))
        currentTable.Columns.Add("TotalShichosonYoyugakuYokukiKurikoshigaku", GetType(Decimal))
        currentTable.Columns.Add("TotalYoyugakuZenkikurikoshigaku", GetType(Decimal))
        currentTable.Columns.Add("TotalYoyugakuTokiMinashigaku", GetType(Decimal))
        currentTable.Columns.Add("TotalYoyugakuYokukiKurikoshigaku", GetType(Decimal))
        currentTable.Columns.Add("TokiKokuzeiYoyugakuZenkikurikoshigaku", GetType(Decimal))
        currentTable.Columns.Add("TokiKokuzeiYoyugakuTokiKasangaku", GetType(Decimal))
        currentTable.Columns.Add("TokiKokuzeiYoyugakuYokukiKurikoshigaku", GetType(Decimal))
        currentTable.Columns.Add("TokiDofukenYoyugakuZenkikurikoshigaku", GetType(Decimal))
        currentTable.Columns.Add("TokiDofukenYoyugakuTokiKasangaku", GetType(Decimal))
        currentTable.Columns.Add("TokiDofukenYoyugakuYokukiKurikoshigaku", GetType(Decimal))

        currentTable.Columns.Add("TokiShichosonYoyugakuZenkikurikoshigaku", GetType(Decimal))
        currentTable.Columns.Add("TokiShichosonYoyugakuTokiKasangaku", GetType(Decimal))
        currentTable.Columns.Add("TokiShichosonYoyugakuYokukiKurikoshigaku", GetType(Decimal))
        currentTable.Columns.Add("TokiKojoGendogakuOverZenkikurikoshigaku", GetType(Decimal))
        currentTable.Columns.Add("TokiKojoGendogakuOverTokiMinashigaku", GetType(Decimal))
        currentTable.Columns.Add("TokiKojoGendogakuOverYokukiKurikoshigaku", GetType(Decimal))
        currentTable.Columns.Add("Zen3nenKojoYoyuGakuKokuzei", GetType(Decimal)) '控除余裕額国税（３年目）
        currentTable.Columns.Add("Zen3nenKojoYoyuGakuDofukenZei", GetType(Decimal)) '控除余裕額都道府県民税（３年目）
        currentTable.Columns.Add("Zen3nenKojoYoyuGakuShichosonZei", GetType(Decimal)) '控除余裕額市区町村民税（３年目）
        currentTable.Columns.Add("Zen3nenKojoGendogakuOverKokuzei", GetType(Decimal)) '控除限度超過額国税（３年目）
        currentTable.Columns.Add("Zen3nenKojoGendogakuOverDofukenZei", GetType(Decimal)) '控除限度超過額都道府県民税（３年目）
        currentTable.Columns.Add("Zen3nenKojoGendogakuOverShichosonZei", GetType(Decimal)) '控除限度超過額市区町村民税（３年目）
        currentTable.Columns.Add("Zen3nenKojoGendogakuOverKei", GetType(Decimal)) '控除限度額を超える額（３年目）

        currentTable.Columns.Add("RowVersion", GetType(Byte()))
        currentTable.Columns.Add("LastUpdateUserID", GetType(String))
        currentTable.Columns.Add("LastUpdateTime", GetType(DateTime))


        Return currentTable

    End Function

    ''' <summary>
    ''' Schema of the six-row C07x02x01Meisai detail, with carry-forward amounts per tax kind.
    ''' </summary>
    Private Function AddTableHtsC07x02x01Meisai() As DataTable
        Dim currentTable As DataTable

        'マスターの作成
        currentTable = New DataTable("M_HtsC07x02x01Meisai2016")

        '列の追加
        currentTable.Columns.Add("JimushoID", GetType(String))
        currentTable.Columns.Add("NaibuID", GetType(Integer))
        currentTable.Columns.Add("MeisaiID", GetType(Integer))
        currentTable.Columns.Add("KokuzeiYoyugakuZenkikurikoshigaku", GetType(Decimal))
        currentTable.Columns.Add("KokuzeiYoyugakuTokiKasangaku", GetType(Decimal))
        currentTable.Columns.Add("KokuzeiYoyugakuYokukiKurikoshigaku", GetType(Decimal))
        currentTable.Columns.Add("DofukenYoyugakuZenkikurikoshigaku", GetType(Decimal))
        currentTable.Columns.Add("DofukenYoyugakuTokiKasangaku", GetType(Decimal))
        currentTable.Columns.Add("DofukenYoyugakuYokukiKurikoshigaku", GetType(Decimal))
        currentTable.Columns.Add("ShichosonYoyugakuZenkikurikoshigaku", GetType(Decimal))
        currentTable.Columns.Add("ShichosonYoyugakuTokiKasangaku", GetType(Decimal))
        currentTable.Columns.Add("ShichosonYoyugakuYokukiKurikoshigaku", GetType(Decimal))
        currentTable.Columns.Add("KojoGendogakuOverZenkikurikoshigaku", GetType(Decimal))
        currentTable.Columns.Add("KojoGendogakuOverTokiMinashigaku", GetType(Decimal))
        currentTable.Columns.Add("KojoGendogakuOverYokukiKurikoshigaku", GetType(Decimal))
        currentTable.Columns.Add("RowVersion", GetType(Byte()))
        currentTable.Columns.Add("LastUpdateUserID", GetType(String))
        currentTable.Columns.Add("LastUpdateTime", GetType(DateTime))


        Return currentTable

    End Function

    'HtsC07x02x02
    Private Function AddTableHtsC07x02x02() As DataTable
        ' Schema of the C07x02x02 header, whose HoseigoJugyoshaSuCalcRitsu starts at 3.2.
        Dim currentTable As DataTable

        'マスターの作成
        currentTable = New DataTable("M_HtsC07x02x02x2016")

        '列の追加
        currentTable.Columns.Add("JimushoID", GetType(String)) '　　　事務所ID
        currentTable.Columns.Add("NaibuID", GetType(Integer)) '　　　内部管理ID
        currentTable.Columns.Add("HojinzeiKojoGendogaku", GetType(Decimal)) '　　　法人税額控除限度額
        currentTable.Columns.Add("JugyoshaSu", GetType(Decimal)) '　　　（１）従業者数
        currentTable.Columns.Add("AnbunHojinzeiKojoGendogaku", GetType(Decimal)) '　　　（２）按分した法人税額の控除限度額
        currentTable.Columns.Add("TokyoSpecialZeiritsu", GetType(Decimal)) '　　　（３）（２）の額×３．２％
        currentTable.Columns.Add("TokyoSpecialZeiritsuKbn", GetType(Boolean)) '　　　（３）（２）の額×３．２％
        currentTable.Columns.Add("DofukenZeiKojoGendogaku", GetType(Decimal)) '　　　（４）道府県民税の控除限度額
        currentTable.Columns.Add("HoseigoJugyoshaSu", GetType(Decimal)) '　　　（５）補正後従業者数
        currentTable.Columns.Add("HoseigoJugyoshaSuCalcRitsu", GetType(Decimal)) '　　　補正後従業者数の計算率
        currentTable.Columns.Add("RowVersion", GetType(Byte()))
        currentTable.Columns.Add("LastUpdateUserID", GetType(String))
        currentTable.Columns.Add("LastUpdateTime", GetType(DateTime))


        Return currentTable

    End Function

    'HtsC07x02x02Meisai
    Private Function AddTableHtsC07x02x02Meisai() As DataTable
        Dim currentTable As DataTable

        'マスターの作成
        currentTable = New DataTable("M_HtsC07x02x02Meisai2016")

        '列の追加
        currentTable.Columns.Add("JimushoID", GetType(String)) '事務所ID
        currentTable.Columns.Add("NaibuID", GetType(Integer)) '内部管理ID
        currentTable.Columns.Add("MeisaiID", GetType(Integer)) '明細ID
        currentTable.Columns.Add("TodofukenCode", GetType(String)) ' 　都道府県コード
        currentTable.Columns.Add("ShikuchosonCode", GetType(String)) ' 　市区町村コード
        currentTable.Columns.Add("TodofukenName", GetType(String))  '　都道府県名
        currentTable.Columns.Add("JugyoshaSu", GetType(Decimal)) '　従業者数
        currentTable.Columns.Add("AnbunHojinzeiKojoGendogaku", GetType(Decimal)) '　按分した法人税額の控除限度額
        currentTable.Columns.Add("Zeiritsu", GetType(Decimal)) '　税率
        currentTable.Columns.Add("DofukenZeiKojoGendogaku", GetType(Decimal)) '　道府県民税の控除限度額
        currentTable.Columns.Add("HoseigoJugyoshaSu", GetType(Decimal)) '補正後従業者数
        currentTable.Columns.Add("RowVersion", GetType(Byte()))
        currentTable.Columns.Add("LastUpdateUserID", GetType(String))
        currentTable.Columns.Add("LastUpdateTime", GetType(DateTime))


        Return currentTable

    End Function
#End Region

#Region "Hts別表一"

    Private Function AddTableHtsC20x04Meisai() As DataTable
        Dim currentTable As DataTable

        'マスターの作成
        currentTable = New DataTable("M_HtsC20x04Meisai2016")

        '列の追加
        currentTable.Columns.Add("JimushoID", GetType(String))
        currentTable.Columns.Add("NaibuID", GetType(Integer))
        currentTable.Columns.Add("MeisaiID", GetType(Integer))
        currentTable.Columns.Add("ShikuchosonCode", GetType(String)) ' 　市区町村コード
        currentTable.Columns.Add("Name", GetType(String)) ' 　事業所の名称
        currentTable.Columns.Add("NameKasho", GetType(String)) ' 　事業所の名称の箇所
        currentTable.Columns.Add("Address", GetType(String)) ' 　事業所の所在地
        currentTable.Columns.Add("JugyoshaSu", GetType(Decimal)) '　（１）従業者数
        currentTable.Columns.Add("KojoSubekiForeignZei", GetType(Decimal)) '　（２）当該事業年度において控除すべき外国法人税額
        currentTable.Columns.Add("HojinzeiWarigaku", GetType(Decimal)) '　（３）法人税割額
        currentTable.Columns.Add("KojoForeignZei", GetType(Decimal)) '　（４）上記（３）の額に係る控除外国法人税額
        currentTable.Columns.Add("RowVersion", GetType(Byte()))
        currentTable.Columns.Add("LastUpdateUserID", GetType(String))
        currentTable.Columns.Add("LastUpdateTime", GetType(DateTime))


        Return currentTable

    End Function

    'HtsC20x04x02
    Private Function AddTableHtsC20x04x02() As DataTable
        ' Schema of the C20x04x02 header, whose HoseigoJugyoshaSuCalcRitsu starts at 9.7.
        Dim currentTable As DataTable

        'マスターの作成
        currentTable = New DataTable("M_HtsC20x04x02x2016")

        '列の追加
        currentTable.Columns.Add("JimushoID", GetType(String)) '　　　事務所ID
        currentTable.Columns.Add("NaibuID", GetType(Integer)) ' 　　　内部管理ID
        currentTable.Columns.Add("HojinzeiKojoGendogaku", GetType(Decimal)) ' 　　　法人税額控除限度額
        currentTable.Columns.Add("JugyoshaSu", GetType(Decimal)) ' 　　　（１）従業者数
        currentTable.Columns.Add("AnbunHojinzeiKojoGendogaku", GetType(Decimal)) ' 　　　（２）按分した法人税額の控除限度額
        currentTable.Columns.Add("TokyoSpecialZeiritsu", GetType(Decimal)) ' 　　　（３）（２）の額×９．７％
        currentTable.Columns.Add("TokyoSpecialZeiritsuKbn", GetType(Boolean)) ' 　　　（３）（２）の額×９．７％
        currentTable.Columns.Add("ShichosonZeiKojoGendogaku", GetType(Decimal)) ' 　　　（４）市町村民税の控除限度額
        currentTable.Columns.Add("HoseigoJugyoshaSu", GetType(Decimal)) ' 　　　（５）補正後従業者数
        currentTable.Columns.Add("HoseigoJugyoshaSuCalcRitsu", GetType(Decimal)) ' 　　　補正後従業者数の計算率
        currentTable.Columns.Add("RowVersion", GetType(Byte()))
        currentTable.Columns.Add("LastUpdateUserID", GetType(String))
        currentTable.Columns.Add("LastUpdateTime", GetType(DateTime))


        Return currentTable

    End Function

    Private Function AddTableHtsC20x04x02Meisai() As DataTable
        Dim currentTable As DataTable

        'マスターの作成
        currentTable = New DataTable("M_HtsC20x04x02Meisai2016")

        '列の追加
        currentTable.Columns.Add("JimushoID", GetType(String)) '事務所ID
        currentTable.Columns.Add("NaibuID", GetType(Integer)) '内部管理ID
        currentTable.Columns.Add("MeisaiID", GetType(Integer)) '明細ID
        currentTable.Columns.Add("TodofukenCode", GetType(String)) ' 　都道府県コード
        currentTable.Columns.Add("ShikuchosonCode", GetType(String)) ' 　市区町村コード
        currentTable.Columns.Add("ShikuchosonName", GetType(String))  '　都道府県市区町村名
        currentTable.Columns.Add("JugyoshaSu", GetType(Decimal)) '　従業者数
        currentTable.Columns.Add("AnbunKokuzeiKojoGendogaku", GetType(Decimal)) '　按分した国税の控除限度額
        currentTable.Columns.Add("Zeiritsu", GetType(Decimal)) '　税率
        currentTable.Columns.Add("ShichosonZeiKojoGendogaku", GetType(Decimal)) '　市町村民税の控除限度額
        currentTable.Columns.Add("HoseigoJugyoshaSu", GetType(Decimal)) '補正後従業者数
        currentTable.Columns.Add("RowVersion", GetType(Byte()))
        currentTable.Columns.Add("LastUpdateUserID", GetType(String))
        currentTable.Columns.Add("LastUpdateTime", GetType(DateTime))


        Return currentTable

    End Function

#End Region

#End Region

#End Region

#End Region

#Region "2016年バージョンですでに変換されているテーブル1→2処理"

    ''' <summary>1→2バージョンのテーブルへの統廃合</summary>
    ''' <param name="userContext">ユーザー作業領域</param>
    ''' <param name="convertKbn">変換区分</param>
    ''' <param name="originalData">変換元データ</param>
    ''' <param name="connection"></param>
    ''' <param name="transaction"></param>
    ''' <returns>変換先データ</returns>
    Private Function MatchTablesFrom1To2(ByVal userContext As UserContextData, _
                                      ByVal convertKbn As Boolean, _
                                      ByVal originalData As DataSet, _
                                      ByVal connection As SqlClient.SqlConnection, _
                                      ByVal transaction As SqlClient.SqlTransaction) As DataSet

        ' Receives a copy of every input table, adjusted by name, followed by the three empty
        ' B06x02 tables; the input set itself is not modified.
        Dim currentTable As DataTable
        Dim dsRenew As New DataSet


        For Each originalTable As DataTable In originalData.Tables
            'テーブルコピーでデータテーブルを作成する
            currentTable = Nothing
            ' Copying first means the column changes below affect only the copy.
            currentTable = originalTable.Copy

            ' Tables not named here are copied unchanged. The columns added here have to exist
            ' before ConvertTablesFrom1To2 writes them; for example,
            ' KazeiStandardSpecialKojoGakuKbn on ChihoBasicInfo and ZennenMeisaiNoufuHojinzeiKbn
            ' on Y07 and C20x03.
            Select Case currentTable.TableName()
                Case "M_HtsB06x05x02x2016"
                    currentTable = RemoveColumnHtsB06x05x02(currentTable)
                Case "M_HtsB14x08x2016"
                    currentTable = AddColumnHtsB14x08(currentTable)
                Case "M_HtsChihoBasicInfo2016"
                    currentTable = AddColumnHtsChihoBasicInfo(currentTable)
                Case "M_HtsC06x2016"
                    currentTable = AddColumnHtsC06(currentTable)
                Case "M_HtsC06x05x02x03x2016"
                    currentTable = AddColumnHtsC06x05x02x03(currentTable)
                Case "M_HtsC06x05x07x2016"
                    currentTable = AddColumnHtsC06x05x07(currentTable)
                Case "M_HtsC20Meisai2016"
                    currentTable = AddColumnHtsC20Meisai(currentTable)
                Case "M_HtsC07x02x01x2016"
                    currentTable = RemoveColumnHtsC07x02x01(currentTable)
                Case "M_HtsY07x2016"
                    currentTable = AddColumnHtsY07(currentTable)
                Case "M_HtsC20x03x2016"
                    currentTable = AddColumnHtsC20x03(currentTable)
            End Select

            ' AddTablesFrom1To2 then appends M_HtsB06x02x2016 and its two detail tables after this
            ' loop. An input that already contains one of them would make that Add throw
            ' DuplicateNameException.
            dsRenew.Tables.Add(currentTable)
        Next

        '2016年で追加されたテーブルの追加処理
        AddTablesFrom1To2(dsRenew)

        Return dsRenew
    End Function

    ''' <summary>1→2バージョンのconvert単位処理</summary>
    ''' <param name="userContext">ユーザー作業領域</param>
    ''' <param name="convertKbn">変換区分</param>
    ''' <param name="originalData">変換元データ</param>
    ''' <param name="connection"></param>
    ''' <param name="transaction"></param>
    ''' <returns></returns>
    Private Function ConvertFrom1To2(ByVal userContext As UserContextData, _
                                     ByVal convertKbn As Boolean, _
                                     ByVal originalData As DataSet, _
                                     ByVal connection As SqlClient.SqlConnection, _
                                     ByVal transaction As SqlClient.SqlTransaction) As DataSet

        ' Works into a fresh DataSet, so the caller's input tables stay as they were.
        Dim dsRenew As New DataSet
        ConvertTablesFrom1To2(userContext, convertKbn, dsRenew, originalData, connection, transaction)
        Return dsRenew
    End Function

    ''' <summary>1→2バージョン間のテーブル編集</summary>
    ''' <param name="userContext">ユーザー作業領域</param>
    ''' <param name="convertKbn">変換区分</param>
    ''' <param name="convertedData">変換先データ</param>
    ''' <param name="originalData">変換元データ</param>
    ''' <param name="connection"></param>
    ''' <param name="transaction"></param>
    Private Sub ConvertTablesFrom1To2(ByVal userContext As UserContextData, _
                                          ByVal convertKbn As Boolean, _
                                          ByVal convertedData As DataSet, _
                                          ByVal originalData As DataSet, _
                                          ByVal connection As SqlClient.SqlConnection, _
                                          ByVal transaction As SqlClient.SqlTransaction)


        Dim currentTable As DataTable

        ' Holds copies of the tables whose values other converters read: BasicInfo, B010Common,
        ' the three B06x05x02 tables and the client info.
        Dim convertConditionData As New DataSet

        '申告先情報を取得する
        Dim dac As New HtsConvertDac
        ' Client info is read again through the caller's connection and transaction, for
        ' Shihonkin.
        Dim komonsakiDataSet As DataSet = dac.GetKomonsakiInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, connection, transaction, 0)

        ' Each Merge needs the named table in originalData; a missing name returns Nothing from
        ' the indexer, and calling Copy on it throws NullReferenceException.
        convertConditionData.Merge(originalData.Tables("M_HtsBasicInfo2016").Copy)

        'B_010Commonをデータソースに追加する
        convertConditionData.Merge(originalData.Tables("M_HtsB010Common2016").Copy)


        ' The three B06x05x02 tables are the source of the values moved into the new B06x02 tables
        ' below.
        convertConditionData.Merge(originalData.Tables("M_HtsB06x05x02x2016").Copy)

        convertConditionData.Merge(originalData.Tables("M_HtsB06x05x02KasanMeisai2016").Copy)

        convertConditionData.Merge(originalData.Tables("M_HtsB06x05x02GenzanMeisai2016").Copy)

        convertConditionData.Merge(komonsakiDataSet.Tables("M_CmmKomonsakiInfo").Copy)


        ' Every input table is copied into convertedData, with the named ones adjusted first;
        ' output order follows input order.
        For Each originalTable As DataTable In originalData.Tables
            currentTable = Nothing

            'テーブルコピーでデータテーブルを作成する
            currentTable = originalTable.Copy

            ' The B06x02 converters clear whatever rows their table holds and rebuild them from
            ' the condition set, so the empty tables from AddTablesFrom1To2 end up filled.
            Select Case currentTable.TableName()
                Case "M_HtsBasicInfo2016"
                    currentTable = ConvertHtsBasicInfoFrom1To2(currentTable)
                Case "M_HtsB06x02x2016"
                    currentTable = ConvertHtsB06x02From1To2(userContext, currentTable, convertConditionData)
                Case "M_HtsB06x02KasanMeisai2016"
                    currentTable = ConvertHtsB06x02KasanMeisaiFrom1To2(userContext, currentTable, convertConditionData)
                Case "M_HtsB06x02GenzanMeisai2016"
                    currentTable = ConvertHtsB06x02GenzanMeisaiFrom1To2(userContext, currentTable, convertConditionData)
                Case "M_HtsB14x08x2016"
                    currentTable = ConvertHtsB14x08From1To2(currentTable)
                Case "M_HtsChihoBasicInfo2016"
                    currentTable = ConvertHtsChihoBasicInfoFrom1To2(currentTable)
                Case "M_HtsC06x2016"
                    currentTable = ConvertHtsC06From1To2(userContext, currentTable, convertConditionData)
                Case "M_HtsC06x14x2016"
                    currentTable = ConvertHtsC06x14From1To2(userContext, currentTable, convertConditionData)
                Case "M_HtsY07x2016"
                    currentTable = ConvertHtsY07From1To2(currentTable)
                Case "M_HtsC20x03x2016"
                    currentTable = ConvertHtsC20x03From1To2(currentTable)
            End Select

            'convertedDataに追加
            convertedData.Tables.Add(currentTable)
        Next
    End Sub

    ''' <summary>
    ''' Appends the three B06x02 tables with columns only and no rows; ConvertTablesFrom1To2 fills
    ''' them later.
    ''' </summary>
    Private Sub AddTablesFrom1To2(ByVal convertedData As DataSet)

        convertedData.Tables.Add(Me.AddTableHtsB06x02)
        convertedData.Tables.Add(Me.AddTableHtsB06x02KasanMeisai)
        convertedData.Tables.Add(Me.AddTableHtsB06x02GenzanMeisai)
    End Sub


#Region "テーブル追加処理"
    'HtsB06x02x2016
    Private Function AddTableHtsB06x02() As DataTable
        ' Schema of the new B06x02 header, filled by ConvertHtsB06x02From1To2.
        Dim currentTable As DataTable

        'マスターの作成
        currentTable = New DataTable("M_HtsB06x02x2016")


        '列の追加
        currentTable.Columns.Add("JimushoID", GetType(String))
        currentTable.Columns.Add("NaibuID", GetType(Integer))
        currentTable.Columns.Add("TokiKojoForeignHojinZei", GetType(Decimal))
        currentTable.Columns.Add("TokiHojinzeigaku", GetType(Decimal))
        currentTable.Columns.Add("ShotokuKingaku", GetType(Decimal))
        currentTable.Columns.Add("KessonKinTokiKojogaku", GetType(Decimal))
        currentTable.Columns.Add("HiGappeiKessonKinSonkinSannyugaku", GetType(Decimal))
        currentTable.Columns.Add("UnionLossSonkinFusannyugaku", GetType(Decimal))
        currentTable.Columns.Add("UnionLossExcessSonkinSannyugaku", GetType(Decimal))
        currentTable.Columns.Add("TokiShotoku", GetType(Decimal))
        currentTable.Columns.Add("KojoGendoCalcChoseiForeignJigyoshoShotoku", GetType(Decimal))
        currentTable.Columns.Add("KojoGendoCalcChoseiForeignGensenShotoku", GetType(Decimal))
        currentTable.Columns.Add("KojoGendoCalcChoseiForeignShotokuTotal", GetType(Decimal))
        currentTable.Columns.Add("KojoGendoCalcChoseiForeignHiKazeiShotoku", GetType(Decimal))
        currentTable.Columns.Add("KojoGendoCalcChoseiForeignHiKazeiShotokuKbn", GetType(Boolean))
        currentTable.Columns.Add("KojoGendoCalcChoseiForeignSashihikiShotoku", GetType(Decimal))
        currentTable.Columns.Add("KojoGendoCalcShotokuGendogaku", GetType(Decimal))
        currentTable.Columns.Add("KojoGendoCalcHikakuForeignShotoku", GetType(Decimal))
        currentTable.Columns.Add("HojinzeiKojoGendogaku", GetType(Decimal))
        currentTable.Columns.Add("Ho69jyo1KoKojoKingaku", GetType(Decimal))
        currentTable.Columns.Add("Ho69jyo2KoKojoKingaku", GetType(Decimal))
        currentTable.Columns.Add("Ho69jyo3KoKojoKingaku", GetType(Decimal))
        currentTable.Columns.Add("TokiKojoKingaku", GetType(Decimal))
        currentTable.Columns.Add("ForeignTokiRiekiForeign", GetType(Decimal))
        currentTable.Columns.Add("ForeignTokiRiekiHikazei", GetType(Decimal))
        currentTable.Columns.Add("KojoForeignHojinZeiForeign", GetType(Decimal))
        currentTable.Columns.Add("KojoForeignHojinZeiHikazei", GetType(Decimal))
        currentTable.Columns.Add("KousaihiSonkinFusannyuForeign", GetType(Decimal))
        currentTable.Columns.Add("KousaihiSonkinFusannyuHikazei", GetType(Decimal))
        currentTable.Columns.Add("KashidaoreModoshiireForeign", GetType(Decimal))
        currentTable.Columns.Add("KashidaoreModoshiireHikazei", GetType(Decimal))
        currentTable.Columns.Add("KasanSubForeignShotoku", GetType(Decimal))
        currentTable.Columns.Add("KasanSubHikazeiShotoku", GetType(Decimal))
        currentTable.Columns.Add("KashidaoreKuriireForeign", GetType(Decimal))
        currentTable.Columns.Add("KashidaoreKuriireHikazei", GetType(Decimal))
        currentTable.Columns.Add("GenzanSubForeignShotoku", GetType(Decimal))
        currentTable.Columns.Add("GenzanSubHikazeiShotoku", GetType(Decimal))
        currentTable.Columns.Add("ForeignShotoku", GetType(Decimal))
        currentTable.Columns.Add("HikazeiShotoku", GetType(Decimal))
        currentTable.Columns.Add("ChihoTokiKojoForeignHojinZei", GetType(Decimal))
        currentTable.Columns.Add("ChihoHojinzeiKojoGendogaku", GetType(Decimal))
        currentTable.Columns.Add("ChihoSashihikiKojoForeignHojinZei", GetType(Decimal))
        currentTable.Columns.Add("ChihoKazeiHojinZei", GetType(Decimal))
        currentTable.Columns.Add("ChihoChihoHojinZeiZeritsu", GetType(Decimal))
        currentTable.Columns.Add("ChihoChihoHojinZei", GetType(Decimal))
        currentTable.Columns.Add("ChihoChihoHojinzeiKojoGendogaku", GetType(Decimal))
        currentTable.Columns.Add("ChihoForeignZeiKojogaku", GetType(Decimal))
        currentTable.Columns.Add("RowVersion", GetType(Byte()))
        currentTable.Columns.Add("LastUpdateUserID", GetType(String))
        currentTable.Columns.Add("LastUpdateTime", GetType(DateTime))


        Return currentTable

    End Function
    'HtsB06x02KasanMeisai
    Private Function AddTableHtsB06x02KasanMeisai() As DataTable
        ' Schema shared with the Genzan detail: MeisaiID, Kbn and two amounts per row.
        Dim currentTable As DataTable

        currentTable = New DataTable("M_HtsB06x02KasanMeisai2016")


        '列の追加
        currentTable.Columns.Add("JimushoID", GetType(String))
        currentTable.Columns.Add("NaibuID", GetType(Integer))
        currentTable.Columns.Add("MeisaiID", GetType(Integer))
        currentTable.Columns.Add("Kbn", GetType(String))
        currentTable.Columns.Add("ForeignShotoku", GetType(Decimal))
        currentTable.Columns.Add("HikazeiShotoku", GetType(Decimal))
        currentTable.Columns.Add("RowVersion", GetType(Byte()))
        currentTable.Columns.Add("LastUpdateUserID", GetType(String))
        currentTable.Columns.Add("LastUpdateTime", GetType(DateTime))

        Return currentTable

    End Function
    'HtsB06x02GenzanMeisai
    Private Function AddTableHtsB06x02GenzanMeisai() As DataTable
        ' Same column set as the Kasan detail, under the Genzan table name.
        Dim currentTable As DataTable

        currentTable = New DataTable("M_HtsB06x02GenzanMeisai2016")
        '列の追加
        currentTable.Columns.Add("JimushoID", GetType(String))
        currentTable.Columns.Add("NaibuID", GetType(Integer))
        currentTable.Columns.Add("MeisaiID", GetType(Integer))
        currentTable.Columns.Add("Kbn", GetType(String))
        currentTable.Columns.Add("ForeignShotoku", GetType(Decimal))
        currentTable.Columns.Add("HikazeiShotoku", GetType(Decimal))
        currentTable.Columns.Add("RowVersion", GetType(Byte()))
        currentTable.Columns.Add("LastUpdateUserID", GetType(String))
        currentTable.Columns.Add("LastUpdateTime", GetType(DateTime))

        Return currentTable

    End Function


#End Region
    'HtsB06x05x02から列を削除する
    Private Function RemoveColumnHtsB06x05x02(ByVal convertTable As DataTable) As DataTable
        ' Only the local-corporation-tax outer-entry column is dropped from B06x05x02.
        Dim removedColumns As New HtsConvertBase.RemovedColumnCollection

        removedColumns.Add("ChihoHojinzeiKojoGendogakuSoto")

        RemoveColumns(convertTable, removedColumns)

        Return convertTable
    End Function
    'HtsB14x08に列を追加
    Private Function AddColumnHtsB14x08(ByVal convertTable As DataTable) As DataTable


        '列の追加
        convertTable.Columns.Add("IkoDate3", GetType(Date))
        ' The eighteen added columns start DBNull; ConvertHtsB14x08From1To2 later sets only the
        ' two Kbn flags.
        convertTable.Columns.Add("ShisanChoboKagaku3", GetType(Decimal))
        convertTable.Columns.Add("FusaiChoboKagaku3", GetType(Decimal))
        convertTable.Columns.Add("RiekiTsumitateGaku3", GetType(Decimal))
        convertTable.Columns.Add("BokaShisanGaku3", GetType(Decimal))
        convertTable.Columns.Add("MisaiCalcShutokuGaku", GetType(Decimal))
        convertTable.Columns.Add("MisaiCalcBokaShisanGaku", GetType(Decimal))
        convertTable.Columns.Add("MisaiCalcShutokuMisaiGaku", GetType(Decimal))
        convertTable.Columns.Add("RuisekiEkikinSanyuGaku3", GetType(Decimal))
        convertTable.Columns.Add("RuisekiSonkinSanyuGaku3", GetType(Decimal))
        convertTable.Columns.Add("GyoyoMisaiCalcJisshiDateFrom", GetType(Date))
        convertTable.Columns.Add("GyoyoMisaiCalcJisshiDateTo", GetType(Date))
        convertTable.Columns.Add("GyoyoMisaiCalcShisanMisaiGaku", GetType(Decimal))
        convertTable.Columns.Add("GyoyoMisaiCalcShisanMisaiGakuKbn", GetType(Boolean))
        convertTable.Columns.Add("GyoyoMisaiCalcTokiShisanShutokuGaku", GetType(Decimal))
        convertTable.Columns.Add("GyoyoMisaiCalcTokiEkikinSannyuGaku", GetType(Decimal))
        convertTable.Columns.Add("GyoyoMisaiCalcTokiEkikinSannyuGakuKbn", GetType(Boolean))
        convertTable.Columns.Add("GyoyoMisaiCalcKimatsuShutokuGaku", GetType(Decimal))

        Return convertTable
    End Function
    'ChihoBasicInfoに追加
    Private Function AddColumnHtsChihoBasicInfo(ByVal convertTable As DataTable) As DataTable

        ' These are the two columns that ConvertHtsChihoBasicInfoFrom1To2 writes.
        convertTable.Columns.Add("KazeiStandardSpecialKojoGakuKbn", GetType(Boolean))
        convertTable.Columns.Add("KazeiStandardSpecialKojoGaku2", GetType(Decimal))

        Return convertTable

    End Function

    'HtsC06に列を追加
    Private Function AddColumnHtsC06(ByVal convertTable As DataTable) As DataTable

        '列の追加

        convertTable.Columns.Add("TokuteiKifuKojoGaku", GetType(Decimal))
        ' Both new donation-deduction columns stay DBNull; ConvertHtsC06From1To2 does not set
        ' them.
        convertTable.Columns.Add("JigyoTokuteiKifuKojoGaku", GetType(Decimal))

        Return convertTable
    End Function

    'HtsC06x05x02x03に列追加
    Private Function AddColumnHtsC06x05x02x03(ByVal convertTable As DataTable) As DataTable
        '列の追加
        convertTable.Columns.Add("TokureiKaiseiFusokuGaku", GetType(Decimal))

        ' One new Decimal column, left DBNull.
        Return convertTable
    End Function

    'HtsC06x05x07に列を追加
    Private Function AddColumnHtsC06x05x07(ByVal convertTable As DataTable) As DataTable
        ' Two new Decimal columns, left DBNull.
        convertTable.Columns.Add("Kojogaku30OkuUnderNewZeigaku2", GetType(Decimal))
        convertTable.Columns.Add("Kojogaku40OkuMimanNewZeigaku2", GetType(Decimal))
        Return convertTable
    End Function

    'HtsC20Meisaiに列を追加
    Private Function AddColumnHtsC20Meisai(ByVal convertTable As DataTable) As DataTable
        ' One new municipal donation-deduction column, left DBNull.
        convertTable.Columns.Add("ShichosonTokuteiKifuKojoGaku", GetType(Decimal))
        Return convertTable
    End Function

    'HtsC07x02x01の列を削る
    Private Function RemoveColumnHtsC07x02x01(ByVal convertTable As DataTable) As DataTable

        '項目の削除
        Dim removedColumns As New HtsConvertBase.RemovedColumnCollection
        ' Drops the three outer-entry columns that AddTableHtsC07x02x01 created in the first
        ' stage.
        removedColumns.Add("KojoGendogakuHojinzeiSoto") '控除限度額法人税（外書）
        removedColumns.Add("KojoGendogakuHojinzeiSotoKbn") '控除限度額法人税（外書）(区分)
        removedColumns.Add("KojoGendogakuKeiSoto") '控除限度額計（外書）
        RemoveColumns(convertTable, removedColumns)

        Return convertTable
    End Function

    ''' <summary>
    ''' Adds three previous-year columns; only ZennenMeisaiNoufuHojinzeiKbn later gets a value,
    ''' False, in ConvertHtsY07From1To2.
    ''' </summary>
    Private Function AddColumnHtsY07(ByVal convertTable As DataTable) As DataTable
        '列の追加
        convertTable.Columns.Add("ZennenJigyoTokuteiKifuKojoGaku", GetType(Decimal))
        convertTable.Columns.Add("ZennenMeisaiTodofukenKifuKojoGaku", GetType(Decimal))
        convertTable.Columns.Add("ZennenMeisaiNoufuHojinzeiKbn", GetType(Boolean))

        Return convertTable
    End Function

    'HtsC20x03
    Private Function AddColumnHtsC20x03(ByVal convertTable As DataTable) As DataTable
        ' Same pattern as Y07: one amount column left DBNull and one flag set False later.
        convertTable.Columns.Add("ZennenMeisaiShichosonTokuteiKifuKojo", GetType(Decimal))
        convertTable.Columns.Add("ZennenMeisaiNoufuHojinzeiKbn", GetType(Boolean))

        Return convertTable
    End Function

    'HtsBasicInfo
    Private Function ConvertHtsBasicInfoFrom1To2(ByVal convertTable As DataTable) As DataTable
        ' Writing ConvertedVersion here is what makes RequireConvert return False on the converted
        ' data. ChihoYoshikiSelectKbn is reset to False on every row.
        For Each row As DataRow In convertTable.Rows
            'バージョン更新
            SetValue(row, "UpdateVersion", ConvertedVersion)
            SetValue(row, "ChihoYoshikiSelectKbn", False) '地方税様式作成方式（区分）
        Next row
        Return convertTable
    End Function

    'B06x02
    Private Function ConvertHtsB06x02From1To2(ByVal userContext As UserContextData, ByVal convertTable As DataTable, ByVal convertConditionData As DataSet) As DataTable
        'データ自体の書き換え
        convertTable.Rows.Clear()

        '１行作成
        Dim row1 As DataRow = convertTable.NewRow
        ' The table is cleared and exactly one row is rebuilt for the client, so any rows the
        ' input had are discarded.
        SetValue(row1, "JimushoID", userContext.JimushoID)
        SetValue(row1, "NaibuID", userContext.Komonsaki.NaibuID)

        'データ設定
        SetValue(row1, "KojoGendoCalcChoseiForeignHiKazeiShotokuKbn", False)
        ' ChihoChihoHojinZeiZeritsu always starts at 4.4 and the HiKazeiShotoku flag at False,
        ' whatever the fiscal year.
        SetValue(row1, "ChihoChihoHojinZeiZeritsu", 4.4D)

        ' Only clients whose fiscal year starts on or after the literal boundary date get twelve
        ' values copied from the first B06x05x02 row; earlier starts get an otherwise empty row.
        ' In the copying case that table needs at least one row.
        If #4/1/2016# <= userContext.Komonsaki.FromJigyoNendo Then

            Dim b06x05x02x2016Row As DataRow
            b06x05x02x2016Row = convertConditionData.Tables("M_HtsB06x05x02x2016").Rows(0)

            SetValue(row1, "HiGappeiKessonKinSonkinSannyugaku", b06x05x02x2016Row("HiGappeiKessonKinSonkinSannyugaku"))
            SetValue(row1, "UnionLossSonkinFusannyugaku", b06x05x02x2016Row("UnionLossSonkinFusannyugaku"))
            SetValue(row1, "UnionLossExcessSonkinSannyugaku", b06x05x02x2016Row("UnionLossExcessSonkinSannyugaku"))
            SetValue(row1, "ForeignTokiRiekiForeign", b06x05x02x2016Row("ForeignTokiRiekiForeign"))
            SetValue(row1, "ForeignTokiRiekiHikazei", b06x05x02x2016Row("ForeignTokiRiekiHikazei"))
            SetValue(row1, "KojoForeignHojinZeiForeign", b06x05x02x2016Row("KojoForeignHojinZeiForeign"))
            SetValue(row1, "KousaihiSonkinFusannyuForeign", b06x05x02x2016Row("KousaihiSonkinFusannyuForeign"))
            SetValue(row1, "KousaihiSonkinFusannyuHikazei", b06x05x02x2016Row("KousaihiSonkinFusannyuHikazei"))
            SetValue(row1, "KashidaoreModoshiireForeign", b06x05x02x2016Row("KashidaoreModoshiireForeign"))
            SetValue(row1, "KashidaoreModoshiireHikazei", b06x05x02x2016Row("KashidaoreModoshiireHikazei"))
            SetValue(row1, "KashidaoreKuriireForeign", b06x05x02x2016Row("KashidaoreKuriireForeign"))
            SetValue(row1, "KashidaoreKuriireHikazei", b06x05x02x2016Row("KashidaoreKuriireHikazei"))
            b06x05x02x2016Row = Nothing
        End If


        ' The single row is added only after all values are set.
        convertTable.Rows.Add(row1)
        Return convertTable
    End Function


    'HtsB06x02KasanMeisai
    Private Function ConvertHtsB06x02KasanMeisaiFrom1To2(ByVal userContext As UserContextData, ByVal convertTable As DataTable, ByVal convertConditionData As DataSet) As DataTable
        '項目の初期化
        convertTable.Rows.Clear()

        ' Reused for every row built below.
        Dim row As DataRow

        ' For starts on or after the boundary, source rows with MeisaiID 0 to 5 are copied one to
        ' one, and rows 6 and 7 are merged into a single row 6. Earlier starts get seven blank
        ' rows, MeisaiID 0 to 6. Either way the result has no MeisaiID 7.
        If #4/1/2016# <= userContext.Komonsaki.FromJigyoNendo Then
            '外国法人税額控除額等明細書　【加算項目】

            Dim tmpKbn6 As String = String.Empty
            ' Rows 6 and 7 start empty and zero, so a missing source row counts as blank.
            Dim tmpKbn7 As String = String.Empty

            Dim tmpForeignShotoku6 As Decimal = 0
            Dim tmpForeignShotoku7 As Decimal = 0
            Dim tmpHikazeiShotoku6 As Decimal = 0
            Dim tmpHikazeiShotoku7 As Decimal = 0


            'データ設定 7行目と8行目の値を取得
            For Each rowB06x05x02KasanMeisai As DataRow In convertConditionData.Tables("M_HtsB06x05x02KasanMeisai2016").Rows
                ' MeisaiID decides the handling; IDs above 7 match no case and are dropped.
                Select Case NullReplace.NInt(rowB06x05x02KasanMeisai("MeisaiID"))

                    Case 0 To 5
                        '1行目から6行目はそのまま対応
                        row = convertTable.NewRow
                        ' Rows 0 to 5 keep their source MeisaiID, Kbn and both amounts, under the
                        ' client's IDs.
                        SetValue(row, "JimushoID", userContext.JimushoID)
                        SetValue(row, "NaibuID", userContext.Komonsaki.NaibuID)
                        SetValue(row, "MeisaiID", rowB06x05x02KasanMeisai("MeisaiID"))
                        SetValue(row, "Kbn", rowB06x05x02KasanMeisai("Kbn"))
                        SetValue(row, "ForeignShotoku", rowB06x05x02KasanMeisai("ForeignShotoku"))
                        SetValue(row, "HikazeiShotoku", rowB06x05x02KasanMeisai("HikazeiShotoku"))
                        convertTable.Rows.Add(row)

                    Case 6
                        '値を取得
                        tmpKbn6 = NullReplace.NStr(rowB06x05x02KasanMeisai("Kbn"))
                        ' Row 6 is only held here; it is written after the loop, once row 7 is
                        ' known.
                        tmpForeignShotoku6 = NullReplace.NDec(rowB06x05x02KasanMeisai("ForeignShotoku"))
                        tmpHikazeiShotoku6 = NullReplace.NDec(rowB06x05x02KasanMeisai("HikazeiShotoku"))


                    Case 7
                        '値を取得
                        tmpKbn7 = NullReplace.NStr(rowB06x05x02KasanMeisai("Kbn"))
                        tmpForeignShotoku7 = NullReplace.NDec(rowB06x05x02KasanMeisai("ForeignShotoku"))
                        tmpHikazeiShotoku7 = NullReplace.NDec(rowB06x05x02KasanMeisai("HikazeiShotoku"))

                End Select
            Next rowB06x05x02KasanMeisai
            '8行目にデータがある場合、7行目と合算して「その他」に纏める
            If Not tmpKbn7.Equals(String.Empty) OrElse tmpForeignShotoku7 <> 0 OrElse tmpHikazeiShotoku7 <> 0 Then
                ' Any content in row 7 (a Kbn, a foreign amount or a non-taxable amount) turns the
                ' merged row's Kbn into "その他" and adds the amounts. Example: row 6 'A', 100, 0 and
                ' row 7 '', 50, 20 give "その他", 150, 20; an empty row 7 leaves row 6 as it was.
                tmpKbn6 = "その他"
                tmpForeignShotoku6 = tmpForeignShotoku6 + tmpForeignShotoku7
                tmpHikazeiShotoku6 = tmpHikazeiShotoku6 + tmpHikazeiShotoku7
            End If

            'データ設定 8行目は作成しない。7行目をセットする
            row = convertTable.NewRow
            SetValue(row, "JimushoID", userContext.JimushoID)
            SetValue(row, "NaibuID", userContext.Komonsaki.NaibuID)
            ' Row 6 is always written, even when the source had no MeisaiID 6, in which case it
            ' holds an empty Kbn and zeros.
            SetValue(row, "MeisaiID", 6)
            SetValue(row, "Kbn", tmpKbn6)
            SetValue(row, "ForeignShotoku", tmpForeignShotoku6)
            SetValue(row, "HikazeiShotoku", tmpHikazeiShotoku6)
            convertTable.Rows.Add(row)
        Else
            ' Counter for the seven blank rows, MeisaiID 0 to 6, built for earlier starts.
            Dim cnt As Integer
            'マスターの作成
            For cnt = 0 To 6
                row = convertTable.NewRow
                SetValue(row, "JimushoID", userContext.JimushoID)
                SetValue(row, "NaibuID", userContext.Komonsaki.NaibuID)
                SetValue(row, "MeisaiID", cnt)
                convertTable.Rows.Add(row)
            Next
        End If

        Return convertTable
    End Function

    ''' <summary>
    ''' For starts on or after the boundary, copies every source Genzan row as it is and appends a
    ''' blank MeisaiID 7 row. Otherwise it builds eight blank rows, 0 to 7, with fixed Kbn labels on
    ''' the first two.
    ''' </summary>
    Private Function ConvertHtsB06x02GenzanMeisaiFrom1To2(ByVal userContext As UserContextData, ByVal convertTable As DataTable, ByVal convertConditionData As DataSet) As DataTable
        Dim row As DataRow
        Dim tmprow As DataRow
        Dim cnt As Integer
        '項目の初期化
        convertTable.Rows.Clear()

        'マスターの作成
        If #4/1/2016# <= userContext.Komonsaki.FromJigyoNendo Then
            ' Source rows keep their own MeisaiIDs, so the result holds the source row count plus
            ' one.
            For Each tmprow In convertConditionData.Tables("M_HtsB06x05x02GenzanMeisai2016").Rows
                row = convertTable.NewRow
                SetValue(row, "JimushoID", userContext.JimushoID)
                SetValue(row, "NaibuID", userContext.Komonsaki.NaibuID)
                SetValue(row, "MeisaiID", tmprow("MeisaiID"))
                SetValue(row, "Kbn", tmprow("Kbn"))
                SetValue(row, "ForeignShotoku", tmprow("ForeignShotoku"))
                SetValue(row, "HikazeiShotoku", tmprow("HikazeiShotoku"))
                convertTable.Rows.Add(row)
            Next
            ' The extra row carries only the client IDs and MeisaiID 7; its Kbn and amounts stay
            ' DBNull.
            row = convertTable.NewRow
            SetValue(row, "JimushoID", userContext.JimushoID)
            SetValue(row, "NaibuID", userContext.Komonsaki.NaibuID)
            SetValue(row, "MeisaiID", 7)
            convertTable.Rows.Add(row)
        Else
            'データ設定 8行分の基本行を作成
            For cnt = 0 To 7
                row = convertTable.NewRow
                SetValue(row, "JimushoID", userContext.JimushoID)
                SetValue(row, "NaibuID", userContext.Komonsaki.NaibuID)
                SetValue(row, "MeisaiID", cnt)
                ' Only MeisaiID 0 and 1 get a Kbn label; rows 2 to 7 leave it DBNull.
                Select Case cnt
                    Case 0
                        SetValue(row, "Kbn", "共通経費")
                    Case 1
                        SetValue(row, "Kbn", "共通利子")
                End Select
                convertTable.Rows.Add(row)
            Next
        End If

        Return convertTable

    End Function

    'B14x08
    Private Function ConvertHtsB14x08From1To2(ByVal convertTable As DataTable) As DataTable
        'データ自体の書き換え


        For Each row As DataRow In convertTable.Rows
            'データ設定
            SetValue(row, "GyoyoMisaiCalcShisanMisaiGakuKbn", False)
            ' Both flags start False in every row; the other new B14x08 columns stay DBNull.
            SetValue(row, "GyoyoMisaiCalcTokiEkikinSannyuGakuKbn", False)
        Next


        Return convertTable

    End Function

    'ChihoBasicInfo
    Private Function ConvertHtsChihoBasicInfoFrom1To2(ByVal convertTable As DataTable) As DataTable
        ' Keeps the special deduction as it was before the addition, so it can be stored in
        ' KazeiStandardSpecialKojoGaku2.
        Dim shotokuNaiKokusaiSenryakuGaku As Decimal
        For Each row As DataRow In convertTable.Rows
            'データ設定
            If NullReplace.NBool(row("KokusaiSenryakuSpecialKojoGakuKbn")) Then
                '国際戦略総合特区の控除額を課税標準の特別控除額に加算する
                shotokuNaiKokusaiSenryakuGaku = NullReplace.NDec(row("KazeiStandardSpecialKojoGaku"))
                ' When KokusaiSenryakuSpecialKojoGakuKbn is True, the special deduction becomes
                ' the sum of both amounts, the new flag turns True and the old amount moves to
                ' KazeiStandardSpecialKojoGaku2. Example: 300 and 200 give 500, with 300 kept in
                ' Gaku2. With the flag False, only the new flag is set False and both amounts
                ' stay.
                SetValue(row, "KazeiStandardSpecialKojoGaku", NullReplace.NDec(row("KazeiStandardSpecialKojoGaku")) + NullReplace.NDec(row("KokusaiSenryakuSpecialKojoGaku")))
                SetValue(row, "KazeiStandardSpecialKojoGakuKbn", True)
                '加算前の特別控除額
                SetValue(row, "KazeiStandardSpecialKojoGaku2", shotokuNaiKokusaiSenryakuGaku)
            Else
                '控除なし
                SetValue(row, "KazeiStandardSpecialKojoGakuKbn", False)
            End If
        Next


        Return convertTable
    End Function
    ''' <summary>
    ''' Rewrites ShotokuwariZeiritsu on every row with the ConvertHtsC06 rules, but with the later
    ''' window split in two. Large ordinary corporations starting on or after the newest boundary
    ''' get 414.2; all other cases get the same values as in the first stage.
    ''' </summary>
    Private Function ConvertHtsC06From1To2(ByVal userContext As UserContextData, ByVal convertTable As DataTable, ByVal convertConditionData As DataSet) As DataTable
        'データ自体の書き換え

        Dim kikan201410To201503Flag As Boolean
        Dim geninnnashiFlag As Boolean
        ' kikan201504To201603Flag and ikou201604Flag split the range that myantei2016Flag covered
        ' in the first stage into a closed window and an open-ended range.
        Dim kikan201504To201603Flag As Boolean
        Dim ikou201604Flag As Boolean
        Dim seisanKbn As String
        Dim shihonkin As Decimal
        Dim kaisankin As Decimal

        ' The header values now come from the 2016 tables in the condition set, and each needs a
        ' row.
        seisanKbn = NullReplace.NStr(convertConditionData.Tables("M_HtsBasicInfo2016").Rows(0)("SeisanHojinKbn"))
        shihonkin = NullReplace.NDec(convertConditionData.Tables("M_CmmKomonsakiInfo").Rows(0)("Shihonkin"))
        kaisankin = NullReplace.NDec(convertConditionData.Tables("M_HtsB010Common2016").Rows(0)("KaisanShihonkin"))
        'データ設定

        '平成26年10月1日から平成27年3月31日までに開始する事業年度
        kikan201410To201503Flag = DateValue("2014/10/01") <= userContext.Komonsaki.FromJigyoNendo _
                                  AndAlso userContext.Komonsaki.FromJigyoNendo <= DateValue("2015/03/31")

        '平成27年4月1日から平成28年3月31日までに開始する事業年度
        kikan201504To201603Flag = DateValue("2015/04/01") <= userContext.Komonsaki.FromJigyoNendo _
                                  AndAlso userContext.Komonsaki.FromJigyoNendo <= DateValue("2016/03/31")

        '平成28年4月1日以後開始事業年度
        ikou201604Flag = DateValue("2016/04/01") <= userContext.Komonsaki.FromJigyoNendo

        '平成26年10月1日以後開始事業年度
        geninnnashiFlag = DateValue("2014/10/01") <= userContext.Komonsaki.FromJigyoNendo

        ' Example: HojinKbn '0', flag False, not liquidating, Shihonkin 200,000,000 and a start
        ' after the newest boundary gives 414.2. The same company with exactly 100,000,000 falls
        ' through to 43.2.
        For Each row As DataRow In convertTable.Rows
            If HojinKbnFutsu.Equals(NullReplace.NStr(convertConditionData.Tables("M_HtsBasicInfo2016").Rows(0)("HojinKbn"))) Then
                '普通法人
                If Not NullReplace.NBool(convertConditionData.Tables("M_HtsBasicInfo2016").Rows(0)("FutsuHojinIppanShadanKbn")) Then
                    ' Same strict 100,000,000 test, with KaisanShihonkin standing in for
                    ' liquidating companies.
                    If (Not SeisanKbnSeisan.Equals(seisanKbn) AndAlso 100000000D < shihonkin) _
                       OrElse (SeisanKbnSeisan.Equals(seisanKbn) AndAlso 100000000D < kaisankin) Then
                        '資本金（清算中は解散時の資本金）1億円超
                        If kikan201410To201503Flag Then
                            row("ShotokuwariZeiritsu") = 67.4D
                        ElseIf kikan201504To201603Flag Then
                            row("ShotokuwariZeiritsu") = 93.5D
                        ElseIf ikou201604Flag Then
                            ' The four window flags are disjoint, so at most one of the first
                            ' three branches matches; starts before the narrow window fall to 148.
                            row("ShotokuwariZeiritsu") = 414.2D
                        Else
                            row("ShotokuwariZeiritsu") = 148D
                        End If
                        ' Skips the general rate so the large-company value stays.
                        Continue For
                    End If
                End If

                '所得割の税率
                If geninnnashiFlag Then
                    ' General rate, the same in all three HojinKbn branches: 43.2 from the
                    ' geninnnashiFlag boundary on, otherwise 81.
                    row("ShotokuwariZeiritsu") = 43.2D
                Else
                    row("ShotokuwariZeiritsu") = 81D
                End If
            ElseIf HojinKbnKoeki.Equals(NullReplace.NStr(convertConditionData.Tables("M_HtsBasicInfo2016").Rows(0)("HojinKbn"))) Then
                '公益法人等
                If geninnnashiFlag Then
                    row("ShotokuwariZeiritsu") = 43.2D
                Else
                    row("ShotokuwariZeiritsu") = 81D
                End If

            Else
                If geninnnashiFlag Then
                    '所得割の税率
                    row("ShotokuwariZeiritsu") = 43.2D
                Else
                    '所得割の税率
                    row("ShotokuwariZeiritsu") = 81D
                End If
            End If
        Next row

        Return convertTable
    End Function

    ''' <summary>
    ''' Rewrites the four rate columns with the ConvertHtsC06x14 rules, plus a new branch for large
    ''' ordinary corporations starting on or after the newest boundary, which get 0.3, 0.5, 0.7 and
    ''' 0.7.
    ''' </summary>
    Private Function ConvertHtsC06x14From1To2(ByVal userContext As UserContextData, ByVal convertTable As DataTable, ByVal convertConditionData As DataSet) As DataTable


        Dim kikan201410To201503Flag As Boolean
        Dim geninnnashiFlag As Boolean
        Dim kikan201504To201603Flag As Boolean
        Dim ikou201604Flag As Boolean
        Dim seisanKbn As String
        Dim shihonkin As Decimal
        Dim kaisankin As Decimal

        ' Read once from the 2016 header copies; every row uses the same values.
        seisanKbn = NullReplace.NStr(convertConditionData.Tables("M_HtsBasicInfo2016").Rows(0)("SeisanHojinKbn"))
        shihonkin = NullReplace.NDec(convertConditionData.Tables("M_CmmKomonsakiInfo").Rows(0)("Shihonkin"))
        kaisankin = NullReplace.NDec(convertConditionData.Tables("M_HtsB010Common2016").Rows(0)("KaisanShihonkin"))
        'データ設定

        '平成26年10月1日から平成27年3月31日までに開始する事業年度
        kikan201410To201503Flag = DateValue("2014/10/01") <= userContext.Komonsaki.FromJigyoNendo _
                                  AndAlso userContext.Komonsaki.FromJigyoNendo <= DateValue("2015/03/31")

        '平成27年4月1日から平成28年3月31日までに開始する事業年度
        kikan201504To201603Flag = DateValue("2015/04/01") <= userContext.Komonsaki.FromJigyoNendo _
                                  AndAlso userContext.Komonsaki.FromJigyoNendo <= DateValue("2016/03/31")

        '平成28年4月1日以後開始事業年度
        ikou201604Flag = DateValue("2016/04/01") <= userContext.Komonsaki.FromJigyoNendo

        '平成26年10月1日以後開始事業年度
        geninnnashiFlag = DateValue("2014/10/01") <= userContext.Komonsaki.FromJigyoNendo

        ' Every row of the table takes the same branch, since the branch depends only on header
        ' values and the start date.
        For Each row As DataRow In convertTable.Rows
            If HojinKbnFutsu.Equals(NullReplace.NStr(convertConditionData.Tables("M_HtsBasicInfo2016").Rows(0)("HojinKbn"))) Then
                '普通法人
                If Not NullReplace.NBool(convertConditionData.Tables("M_HtsBasicInfo2016").Rows(0)("FutsuHojinIppanShadanKbn")) Then
                    ' The strict threshold and the liquidation switch work as in
                    ' ConvertHtsC06From1To2.
                    If (Not SeisanKbnSeisan.Equals(seisanKbn) AndAlso 100000000D < shihonkin) _
                       OrElse (SeisanKbnSeisan.Equals(seisanKbn) AndAlso 100000000D < kaisankin) Then
                        '資本金（清算中は解散時の資本金）1億円超
                        If kikan201410To201503Flag Then
                            row("Nen400ikaZeiritsu") = 2.2D '年400万円以下の所得の税率
                            row("Nen800ikaZeiritsu") = 3.2D '年800万円以下の所得の税率
                            row("Nen800ChoZeiritsu") = 4.3D '年800万円超の所得の税率
                            row("KeigenZeiritsu") = 4.3D '軽減税率不適用法人の税率
                        ElseIf kikan201504To201603Flag Then
                            row("Nen400ikaZeiritsu") = 1.6D '年400万円以下の所得の税率
                            row("Nen800ikaZeiritsu") = 2.3D '年800万円以下の所得の税率
                            row("Nen800ChoZeiritsu") = 3.1D '年800万円超の所得の税率
                            row("KeigenZeiritsu") = 3.1D '軽減税率不適用法人の税率
                        ElseIf ikou201604Flag Then
                            ' Example: Shihonkin 150,000,000, not liquidating, with a start after
                            ' the newest boundary writes 0.3, 0.5, 0.7 and 0.7.
                            row("Nen400ikaZeiritsu") = 0.3D '年400万円以下の所得の税率
                            row("Nen800ikaZeiritsu") = 0.5D '年800万円以下の所得の税率
                            row("Nen800ChoZeiritsu") = 0.7D '年800万円超の所得の税率
                            row("KeigenZeiritsu") = 0.7D '軽減税率不適用法人の税率
                        Else
                            row("Nen400ikaZeiritsu") = 1.5D '年400万円以下の所得の税率
                            row("Nen800ikaZeiritsu") = 2.2D '年800万円以下の所得の税率
                            row("Nen800ChoZeiritsu") = 2.9D '年800万円超の所得の税率
                            row("KeigenZeiritsu") = 2.9D '軽減税率不適用法人の税率
                        End If
                        ' Skips the general four-rate set below.
                        Continue For
                    End If
                End If

                ' General set: 3.4, 5.1, 6.7 and 6.7 from the geninnnashiFlag boundary on,
                ' otherwise 2.7, 4, 5.3 and 5.3.
                If geninnnashiFlag Then
                    '平成26年10月1日以後開始事業年度
                    row("Nen400ikaZeiritsu") = 3.4D '年400万円以下の所得の税率
                    row("Nen800ikaZeiritsu") = 5.1D '年800万円以下の所得の税率
                    row("Nen800ChoZeiritsu") = 6.7D '年800万円超の所得の税率
                    row("KeigenZeiritsu") = 6.7D '軽減税率不適用法人の税率
                Else
                    row("Nen400ikaZeiritsu") = 2.7D '年400万円以下の所得の税率
                    row("Nen800ikaZeiritsu") = 4D '年800万円以下の所得の税率
                    row("Nen800ChoZeiritsu") = 5.3D '年800万円超の所得の税率
                    row("KeigenZeiritsu") = 5.3D '軽減税率不適用法人の税率
                End If
            ElseIf HojinKbnKoeki.Equals(NullReplace.NStr(convertConditionData.Tables("M_HtsBasicInfo2016").Rows(0)("HojinKbn"))) Then
                '公益法人等
                If geninnnashiFlag Then
                    '平成26年10月1日以後開始事業年度
                    row("Nen400ikaZeiritsu") = 3.4D '年400万円以下の所得の税率
                    row("Nen800ikaZeiritsu") = 5.1D '年800万円以下の所得の税率
                    row("Nen800ChoZeiritsu") = 6.7D '年800万円超の所得の税率
                    row("KeigenZeiritsu") = 6.7D '軽減税率不適用法人の税率
                Else
                    row("Nen400ikaZeiritsu") = 2.7D '年400万円以下の所得の税率
                    row("Nen800ikaZeiritsu") = 4D '年800万円以下の所得の税率
                    row("Nen800ChoZeiritsu") = 5.3D '年800万円超の所得の税率
                    row("KeigenZeiritsu") = 5.3D '軽減税率不適用法人の税率
                End If
            Else
                '普通法人、公益法人等以外
                If geninnnashiFlag Then
                    ' The fallback kind gets two tiers, with KeigenZeiritsu equal to
                    ' Nen800ikaZeiritsu.
                    row("Nen400ikaZeiritsu") = 3.4D '年400万円以下の所得の税率
                    row("Nen800ikaZeiritsu") = 4.6D '年800万円以下の所得の税率
                    row("KeigenZeiritsu") = 4.6D '軽減税率不適用法人の税率
                Else
                    row("Nen400ikaZeiritsu") = 2.7D '年400万円以下の所得の税率
                    row("Nen800ikaZeiritsu") = 3.6D '年800万円以下の所得の税率
                    row("KeigenZeiritsu") = 3.6D '軽減税率不適用法人の税率
                End If
                ' The top-bracket rate is cleared for this kind under either date branch.
                row("Nen800ChoZeiritsu") = DBNull.Value '年800万円超の所得の税率
            End If
        Next row

        Return convertTable
    End Function

    'HtsY07
    Private Function ConvertHtsY07From1To2(ByVal convertTable As DataTable) As DataTable

        ' The new previous-year flag is set False on every row; the two added amount columns stay
        ' DBNull.
        For Each row As DataRow In convertTable.Rows
            'データ設定
            SetValue(row, "ZennenMeisaiNoufuHojinzeiKbn", False)
        Next row

        Return convertTable

    End Function
    ''' <summary>
    ''' Sets the ZennenMeisaiNoufuHojinzeiKbn column added by AddColumnHtsC20x03 to False on every
    ''' row; the added amount column stays DBNull.
    ''' </summary>
    Private Function ConvertHtsC20x03From1To2(ByVal convertTable As DataTable) As DataTable
        '新しい項目の設定
        For Each row As DataRow In convertTable.Rows
            'データ設定
            SetValue(row, "ZennenMeisaiNoufuHojinzeiKbn", False)
        Next row
        Return convertTable

    End Function
#End Region


    'データの編集が終了したら、基準テーブルが即時変換されたことを識別するフラグをたてる
    Private Sub UpdateConvertFlg(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, ByVal convertedData As DataSet, ByVal connection As SqlClient.SqlConnection, ByVal transaction As SqlClient.SqlTransaction)
        '基準テーブルが即時変換されたことを識別するフラグをたてる
        For Each row As DataRow In convertedData.Tables("M_HtsBasicInfo2016").Rows
            ' ConvertFlg is set True on every M_HtsBasicInfo2016 row in memory only. The
            ' connection, transaction and convertKbn parameters are not used here, and nothing in
            ' this method writes to the database.
            SetValue(row, "ConvertFlg", True)
        Next row

    End Sub
#End Region
End Class

' Upgrades a return dataset of DataTables from the 2014 table layout to the 2015 layout in two
' stages. Stage one, the ConvertTables, AddTables and RemoveTables overrides of HtsConvertBase,
' first runs HtsConvert2014Logic unless the data is already at "20150101". It then renames every
' 2014 table, reshapes columns sheet by sheet, moves renumbered sheets and builds empty 2015-only
' sheets. Stage two, reached through Convert2 or MenuConvertController, can add columns and tables
' via MatchTablesFrom1To2, then fills defaults and date-dependent rates from a snapshot of the
' input and of client data read through HtsConvertDac. UpdateVersion becomes "20150601" after
' stage one and ConvertedVersion after stage two.
Imports Jalnorex.Pap05.Framework.BusinessLogic.BusinessBase
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Framework.Library.Attribute

''' <summary>
''' 電子申告の申告データを変換する<br/>
''' 変換バージョン：20150901<br/>
''' </summary>
''' <remarks></remarks>
<ClassVersion("11.1.5")>
Public Class HtsConvert2015Logic
    Inherits HtsConvertBase

    ''' <summary>
    ''' Version string written into UpdateVersion of M_HtsBasicInfo2015 by
    ''' ConvertHtsBasicInfoFrom1To2 at the end of stage two, and the value RequireConvert compares
    ''' against. A dataset left at "20150601" by stage one still counts as needing conversion. A
    ''' dataset already carrying "20150901" is handed back untouched by MenuConvertController.
    ''' Changing this value makes every dataset converted under the old value eligible for
    ''' conversion again.
    ''' </summary>
    Private Const ConvertedVersion As String = "20150901"
    ''' <summary>
    ''' Revision handed to IsRevisionCheck in MenuConvertController. Conversion there only starts
    ''' when that check passes and RequireConvert also returns True, so both this constant and
    ''' ConvertedVersion gate the menu path.
    ''' </summary>
    Private Const Revision As String = "27.1.0"

#Region "定数"
    ' 法人区分   
    Private Const HojinKbnFutsu As String = "0"              ' 普通法人
    ''' <summary>
    ''' Matched against HojinKbn of M_HtsBasicInfo2015 in ConvertHtsC06From1To2 and
    ''' ConvertHtsC06x14From1To2. Any HojinKbn other than this value and HojinKbnFutsu falls into
    ''' the Case Else branches. In the C06x14 converter that branch uses its own rate set and clears
    ''' Nen800ChoZeiritsu.
    ''' </summary>
    Private Const HojinKbnKoeki As String = "1"              ' 公益法人
    ''' <summary>
    ''' Serves two different columns. In the rate converters it is compared with SeisanHojinKbn to
    ''' choose whether the capital test reads Shihonkin from client info or KaisanShihonkin from
    ''' M_HtsB010Common2015. ConvertHtsB14x02Meisai writes the same "2" into MeisaiKbn.
    ''' </summary>
    Private Const SeisanKbnSeisan As String = "2"            ' 精算中   
#End Region

    '2015年vの変換前バージョンは前年度→当年度へ直接変換は行わず前々年度(2014年v)経由にする為、参照バージョンは2014をセット   
    Friend Overrides ReadOnly Property CurrentVersion() As Integer
        Get
            ' ConvertTables also passes this value to HtsConvert2014Logic.Convert as the version
            ' for the preliminary 2014 pass.
            Return 2014
        End Get
    End Property
    ''' <summary>
    ''' 変換先バージョン
    ''' </summary>
    ''' <remarks></remarks>
    Friend Overrides ReadOnly Property NextVersion() As Integer
        Get
            ' Target year reported to the base class. The 2015 table names themselves are written
            ' out as literals throughout this class, so changing this value alone does not rename
            ' any table.
            Return 2015
        End Get
    End Property

    ''' <summary>
    ''' 変換制御
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="convertKbn">処理区分(True:申告書作成, False:申告データ取込)</param>
    ''' <param name="originalData"></param>
    ''' <param name="updateVersion"></param>
    ''' <param name="connection"></param>
    ''' <param name="transaction"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function MenuConvertController(ByVal userContext As UserContextData _
                                , ByVal convertKbn As Boolean _
                                , ByVal originalData As DataSet _
                                , ByVal updateVersion As String _
                                , ByVal connection As SqlClient.SqlConnection _
                                , ByVal transaction As SqlClient.SqlTransaction) As DataSet

        ' Stays False on the pass-through path, so the ConvertFlg update at the end only touches a
        ' freshly converted dataset and never the caller's original one.
        Dim HtsUpdateFlg As Boolean = False
        MenuConvertController = New DataSet
        ' Both tests must hold: IsRevisionCheck against Revision, then RequireConvert, which
        ' AndAlso skips when the first test fails. This path calls ConvertFrom1To2 directly
        ' without MatchTablesFrom1To2. originalData must therefore already hold the 2015 tables
        ' with the matched columns, for example MeisaiKbn on the B06x01 detail tables, which the
        ' second stage writes through direct column indexing. updateVersion must not be Nothing,
        ' because RequireConvert calls Equals on it.
        If IsRevisionCheck(userContext, Revision) AndAlso RequireConvert(updateVersion) = True Then 'IsRevisionCheck:同一改訂のチェック
            ' Stage two builds a new DataSet out of per-table copies, so originalData's own tables
            ' stay unmodified on this path.
            MenuConvertController = ConvertFrom1To2(userContext, convertKbn, originalData, connection, transaction)
            HtsUpdateFlg = True
        Else
            ' On the pass-through path the caller gets back the very DataSet object it passed in,
            ' not a copy, and no ConvertFlg is written.
            MenuConvertController = originalData
        End If

        If HtsUpdateFlg Then
            ' Runs only after a conversion, so ConvertFlg is set on the rows of the new
            ' M_HtsBasicInfo2015. The result must contain that table for UpdateConvertFlg to find
            ' its rows.
            UpdateConvertFlg(userContext, convertKbn, MenuConvertController, connection, transaction)
        End If

    End Function

    ''' <summary>
    ''' Returns True for any version string that differs from ConvertedVersion. Example: "20150601"
    ''' gives True, "20150901" gives False. String.Equals compares ordinally and case-sensitively,
    ''' and a Nothing argument raises NullReferenceException instead of returning a value.
    ''' </summary>
    Public Function RequireConvert(ByVal updateVersion As String) As Boolean

        Return Not updateVersion.Equals(ConvertedVersion)
    End Function

    '前年度→当年度への変換は行わず、前々年度→当年度へ変換を行う為オーバーライド
    Protected Overrides Sub ConvertTables(ByVal userContext As UserContextData _
                                        , ByVal convertKbn As Boolean _
                                        , ByVal convertedData As DataSet _
                                        , ByVal originalData As DataSet _
                                        , ByVal connection As SqlClient.SqlConnection _
                                        , ByVal transaction As SqlClient.SqlTransaction)
        ' Reads only the first row of M_HtsBasicInfo2014, so that table must exist and hold at
        ' least one row. A missing table gives Nothing and the Rows access throws.
        Dim OriginalNewVer As String = NStr(originalData.Tables("M_HtsBasicInfo2014").Rows(0)("UpdateVersion"))
        '変換後バージョンが20150101ではない作成データの場合、変換処理を実行する。
        If Not OriginalNewVer.Equals("20150101") Then
            ' The 2014 converter runs first, receiving CurrentVersion (2014), and its result
            ' replaces the local originalData. Everything below, including the M_HtsB06x17x2014
            ' reads after the loop, therefore sees the output of that pass. Data whose
            ' UpdateVersion is already "20150101" skips it and goes straight into the loop.
            Dim convertProc As New HtsConvert2014Logic
            originalData = convertProc.Convert(userContext _
                                            , originalData _
                                            , convertKbn _
                                            , connection _
                                            , transaction _
                                            , Me.CurrentVersion)
        End If

        Dim convertedTable As DataTable
        Dim originalTable As DataTable
        ' Each source table yields exactly one output table, from a sheet converter or from a
        ' plain Copy. convertedData thus ends with one table per input table plus the two built
        ' after the loop. Because every branch works on a copy, originalData's tables keep their
        ' columns for the post-loop reads.
        For Each originalTable In originalData.Tables
            convertedTable = Nothing

            ' Dispatch is on the 2014 name. The three M_HtsB06x24 tables go to the B06x25
            ' converters and M_HtsB06x20x2014 goes to ConvertHtsB06x21, matching the renames in
            ' the second Select below. Names not listed fall to Case Else.
            Select Case originalTable.TableName
                '基本情報 表
                Case "M_HtsBasicInfo2014"
                    convertedTable = ConvertHtsBasicInfo(originalTable)

                    '別表一の一 表
                Case "M_HtsB01x01x2014"
                    ' Within this loop only this converter and ConvertHtsB07x03 take userContext,
                    ' because both branch on the client's FromJigyoNendo date.
                    convertedTable = ConvertHtsB01x01(userContext, originalTable)

                    '別表一の二 表
                Case "M_HtsB01x02x2014"
                    convertedTable = ConvertHtsB01x02(originalTable)

                    '別表三の一 表
                Case "M_HtsB03x01x2014"
                    convertedTable = ConvertHtsB03x01(originalTable)

                    '別表四 表
                Case "M_HtsB04x2014"
                    convertedTable = ConvertHtsB04(originalTable)

                    '別表五の二 表
                Case "M_HtsB05x02x2014"
                    convertedTable = ConvertHtsB05x02(originalTable)

                    '別表六(六) 表
                Case "M_HtsB06x06x2014"
                    convertedTable = ConvertHtsB06x06(originalTable)

                    '別表六(七) 表
                Case "M_HtsB06x07x2014"
                    convertedTable = ConvertHtsB06x07(originalTable)

                    '別表六(二十四) 表
                Case "M_HtsB06x24x2014"
                    convertedTable = ConvertHtsB06x25(originalTable)
                Case "M_HtsB06x24f2014"
                    convertedTable = ConvertHtsB06x25f(originalTable)
                Case "M_HtsB06x24fMeisai2014"
                    convertedTable = ConvertHtsB06x25fMeisai(originalTable)

                    '別表六(二十) 表
                Case "M_HtsB06x20x2014"
                    convertedTable = ConvertHtsB06x21(originalTable)

                    '別表七(一) 表
                Case "M_HtsB07x01x2014"
                    convertedTable = ConvertHtsB07x01(originalTable)

                    '別表七(三) 表
                Case "M_HtsB07x03x2014"
                    convertedTable = ConvertHtsB07x03(userContext, originalTable)

                    '別表八(一) 表
                Case "M_HtsB08x01x2014"
                    convertedTable = ConvertHtsB08x01(originalTable)
                Case "M_HtsB08x01KankeiMeisai2014"
                    convertedTable = ConvertHtsB08x01KankeiMeisai(originalTable)

                    '別表十四(二) 表
                Case "M_HtsB14x02Meisai2014"
                    convertedTable = ConvertHtsB14x02Meisai(originalTable)

                    '別表一(附表六) 表
                Case "M_HtsC06x2014"
                    convertedTable = ConvertHtsC06(originalTable)

                    '別表一(附表二十) 表
                Case "M_HtsC20Meisai2014"
                    convertedTable = ConvertHtsC20Meisai(originalTable)
                Case Else
                    ' Unlisted tables keep their content unchanged. This includes M_HtsB06x17x2014
                    ' and the sheets renamed below, such as M_HtsB06x08x2014; only their names
                    ' change.
                    convertedTable = originalTable.Copy 'M_CmmKomonsakiInfo、M_HtsB07x02x2014
            End Select

            'テーブル名称に世代を表すものが記述されているため、年度を更新する
            convertedTable.TableName = ReplaceVersion(originalTable.TableName)

            'テーブル名称が変わるもの
            Select Case originalTable.TableName
                ' Runs after ReplaceVersion and overrides the name of sheets whose number moved in
                ' 2015. Each moved sheet shifts up by one, for example M_HtsB06x20x2014 to
                ' M_HtsB06x21x2015 and M_HtsB06x21x2014 to M_HtsB06x22x2015, so no two outputs
                ' share a name. The shift frees M_HtsB06x18x2015 for the table built from
                ' M_HtsB06x17x2014 below, and M_HtsB06x08x2015 for the sheet AddTables builds. The
                ' M_HtsB10 and M_HtsB12 entries move down by one instead.
                Case "M_HtsB06x08x2014"
                    convertedTable.TableName = "M_HtsB06x09x2015"
                Case "M_HtsB06x09x2014"
                    convertedTable.TableName = "M_HtsB06x10x2015"
                Case "M_HtsB06x09xUriageMeisai2014"
                    convertedTable.TableName = "M_HtsB06x10xUriageMeisai2015"
                Case "M_HtsB06x09xShikenMeisai2014"
                    convertedTable.TableName = "M_HtsB06x10xShikenMeisai2015"
                Case "M_HtsB06x24x2014"
                    convertedTable.TableName = "M_HtsB06x25x2015"
                Case "M_HtsB06x24f2014"
                    convertedTable.TableName = "M_HtsB06x25f2015"
                Case "M_HtsB06x24fMeisai2014"
                    convertedTable.TableName = "M_HtsB06x25fMeisai2015"
                Case "M_HtsB06x18x2014"
                    convertedTable.TableName = "M_HtsB06x19x2015"
                Case "M_HtsB06x18Meisai2014"
                    convertedTable.TableName = "M_HtsB06x19Meisai2015"
                Case "M_HtsB06x19x2014"
                    convertedTable.TableName = "M_HtsB06x20x2015"
                Case "M_HtsB06x19Meisai2014"
                    convertedTable.TableName = "M_HtsB06x20Meisai2015"
                Case "M_HtsB06x20x2014"
                    convertedTable.TableName = "M_HtsB06x21x2015"
                Case "M_HtsB06x21x2014"
                    convertedTable.TableName = "M_HtsB06x22x2015"
                Case "M_HtsB06x21Meisai2014"
                    convertedTable.TableName = "M_HtsB06x22Meisai2015"
                Case "M_HtsB10x07x2014"
                    convertedTable.TableName = "M_HtsB10x06x2015"
                Case "M_HtsB10x07Meisai2014"
                    convertedTable.TableName = "M_HtsB10x06Meisai2015"
                Case "M_HtsB12x14x2014"
                    convertedTable.TableName = "M_HtsB12x13x2015"
                Case "M_HtsB12x14Meisai2014"
                    convertedTable.TableName = "M_HtsB12x13Meisai2015"
            End Select
            ' DataSet.Tables.Add throws DuplicateNameException on a repeated name, and a DataTable
            ' can belong to only one DataSet. Both rules are met here because every branch returns
            ' a fresh copy and the renames keep names distinct.
            convertedData.Tables.Add(convertedTable)

        Next
        ' Built after the loop from a copy of M_HtsB06x17x2014, the table itself having already
        ' passed through the loop under its own name. ConvertHtsB06x18 removes the payroll
        ' comparison columns from its copy. ConvertHtsB06x18f therefore receives a second,
        ' untouched copy to read them from. The source table must exist: a missing table gives
        ' Nothing, and Copy then throws.
        convertedData.Tables.Add(ConvertHtsB06x18(originalData.Tables("M_HtsB06x17x2014").Copy))
        ' ConvertHtsB06x18f reads only Rows(0) of the source. The source needs at least one row,
        ' and M_HtsB06x18f2015 always gets exactly one row whatever the source's row count.
        convertedData.Tables.Add(ConvertHtsB06x18f(userContext, originalData.Tables("M_HtsB06x17x2014").Copy))
    End Sub

    ''' <summary>
    ''' Adds the 13 sheets that have no 2014 source, each from an AddTableHts* schema. Six header
    ''' tables get one row keyed by JimushoID and NaibuID. Four detail tables get fixed MeisaiID
    ''' rows: 5, 8, 7 and 6. Three detail tables, HishihaiMeisai, B06x03fx01Meisai and B06x04Meisai,
    ''' start empty. Each added name must not already be present in convertedData.
    ''' </summary>
    Protected Overrides Sub AddTables(ByVal userContext As UserContextData _
                                    , ByVal convertKbn As Boolean _
                                    , ByVal convertedData As DataSet _
                                    , ByVal connection As SqlClient.SqlConnection _
                                    , ByVal transaction As SqlClient.SqlTransaction)

        convertedData.Tables.Add(ConvertHtsB06x08(userContext))
        convertedData.Tables.Add(ConvertHtsB06x08Meisai(userContext))
        convertedData.Tables.Add(ConvertHtsB08x01HishihaiMeisai())
        convertedData.Tables.Add(ConvertHtsB06x02(userContext))
        convertedData.Tables.Add(ConvertHtsB06x02KasanMeisai(userContext))
        convertedData.Tables.Add(ConvertHtsB06x02GenzanMeisai(userContext))
        convertedData.Tables.Add(ConvertHtsB06x02x02(userContext))
        convertedData.Tables.Add(ConvertHtsB06x03(userContext))
        convertedData.Tables.Add(ConvertHtsB06x03Meisai(userContext))
        convertedData.Tables.Add(ConvertHtsB06x03fx01(userContext))
        convertedData.Tables.Add(ConvertHtsB06x03fx01Meisai(userContext))
        convertedData.Tables.Add(ConvertHtsB06x04(userContext))
        convertedData.Tables.Add(ConvertHtsB06x04Meisai(userContext))
    End Sub

    ''' <summary>
    ''' DataTableCollection.Remove(String) throws ArgumentException when no table of that name
    ''' exists, so M_HtsFuhyoDozoku2015 must be present in convertedData when this runs.
    ''' </summary>
    Protected Overrides Sub RemoveTables(ByVal userContext As UserContextData _
                                       , ByVal convertKbn As Boolean _
                                       , ByVal convertedData As DataSet _
                                       , ByVal connection As SqlClient.SqlConnection _
                                       , ByVal transaction As SqlClient.SqlTransaction)

        convertedData.Tables.Remove("M_HtsFuhyoDozoku2015")
    End Sub

#Region "convert2"

    ''' <summary>
    ''' 変換第２段階
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="originalData">変換するデータ：変換第１段階の結果</param>
    ''' <param name="convertKbn">処理区分(True:申告書作成, False:申告データ取込)</param>
    ''' <param name="connection">接続情報</param>
    ''' <param name="transaction">トランザクション情報</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function Convert2(ByVal userContext As UserContextData _
                                        , ByVal originalData As DataSet _
                                        , ByVal convertKbn As Boolean _
                                        , ByVal connection As SqlClient.SqlConnection _
                                        , ByVal transaction As SqlClient.SqlTransaction _
                                        , ByVal oldVerUpdateFlg As Boolean) As DataSet
        ' Holds either the input itself or its matched copy; the data is not matched twice.
        Dim matchedData As DataSet

        ' The matching step is skipped only when oldVerUpdateFlg is set and M_HtsC06x05x06x2015 is
        ' already present; that table is one of the two MatchTablesFrom1To2 appends. Matching must
        ' not run on data that already has those tables, since appending a duplicate name throws.
        ' Example: flag True but table absent means matching still runs.
        If oldVerUpdateFlg AndAlso Not IsNothing(originalData.Tables("M_HtsC06x05x06x2015")) Then
            matchedData = originalData
        Else
            matchedData = MatchTablesFrom1To2(userContext, convertKbn, originalData, connection, transaction)
        End If

        ' Both branches end in the same second-stage conversion. It builds a new DataSet, so the
        ' caller's data is not altered by this call.
        Convert2 = ConvertFrom1To2(userContext, convertKbn, matchedData, connection, transaction)

    End Function

#End Region

#Region "変換"

#Region "convert1"

#Region "基本情報 表"
    '2013 M_HtsBasicInfo2013

    Private Function ConvertHtsBasicInfo(ByVal originalTable As DataTable) As DataTable
        ' Marks stage one by writing "20150601" into UpdateVersion of every row. That differs from
        ' ConvertedVersion, so RequireConvert still reports the data as needing stage two.
        ' JigyoZeiritsuHenkoFlg2 starts False in every row and TokubetsuKenkyuhiIgai is left
        ' unset. RyuhokinKazeiTekiyoKbn is dropped after the row loop, which never reads it.
        ConvertHtsBasicInfo = originalTable.Copy
        ConvertHtsBasicInfo.Columns.Add("TokubetsuKenkyuhiIgai", GetType(Decimal))
        ConvertHtsBasicInfo.Columns.Add("JigyoZeiritsuHenkoFlg2", GetType(Boolean))

        Dim wRow As DataRow
        For Each wRow In ConvertHtsBasicInfo.Rows
            SetValue(wRow, "UpdateVersion", "20150601")   '2015年度改正
            SetValue(wRow, "JigyoZeiritsuHenkoFlg2", False)
        Next
        Dim removeList As New RemovedColumnCollection
        removeList.Add("RyuhokinKazeiTekiyoKbn")
        RemoveColumns(ConvertHtsBasicInfo, removeList)
    End Function

#End Region

#Region "別表一の一 表"
    '2013 M_HtsB01x01x2013

    Private Function ConvertHtsB01x01(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        ' Each of the three new Boolean columns records whether its matching amount is nonzero.
        ' Example: ChihoForeignZei 12,000 sets ChihoForeignZeiKbn True, while 0 sets it False. The
        ' flags are recomputed for every row, so they always agree with the amounts at conversion
        ' time.
        ConvertHtsB01x01 = originalTable.Copy
        ConvertHtsB01x01.Columns.Add("ChihoForeignZeiKbn", GetType(Boolean))
        ConvertHtsB01x01.Columns.Add("ChihoChukanHojinZeiKbn", GetType(Boolean))
        ConvertHtsB01x01.Columns.Add("ForeignZeiKbn", GetType(Boolean))

        Dim wRow As DataRow
        For Each wRow In ConvertHtsB01x01.Rows
            If NDec(wRow("ChihoForeignZei")) <> 0 Then
                SetValue(wRow, "ChihoForeignZeiKbn", True)
            Else
                SetValue(wRow, "ChihoForeignZeiKbn", False)
            End If
            If NDec(wRow("ChihoChukanHojinZei")) <> 0 Then
                SetValue(wRow, "ChihoChukanHojinZeiKbn", True)
            Else
                SetValue(wRow, "ChihoChukanHojinZeiKbn", False)
            End If

            ' The value depends only on the client's FromJigyoNendo and overwrites both rate
            ' columns in every row. A start date of 2015/03/31 writes 25.5 to ChushoOverRate and
            ' OtherHojinRate. A start date of 2015/04/01 or later writes 23.9. The comparison is
            ' strict, so the boundary day itself takes the later value.
            If userContext.Komonsaki.FromJigyoNendo < DateValue("2015/04/01") Then
                SetValue(wRow, "ChushoOverRate", New Decimal(25.5))
                SetValue(wRow, "OtherHojinRate", New Decimal(25.5))
            Else
                SetValue(wRow, "ChushoOverRate", New Decimal(23.9))
                SetValue(wRow, "OtherHojinRate", New Decimal(23.9))
            End If

            If NDec(wRow("ForeignZei")) <> 0 Then
                SetValue(wRow, "ForeignZeiKbn", True)
            Else
                SetValue(wRow, "ForeignZeiKbn", False)
            End If
        Next

    End Function

#End Region

#Region "別表一の二 表"
    '2013 M_HtsB01x02x2013

    Private Function ConvertHtsB01x02(ByVal originalTable As DataTable) As DataTable
        ' Applies the same nonzero-amount-to-flag rule as ConvertHtsB01x01 to ChihoForeignZei and
        ' ForeignZei, with no date-dependent rate step.
        ConvertHtsB01x02 = originalTable.Copy
        ConvertHtsB01x02.Columns.Add("ChihoForeignZeiKbn", GetType(Boolean))
        ConvertHtsB01x02.Columns.Add("ForeignZeiKbn", GetType(Boolean))
        Dim wRow As DataRow
        For Each wRow In ConvertHtsB01x02.Rows
            If NDec(wRow("ChihoForeignZei")) <> 0 Then
                SetValue(wRow, "ChihoForeignZeiKbn", True)
            Else
                SetValue(wRow, "ChihoForeignZeiKbn", False)
            End If
            If NDec(wRow("ForeignZei")) <> 0 Then
                SetValue(wRow, "ForeignZeiKbn", True)
            Else
                SetValue(wRow, "ForeignZeiKbn", False)
            End If
        Next

    End Function

#End Region

#Region "別表三の一 表"
    '2013 M_HtsB03x01x2013

    Private Function ConvertHtsB03x01(ByVal originalTable As DataTable) As DataTable
        ' Copies the sheet and drops two columns; no row values change.
        ConvertHtsB03x01 = originalTable.Copy

        Dim removeList As New RemovedColumnCollection
        removeList.Add("ShotokuNinteiKenkyuSonkinSannyuGaku")
        removeList.Add("ShotokuNinteiKenkyuEkikinSannyuGaku")
        RemoveColumns(ConvertHtsB03x01, removeList)
    End Function

#End Region

#Region "別表四 表"
    '2013 M_HtsB04x2013

    Private Function ConvertHtsB04(ByVal originalTable As DataTable) As DataTable
        ' The new flag mirrors whether KojoForeignHojinZeiShagaiKingaku is nonzero. For example,
        ' 5,000 gives True and 0 gives False. The two NinteiKenkyu columns are removed after the
        ' loop.
        ConvertHtsB04 = originalTable.Copy
        ConvertHtsB04.Columns.Add("KojoForeignHojinZeiShagaiKingakuKbn", GetType(Boolean))

        Dim wRow As DataRow
        For Each wRow In ConvertHtsB04.Rows
            If NDec(wRow("KojoForeignHojinZeiShagaiKingaku")) <> 0 Then
                SetValue(wRow, "KojoForeignHojinZeiShagaiKingakuKbn", True)
            Else
                SetValue(wRow, "KojoForeignHojinZeiShagaiKingakuKbn", False)
            End If
        Next


        Dim removeList As New RemovedColumnCollection
        removeList.Add("NinteiKenkyuSonkinEkikinSogaku")
        removeList.Add("NinteiKenkyuSonkinEkikinShagaiKingaku")
        RemoveColumns(ConvertHtsB04, removeList)
    End Function

#End Region

#Region "別表五の二 表"
    '2013 M_HtsB05x02x2013

    Private Function ConvertHtsB05x02(ByVal originalTable As DataTable) As DataTable
        ' Adds seven columns but fills only two of them in the loop: the Kampu flag and
        ' HojinChukanToukiHasseiZeiHojin. The latter receives the whole HojinChukanToukiHasseiZei
        ' value, so for example 80,000 lands entirely in the Hojin part. The other five new
        ' columns stay empty. The loop also refreshes HojinChukanToukiHasseiZeiKbn from the same
        ' nonzero test.
        ConvertHtsB05x02 = originalTable.Copy
        ConvertHtsB05x02.Columns.Add("HojinChukanToukiHasseiZeiHojin", GetType(Decimal))
        ConvertHtsB05x02.Columns.Add("HojinChukanToukiHasseiZeiChihoHojin", GetType(Decimal))
        ConvertHtsB05x02.Columns.Add("HojinKakuteiToukiHasseiZeiKampuKbn", GetType(Boolean))
        ConvertHtsB05x02.Columns.Add("HojinKakuteiToukiHasseiZeiHojinKampu", GetType(Decimal))
        ConvertHtsB05x02.Columns.Add("HojinKakuteiToukiHasseiZeiChihoHojinKampu", GetType(Decimal))
        ConvertHtsB05x02.Columns.Add("HojinKakuteiToukiHasseiZeiHojin", GetType(Decimal))
        ConvertHtsB05x02.Columns.Add("HojinKakuteiToukiHasseiZeiChihoHojin", GetType(Decimal))
        Dim wRow As DataRow
        For Each wRow In ConvertHtsB05x02.Rows
            If NDec(wRow("HojinChukanToukiHasseiZei")) <> 0 Then
                SetValue(wRow, "HojinChukanToukiHasseiZeiKbn", True)
            Else
                SetValue(wRow, "HojinChukanToukiHasseiZeiKbn", False)
            End If

            If NDec(wRow("HojinKakuteiToukiHasseiZeiKampu")) <> 0 Then
                SetValue(wRow, "HojinKakuteiToukiHasseiZeiKampuKbn", True)
            Else
                SetValue(wRow, "HojinKakuteiToukiHasseiZeiKampuKbn", False)
            End If
            '中間納付
            SetValue(wRow, "HojinChukanToukiHasseiZeiHojin", wRow("HojinChukanToukiHasseiZei"))
        Next
    End Function

#End Region                  

#Region "別表六(六) 表"
    '2013 M_HtsB06x06x2013

    Private Function ConvertHtsB06x06(ByVal originalTable As DataTable) As DataTable
        ' The two KojoTaisho cost columns and the third research category are added but left
        ' unset. The four print flags start False in every row, and the carry-forward columns in
        ' the list below are then removed.
        ConvertHtsB06x06 = originalTable.Copy
        ConvertHtsB06x06.Columns.Add("KojoTaishoTokubetsuShikenKenkyuhiGaku", GetType(Decimal))        '特別試験研究費の額(経過措置額)
        ConvertHtsB06x06.Columns.Add("KojoTaishoShikenKenkyuhiGaku", GetType(Decimal))                 '試験研究費の額の総額(経過措置額)
        ConvertHtsB06x06.Columns.Add("GendogakuPrintDelLineKbnLeft", GetType(Boolean))                        '枠外制御フラグ(左)
        ConvertHtsB06x06.Columns.Add("GendogakuPrintDelLineKbnRight", GetType(Boolean))                        '枠外制御フラグ(右)
        ConvertHtsB06x06.Columns.Add("SpecialKojogakuPrintDelLineKbnLeft", GetType(Boolean))                        '枠外制御フラグ(左)
        ConvertHtsB06x06.Columns.Add("SpecialKojogakuPrintDelLineKbnRight", GetType(Boolean))                        '枠外制御フラグ(右)

        '特別試験研究の種類を一つ追加した為(シートを増やした為)
        ConvertHtsB06x06.Columns.Add("SpecialKenkyuNaiyo3", GetType(String))        '種類3 内容
        ConvertHtsB06x06.Columns.Add("SpecialKenkyuGaku3", GetType(Decimal))        '種類3 合計金額

        Dim wRow As DataRow
        For Each wRow In ConvertHtsB06x06.Rows
            '枠外制御フラグについては古いデータには存在しないので初期化
            SetValue(wRow, "GendogakuPrintDelLineKbnLeft", False)
            SetValue(wRow, "GendogakuPrintDelLineKbnRight", False)
            '枠外制御フラグについては古いデータには存在しないので初期化
            SetValue(wRow, "SpecialKojogakuPrintDelLineKbnLeft", False)
            SetValue(wRow, "SpecialKojogakuPrintDelLineKbnRight", False)
        Next

        ' Columns are removed only after the flag loop; the loop never reads them, so the order
        ' only matters if the loop is later changed to read them.
        Dim removeList As New RemovedColumnCollection
        removeList.Add("KurikoshiKurikoshigakuSogakuSoto2")
        removeList.Add("KurikoshiKurikoshigakuSogaku2")
        removeList.Add("KurikoshiKurikoshigakuTokuSoto2")
        removeList.Add("KurikoshiKurikoshigakuToku2")
        removeList.Add("KurikoshiKurikoshigakuSogakuKei")
        removeList.Add("KurikoshiKurikoshigakuTokuKei")
        removeList.Add("KurikoshiGendogakuSogakuToki")
        removeList.Add("KurikoshiGendogakuTokuToki")
        removeList.Add("KurikoshiKanogakuSogakuToki")
        removeList.Add("KurikoshiKanogakuTokuToki")
        removeList.Add("KurikoshiKurikoshigakuSogakuSotoToki")
        removeList.Add("KurikoshiKurikoshigakuSogakuToki")
        removeList.Add("KurikoshiKurikoshigakuTokuSotoToki")
        removeList.Add("KurikoshiKurikoshigakuTokuToki")
        removeList.Add("KurikoshiKurikoshigakuSogakuTotal")
        removeList.Add("KurikoshiKurikoshigakuTokuTotal")
        RemoveColumns(ConvertHtsB06x06, removeList)
    End Function
#End Region

#Region "別表六(七) 表"
    '2013 M_HtsB06x07x2013

    Private Function ConvertHtsB06x07(ByVal originalTable As DataTable) As DataTable
        ' Same pattern as ConvertHtsB06x06: two unset cost columns, four print flags initialised
        ' False, then the carry-forward columns in the list below are dropped.
        ConvertHtsB06x07 = originalTable.Copy
        ConvertHtsB06x07.Columns.Add("KojoTaishoTokubetsuShikenKenkyuhiGaku", GetType(Decimal))        '特別試験研究費の額(経過措置額)
        ConvertHtsB06x07.Columns.Add("KojoTaishoShikenKenkyuhiGaku", GetType(Decimal))                 '試験研究費の額の総額(経過措置額)

        ConvertHtsB06x07.Columns.Add("KenkyuKojoGendogakuPrintDelLineKbnLeft", GetType(Boolean))                        '枠外制御フラグ(左)
        ConvertHtsB06x07.Columns.Add("KenkyuKojoGendogakuPrintDelLineKbnRight", GetType(Boolean))                        '枠外制御フラグ(右)

        ConvertHtsB06x07.Columns.Add("HojinzeiKojoPrintDelLineKbnLeft", GetType(Boolean))                        '枠外制御フラグ(左)
        ConvertHtsB06x07.Columns.Add("HojinzeiKojoPrintDelLineKbnRight", GetType(Boolean))                        '枠外制御フラグ(右)

        Dim wRow As DataRow
        For Each wRow In ConvertHtsB06x07.Rows
            '枠外制御フラグについては古いデータには存在しないので初期化
            SetValue(wRow, "KenkyuKojoGendogakuPrintDelLineKbnLeft", False)
            SetValue(wRow, "KenkyuKojoGendogakuPrintDelLineKbnRight", False)
            '枠外制御フラグについては古いデータには存在しないので初期化
            SetValue(wRow, "HojinzeiKojoPrintDelLineKbnLeft", False)
            SetValue(wRow, "HojinzeiKojoPrintDelLineKbnRight", False)
        Next

        'マイナーチェンジ項目
        Dim removeList As New RemovedColumnCollection
        removeList.Add("YokukiKojogaku2")                               '翌期に繰り越される控除不足額(総額)
        removeList.Add("YokukiKojogaku2Soto")                           '翌期に繰り越される控除不足額(総額中)
        removeList.Add("YokukiKurikoshigakuKei")                        '翌期繰越額(計)
        removeList.Add("ZenkiKurikoshigakuTokibun")                     '前期繰越額(内数)(計)
        removeList.Add("TokiKojogakuTokibun")                           '損金算入額(内数)(計)
        removeList.Add("YokukiKurikoshigakuTokibun")                    '翌期繰越額(内数)(計)
        removeList.Add("YokukiKurikoshigakuTokibunSoto")                '翌期繰越額(内数)（総額中）(計)
        removeList.Add("YokukiKurikoshigakuTotal")                      '翌期繰越額（総額）(合計)
        RemoveColumns(ConvertHtsB06x07, removeList)
    End Function

#End Region

#Region "M_HtsB06x08x2015 別表六(八)（一） 表"

    ''' <summary>
    ''' Builds the new sheet with a single header row carrying the client keys and
    ''' ChoseimaeHojinZeiGakuKbn False; every amount column stays empty.
    ''' </summary>
    Private Function ConvertHtsB06x08(ByVal userContext As UserContextData) As DataTable
        ConvertHtsB06x08 = AddTableHtsB06x08()
        Dim wNewRow As DataRow
        wNewRow = ConvertHtsB06x08.NewRow()
        SetValue(wNewRow, "JimushoID", userContext.JimushoID)
        SetValue(wNewRow, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(wNewRow, "ChoseimaeHojinZeiGakuKbn", False)
        ConvertHtsB06x08.Rows.Add(wNewRow)
    End Function

    ''' <summary>
    ''' Pre-creates five detail rows.
    ''' </summary>
    Private Function ConvertHtsB06x08Meisai(ByVal userContext As UserContextData) As DataTable
        ConvertHtsB06x08Meisai = AddTableHtsB06x08Meisai()
        Dim wNewRow As DataRow
        ' MeisaiID runs 0 to 4, so the sheet starts with exactly five detail rows, each marked
        ' with SohoGaitoKbn "0".
        For i As Integer = 0 To 4
            wNewRow = ConvertHtsB06x08Meisai.NewRow()
            SetValue(wNewRow, "JimushoID", userContext.JimushoID)
            SetValue(wNewRow, "NaibuID", userContext.Komonsaki.NaibuID)
            SetValue(wNewRow, "MeisaiID", i)
            SetValue(wNewRow, "SohoGaitoKbn", "0")  '内数
            ConvertHtsB06x08Meisai.Rows.Add(wNewRow)
        Next
    End Function

#End Region

#Region "M_HtsB06x18x2015 別表六(十八）表"
    'M_HtsB06x17x2014から変更 

    Private Function ConvertHtsB06x18(ByVal originalTable As DataTable) As DataTable
        ' The name is set here rather than by the loop, so it does not depend on ReplaceVersion.
        ' It must not clash with the loop's outputs, which is why M_HtsB06x18x2014 is renamed to
        ' M_HtsB06x19x2015 above.
        ConvertHtsB06x18 = originalTable.Copy
        ConvertHtsB06x18.TableName = "M_HtsB06x18x2015"
        ConvertHtsB06x18.Columns.Add("KojoTaishoKijunKoyoshaSu", GetType(Integer))
        ConvertHtsB06x18.Columns.Add("HojinSpecialHojinTokiZeigakuKojoGaku", GetType(Decimal))
        ConvertHtsB06x18.Columns.Add("NinteiDate", GetType(DateTime))
        ConvertHtsB06x18.Columns.Add("JigyoArea", GetType(String))
        ConvertHtsB06x18.Columns.Add("CalcPlanKbn", GetType(String))                        '計算方法区分を追加

        ConvertHtsB06x18.Columns.Add("CalcTokiEndDateKoyoshaSu", GetType(Integer))
        ConvertHtsB06x18.Columns.Add("CalcTokiPrevDayKoyoshaSu", GetType(Integer))
        ConvertHtsB06x18.Columns.Add("CalcTokiEndDateKoreiKoyoshaSu", GetType(Integer))
        ConvertHtsB06x18.Columns.Add("CalcKijunKoyoshaSu", GetType(Integer))
        ConvertHtsB06x18.Columns.Add("CalcKojoTaishoAreaKijunKoyoshaSu", GetType(Integer))

        ConvertHtsB06x18.Columns.Add("CalcZeigakuKojoGendoGaku", GetType(Decimal))
        ConvertHtsB06x18.Columns.Add("CalcZeigakuKojoGendoGakuPrintDelLineKbnLeft", GetType(Boolean))   '枠外制御フラグ(左)
        ConvertHtsB06x18.Columns.Add("CalcZeigakuKojoGendoGakuPrintDelLineKbnRight", GetType(Boolean))  '枠外制御フラグ(右)
        ConvertHtsB06x18.Columns.Add("CalcTokiZeigakuKijunGaku", GetType(Decimal))
        ConvertHtsB06x18.Columns.Add("CalcSashihikiTokiZeigakuKijunZan", GetType(Decimal))
        ConvertHtsB06x18.Columns.Add("CalcTokiZeigakuKojoKanoGaku", GetType(Decimal))
        ConvertHtsB06x18.Columns.Add("CalcHojinChokaKoseiGaku", GetType(Decimal))
        ConvertHtsB06x18.Columns.Add("CalcTokiZeigakuKojoGaku", GetType(Decimal))

        ConvertHtsB06x18.Columns.Add("SpecialCalcKijunDateFrom", GetType(DateTime))
        ConvertHtsB06x18.Columns.Add("SpecialCalcKijunDateTo", GetType(DateTime))
        ConvertHtsB06x18.Columns.Add("SpecialCalcTekiyoDateFrom1", GetType(DateTime))
        ConvertHtsB06x18.Columns.Add("SpecialCalcTekiyoDateTo1", GetType(DateTime))
        ConvertHtsB06x18.Columns.Add("SpecialCalcKisoTekiyoKoyoshaSu1", GetType(Integer))
        ConvertHtsB06x18.Columns.Add("SpecialCalcTekiyoDateFrom2", GetType(DateTime))
        ConvertHtsB06x18.Columns.Add("SpecialCalcTekiyoDateTo2", GetType(DateTime))
        ConvertHtsB06x18.Columns.Add("SpecialCalcKisoTekiyoKoyoshaSu2", GetType(Integer))
        ConvertHtsB06x18.Columns.Add("SpecialCalcTekiyoDateFrom3", GetType(DateTime))
        ConvertHtsB06x18.Columns.Add("SpecialCalcTekiyoDateTo3", GetType(DateTime))
        ConvertHtsB06x18.Columns.Add("SpecialCalcKisoTekiyoKoyoshaSu3", GetType(Integer))
        ConvertHtsB06x18.Columns.Add("SpecialCalcTekiyoDateFrom4", GetType(DateTime))
        ConvertHtsB06x18.Columns.Add("SpecialCalcTekiyoDateTo4", GetType(DateTime))
        ConvertHtsB06x18.Columns.Add("SpecialCalcKisoTekiyoKoyoshaSu4", GetType(Integer))
        ConvertHtsB06x18.Columns.Add("SpecialCalcTokubetsuKijunKoyoshaSu", GetType(Integer))
        ConvertHtsB06x18.Columns.Add("SpecialCalcTokubetsuKojoGendoGaku", GetType(Decimal))
        ConvertHtsB06x18.Columns.Add("SpecialCalcTokubetsuKojoGendoGakuKbn", GetType(Boolean))
        ConvertHtsB06x18.Columns.Add("SpecialCalcSashihikiTokiZeigakuKijunZan", GetType(Decimal))
        ConvertHtsB06x18.Columns.Add("SpecialCalcTokiZeigakuKojoKanoGaku", GetType(Decimal))
        ConvertHtsB06x18.Columns.Add("SpecialCalcHojinChokaKoseigaku", GetType(Decimal))
        ConvertHtsB06x18.Columns.Add("SpecialCalcTokiZeigakuKojoGaku", GetType(Decimal))

        ' Old rows get CalcPlanKbn "0" and every new flag False. The new count, amount and date
        ' columns stay empty until entered.
        Dim wRow As DataRow
        For Each wRow In ConvertHtsB06x18.Rows
            '計算方法区分を追加
            SetValue(wRow, "CalcPlanKbn", "0")
            '枠外制御フラグについては古いデータには存在しないので初期化
            SetValue(wRow, "CalcZeigakuKojoGendoGakuPrintDelLineKbnLeft", False)
            SetValue(wRow, "CalcZeigakuKojoGendoGakuPrintDelLineKbnRight", False)
            'マイナーチェンジによる追加項目
            SetValue(wRow, "SpecialCalcTokubetsuKojoGendoGakuKbn", False)
        Next

        'マイナーチェンジ項目
        Dim removeList As New RemovedColumnCollection
        removeList.Add("TekiyoNendoKyuyoShikyugaku")
        removeList.Add("TekiyoNendoKoreiKyuyoShikyugaku")

        removeList.Add("HikakuKyuyoJigyonendoFrom1")    '事業年度　その１　事業年度　自
        removeList.Add("HikakuKyuyoJigyonendoTo1")  '事業年度　その１　事業年度　至
        removeList.Add("HikakuKyuyoKyuyoShikyugaku1")
        removeList.Add("HikakuKyuyoKoreiKyuyoShikyugaku1")
        removeList.Add("HikakuKyuyoSashihiki1")
        removeList.Add("HikakuKyuyoJigyonendoTsukisu1") '事業年度　その１　月数
        removeList.Add("HikakuKyuyoKaiteiKyuyoShikyugaku1")

        removeList.Add("HikakuKyuyoJigyonendoFrom2")    '事業年度　その２　事業年度　自
        removeList.Add("HikakuKyuyoJigyonendoTo2")  '事業年度　その２　事業年度　至
        removeList.Add("HikakuKyuyoKyuyoShikyugaku2")
        removeList.Add("HikakuKyuyoKoreiKyuyoShikyugaku2")
        removeList.Add("HikakuKyuyoSashihiki2")
        removeList.Add("HikakuKyuyoJigyonendoTsukisu2") '事業年度　その２　月数
        removeList.Add("HikakuKyuyoKaiteiKyuyoShikyugaku2")

        removeList.Add("HikakuKyuyoKaiteiKyuyoShikyugakuKei")
        removeList.Add("TekiyoNenndo1YearKyuyoShikyugaku")
        removeList.Add("HikakuKyuyoShikyugakuCmp")
        RemoveColumns(ConvertHtsB06x18, removeList)
    End Function

#End Region

#Region "M_HtsB06x18f2015 別表六(十八）付表一の一"
    'マイナーチェンジにより追加

    Private Function ConvertHtsB06x18f(ByVal userContext As UserContextData, ByVal b06x17 As DataTable) As DataTable
        ' Creates one row from the first source row. TekiyoNendoKyuyoShikyugaku and
        ' TekiyoNendoKoreiKyuyoShikyugaku land in TokiKyuyoShikyugaku and
        ' TokiKoreiKyuyoShikyugaku. The period 1 and 2 columns keep their names. KyuyoShikyugaku
        ' and the computed comparison columns stay empty.
        ConvertHtsB06x18f = AddTableHtsB06x18f()
        Dim wNewRow As DataRow
        wNewRow = ConvertHtsB06x18f.NewRow()
        SetValue(wNewRow, "JimushoID", userContext.JimushoID)
        SetValue(wNewRow, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(wNewRow, "TokiKyuyoShikyugaku", b06x17.Rows(0)("TekiyoNendoKyuyoShikyugaku"))
        SetValue(wNewRow, "TokiKoreiKyuyoShikyugaku", b06x17.Rows(0)("TekiyoNendoKoreiKyuyoShikyugaku"))

        SetValue(wNewRow, "HikakuKyuyoJigyonendoFrom1", b06x17.Rows(0)("HikakuKyuyoJigyonendoFrom1"))
        SetValue(wNewRow, "HikakuKyuyoJigyonendoTo1", b06x17.Rows(0)("HikakuKyuyoJigyonendoTo1"))
        SetValue(wNewRow, "HikakuKyuyoKyuyoShikyugaku1", b06x17.Rows(0)("HikakuKyuyoKyuyoShikyugaku1"))
        SetValue(wNewRow, "HikakuKyuyoKoreiKyuyoShikyugaku1", b06x17.Rows(0)("HikakuKyuyoKoreiKyuyoShikyugaku1"))
        SetValue(wNewRow, "HikakuKyuyoSashihiki1", b06x17.Rows(0)("HikakuKyuyoSashihiki1"))
        SetValue(wNewRow, "HikakuKyuyoJigyonendoTsukisu1", b06x17.Rows(0)("HikakuKyuyoJigyonendoTsukisu1"))

        SetValue(wNewRow, "HikakuKyuyoJigyonendoFrom2", b06x17.Rows(0)("HikakuKyuyoJigyonendoFrom2"))
        SetValue(wNewRow, "HikakuKyuyoJigyonendoTo2", b06x17.Rows(0)("HikakuKyuyoJigyonendoTo2"))
        SetValue(wNewRow, "HikakuKyuyoKyuyoShikyugaku2", b06x17.Rows(0)("HikakuKyuyoKyuyoShikyugaku2"))
        SetValue(wNewRow, "HikakuKyuyoKoreiKyuyoShikyugaku2", b06x17.Rows(0)("HikakuKyuyoKoreiKyuyoShikyugaku2"))
        SetValue(wNewRow, "HikakuKyuyoSashihiki2", b06x17.Rows(0)("HikakuKyuyoSashihiki2"))
        SetValue(wNewRow, "HikakuKyuyoJigyonendoTsukisu2", b06x17.Rows(0)("HikakuKyuyoJigyonendoTsukisu2"))
        ConvertHtsB06x18f.Rows.Add(wNewRow)
    End Function

#End Region

#Region "M_HtsB06x25x2015 別表六(二十五）表"
    'M_HtsB06x24x2014から変更 

    Private Function ConvertHtsB06x25(ByVal originalTable As DataTable) As DataTable
        ' Adds the 2015 numbering's columns, moves old values up one number in each row, then
        ' drops columns that have no 2015 counterpart.
        ConvertHtsB06x25 = originalTable.Copy
        ConvertHtsB06x25.Columns.Add("Dai6goKojoKanogakuTokiTokutei", GetType(Decimal))
        ConvertHtsB06x25.Columns.Add("Dai6goChokaKoseigakuTokiTokutei", GetType(Decimal))
        ConvertHtsB06x25.Columns.Add("Dai9goKojoKanogakuKei", GetType(Decimal))
        ConvertHtsB06x25.Columns.Add("Dai9goChokaKoseigakuKei", GetType(Decimal))
        ConvertHtsB06x25.Columns.Add("Dai11goKojoKanogakuChihoToki", GetType(Decimal))
        ConvertHtsB06x25.Columns.Add("Dai11goChokaKoseigakuChihoToki", GetType(Decimal))
        ConvertHtsB06x25.Columns.Add("Dai11goKojoKanogakuChihoTokuToki", GetType(Decimal))
        ConvertHtsB06x25.Columns.Add("Dai11goChokaKoseigakuChihoTokuToki", GetType(Decimal))
        ConvertHtsB06x25.Columns.Add("Dai12goKojoKanogakuKei", GetType(Decimal))
        ConvertHtsB06x25.Columns.Add("Dai12goChokaKoseigakuKei", GetType(Decimal))
        ConvertHtsB06x25.Columns.Add("Dai14goKojoKanogakuToki", GetType(Decimal))
        ConvertHtsB06x25.Columns.Add("Dai14goKojoKanogakuTokiKbn", GetType(Boolean))
        ConvertHtsB06x25.Columns.Add("Dai14goChokaKoseigakuToki", GetType(Decimal))
        ConvertHtsB06x25.Columns.Add("Dai15goKojoKanogakuKei", GetType(Decimal))
        ConvertHtsB06x25.Columns.Add("Dai15goChokaKoseigakuKei", GetType(Decimal))
        ConvertHtsB06x25.Columns.Add("Before27Dai10goKojoKanogakuToki", GetType(Decimal))
        ConvertHtsB06x25.Columns.Add("Before27Dai10goChokaKoseigakuToki", GetType(Decimal))
        ' Values move from the highest number down, so each target is written before its own
        ' source is overwritten. Example: Dai12goChokaKoseigakuToki 500 and
        ' Dai13goChokaKoseigakuToki 300 end as Dai13 500 and Dai14 300. Writing in rising order
        ' would instead carry one value into every slot. Number 10 is not a target: its old
        ' ChokaKoseigaku is saved to Before27Dai10goChokaKoseigakuToki, and both Dai10 cells are
        ' cleared at the end.
        Dim wRow As DataRow
        For Each wRow In ConvertHtsB06x25.Rows
            '第拾号
            SetValue(wRow, "Before27Dai10goChokaKoseigakuToki", wRow("Dai10goChokaKoseigakuToki"))
            '第拾三号　 
            '2015/08/25のメール回答にてこの仕様に決まった為、数値を繰り上げる
            SetValue(wRow, "Dai14goKojoKanogakuToki", wRow("Dai13goKojoKanogakuToki"))
            SetValue(wRow, "Dai14goChokaKoseigakuToki", wRow("Dai13goChokaKoseigakuToki"))
            SetValue(wRow, "Dai14goKojoKanogakuTokiKbn", wRow("Dai13goKojoKanogakuTokiKbn"))
            '第拾二号   
            SetValue(wRow, "Dai13goChokaKoseigakuToki", wRow("Dai12goChokaKoseigakuToki"))
            '第拾一号
            SetValue(wRow, "Dai12goChokaKoseigakuToki", wRow("Dai11goChokaKoseigakuToki"))
            '第九号
            SetValue(wRow, "Dai11goChokaKoseigakuToki", wRow("Dai9goChokaKoseigakuToki"))
            '第八号
            SetValue(wRow, "Dai9goKojoKanogakuToki", wRow("Dai8goKojoKanogakuToki"))
            SetValue(wRow, "Dai9goChokaKoseigakuToki", wRow("Dai8goChokaKoseigakuToki"))
            '第七号
            SetValue(wRow, "Dai8goKojoKanogakuToki", wRow("Dai7goKojoKanogakuToki"))
            SetValue(wRow, "Dai8goChokaKoseigakuToki", wRow("Dai7goChokaKoseigakuToki"))
            '第六号
            SetValue(wRow, "Dai7goKojoKanogakuToki", wRow("Dai6goKojoKanogakuToki"))
            SetValue(wRow, "Dai7goChokaKoseigakuToki", wRow("Dai6goChokaKoseigakuToki"))
            '第五号
            SetValue(wRow, "Dai6goChokaKoseigakuToki", wRow("Dai5goChokaKoseigakuToki"))
            SetValue(wRow, "Dai6goChokaKoseigakuTokiTokutei", wRow("Dai5goChokaKoseigakuTokiTokutei"))
            '第四号
            SetValue(wRow, "Dai5goChokaKoseigakuToki", wRow("Dai4goChokaKoseigakuToki"))
            SetValue(wRow, "Dai5goKojoKanogakuToki", wRow("Dai4goKojoKanogakuToki"))
            '第三号
            SetValue(wRow, "Dai4goChokaKoseigakuToki", wRow("Dai3goChokaKoseigakuToki"))
            SetValue(wRow, "Dai3goChokaKoseigakuToki", DBNull.Value)
            SetValue(wRow, "Dai10goKojoKanogakuToki", DBNull.Value)
            SetValue(wRow, "Dai10goChokaKoseigakuToki", DBNull.Value)
        Next
        ' Removal happens after the row loop because the loop still reads
        ' Dai13goKojoKanogakuTokiKbn and Dai5goChokaKoseigakuTokiTokutei, both of which are in
        ' this list.
        Dim removeList As New RemovedColumnCollection
        removeList.Add("Dai4goKojoKanogakuKei")
        removeList.Add("Dai4goChokaKoseigakuKei")
        removeList.Add("Dai5goKojoKanogakuTokiTokutei")
        removeList.Add("Dai5goChokaKoseigakuTokiTokutei")
        removeList.Add("Dai11goKojoKanogakuKei")
        removeList.Add("Dai11goChokaKoseigakuKei")
        removeList.Add("Dai13goKojoKanogakuTokiKbn")
        removeList.Add("Before24Dai7goKojoKanogakuKei")
        removeList.Add("Before24Dai7goChokaKoseigakuKei")
        removeList.Add("Before23Dai4goKojoKanogakuKei")
        removeList.Add("Before23Dai4goChokaKoseigakuKei")
        removeList.Add("Before23Dai4goKojoKanogakuToki")
        removeList.Add("Before23Dai4goChokaKoseigakuToki")

        RemoveColumns(ConvertHtsB06x25, removeList)
    End Function

#End Region

#Region "M_HtsB06x25f2015 別表六(二十五）付表一"
    'M_HtsB06x24f2014から変更 

    Private Function ConvertHtsB06x25f(ByVal originalTable As DataTable) As DataTable
        ' Only reshapes the total columns to the 2015 numbering: six new Kei columns are added
        ' empty and the old ones dropped. No row values are carried over.
        ConvertHtsB06x25f = originalTable.Copy
        ConvertHtsB06x25f.Columns.Add("Dai9goKojoKanogakuKei", GetType(Decimal))
        ConvertHtsB06x25f.Columns.Add("Dai9goChokaKoseigakuKei", GetType(Decimal))
        ConvertHtsB06x25f.Columns.Add("Dai12goKojoKanogakuKei", GetType(Decimal))
        ConvertHtsB06x25f.Columns.Add("Dai12goChokaKoseigakuKei", GetType(Decimal))
        ConvertHtsB06x25f.Columns.Add("Dai15goKojoKanogakuKei", GetType(Decimal))
        ConvertHtsB06x25f.Columns.Add("Dai15goChokaKoseigakuKei", GetType(Decimal))
        Dim removeList As New RemovedColumnCollection
        removeList.Add("Dai4goKojoKanogakuKei")
        removeList.Add("Dai4goChokaKoseigakuKei")
        removeList.Add("Dai11goKojoKanogakuKei")
        removeList.Add("Dai11goChokaKoseigakuKei")
        removeList.Add("Before24Dai7goKojoKanogakuKei")
        removeList.Add("Before24Dai7goChokaKoseigakuKei")
        removeList.Add("Before23Dai4goKojoKanogakuKei")
        removeList.Add("Before23Dai4goChokaKoseigakuKei")
        RemoveColumns(ConvertHtsB06x25f, removeList)
    End Function

#End Region

#Region "M_HtsB06x25fMeisai2015 別表六(二十五）付表一別表 表"
    'M_HtsB06x24fMeisai2014から変更  

    Private Function ConvertHtsB06x25fMeisai(ByVal originalTable As DataTable) As DataTable
        ' Renumbers detail rows to the 2015 sheet layout and deletes rows of one retired kind.
        ConvertHtsB06x25fMeisai = originalTable.Copy
        ' The loop walks backwards so that RemoveAt(i) only shifts rows that have already been
        ' visited; a forward loop would skip the row after each deletion.
        For i As Integer = ConvertHtsB06x25fMeisai.Rows.Count - 1 To 0 Step -1
            Dim wRow As DataRow = ConvertHtsB06x25fMeisai.Rows(i)
            ' Each row is matched once and Select Case runs a single branch, so "04" becomes "05"
            ' and stops there rather than cascading on to "09". Codes not listed, such as "09" or
            ' "10", are kept. "17" maps down to "15", and rows with "24" are deleted.
            Select Case NStr(wRow("MeisaiKbn"))
                Case "04"
                    SetValue(wRow, "MeisaiKbn", "05")
                Case "05"
                    SetValue(wRow, "MeisaiKbn", "06")
                Case "06"
                    SetValue(wRow, "MeisaiKbn", "07")
                Case "07"
                    SetValue(wRow, "MeisaiKbn", "08")
                Case "08"
                    SetValue(wRow, "MeisaiKbn", "09")
                Case "11"
                    SetValue(wRow, "MeisaiKbn", "12")
                Case "17"
                    SetValue(wRow, "MeisaiKbn", "15")
                Case "24"
                    ConvertHtsB06x25fMeisai.Rows.RemoveAt(i)
            End Select
        Next

    End Function

#End Region

#Region "M_HtsB06x21x2015 別表六（二十一）表"
    'M_HtsB06x20x2014から変更  

    Private Function ConvertHtsB06x21(ByVal originalTable As DataTable) As DataTable
        ' Only drops the Keika* columns; all remaining values and rows are kept as they are.
        ConvertHtsB06x21 = originalTable.Copy
        Dim removeList As New RemovedColumnCollection
        removeList.Add("KeikanendoFrom")
        removeList.Add("KeikanendoTo")
        removeList.Add("KeikaKeikaKoyoshaKyuyoShikyugaku")
        removeList.Add("KeikaKeikaKoyoshaKyuyoShikyugakuSoto")
        removeList.Add("KeikaKeikaKijunKoyoshaKyuyoShikyugaku")
        removeList.Add("KeikaKeikaKijunKoyoshaKyuyoShikyugakuSoto")
        removeList.Add("KeikaKeikaKeikaKoyoshaKyuyoZokagaku")
        removeList.Add("KeikaKeikaKeikaKoyoshaKyuyoZokagakuSoto")
        removeList.Add("KeikaKyuyoKoyoshaShikyuZokaRate")
        removeList.Add("KeikaKyuyoKoyoshaShikyuZokaRateKbn")
        removeList.Add("KeikaKijunKoyoshaTsukisu")
        removeList.Add("KeikaKijunKijunnendoTsukisu")
        removeList.Add("KeikaKijunKijunKoyoshakyuyoshikyugaku")
        removeList.Add("KeikaHikakuZenjigyonendoFrom")
        removeList.Add("KeikaHikakuZenjigyonendoTo")
        removeList.Add("KeikaKokunaiKoyoshaKyuyoShikyugaku")
        removeList.Add("KeikaKanendoTsukisu")
        removeList.Add("KeikaZenJigyonendoTsukisu")
        removeList.Add("KeikaHikakuKoyoshaKyuyoShikyugaku")
        removeList.Add("KeikaHeikinKeikaKoyoshaKyuyoShikyugaku")
        removeList.Add("KeikaHeikinKeikaHiHokenshaShikyugaku")
        removeList.Add("KeikaHeikinKeikaKeizokuSeidoShikyugaku")
        removeList.Add("KeikaHeikinKeikaKeizokuKoyoShikyugaku")
        removeList.Add("KeikaHeikinKeikaTsukibetsuShikyushaTotal")
        removeList.Add("KeikaHeikinKeikaHeikinKyuyoShikyugaku")
        removeList.Add("KeikaHeikinZenJigyoKoyoshaKyuyoShikyugaku")
        removeList.Add("KeikaHeikinZenJigyoHiHokenshaShikyugaku")
        removeList.Add("KeikaHeikinZenJigyoKeizokuSeidoShikyugaku")
        removeList.Add("KeikaHeikinZenJigyoKeizokuKoyoShikyugaku")
        removeList.Add("KeikaHeikinZenJigyoTsukibetsuShikyushaTotal")
        removeList.Add("KeikaHeikinZenJigyoHeikinKyuyoShikyugaku")
        removeList.Add("KeikaHeikinZenJigyoHeikinKyuyoShikyugakuKbn")
        removeList.Add("KeikaTotalTekiyoNendoTsukisu")
        removeList.Add("KeikaTotalKeikaNendoTsukisu")
        removeList.Add("KeikaTotalKojoJogenRate")
        removeList.Add("KeikaTotalKojoJogenRateKbn")
        removeList.Add("KeikaTotalKeikaKoyoshaShikyuGakuTotal")
        removeList.Add("KeikaTotalKeikaKoyoshaShikyuGakuTotalKbn")

        RemoveColumns(ConvertHtsB06x21, removeList)
    End Function

#End Region

#Region "M_HtsB07x01x2015 別表七(一）表"
    'M_HtsB07x01x2014から変更  

    Private Function ConvertHtsB07x01(ByVal originalTable As DataTable) As DataTable
        ' Adds the override flag as False in every row, so existing data keeps its computed limit
        ' ratio.
        ConvertHtsB07x01 = originalTable.Copy
        ConvertHtsB07x01.Columns.Add("ShotokuKojoGendoWariaiKbnUwagakiKbn", GetType(Boolean))     '限度割合区分　上書き

        Dim wRow As DataRow
        For Each wRow In ConvertHtsB07x01.Rows
            SetValue(wRow, "ShotokuKojoGendoWariaiKbnUwagakiKbn", False)     '初期化
        Next
    End Function

#End Region

#Region "M_HtsB07x03x2015 別表七(三）表"
    'M_HtsB07x03x2014から変更  

    Private Function ConvertHtsB07x03(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        ' Changes a calculation setting only for clients whose year starts late enough.
        ConvertHtsB07x03 = originalTable.Copy
        '2015/04/01以降に開始する事業年度から計算区分を変更
        Dim wRow As DataRow
        For Each wRow In ConvertHtsB07x03.Rows
            ' A FromJigyoNendo of 2015/04/01 or later forces ShotokuSashihikiTotalCalcKbn to "0"
            ' in every row. An earlier start, such as 2015/03/31, keeps the stored value.
            If DateValue("2015/04/01") <= userContext.Komonsaki.FromJigyoNendo Then
                SetValue(wRow, "ShotokuSashihikiTotalCalcKbn", "0")
            End If
        Next
    End Function

#End Region

#Region "M_HtsB08x01x2015 別表八（一） 表"
    'マイナーチェンジ  

    Private Function ConvertHtsB08x01(ByVal originalTable As DataTable) As DataTable
        ' Five amount columns are added empty. HokenCompanyKbn starts False in every row.
        ConvertHtsB08x01 = originalTable.Copy

        ConvertHtsB08x01.Columns.Add("HokenCompanyKbn", GetType(Boolean))           '生命保険会社か否か
        ConvertHtsB08x01.Columns.Add("TonenHishihaiHaitoGaku", GetType(Decimal))
        ConvertHtsB08x01.Columns.Add("KijunHishihaiHaitoGaku", GetType(Decimal))
        ConvertHtsB08x01.Columns.Add("HishihaiHaitoTotal", GetType(Decimal))
        ConvertHtsB08x01.Columns.Add("HishihaiEkiSannyuTotal", GetType(Decimal))
        ConvertHtsB08x01.Columns.Add("HishihaiEkiFusannyuTotal", GetType(Decimal))

        Dim wRow As DataRow
        For Each wRow In ConvertHtsB08x01.Rows
            SetValue(wRow, "HokenCompanyKbn", False)     '生命保険会社か否か
        Next
    End Function

#End Region

#Region "M_HtsB08x01KankeiMeisai2015 別表八(一)明細"
    'M_HtsB08x01KankeiMeisai2014から変更  

    Private Function ConvertHtsB08x01KankeiMeisai(ByVal originalTable As DataTable) As DataTable
        ' The single KankeiHoyuKikan column is replaced by a From/To date pair. The old value is
        ' not parsed or carried over, so both new dates start empty.
        ConvertHtsB08x01KankeiMeisai = originalTable.Copy
        ConvertHtsB08x01KankeiMeisai.Columns.Add("KankeiHoyuKikanFrom", GetType(Date))      '期間From
        ConvertHtsB08x01KankeiMeisai.Columns.Add("KankeiHoyuKikanTo", GetType(Date))        '期間To
        Dim removeList As New RemovedColumnCollection
        removeList.Add("KankeiHoyuKikan")      '期間
        RemoveColumns(ConvertHtsB08x01KankeiMeisai, removeList)
    End Function
#End Region

#Region "M_HtsB08x01HishihaiMeisai2015 別表八（一）被支配法人等"

    ''' <summary>
    ''' The detail table starts without rows.
    ''' </summary>
    Private Function ConvertHtsB08x01HishihaiMeisai() As DataTable
        ConvertHtsB08x01HishihaiMeisai = AddTableHtsB08x01HishihaiMeisai()
    End Function

#End Region

#Region "M_HtsB14x02Meisai2015 別表十四(二) 明細"

    Private Function ConvertHtsB14x02Meisai(ByVal originalTable As DataTable) As DataTable
        ' Assigns MeisaiKbn only to rows that have none, using the date and the content fields.
        ConvertHtsB14x02Meisai = originalTable.Copy

        Dim wRow As DataRow
        For Each wRow In ConvertHtsB14x02Meisai.Rows


            ' Rows that already have a MeisaiKbn are untouched. A row with a
            ' ShiteiKifuOrShishutsuDate gets "2". A row without a date gets "2" only if any of the
            ' name, address, SohoGaitoKbn, ShiteiShitoOrShintakuName or a nonzero KifuGaku is
            ' present. Example: no date and KifuGaku 10,000 gives "2", while an entirely blank row
            ' keeps a null MeisaiKbn.
            If IsDBNull(wRow("MeisaiKbn")) Then
                If IsDBNull(wRow("ShiteiKifuOrShishutsuDate")) Then
                    If NStr(wRow("ShiteiKifusakiOrJutakushaName")) <> String.Empty _
                        OrElse NBool(wRow("SohoGaitoKbn")) _
                        OrElse NStr(wRow("ShiteiAddress")) <> String.Empty _
                        OrElse NStr(wRow("ShiteiShitoOrShintakuName")) <> String.Empty _
                        OrElse NDec(wRow("KifuGaku")) <> 0 Then
                        SetValue(wRow, "MeisaiKbn", SeisanKbnSeisan)
                    End If
                Else
                    SetValue(wRow, "MeisaiKbn", SeisanKbnSeisan)
                End If
            End If
        Next

    End Function

#End Region

#Region "M_HtsB06x02x2015 別表六(二) 表"
    ''' <summary>
    ''' A single header row is created with the client keys and ChihoChihoHojinZeiZeritsu preset to
    ''' 4.4; all other amounts stay empty.
    ''' </summary>
    Private Function ConvertHtsB06x02(ByVal userContext As UserContextData) As DataTable
        ConvertHtsB06x02 = AddTableHtsB06x02()
        Dim wNewRow As DataRow
        wNewRow = ConvertHtsB06x02.NewRow()
        SetValue(wNewRow, "JimushoID", userContext.JimushoID)
        SetValue(wNewRow, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(wNewRow, "ChihoChihoHojinZeiZeritsu", New Decimal(4.4))
        ConvertHtsB06x02.Rows.Add(wNewRow)
    End Function

    Private Function ConvertHtsB06x02KasanMeisai(ByVal userContext As UserContextData) As DataTable
        ConvertHtsB06x02KasanMeisai = AddTableHtsB06x02KasanMeisai()
        Dim wNewRow As DataRow
        ' Eight detail rows, MeisaiID 0 to 7, with only the client keys filled.
        For i As Integer = 0 To 7
            wNewRow = ConvertHtsB06x02KasanMeisai.NewRow()
            SetValue(wNewRow, "JimushoID", userContext.JimushoID)
            SetValue(wNewRow, "NaibuID", userContext.Komonsaki.NaibuID)
            SetValue(wNewRow, "MeisaiID", i)
            ConvertHtsB06x02KasanMeisai.Rows.Add(wNewRow)
        Next
    End Function
    Private Function ConvertHtsB06x02GenzanMeisai(ByVal userContext As UserContextData) As DataTable
        ConvertHtsB06x02GenzanMeisai = AddTableHtsB06x02GenzanMeisai()
        Dim wNewRow As DataRow
        ' Seven rows, MeisaiID 0 to 6. Only MeisaiID 0 and 1 receive a fixed Kbn label, "共通経費" and
        ' "共通利子"; the other five rows leave Kbn empty.
        For i As Integer = 0 To 6
            wNewRow = ConvertHtsB06x02GenzanMeisai.NewRow()
            SetValue(wNewRow, "JimushoID", userContext.JimushoID)
            SetValue(wNewRow, "NaibuID", userContext.Komonsaki.NaibuID)
            SetValue(wNewRow, "MeisaiID", i)
            Select Case i
                Case 0
                    SetValue(wNewRow, "Kbn", "共通経費")             '経費区分
                Case 1
                    SetValue(wNewRow, "Kbn", "共通利子")             '経費区分
            End Select
            ConvertHtsB06x02GenzanMeisai.Rows.Add(wNewRow)
        Next
    End Function
#End Region


#Region "M_HtsB06x02x02x2015 別表六(二)付表二"
    ''' <summary>
    ''' A single header row with only the client keys; every amount and date column starts empty.
    ''' </summary>
    Private Function ConvertHtsB06x02x02(ByVal userContext As UserContextData) As DataTable
        ConvertHtsB06x02x02 = AddTableHtsB06x02x02()
        Dim wNewRow As DataRow
        wNewRow = ConvertHtsB06x02x02.NewRow()
        SetValue(wNewRow, "JimushoID", userContext.JimushoID)
        SetValue(wNewRow, "NaibuID", userContext.Komonsaki.NaibuID)
        ConvertHtsB06x02x02.Rows.Add(wNewRow)
    End Function

#End Region

#Region "M_HtsB06x03x2015 別表六(三) 表"
    '初期データはサーバーで作成。明細マスタも同様

    Private Function ConvertHtsB06x03(ByVal userContext As UserContextData) As DataTable
        ' One header row whose two prefecture and municipality flags start False.
        ConvertHtsB06x03 = AddTableHtsB06x03()
        Dim wNewRow As DataRow
        wNewRow = ConvertHtsB06x03.NewRow()
        SetValue(wNewRow, "JimushoID", userContext.JimushoID)
        SetValue(wNewRow, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(wNewRow, "KojoGendogakuDofukenZeiKbn", False)
        SetValue(wNewRow, "KojoGendogakuShichosonZeiKbn", False)
        ConvertHtsB06x03.Rows.Add(wNewRow)
    End Function
    ''' <summary>
    ''' Six detail rows, MeisaiID 0 to 5, keyed to the client.
    ''' </summary>
    Private Function ConvertHtsB06x03Meisai(ByVal userContext As UserContextData) As DataTable
        ConvertHtsB06x03Meisai = AddTableHtsB06x03Meisai()
        Dim wNewRow As DataRow
        For i As Integer = 0 To 5
            wNewRow = ConvertHtsB06x03Meisai.NewRow()
            SetValue(wNewRow, "JimushoID", userContext.JimushoID)
            SetValue(wNewRow, "NaibuID", userContext.Komonsaki.NaibuID)
            SetValue(wNewRow, "MeisaiID", i)
            ConvertHtsB06x03Meisai.Rows.Add(wNewRow)
        Next
    End Function

    ''' <summary>
    ''' One header row with TotalKimatsuJugyoshaSuKbn False and all amounts empty.
    ''' </summary>
    Private Function ConvertHtsB06x03fx01(ByVal userContext As UserContextData) As DataTable
        ConvertHtsB06x03fx01 = AddTableHtsB06x03fx01()
        Dim wNewRow As DataRow
        wNewRow = ConvertHtsB06x03fx01.NewRow()
        SetValue(wNewRow, "JimushoID", userContext.JimushoID)
        SetValue(wNewRow, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(wNewRow, "TotalKimatsuJugyoshaSuKbn", False)
        ConvertHtsB06x03fx01.Rows.Add(wNewRow)
    End Function
    ''' <summary>
    ''' Returns the schema only, so this detail sheet starts with no rows.
    ''' </summary>
    Private Function ConvertHtsB06x03fx01Meisai(ByVal userContext As UserContextData) As DataTable
        ConvertHtsB06x03fx01Meisai = AddTableHtsB06x03fx01Meisai()
    End Function

#End Region

#Region "M_HtsB06x04x2015 別表六(四) 表"
    '初期データはサーバーで作成。明細マスタも同様
    Private Function ConvertHtsB06x04(ByVal userContext As UserContextData) As DataTable
        ' One header row whose three Kbn flags start False.
        ConvertHtsB06x04 = AddTableHtsB06x04()
        Dim wNewRow As DataRow
        wNewRow = ConvertHtsB06x04.NewRow()
        SetValue(wNewRow, "JimushoID", userContext.JimushoID)
        SetValue(wNewRow, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(wNewRow, "YenExchangeRateKbn", False)
        SetValue(wNewRow, "NofuKojoForeignHojinZeigakuKbn", False)
        SetValue(wNewRow, "MinashiKojoForeignHojinZeigakuKbn", False)
        ConvertHtsB06x04.Rows.Add(wNewRow)
    End Function
    ''' <summary>
    ''' Returns the schema only, so no detail rows exist until entered.
    ''' </summary>
    Private Function ConvertHtsB06x04Meisai(ByVal userContext As UserContextData) As DataTable
        ConvertHtsB06x04Meisai = AddTableHtsB06x04Meisai()
    End Function
#End Region

#Region "M_HtsC06x2015 別表（附表六）表"

    ''' <summary>
    ''' Adds seven Inyo columns with no values. Return ConvertHtsC06 hands back the same copy that
    ''' the assignments above filled.
    ''' </summary>
    Private Function ConvertHtsC06(ByVal originalTable As DataTable) As DataTable
        ConvertHtsC06 = originalTable.Copy
        ConvertHtsC06.Columns.Add("InyoShurui", GetType(String))
        ConvertHtsC06.Columns.Add("InyoJigyoshoName", GetType(String))
        ConvertHtsC06.Columns.Add("InyoAddress", GetType(String))
        ConvertHtsC06.Columns.Add("InyoJugyoshaTotal", GetType(Decimal))
        ConvertHtsC06.Columns.Add("InyoTokyoShichosonJigyoshoName", GetType(String))
        ConvertHtsC06.Columns.Add("InyoTokyoShichosonAddress", GetType(String))
        ConvertHtsC06.Columns.Add("InyoTokyoShichosonJugyoshaTotal", GetType(Decimal))
        Return ConvertHtsC06
    End Function
#End Region

#Region "M_HtsC20Meisai2015 別表（附表二十）別表 表"

    ''' <summary>
    ''' Adds four empty Inyo columns to a copy; no rows are changed.
    ''' </summary>
    Private Function ConvertHtsC20Meisai(ByVal originalTable As DataTable) As DataTable
        ConvertHtsC20Meisai = originalTable.Copy
        ConvertHtsC20Meisai.Columns.Add("InyoShurui", GetType(String))
        ConvertHtsC20Meisai.Columns.Add("InyoJigyoshoName", GetType(String))
        ConvertHtsC20Meisai.Columns.Add("InyoAddress", GetType(String))
        ConvertHtsC20Meisai.Columns.Add("InyoJugyoshaTotal", GetType(Decimal))
    End Function

#End Region

#End Region

#Region "Add"

#Region "M_HtsB06x08x2015 別表六(八)(一) 表"

    ''' <summary>
    ''' Schema for a sheet that has no 2014 source. Like the other builders here, it starts with
    ''' JimushoID (String) and NaibuID (Integer) and ends with RowVersion, LastUpdateUserID and
    ''' LastUpdateTime. ConvertHtsB06x08 writes JimushoID, NaibuID and ChoseimaeHojinZeiGakuKbn into
    ''' it by name, so renaming one of those columns here needs the same change there.
    ''' </summary>
    Private Function AddTableHtsB06x08() As DataTable
        AddTableHtsB06x08 = New DataTable("M_HtsB06x08x2015")

        AddTableHtsB06x08.Columns.Add("JimushoID", GetType(String))             '事務所ID
        AddTableHtsB06x08.Columns.Add("NaibuID", GetType(Integer))          '顧問先内部ID        
        AddTableHtsB06x08.Columns.Add("TokubetsuShikenKenkyuhiGaku", GetType(Decimal))      '特別試験研究費の額
        AddTableHtsB06x08.Columns.Add("KojoTaishoShikenKenkyuhiGaku", GetType(Decimal))     '試験研究費の額の総額
        AddTableHtsB06x08.Columns.Add("SashihikiTokubetsuShikenKenkyuhiGaku", GetType(Decimal)) '（差引）
        AddTableHtsB06x08.Columns.Add("KojoRateTokubetsuShikenKenkyuhiGaku", GetType(Decimal))  '割合等
        AddTableHtsB06x08.Columns.Add("TokubetsuKenkyuGakuGendogaku", GetType(Decimal))
        AddTableHtsB06x08.Columns.Add("ChoseimaeHojinZeiGaku", GetType(Decimal))            '調整前法人税額
        AddTableHtsB06x08.Columns.Add("ChoseimaeHojinZeiGakuKbn", GetType(Boolean))         '調整前法人税額区分
        AddTableHtsB06x08.Columns.Add("TokiZeigakuKijungaku", GetType(Decimal))     '当期税額の規準金額
        AddTableHtsB06x08.Columns.Add("TokiKojoKanoGaku", GetType(Decimal))
        AddTableHtsB06x08.Columns.Add("HojinzeiGakuChokaKoseigaku", GetType(Decimal))
        AddTableHtsB06x08.Columns.Add("HojinzeiGakuTokubetsuKojoGaku", GetType(Decimal))
        AddTableHtsB06x08.Columns.Add("TokubetsuShikenKenkyuhiGakuTotal", GetType(Decimal))
        AddTableHtsB06x08.Columns.Add("TokubetsuShikenKenkyuhiGakuDai1GoTotal", GetType(Decimal))
        AddTableHtsB06x08.Columns.Add("RowVersion", GetType(Byte()))
        AddTableHtsB06x08.Columns.Add("LastUpdateUserID", GetType(String))
        AddTableHtsB06x08.Columns.Add("LastUpdateTime", GetType(DateTime))
    End Function

    ''' <summary>
    ''' Detail schema filled by ConvertHtsB06x08Meisai, which writes JimushoID, NaibuID, MeisaiID
    ''' and SohoGaitoKbn by name.
    ''' </summary>
    Private Function AddTableHtsB06x08Meisai() As DataTable
        AddTableHtsB06x08Meisai = New DataTable("M_HtsB06x08Meisai2015")

        AddTableHtsB06x08Meisai.Columns.Add("JimushoID", GetType(String))               '事務所ID
        AddTableHtsB06x08Meisai.Columns.Add("NaibuID", GetType(Integer))                '顧問先内部ID
        AddTableHtsB06x08Meisai.Columns.Add("MeisaiID", GetType(Integer))                '明細ID
        AddTableHtsB06x08Meisai.Columns.Add("SohoGaitoKbn", GetType(String))            '(0:内数）
        AddTableHtsB06x08Meisai.Columns.Add("TokubetsuShikenKenkyuhiNaiyo", GetType(String))    '特別試験研究費の額の内容
        AddTableHtsB06x08Meisai.Columns.Add("TokubetsuShikenKenkyuhiGaku", GetType(Decimal))    '特別試験研究費の額
        AddTableHtsB06x08Meisai.Columns.Add("RowVersion", GetType(Byte()))              'タイムスタンプ
        AddTableHtsB06x08Meisai.Columns.Add("LastUpdateUserID", GetType(String))        '最終更新者ID
        AddTableHtsB06x08Meisai.Columns.Add("LastUpdateTime", GetType(DateTime))        '最終更新日時
    End Function

#End Region

#Region "M_HtsB06x18f2015 別表六(十八）付表一"
    'マイナーチェンジにより追加

    Private Function AddTableHtsB06x18f() As DataTable
        ' Target schema of ConvertHtsB06x18f. The HikakuKyuyo* names match the source columns of
        ' M_HtsB06x17x2014 so they can be copied one to one. TokiKyuyoShikyugaku and
        ' TokiKoreiKyuyoShikyugaku take the values of the source's TekiyoNendo* columns.
        AddTableHtsB06x18f = New DataTable("M_HtsB06x18f2015")

        AddTableHtsB06x18f.Columns.Add("JimushoID", GetType(String))               '事務所ID
        AddTableHtsB06x18f.Columns.Add("NaibuID", GetType(Integer))                '顧問先内部ID
        AddTableHtsB06x18f.Columns.Add("TokiKyuyoShikyugaku", GetType(Decimal))
        AddTableHtsB06x18f.Columns.Add("TokiKoreiKyuyoShikyugaku", GetType(Decimal))

        AddTableHtsB06x18f.Columns.Add("KyuyoShikyugaku", GetType(Decimal))
        AddTableHtsB06x18f.Columns.Add("HikakuKyuyoJigyonendoFrom1", GetType(Date)) '事業年度　その１　事業年度　自
        AddTableHtsB06x18f.Columns.Add("HikakuKyuyoJigyonendoTo1", GetType(Date))   '事業年度　その１　事業年度　至
        AddTableHtsB06x18f.Columns.Add("HikakuKyuyoKyuyoShikyugaku1", GetType(Decimal))
        AddTableHtsB06x18f.Columns.Add("HikakuKyuyoKoreiKyuyoShikyugaku1", GetType(Decimal))
        AddTableHtsB06x18f.Columns.Add("HikakuKyuyoSashihiki1", GetType(Decimal))
        AddTableHtsB06x18f.Columns.Add("HikakuKyuyoJigyonendoTsukisu1", GetType(Integer))   '事業年度　その１　月数
        AddTableHtsB06x18f.Columns.Add("HikakuKyuyoKaiteiKyuyoShikyugaku1", GetType(Decimal))
        AddTableHtsB06x18f.Columns.Add("HikakuKyuyoJigyonendoFrom2", GetType(Date)) '事業年度　その２　事業年度　自
        AddTableHtsB06x18f.Columns.Add("HikakuKyuyoJigyonendoTo2", GetType(Date))   '事業年度　その２　事業年度　至
        AddTableHtsB06x18f.Columns.Add("HikakuKyuyoKyuyoShikyugaku2", GetType(Decimal))
        AddTableHtsB06x18f.Columns.Add("HikakuKyuyoKoreiKyuyoShikyugaku2", GetType(Decimal))
        AddTableHtsB06x18f.Columns.Add("HikakuKyuyoSashihiki2", GetType(Decimal))
        AddTableHtsB06x18f.Columns.Add("HikakuKyuyoJigyonendoTsukisu2", GetType(Integer))    '事業年度　その２　月数
        AddTableHtsB06x18f.Columns.Add("HikakuKyuyoKaiteiKyuyoShikyugaku2", GetType(Decimal))
        AddTableHtsB06x18f.Columns.Add("HikakuKyuyoKaiteiKyuyoShikyugakuKei", GetType(Decimal))
        AddTableHtsB06x18f.Columns.Add("TekiyoNenndo1YearKyuyoShikyugaku", GetType(Decimal))
        AddTableHtsB06x18f.Columns.Add("HikakuKyuyoShikyugakuCmp", GetType(Decimal))

        AddTableHtsB06x18f.Columns.Add("RowVersion", GetType(Byte()))              'タイムスタンプ
        AddTableHtsB06x18f.Columns.Add("LastUpdateUserID", GetType(String))        '最終更新者ID
        AddTableHtsB06x18f.Columns.Add("LastUpdateTime", GetType(DateTime))        '最終更新日時
    End Function

#End Region

#Region "M_HtsB08x01HishihaiMeisai2015 別表八（一）被支配法人等"
    'マイナーチェンジにより追加
    Private Function AddTableHtsB08x01HishihaiMeisai() As DataTable
        ' Schema for an empty detail sheet; ConvertHtsB08x01HishihaiMeisai adds no rows.
        ' HishihaiHoyuRate is typed as String, unlike the Decimal amounts beside it.
        AddTableHtsB08x01HishihaiMeisai = New DataTable("M_HtsB08x01HishihaiMeisai2015")

        AddTableHtsB08x01HishihaiMeisai.Columns.Add("JimushoID", GetType(String))          '事務所ID
        AddTableHtsB08x01HishihaiMeisai.Columns.Add("NaibuID", GetType(Integer))           '顧問先内部ID
        AddTableHtsB08x01HishihaiMeisai.Columns.Add("MeisaiID", GetType(Integer))           '明細ID
        AddTableHtsB08x01HishihaiMeisai.Columns.Add("HishihaiName", GetType(String))           '被支配法人
        AddTableHtsB08x01HishihaiMeisai.Columns.Add("HishihaiAddress", GetType(String))           '所在地
        AddTableHtsB08x01HishihaiMeisai.Columns.Add("HishihaiKijunbi", GetType(Date))
        AddTableHtsB08x01HishihaiMeisai.Columns.Add("HishihaiHoyuRate", GetType(String))           '保有割合
        AddTableHtsB08x01HishihaiMeisai.Columns.Add("HishihaiHaitoGaku", GetType(Decimal))
        AddTableHtsB08x01HishihaiMeisai.Columns.Add("HishihaiEkiSannyuGaku", GetType(Decimal))           '益金算入額
        AddTableHtsB08x01HishihaiMeisai.Columns.Add("HishihaiEkiFusannyuGaku", GetType(Decimal))           '益金不算入額

        AddTableHtsB08x01HishihaiMeisai.Columns.Add("RowVersion", GetType(Byte()))         'タイムスタンプ
        AddTableHtsB08x01HishihaiMeisai.Columns.Add("LastUpdateUserID", GetType(String))   '最終更新者ID
        AddTableHtsB08x01HishihaiMeisai.Columns.Add("LastUpdateTime", GetType(DateTime))   '最終更新日時
    End Function

#End Region

#Region "M_HtsB06x02x2015 別表六(二) 表"
    Private Function AddTableHtsB06x02() As DataTable
        ' Header schema for ConvertHtsB06x02. ChihoChihoHojinZeiZeritsu is the only column that
        ' row-builder presets.
        AddTableHtsB06x02 = New DataTable("M_HtsB06x02x2015")

        AddTableHtsB06x02.Columns.Add("JimushoID", GetType(String))               '事務所ID
        AddTableHtsB06x02.Columns.Add("NaibuID", GetType(Integer))                '顧問先内部ID
        AddTableHtsB06x02.Columns.Add("TokiKojoForeignHojinZei", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("TokiHojinzeigaku", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("ShotokuKingaku", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("KessonKinTokiKojogaku", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("HiGappeiKessonKinSonkinSannyugaku", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("UnionLossSonkinFusannyugaku", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("UnionLossExcessSonkinSannyugaku", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("TokiShotoku", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("KojoGendoCalcForeignShotoku", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("KojoGendoCalcShotokuGendogaku", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("KojoGendoCalcHikakuForeignShotoku", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("HojinzeiKojoGendogaku", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("Ho69jyo1KoKojoKingaku", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("Ho69jyo2KoKojoKingaku", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("Ho69jyo3KoKojoKingaku", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("TokiKojoKingaku", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("ForeignTokiRiekiForeign", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("ForeignTokiRiekiHikazei", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("KojoForeignHojinZeiForeign", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("KojoForeignHojinZeiHikazei", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("KousaihiSonkinFusannyuForeign", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("KousaihiSonkinFusannyuHikazei", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("KashidaoreModoshiireForeign", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("KashidaoreModoshiireHikazei", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("KasanSubForeignShotoku", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("KasanSubHikazeiShotoku", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("KashidaoreKuriireForeign", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("KashidaoreKuriireHikazei", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("GenzanSubForeignShotoku", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("GenzanSubHikazeiShotoku", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("KariForeignShotoku", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("KariHikazeiShotoku", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("HikazeiForeignShotokuKojogaku", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("ForeignShotokuCalcKingaku", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("ChihoTokiKojoForeignHojinZei", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("ChihoHojinzeiKojoGendogakuSoto", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("ChihoHojinzeiKojoGendogaku", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("ChihoSashihikiKojoForeignHojinZei", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("ChihoKazeiHojinZei", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("ChihoChihoHojinZeiZeritsu", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("ChihoChihoHojinZei", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("ChihoChihoHojinzeiKojoGendogaku", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("ChihoForeignZeiKojogaku", GetType(Decimal))
        AddTableHtsB06x02.Columns.Add("RowVersion", GetType(Byte()))              'タイムスタンプ
        AddTableHtsB06x02.Columns.Add("LastUpdateUserID", GetType(String))        '最終更新者ID
        AddTableHtsB06x02.Columns.Add("LastUpdateTime", GetType(DateTime))        '最終更新日時
    End Function

    Private Function AddTableHtsB06x02KasanMeisai() As DataTable
        ' Kasan and Genzan detail schemas are column-for-column the same apart from the table
        ' name.
        AddTableHtsB06x02KasanMeisai = New DataTable("M_HtsB06x02KasanMeisai2015")

        AddTableHtsB06x02KasanMeisai.Columns.Add("JimushoID", GetType(String))            '事務所ID
        AddTableHtsB06x02KasanMeisai.Columns.Add("NaibuID", GetType(Integer))             '顧問先内部ID
        AddTableHtsB06x02KasanMeisai.Columns.Add("MeisaiID", GetType(Integer))             '明細ID
        AddTableHtsB06x02KasanMeisai.Columns.Add("Kbn", GetType(String))             '種類
        AddTableHtsB06x02KasanMeisai.Columns.Add("ForeignShotoku", GetType(Decimal))             '外国所得
        AddTableHtsB06x02KasanMeisai.Columns.Add("HikazeiShotoku", GetType(Decimal))             '非課税所得
        AddTableHtsB06x02KasanMeisai.Columns.Add("RowVersion", GetType(Byte()))           'タイムスタンプ
        AddTableHtsB06x02KasanMeisai.Columns.Add("LastUpdateUserID", GetType(String))     '最終更新者ID
        AddTableHtsB06x02KasanMeisai.Columns.Add("LastUpdateTime", GetType(DateTime))     '最終更新日時
    End Function

    Private Function AddTableHtsB06x02GenzanMeisai() As DataTable
        ' ConvertHtsB06x02GenzanMeisai writes its two fixed labels into the Kbn column defined
        ' here.
        AddTableHtsB06x02GenzanMeisai = New DataTable("M_HtsB06x02GenzanMeisai2015")

        AddTableHtsB06x02GenzanMeisai.Columns.Add("JimushoID", GetType(String))            '事務所ID
        AddTableHtsB06x02GenzanMeisai.Columns.Add("NaibuID", GetType(Integer))             '顧問先内部ID
        AddTableHtsB06x02GenzanMeisai.Columns.Add("MeisaiID", GetType(Integer))             '明細ID
        AddTableHtsB06x02GenzanMeisai.Columns.Add("Kbn", GetType(String))             '種類
        AddTableHtsB06x02GenzanMeisai.Columns.Add("ForeignShotoku", GetType(Decimal))             '外国所得
        AddTableHtsB06x02GenzanMeisai.Columns.Add("HikazeiShotoku", GetType(Decimal))             '非課税所得
        AddTableHtsB06x02GenzanMeisai.Columns.Add("RowVersion", GetType(Byte()))           'タイムスタンプ
        AddTableHtsB06x02GenzanMeisai.Columns.Add("LastUpdateUserID", GetType(String))     '最終更新者ID
        AddTableHtsB06x02GenzanMeisai.Columns.Add("LastUpdateTime", GetType(DateTime))     '最終更新日時
    End Function
#End Region


#Region "M_HtsB06x02x02x2015 別表六(二)付表二"
    Private Function AddTableHtsB06x02x02() As DataTable
        ' Header schema filled only with client keys by ConvertHtsB06x02x02. The ZenkiGengaku
        ' columns hold four earlier periods, each with a From/To date and an amount.
        AddTableHtsB06x02x02 = New DataTable("M_HtsB06x02x02x2015")

        AddTableHtsB06x02x02.Columns.Add("JimushoID", GetType(String))               '事務所ID
        AddTableHtsB06x02x02.Columns.Add("NaibuID", GetType(Integer))                '顧問先内部ID
        AddTableHtsB06x02x02.Columns.Add("NofuKojoForeignHojinZei", GetType(Decimal))
        AddTableHtsB06x02x02.Columns.Add("NofuRishiKojoForeignHojinZei", GetType(Decimal))
        AddTableHtsB06x02x02.Columns.Add("MinashiKojoForeignHojinZei", GetType(Decimal))
        AddTableHtsB06x02x02.Columns.Add("MinashiRishiKojoForeignHojinZei", GetType(Decimal))
        AddTableHtsB06x02x02.Columns.Add("TokiNofu1", GetType(Decimal))
        AddTableHtsB06x02x02.Columns.Add("SpecialKojoForeignHojinZei", GetType(Decimal))
        AddTableHtsB06x02x02.Columns.Add("NofuKojoForeignHojinZeiTotal", GetType(Decimal))
        AddTableHtsB06x02x02.Columns.Add("MinashiKojoForeignHojinZeiTotal", GetType(Decimal))
        AddTableHtsB06x02x02.Columns.Add("TokiNofu2", GetType(Decimal))
        AddTableHtsB06x02x02.Columns.Add("TokiGengakuNofuGengaku", GetType(Decimal))
        AddTableHtsB06x02x02.Columns.Add("TokiGengakuMinashiGengaku", GetType(Decimal))
        AddTableHtsB06x02x02.Columns.Add("TokiGengakuSpecialGengaku", GetType(Decimal))
        AddTableHtsB06x02x02.Columns.Add("TokiGengakuTotal", GetType(Decimal))
        AddTableHtsB06x02x02.Columns.Add("ZenkiGengaku1KiNendoFrom", GetType(Date))
        AddTableHtsB06x02x02.Columns.Add("ZenkiGengaku1KiNendoTo", GetType(Date))
        AddTableHtsB06x02x02.Columns.Add("ZenkiGengaku1Ki", GetType(Decimal))
        AddTableHtsB06x02x02.Columns.Add("ZenkiGengaku2KiNendoFrom", GetType(Date))
        AddTableHtsB06x02x02.Columns.Add("ZenkiGengaku2KiNendoTo", GetType(Date))
        AddTableHtsB06x02x02.Columns.Add("ZenkiGengaku2Ki", GetType(Decimal))
        AddTableHtsB06x02x02.Columns.Add("ZenkiGengaku3KiNendoFrom", GetType(Date))
        AddTableHtsB06x02x02.Columns.Add("ZenkiGengaku3KiNendoTo", GetType(Date))
        AddTableHtsB06x02x02.Columns.Add("ZenkiGengaku3Ki", GetType(Decimal))
        AddTableHtsB06x02x02.Columns.Add("ZenkiGengaku4KiNendoFrom", GetType(Date))
        AddTableHtsB06x02x02.Columns.Add("ZenkiGengaku4KiNendoTo", GetType(Date))
        AddTableHtsB06x02x02.Columns.Add("ZenkiGengaku4Ki", GetType(Decimal))

        AddTableHtsB06x02x02.Columns.Add("ZenkiGengakuTotal", GetType(Decimal))
        AddTableHtsB06x02x02.Columns.Add("TokiZenkiGengakuTotal", GetType(Decimal))
        AddTableHtsB06x02x02.Columns.Add("GengakuForeignHojinZeigakuCalc", GetType(Decimal))
        AddTableHtsB06x02x02.Columns.Add("TokiKojoForeignHojinZeigakuCalc", GetType(Decimal))
        AddTableHtsB06x02x02.Columns.Add("RowVersion", GetType(Byte()))              'タイムスタンプ
        AddTableHtsB06x02x02.Columns.Add("LastUpdateUserID", GetType(String))        '最終更新者ID
        AddTableHtsB06x02x02.Columns.Add("LastUpdateTime", GetType(DateTime))        '最終更新日時
    End Function

#End Region

#Region "M_HtsB06x03x2015 別表六(三)"
    Private Function AddTableHtsB06x03() As DataTable

        ' Header schema for ConvertHtsB06x03, which presets only KojoGendogakuDofukenZeiKbn and
        ' KojoGendogakuShichosonZeiKbn.
        AddTableHtsB06x03 = New DataTable("M_HtsB06x03x2015")

        AddTableHtsB06x03.Columns.Add("JimushoID", GetType(String))               '事務所ID
        AddTableHtsB06x03.Columns.Add("NaibuID", GetType(Integer))                '顧問先内部ID
        AddTableHtsB06x03.Columns.Add("KojoGendogakuHojinzeiSoto", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("KojoGendogakuHojinzei", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("KojoGendogakuChihoHojinzei", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("KojoGendogakuDofukenZei", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("KojoGendogakuDofukenZeiKbn", GetType(Boolean))
        AddTableHtsB06x03.Columns.Add("KojoGendogakuShichosonZei", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("KojoGendogakuShichosonZeiKbn", GetType(Boolean))

        AddTableHtsB06x03.Columns.Add("KojoGendogakuTotalSoto", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("KojoGendogakuTotal", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("KojoForeignHojinZeigaku", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("KojoYoyuGakuKokuzei", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("KojoYoyuGakuDofukenZei", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("KojoYoyuGakuShichosonZei", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("KojoYoyuGaku", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("KojoGendogakuOver", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("TotalKokuzeiYoyugakuZenkikurikoshigaku", GetType(Decimal))

        AddTableHtsB06x03.Columns.Add("TotalKokuzeiYoyugakuTokiShiyogaku", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("TotalKokuzeiYoyugakuYokukiKurikoshigaku", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("TotalDofukenYoyugakuZenkikurikoshigaku", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("TotalDofukenYoyugakuTokiShiyogaku", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("TotalDofukenYoyugakuYokukiKurikoshigaku", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("TotalShichosonYoyugakuZenkikurikoshigaku", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("TotalShichosonYoyugakuTokiShiyogaku", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("TotalShichosonYoyugakuYokukiKurikoshigaku", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("TotalSubYoyugakuZenkikurikoshigaku", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("TotalSubYoyugakuTokiShiyogaku", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("TotalSubYoyugakuYokukiKurikoshigaku", GetType(Decimal))

        AddTableHtsB06x03.Columns.Add("TotalYoyugakuZenkikurikoshigaku", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("TotalYoyugakuTokiShiyogakuSoto", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("TotalYoyugakuTokiShiyogaku", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("TotalYoyugakuYokukiKurikoshigaku", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("TokiKokuzeiYoyugakuZenkikurikoshigaku", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("TokiKokuzeiYoyugakuTokiShiyogaku", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("TokiKokuzeiYoyugakuYokukiKurikoshigaku", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("TokiDofukenYoyugakuZenkikurikoshigaku", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("TokiDofukenYoyugakuTokiShiyogaku", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("TokiDofukenYoyugakuYokukiKurikoshigaku", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("TokiShichosonYoyugakuZenkikurikoshigaku", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("TokiShichosonYoyugakuTokiShiyogaku", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("TokiShichosonYoyugakuYokukiKurikoshigaku", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("TokiSubYoyugakuZenkikurikoshigaku", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("TokiSubYoyugakuTokiShiyogaku", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("TokiSubYoyugakuYokukiKurikoshigaku", GetType(Decimal))

        AddTableHtsB06x03.Columns.Add("TokiKojoGendogakuOverZenkikurikoshigaku", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("TokiKojoGendogakuOverTokishiyogakuSoto", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("TokiKojoGendogakuOverTokishiyogaku", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("TokiKojoGendogakuOverYokukiKurikoshigaku", GetType(Decimal))
        AddTableHtsB06x03.Columns.Add("RowVersion", GetType(Byte()))              'タイムスタンプ
        AddTableHtsB06x03.Columns.Add("LastUpdateUserID", GetType(String))        '最終更新者ID
        AddTableHtsB06x03.Columns.Add("LastUpdateTime", GetType(DateTime))        '最終更新日時
    End Function

    Private Function AddTableHtsB06x03Meisai() As DataTable

        ' Detail schema that ConvertHtsB06x03Meisai fills with six keyed rows.
        AddTableHtsB06x03Meisai = New DataTable("M_HtsB06x03Meisai2015")
        AddTableHtsB06x03Meisai.Columns.Add("JimushoID", GetType(String))             '事務所ID
        AddTableHtsB06x03Meisai.Columns.Add("NaibuID", GetType(Integer))          '顧問先内部ID        
        AddTableHtsB06x03Meisai.Columns.Add("MeisaiID", GetType(Integer))             '明細ID
        AddTableHtsB06x03Meisai.Columns.Add("JigyoNendoFrom", GetType(Date))        '事業年度　　自
        AddTableHtsB06x03Meisai.Columns.Add("JigyoNendoTo", GetType(Date))           '事業年度　　至    
        AddTableHtsB06x03Meisai.Columns.Add("KokuzeiYoyugakuZenkikurikoshigaku", GetType(Decimal))    '控除余裕額　国税　前期繰越額 
        AddTableHtsB06x03Meisai.Columns.Add("KokuzeiYoyugakuTokiShiyogaku", GetType(Decimal))  '当期使用額 国税
        AddTableHtsB06x03Meisai.Columns.Add("KokuzeiYoyugakuYokukiKurikoshigaku", GetType(Decimal))  '翌期繰越額 国税
        AddTableHtsB06x03Meisai.Columns.Add("DofukenYoyugakuZenkikurikoshigaku", GetType(Decimal))  '控除余裕額　道府県　前期繰越額 
        AddTableHtsB06x03Meisai.Columns.Add("DofukenYoyugakuTokiShiyogaku", GetType(Decimal))   '当期使用額 道府県
        AddTableHtsB06x03Meisai.Columns.Add("DofukenYoyugakuYokukiKurikoshigaku", GetType(Decimal))   '翌期繰越額 道府県
        AddTableHtsB06x03Meisai.Columns.Add("ShichosonYoyugakuZenkikurikoshigaku", GetType(Decimal))  '控除余裕額　市町村　前期繰越額 
        AddTableHtsB06x03Meisai.Columns.Add("ShichosonYoyugakuTokiShiyogaku", GetType(Decimal))    '当期使用額 市町村
        AddTableHtsB06x03Meisai.Columns.Add("ShichosonYoyugakuYokukiKurikoshigaku", GetType(Decimal))   '翌期繰越額 市町村
        AddTableHtsB06x03Meisai.Columns.Add("KojoGendogakuOverZenkikurikoshigaku", GetType(Decimal))
        AddTableHtsB06x03Meisai.Columns.Add("KojoGendogakuOverTokiShiyogakuSoto", GetType(Decimal))   '当期使用額（内数)
        AddTableHtsB06x03Meisai.Columns.Add("KojoGendogakuOverTokiShiyogaku", GetType(Decimal))   '当期使用額
        AddTableHtsB06x03Meisai.Columns.Add("KojoGendogakuOverYokukiKurikoshigaku", GetType(Decimal))   '翌期繰越額
        AddTableHtsB06x03Meisai.Columns.Add("RowVersion", GetType(Byte()))               'タイムスタンプ
        AddTableHtsB06x03Meisai.Columns.Add("LastUpdateUserID", GetType(String))         '最終更新者ID
        AddTableHtsB06x03Meisai.Columns.Add("LastUpdateTime", GetType(DateTime))         '最終更新日時

    End Function

    Private Function AddTableHtsB06x03fx01() As DataTable
        ' Header schema whose TotalKimatsuJugyoshaSuKbn is set False by ConvertHtsB06x03fx01.
        AddTableHtsB06x03fx01 = New DataTable("M_HtsB06x03fx01x2015")

        AddTableHtsB06x03fx01.Columns.Add("JimushoID", GetType(String))             '事務所ID
        AddTableHtsB06x03fx01.Columns.Add("NaibuID", GetType(Integer))          '顧問先内部ID        
        AddTableHtsB06x03fx01.Columns.Add("HojinzeiKojoGendogaku", GetType(Decimal))
        AddTableHtsB06x03fx01.Columns.Add("KimatsuJugyoshaSu", GetType(Decimal))             '期末現在の従業者数
        AddTableHtsB06x03fx01.Columns.Add("TotalKimatsuJugyoshaSu", GetType(Decimal))
        AddTableHtsB06x03fx01.Columns.Add("TotalKimatsuJugyoshaSuKbn", GetType(Boolean))
        AddTableHtsB06x03fx01.Columns.Add("TotalDofukenZei", GetType(Decimal))
        AddTableHtsB06x03fx01.Columns.Add("TotalShichosonZei", GetType(Decimal))

        AddTableHtsB06x03fx01.Columns.Add("RowVersion", GetType(Byte()))             'タイムスタンプ
        AddTableHtsB06x03fx01.Columns.Add("LastUpdateUserID", GetType(String))             '最終更新者ID
        AddTableHtsB06x03fx01.Columns.Add("LastUpdateTime", GetType(DateTime))             '最終更新日時

    End Function

    Private Function AddTableHtsB06x03fx01Meisai() As DataTable
        ' Detail schema returned without rows by ConvertHtsB06x03fx01Meisai.
        AddTableHtsB06x03fx01Meisai = New DataTable("M_HtsB06x03fx01Meisai2015")

        AddTableHtsB06x03fx01Meisai.Columns.Add("JimushoID", GetType(String))             '事務所ID
        AddTableHtsB06x03fx01Meisai.Columns.Add("NaibuID", GetType(Integer))          '顧問先内部ID        
        AddTableHtsB06x03fx01Meisai.Columns.Add("MeisaiID", GetType(Integer))             '明細ID
        AddTableHtsB06x03fx01Meisai.Columns.Add("JigyoshoName", GetType(String))             '事業所名
        AddTableHtsB06x03fx01Meisai.Columns.Add("Address", GetType(String))             '所在地
        AddTableHtsB06x03fx01Meisai.Columns.Add("KimatsuJugyoshaSu", GetType(Decimal))             '期末現在の従業者数
        AddTableHtsB06x03fx01Meisai.Columns.Add("ZeiritsuDofukenZei", GetType(Decimal))
        AddTableHtsB06x03fx01Meisai.Columns.Add("ZeiritsuShichosonZei", GetType(Decimal))
        AddTableHtsB06x03fx01Meisai.Columns.Add("KojoGendogakuDofukenZei", GetType(Decimal))
        AddTableHtsB06x03fx01Meisai.Columns.Add("KojoGendogakuShichosonZei", GetType(Decimal))

        AddTableHtsB06x03fx01Meisai.Columns.Add("RowVersion", GetType(Byte()))             'タイムスタンプ
        AddTableHtsB06x03fx01Meisai.Columns.Add("LastUpdateUserID", GetType(String))             '最終更新者ID
        AddTableHtsB06x03fx01Meisai.Columns.Add("LastUpdateTime", GetType(DateTime))             '最終更新日時

    End Function

#End Region

#Region "M_HtsB06x04x2015 別表六(四)"
    Private Function AddTableHtsB06x04() As DataTable

        ' Header schema; its three Kbn columns are preset False by ConvertHtsB06x04.
        AddTableHtsB06x04 = New DataTable("M_HtsB06x04x2015")

        AddTableHtsB06x04.Columns.Add("JimushoID", GetType(String))               '事務所ID
        AddTableHtsB06x04.Columns.Add("NaibuID", GetType(Integer))                '顧問先内部ID
        AddTableHtsB06x04.Columns.Add("YenExchangeRateKbn", GetType(Boolean))
        AddTableHtsB06x04.Columns.Add("NofuKojoForeignHojinZeigaku", GetType(Decimal))
        AddTableHtsB06x04.Columns.Add("NofuKojoForeignHojinZeigakuKbn", GetType(Boolean))
        AddTableHtsB06x04.Columns.Add("MinashiKojoForeignHojinZeigaku", GetType(Decimal))
        AddTableHtsB06x04.Columns.Add("MinashiKojoForeignHojinZeigakuKbn", GetType(Boolean))
        AddTableHtsB06x04.Columns.Add("GengakuNofuKojoForeignHojinZeigaku", GetType(Decimal))
        AddTableHtsB06x04.Columns.Add("GengakuMinashiKojoForeignHojinZeigaku", GetType(Decimal))
        AddTableHtsB06x04.Columns.Add("RowVersion", GetType(Byte()))              'タイムスタンプ
        AddTableHtsB06x04.Columns.Add("LastUpdateUserID", GetType(String))        '最終更新者ID
        AddTableHtsB06x04.Columns.Add("LastUpdateTime", GetType(DateTime))        '最終更新日時
    End Function

    Private Function AddTableHtsB06x04Meisai() As DataTable

        ' Detail schema returned without rows by ConvertHtsB06x04Meisai; it defines the columns
        ' the entry screens fill later.
        AddTableHtsB06x04Meisai = New DataTable("M_HtsB06x04Meisai2015")
        AddTableHtsB06x04Meisai.Columns.Add("JimushoID", GetType(String))               '事務所ID
        AddTableHtsB06x04Meisai.Columns.Add("NaibuID", GetType(Integer))                '顧問先内部ID
        AddTableHtsB06x04Meisai.Columns.Add("MeisaiID", GetType(Integer))               '明細ID
        AddTableHtsB06x04Meisai.Columns.Add("CountryName", GetType(String))             '国名
        AddTableHtsB06x04Meisai.Columns.Add("ShotokuShurui", GetType(String))           '所得の種類
        AddTableHtsB06x04Meisai.Columns.Add("ZeiShumoku", GetType(String))              '税種目
        AddTableHtsB06x04Meisai.Columns.Add("NofuKakuteibi", GetType(Date))             '納付確定日
        AddTableHtsB06x04Meisai.Columns.Add("GensenShinkokuFukaKbn", GetType(String))
        AddTableHtsB06x04Meisai.Columns.Add("JigyoNendoCalcKikanFrom", GetType(Date))
        AddTableHtsB06x04Meisai.Columns.Add("JigyoNendoCalcKikanTo", GetType(Date))
        AddTableHtsB06x04Meisai.Columns.Add("YenExchangeRate", GetType(Decimal))
        AddTableHtsB06x04Meisai.Columns.Add("NofuForeignKazeiHyojunCurrencyName", GetType(String))
        AddTableHtsB06x04Meisai.Columns.Add("NofuForeignKazeiHyojun", GetType(Decimal))
        AddTableHtsB06x04Meisai.Columns.Add("NofuForeignZeiritsu", GetType(Decimal))
        AddTableHtsB06x04Meisai.Columns.Add("NofuForeignZeigaku", GetType(Decimal))
        AddTableHtsB06x04Meisai.Columns.Add("NofuForeignZeigakuKojo", GetType(Decimal))
        AddTableHtsB06x04Meisai.Columns.Add("NofuForeignNofuZeigaku", GetType(Decimal))
        AddTableHtsB06x04Meisai.Columns.Add("MinashiForeigKisoJoyaku", GetType(String))
        AddTableHtsB06x04Meisai.Columns.Add("MinashiForeignKaziHyojun", GetType(Decimal))
        AddTableHtsB06x04Meisai.Columns.Add("MinashiForeignZeiritsu", GetType(Decimal))
        AddTableHtsB06x04Meisai.Columns.Add("MinashiForeignZeigaku", GetType(Decimal))
        AddTableHtsB06x04Meisai.Columns.Add("MinashiForeignZeigakuKojo", GetType(Decimal))
        AddTableHtsB06x04Meisai.Columns.Add("MinashiForeignNofuZeigaku", GetType(Decimal))
        AddTableHtsB06x04Meisai.Columns.Add("MinashiForeignHojinZeigaku", GetType(Decimal))
        AddTableHtsB06x04Meisai.Columns.Add("KojoTaishoForeignHojinZeigaku", GetType(Decimal))
        AddTableHtsB06x04Meisai.Columns.Add("KojoTaishoForeignKojoHojinzeiGaku", GetType(Decimal))
        AddTableHtsB06x04Meisai.Columns.Add("KojoTaishoForeignKojoHojinzeiGakuKbn", GetType(Boolean))
        AddTableHtsB06x04Meisai.Columns.Add("KojoTaishoForeignNofuUp", GetType(Decimal))
        AddTableHtsB06x04Meisai.Columns.Add("KojoTaishoForeignNofuUpKbn", GetType(Boolean))
        AddTableHtsB06x04Meisai.Columns.Add("KojoTaishoForeignNofuDown", GetType(Decimal))
        AddTableHtsB06x04Meisai.Columns.Add("KojoTaishoForeignMinashiUp", GetType(Decimal))
        AddTableHtsB06x04Meisai.Columns.Add("KojoTaishoForeignMinashiUpKbn", GetType(Boolean))
        AddTableHtsB06x04Meisai.Columns.Add("KojoTaishoForeignMinashiDown", GetType(Decimal))
        AddTableHtsB06x04Meisai.Columns.Add("ForeignIdoNofuZogenKingaku", GetType(Decimal))
        AddTableHtsB06x04Meisai.Columns.Add("ForeignIdoNofuZogenKingakuCalc1Up", GetType(Decimal))
        AddTableHtsB06x04Meisai.Columns.Add("ForeignIdoNofuZogenKingakuCalc1UpKbn", GetType(Boolean))
        AddTableHtsB06x04Meisai.Columns.Add("ForeignIdoNofuZogenKingakuCalc1Down", GetType(Decimal))
        AddTableHtsB06x04Meisai.Columns.Add("ForeignIdoNofuZogenKingakuCalc2Up", GetType(Decimal))
        AddTableHtsB06x04Meisai.Columns.Add("ForeignIdoNofuZogenKingakuCalc2UpKbn", GetType(Boolean))
        AddTableHtsB06x04Meisai.Columns.Add("ForeignIdoNofuZogenKingakuCalc2Down", GetType(Decimal))
        AddTableHtsB06x04Meisai.Columns.Add("ForeignIdoMinashiZogenKingaku", GetType(Decimal))
        AddTableHtsB06x04Meisai.Columns.Add("ForeignIdoMinashiZogenKingakuCalc1Up", GetType(Decimal))
        AddTableHtsB06x04Meisai.Columns.Add("ForeignIdoMinashiZogenKingakuCalc1UpKbn", GetType(Boolean))
        AddTableHtsB06x04Meisai.Columns.Add("ForeignIdoMinashiZogenKingakuCalc1Down", GetType(Decimal))
        AddTableHtsB06x04Meisai.Columns.Add("ForeignIdoMinashiZogenKingakuCalc2Up", GetType(Decimal))
        AddTableHtsB06x04Meisai.Columns.Add("ForeignIdoMinashiZogenKingakuCalc2UpKbn", GetType(Boolean))
        AddTableHtsB06x04Meisai.Columns.Add("ForeignIdoMinashiZogenKingakuCalc2Down", GetType(Decimal))
        AddTableHtsB06x04Meisai.Columns.Add("RowVersion", GetType(Byte()))               'タイムスタンプ
        AddTableHtsB06x04Meisai.Columns.Add("LastUpdateUserID", GetType(String))         '最終更新者ID
        AddTableHtsB06x04Meisai.Columns.Add("LastUpdateTime", GetType(DateTime))         '最終更新日時
    End Function

#End Region

#End Region

#Region "キャリーオーバー処理"

#Region "マッチング処理"

#Region "From2014To2015"

    ''' <summary>
    ''' 2014年vのデータについて入力するマスタ項目を2015年v用に変換する
    ''' </summary>
    ''' <param name="userContext">ログインユーザ事務所・顧問先情報</param>  
    ''' <param name="originalData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function MatchTablesFrom1To2(ByVal userContext As UserContextData _
                                    , ByVal convertKbn As Boolean _
                                     , ByVal originalData As DataSet _
                                    , ByVal connection As SqlClient.SqlConnection _
                                    , ByVal transaction As SqlClient.SqlTransaction) As DataSet
        ' Matches the input to the column layout stage two expects. Each input table is copied, 13
        ' of them gain new columns, and two new empty tables are appended. The input DataSet is
        ' left unchanged.
        MatchTablesFrom1To2 = New DataSet

        Dim convertedTable As DataTable
        Dim orgTable As DataTable
        For Each orgTable In originalData.Tables
            convertedTable = Nothing

            ' Copying before the AddColumn* helpers matters because they add columns in place to
            ' the table they receive.
            convertedTable = orgTable.Copy

            '項目が追加されるもの
            Select Case convertedTable.TableName
                Case "M_HtsBasicInfo2015"
                    convertedTable = AddColumnHtsBasicInfo(convertedTable)
                Case "M_HtsB06x01x2015"
                    convertedTable = AddColumnHtsB06x01(convertedTable)
                Case "M_HtsB06x01KobetsuMeisai2015"
                    convertedTable = AddColumnHtsB06x01KobetsuMeisai1To2(convertedTable)
                Case "M_HtsB06x01KambenMeisai2015"
                    convertedTable = AddColumnHtsB06x01KambenMeisai1To2(convertedTable)
                Case "M_HtsB06x01OtherMeisai2015"
                    convertedTable = AddColumnHtsB06x01OtherMeisai1To2(convertedTable)
                Case "M_HtsB16x10x2015"
                    convertedTable = AddColumnHtsB16x10(convertedTable)
                Case "M_HtsChihoBasicInfo2015"
                    convertedTable = AddColumnHtsChihoBasicInfo(convertedTable)
                Case "M_HtsC06x2015"
                    convertedTable = AddColumnHtsC06(convertedTable)
                Case "M_HtsC06x05x02x2015"
                    convertedTable = AddColumnHtsC06x05x02(convertedTable)
                Case "M_HtsC06x05x02x03x2015"
                    convertedTable = AddColumnHtsC06x05x02x03(convertedTable)
                Case "M_HtsC20Meisai2015"
                    convertedTable = AddColumnHtsC20Meisai(convertedTable)
                Case "M_HtsY07x2015"
                    convertedTable = AddColumnHtsY07(convertedTable)
                Case "M_HtsC20x03x2015"
                    convertedTable = AddColumnHtsC20x03(convertedTable)
            End Select
            MatchTablesFrom1To2.Tables.Add(convertedTable)

        Next

        ' Runs after the loop and appends M_HtsC06x05x06x2015 and M_HtsC06x05x07x2015. If the
        ' input already had either name, Tables.Add would throw DuplicateNameException; Convert2
        ' avoids matching in that case.
        AddTablesFrom1To2(MatchTablesFrom1To2)

    End Function

#End Region

#End Region

#Region "convert1"

#Region "From2014To2015"
    ''' <summary>
    ''' 2014年ｖのマスタを2015年v用に変換する
    ''' </summary>
    ''' <param name="userContext">ログインユーザ事務所・顧問先情報</param>
    ''' <param name="convertKbn">処理区分</param>
    ''' <param name="originalData">変換するデータ</param>
    ''' <param name="connection">データベース接続情報</param>
    ''' <param name="transaction">トランザクション情報</param>           
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertFrom1To2(ByVal userContext As UserContextData _
                                    , ByVal convertKbn As Boolean _
                                    , ByVal originalData As DataSet _
                                    , ByVal connection As SqlClient.SqlConnection _
                                    , ByVal transaction As SqlClient.SqlTransaction) As DataSet
        ' The new DataSet is filled by ConvertTablesFrom1To2 through its convertedData parameter,
        ' and that same object is the return value.
        ConvertFrom1To2 = New DataSet

        ConvertTablesFrom1To2(userContext, convertKbn, ConvertFrom1To2, originalData, connection, transaction)

    End Function


    ''' <summary>
    ''' マスタの変換
    ''' </summary>
    ''' <param name="userContext">ログインユーザ事務所・顧問先情報</param>
    ''' <param name="convertKbn">処理区分(True:申告書作成, False:申告データ取込)</param>
    ''' <param name="convertedData">変換データ</param>
    ''' <param name="originalData">変換元データ</param>
    ''' <param name="connection">接続情報</param>
    ''' <param name="transaction">トランザクション情報</param>
    ''' <remarks></remarks>
    Private Sub ConvertTablesFrom1To2(ByVal userContext As UserContextData _
                                    , ByVal convertKbn As Boolean _
                                    , ByVal convertedData As DataSet _
                                    , ByVal originalData As DataSet _
                                    , ByVal connection As SqlClient.SqlConnection _
                                    , ByVal transaction As SqlClient.SqlTransaction)

        ' Holds copies of four input tables plus client info, taken before any conversion.
        ' Converters therefore read pre-conversion values regardless of the order in which the
        ' loop reaches tables.
        Dim conditionData As New DataSet
        Dim dac As New HtsConvertDac
        ' The result must contain M_CmmKomonsakiInfo with at least one row, because the rate
        ' converters read Shihonkin from Rows(0).
        Dim komonsakiInfo As DataSet = dac.GetKomonsakiInfo(userContext.JimushoID _
                                               , userContext.Komonsaki.NaibuID _
                                               , connection _
                                               , transaction _
                                               , 0)
        ' Each of the four tables must exist in originalData, since a missing one gives Nothing
        ' and Copy throws. Their first rows are read by the converters below. Merging copies keeps
        ' the snapshot separate from the tables being converted.
        conditionData.Merge(originalData.Tables("M_HtsB05x01x2015").Copy)
        conditionData.Merge(originalData.Tables("M_HtsC06x2015").Copy)
        conditionData.Merge(originalData.Tables("M_HtsBasicInfo2015").Copy)
        conditionData.Merge(originalData.Tables("M_HtsB010Common2015").Copy)
        conditionData.Merge(komonsakiInfo.Tables("M_CmmKomonsakiInfo").Copy)

        Dim convertTable As DataTable
        Dim orgTable As DataTable
        For Each orgTable In originalData.Tables
            convertTable = Nothing

            ' Every table is copied before conversion, so originalData is never changed. Tables
            ' outside the list below reach the result as plain copies.
            convertTable = orgTable.Copy


            ' Thirteen tables are converted. The converters for M_HtsB010Common2015,
            ' M_HtsC06x2015, M_HtsC06x14x2015 and M_HtsC06x05x07x2015 read from conditionData
            ' rather than from each other's converted output.
            Select Case convertTable.TableName
                Case "M_HtsBasicInfo2015"
                    convertTable = ConvertHtsBasicInfoFrom1To2(convertTable, conditionData)
                Case "M_HtsChihoBasicInfo2015"
                    convertTable = ConvertHtsChihoBasicInfoFrom1To2(convertTable)
                Case "M_HtsB010Common2015"
                    convertTable = ConvertHtsB010CommonFrom1To2(userContext, convertTable, conditionData)
                Case "M_HtsB06x01KobetsuMeisai2015"
                    convertTable = ConvertHtsB06x01KobetsuMeisai1To2(convertTable)
                Case "M_HtsB06x01KambenMeisai2015"
                    convertTable = ConvertHtsB06x01KambenMeisai1To2(convertTable)
                Case "M_HtsB06x01OtherMeisai2015"
                    convertTable = ConvertHtsB06x01OtherMeisai1To2(convertTable)
                Case "M_HtsC06x2015"
                    convertTable = ConvertHtsC06From1To2(userContext, convertTable, conditionData)
                Case "M_HtsC06x14x2015"
                    convertTable = ConvertHtsC06x14From1To2(userContext, convertTable, conditionData)
                Case "M_HtsC06x05x06x2015"
                    convertTable = ConvertHtsC06x05x06From1To2(userContext, convertTable)
                Case "M_HtsC06x05x07x2015"
                    convertTable = ConvertHtsC06x05x07From1To2(userContext, convertTable, conditionData)
                Case "M_HtsC20Meisai2015"
                    convertTable = ConvertHtsC20MeisaiFrom1To2(convertTable)
                Case "M_HtsY07x2015"
                    convertTable = ConvertHtsY07From1To2(convertTable)
                Case "M_HtsC20x03x2015"
                    convertTable = ConvertHtsC20x03From1To2(convertTable)
            End Select

            convertedData.Tables.Add(convertTable)


        Next
    End Sub

    ''' <summary>
    ''' 2014年vから2015年v用に存在しなかったマスタを追加する
    ''' </summary>
    ''' <param name="convertedData">変換データ</param>
    ''' <remarks></remarks>
    Private Sub AddTablesFrom1To2(ByVal convertedData As DataSet)
        ' Both tables are added empty; rows come later from ConvertHtsC06x05x06From1To2 and
        ' ConvertHtsC06x05x07From1To2.
        convertedData.Tables.Add(AddTableHtsC06x05x06())
        convertedData.Tables.Add(AddTableHtsC06x05x07())
    End Sub

    ''' <summary>
    ''' Schema for a table new in 2015. ConvertHtsC06x05x06From1To2 fills one row, writing the keys,
    ''' the six Kbn flags and KijunKoyoshaKyuyoShikyugakuCalcKbn by these names.
    ''' </summary>
    Private Function AddTableHtsC06x05x06() As DataTable
        AddTableHtsC06x05x06 = New DataTable("M_HtsC06x05x06x2015")

        AddTableHtsC06x05x06.Columns.Add("JimushoID", GetType(String))     '事務所コード
        AddTableHtsC06x05x06.Columns.Add("NaibuID", GetType(Integer))      '顧問先内部ID
        AddTableHtsC06x05x06.Columns.Add("KoyoshaKyuyoShikyugaku", GetType(Decimal))
        AddTableHtsC06x05x06.Columns.Add("KijunKyuyoShikyugaku", GetType(Decimal))
        AddTableHtsC06x05x06.Columns.Add("KoyoshaKyuyoZokagaku", GetType(Decimal))
        AddTableHtsC06x05x06.Columns.Add("KoyoshaKyuyoZokaRate", GetType(Decimal))
        AddTableHtsC06x05x06.Columns.Add("KoyoshaKyuyoZokaRateKbn", GetType(Boolean))
        AddTableHtsC06x05x06.Columns.Add("HikakuKoyoShaKyuyoShikyugaku", GetType(Decimal))
        AddTableHtsC06x05x06.Columns.Add("HeikinKyuyoShikyugakuResult", GetType(Decimal))
        AddTableHtsC06x05x06.Columns.Add("HikakuHeikinKyuyoShikyugaku", GetType(Decimal))
        AddTableHtsC06x05x06.Columns.Add("Sorei27JyoKeisanKbn", GetType(Boolean))


        AddTableHtsC06x05x06.Columns.Add("KijunJigyoNendoFrom", GetType(Date))
        AddTableHtsC06x05x06.Columns.Add("KijunJigyoNendoTo", GetType(Date))
        AddTableHtsC06x05x06.Columns.Add("KijunKokunaiKyuyoShikyugaku", GetType(Decimal))
        AddTableHtsC06x05x06.Columns.Add("KijunJigyoTsukisu", GetType(Integer))
        AddTableHtsC06x05x06.Columns.Add("KijunKoyoshaKyuyoShikyugaku", GetType(Decimal))
        AddTableHtsC06x05x06.Columns.Add("KijunKoyoshaKyuyoShikyugakuCalcKbn", GetType(String))
        AddTableHtsC06x05x06.Columns.Add("HikakuJigyoNendoFrom", GetType(Date))
        AddTableHtsC06x05x06.Columns.Add("HikakuJigyoNendoTo", GetType(Date))
        AddTableHtsC06x05x06.Columns.Add("HikakuKokunaiKyuyoShikyugaku", GetType(Decimal))
        AddTableHtsC06x05x06.Columns.Add("HikakuJigyoTsukisu", GetType(Integer))
        AddTableHtsC06x05x06.Columns.Add("HikakuHikakuKoyoshaKyuyoShikyugaku", GetType(Decimal))
        AddTableHtsC06x05x06.Columns.Add("TekiyoNendoKokunaiKyuyoShikyugaku", GetType(Decimal))
        AddTableHtsC06x05x06.Columns.Add("TekiyoNendoHiHokenshaShikyugaku", GetType(Decimal))
        AddTableHtsC06x05x06.Columns.Add("TekiyoNendoKeizokuKoyoSeidoShikyugaku", GetType(Decimal))
        AddTableHtsC06x05x06.Columns.Add("TekiyoNendoKeizokuKoyoKyuyoShikyugaku", GetType(Decimal))
        AddTableHtsC06x05x06.Columns.Add("TekiyoNendoTsukibetsuShikyushaTotal", GetType(Integer))
        AddTableHtsC06x05x06.Columns.Add("TekiyoNendoHeikinKyuyoShikyugaku", GetType(Decimal))
        AddTableHtsC06x05x06.Columns.Add("ZenJigyoNendoKokunaiKyuyoShikyugaku", GetType(Decimal))
        AddTableHtsC06x05x06.Columns.Add("ZenJigyoNendoHiHokenshaShikyugaku", GetType(Decimal))
        AddTableHtsC06x05x06.Columns.Add("ZenJigyoNendoKeizokuKoyoSeidoShikyugaku", GetType(Decimal))
        AddTableHtsC06x05x06.Columns.Add("ZenJigyoNendoKeizokuKoyoKyuyoShikyugaku", GetType(Decimal))
        AddTableHtsC06x05x06.Columns.Add("ZenJigyoNendoTsukibetsuShikyushaTotal", GetType(Integer))
        AddTableHtsC06x05x06.Columns.Add("ZenJigyoNendoHeikinKyuyoShikyugaku", GetType(Decimal))
        AddTableHtsC06x05x06.Columns.Add("ZenJigyoNendoHeikinKyuyoShikyugakuKbn", GetType(Boolean))
        AddTableHtsC06x05x06.Columns.Add("RodoshaHakenHoshuKyuyogaku", GetType(Decimal))
        AddTableHtsC06x05x06.Columns.Add("RodoshaHakenHoshuKyuyogakuTotal", GetType(Decimal))
        AddTableHtsC06x05x06.Columns.Add("RodoshaHakenHakensakiShiharaiKigakuTotal", GetType(Decimal))
        AddTableHtsC06x05x06.Columns.Add("RodoshaHakenShogaku", GetType(Decimal))
        AddTableHtsC06x05x06.Columns.Add("RodoshaHakenKojogaku", GetType(Decimal))
        AddTableHtsC06x05x06.Columns.Add("HikazeiShotokukazeiJigyogaku", GetType(Decimal))
        AddTableHtsC06x05x06.Columns.Add("HikazeiKojogaku", GetType(Decimal))
        AddTableHtsC06x05x06.Columns.Add("HikazeiKojogakuKbn", GetType(Boolean))
        AddTableHtsC06x05x06.Columns.Add("HikazeiShotokukazeiJyugyoshasu", GetType(Integer))
        AddTableHtsC06x05x06.Columns.Add("HikazeiJyugyoshasu", GetType(Integer))
        AddTableHtsC06x05x06.Columns.Add("KoyoAnteiShuekiHaibungaku", GetType(Decimal))
        AddTableHtsC06x05x06.Columns.Add("KoyoAnteiKoyoAnteiKojogaku", GetType(Decimal))
        AddTableHtsC06x05x06.Columns.Add("KoyoAnteiKojogaku", GetType(Decimal))
        AddTableHtsC06x05x06.Columns.Add("KoyoAnteiKojogakuKbn", GetType(Boolean))
        AddTableHtsC06x05x06.Columns.Add("FukakachiKojogaku", GetType(Decimal))
        AddTableHtsC06x05x06.Columns.Add("FukakachiKojogakuKbn", GetType(Boolean))


        AddTableHtsC06x05x06.Columns.Add("RowVersion", GetType(Byte()))              'タイムスタンプ
        AddTableHtsC06x05x06.Columns.Add("LastUpdateUserID", GetType(String))        '最終更新者ID
        AddTableHtsC06x05x06.Columns.Add("LastUpdateTime", GetType(DateTime))        '最終更新日時

    End Function

    Private Function AddTableHtsC06x05x07() As DataTable
        AddTableHtsC06x05x07 = New DataTable("M_HtsC06x05x07x2015")

        AddTableHtsC06x05x07.Columns.Add("JimushoID", GetType(String))             '事務所コード
        AddTableHtsC06x05x07.Columns.Add("NaibuID", GetType(Integer))              '顧問先内部ID  
        AddTableHtsC06x05x07.Columns.Add("TodofukenCode", GetType(String))               '都道府県コード
        AddTableHtsC06x05x07.Columns.Add("ShutsuryokuKbn", GetType(Boolean))                       '出力区分
        AddTableHtsC06x05x07.Columns.Add("KazeiHyojyunFukakachigaku", GetType(Decimal))
        AddTableHtsC06x05x07.Columns.Add("ChoseigoFukakachigaku", GetType(Decimal))
        AddTableHtsC06x05x07.Columns.Add("TodofukenName", GetType(String))
        AddTableHtsC06x05x07.Columns.Add("ShotokuGakuTotal", GetType(Decimal))

        AddTableHtsC06x05x07.Columns.Add("Nen400UnderShotokuwari", GetType(Decimal))
        AddTableHtsC06x05x07.Columns.Add("Nen400UnderNewZeiritsu", GetType(Decimal))
        AddTableHtsC06x05x07.Columns.Add("Nen400UnderNewZeigaku", GetType(Decimal))
        AddTableHtsC06x05x07.Columns.Add("Nen400UnderOldZeiritsu", GetType(Decimal))
        AddTableHtsC06x05x07.Columns.Add("Nen400UnderOldZeigaku", GetType(Decimal))
        AddTableHtsC06x05x07.Columns.Add("Nen800UnderShotokuwari", GetType(Decimal))
        AddTableHtsC06x05x07.Columns.Add("Nen800UnderNewZeiritsu", GetType(Decimal))
        AddTableHtsC06x05x07.Columns.Add("Nen800UnderNewZeigaku", GetType(Decimal))
        AddTableHtsC06x05x07.Columns.Add("Nen800UnderOldZeiritsu", GetType(Decimal))
        AddTableHtsC06x05x07.Columns.Add("Nen800UnderOldZeigaku", GetType(Decimal))
        AddTableHtsC06x05x07.Columns.Add("Nen800OverShotokuwari", GetType(Decimal))
        AddTableHtsC06x05x07.Columns.Add("Nen800OverNewZeiritsu", GetType(Decimal))
        AddTableHtsC06x05x07.Columns.Add("Nen800OverNewZeigaku", GetType(Decimal))
        AddTableHtsC06x05x07.Columns.Add("Nen800OverOldZeiritsu", GetType(Decimal))
        AddTableHtsC06x05x07.Columns.Add("Nen800OverOldZeigaku", GetType(Decimal))

        AddTableHtsC06x05x07.Columns.Add("ShotokuwariTotal", GetType(Decimal))
        AddTableHtsC06x05x07.Columns.Add("NewZeigakuTotal", GetType(Decimal))
        AddTableHtsC06x05x07.Columns.Add("OldZeigakuTotal", GetType(Decimal))

        AddTableHtsC06x05x07.Columns.Add("KeigenShotokuwari", GetType(Decimal))
        AddTableHtsC06x05x07.Columns.Add("KeigenNewZeiritsu", GetType(Decimal))
        AddTableHtsC06x05x07.Columns.Add("KeigenNewZeigaku", GetType(Decimal))
        AddTableHtsC06x05x07.Columns.Add("KeigenOldZeiritsu", GetType(Decimal))
        AddTableHtsC06x05x07.Columns.Add("KeigenOldZeigaku", GetType(Decimal))

        AddTableHtsC06x05x07.Columns.Add("FukakachiSogaku", GetType(Decimal))
        AddTableHtsC06x05x07.Columns.Add("FukakachiKazeiGaku", GetType(Decimal))
        AddTableHtsC06x05x07.Columns.Add("FukakachiNewZeiritsu", GetType(Decimal))
        AddTableHtsC06x05x07.Columns.Add("FukakachiNewZeigaku", GetType(Decimal))
        AddTableHtsC06x05x07.Columns.Add("FukakachiOldZeiritsu", GetType(Decimal))
        AddTableHtsC06x05x07.Columns.Add("FukakachiOldZeigaku", GetType(Decimal))

        AddTableHtsC06x05x07.Columns.Add("ShihonSogaku", GetType(Decimal))
        AddTableHtsC06x05x07.Columns.Add("ShihonKazeiGaku", GetType(Decimal))
        AddTableHtsC06x05x07.Columns.Add("ShihonNewZeiritsu", GetType(Decimal))
        AddTableHtsC06x05x07.Columns.Add("ShihonNewZeigaku", GetType(Decimal))
        AddTableHtsC06x05x07.Columns.Add("ShihonOldZeiritsu", GetType(Decimal))
        AddTableHtsC06x05x07.Columns.Add("ShihonOldZeigaku", GetType(Decimal))

        AddTableHtsC06x05x07.Columns.Add("KariNewZeigaku", GetType(Decimal))
        AddTableHtsC06x05x07.Columns.Add("KariOldZeigaku", GetType(Decimal))

        AddTableHtsC06x05x07.Columns.Add("SashihikiNewZeigaku", GetType(Decimal))

        AddTableHtsC06x05x07.Columns.Add("Kojogaku30OkuUnderNewZeigaku", GetType(Decimal))
        AddTableHtsC06x05x07.Columns.Add("Kojogaku40OkuMimanNewZeigaku", GetType(Decimal))

        AddTableHtsC06x05x07.Columns.Add("RowVersion", GetType(Byte()))              'タイムスタンプ
        AddTableHtsC06x05x07.Columns.Add("LastUpdateUserID", GetType(String))        '最終更新者ID
        AddTableHtsC06x05x07.Columns.Add("LastUpdateTime", GetType(DateTime))        '最終更新日時

    End Function

#Region "基本情報 表"

    ''' <summary>
    ''' Like the other AddColumn* helpers, this adds columns to the passed table in place and
    ''' returns that same object. ZenKimatsuShihonGassan is filled later by
    ''' ConvertHtsBasicInfoFrom1To2, while the other three new columns stay empty.
    ''' </summary>
    Private Function AddColumnHtsBasicInfo(ByVal convertTable As DataTable) As DataTable

        ' カラムを追加する
        convertTable.Columns.Add("KimatsuShihonGassan", GetType(Decimal))
        convertTable.Columns.Add("RuisekiMushoZoshiGaku", GetType(Decimal))
        convertTable.Columns.Add("RuisekiMushoGenshiGaku", GetType(Decimal))
        convertTable.Columns.Add("ZenKimatsuShihonGassan", GetType(Decimal))
        AddColumnHtsBasicInfo = convertTable

    End Function
#End Region

#Region "別表六(一) 表"

    ''' <summary>
    ''' Adds 24 empty Decimal columns; stage two writes no values into any of them.
    ''' </summary>
    Private Function AddColumnHtsB06x01(ByVal convertTable As DataTable) As DataTable

        ' カラムを追加する
        convertTable.Columns.Add("KoshasaiYochokinShunyuKin1", GetType(Decimal))
        convertTable.Columns.Add("KoshasaiYochokinKazeiShotokuZei1", GetType(Decimal))
        convertTable.Columns.Add("KoshasaiYochokinKojoShotokuZei1", GetType(Decimal))
        convertTable.Columns.Add("ReikiHaitoShunyu1", GetType(Decimal))
        convertTable.Columns.Add("ReikiHaitoKazeiShotoku1", GetType(Decimal))
        convertTable.Columns.Add("ReikiHaitoKojoShotoku1", GetType(Decimal))
        convertTable.Columns.Add("ShintakuShuekiShunyuUchi1", GetType(Decimal))
        convertTable.Columns.Add("ShintakuShuekiShunyu1", GetType(Decimal))
        convertTable.Columns.Add("ShintakuShuekiKazeiShotokuUchi1", GetType(Decimal))
        convertTable.Columns.Add("ShintakuShuekiKazeiShotoku1", GetType(Decimal))
        convertTable.Columns.Add("ShintakuShuekiKojoShotokuUchi1", GetType(Decimal))
        convertTable.Columns.Add("ShintakuShuekiKojoShotoku1", GetType(Decimal))
        convertTable.Columns.Add("WaribikisaiShunyu1", GetType(Decimal))
        convertTable.Columns.Add("WaribikisaiKazeiShotoku1", GetType(Decimal))
        convertTable.Columns.Add("WaribikisaiKojoShotoku1", GetType(Decimal))
        convertTable.Columns.Add("OtherShunyu1", GetType(Decimal))
        convertTable.Columns.Add("OtherKazeiShotoku1", GetType(Decimal))
        convertTable.Columns.Add("OtherKojoShotoku1", GetType(Decimal))
        convertTable.Columns.Add("ShunyuTotal1", GetType(Decimal))
        convertTable.Columns.Add("KazeiShotokuTotal1", GetType(Decimal))
        convertTable.Columns.Add("KojoShotokuTotal1", GetType(Decimal))
        convertTable.Columns.Add("TokiKojoShotokuZeigaku1", GetType(Decimal))
        convertTable.Columns.Add("OtherMeisaiShunyuTotal1", GetType(Decimal))
        convertTable.Columns.Add("OtherShotokuTotal1", GetType(Decimal))

        AddColumnHtsB06x01 = convertTable

    End Function
#End Region

#Region "M_HtsB06x01KobetsuMeisai2015 別表六(一) 個別明細 表"

    ''' <summary>
    ''' The MeisaiKbn column added here is set to "0" by ConvertHtsB06x01KobetsuMeisai1To2. That
    ''' converter indexes the column directly, so matching must happen first or the assignment
    ''' throws.
    ''' </summary>
    Private Function AddColumnHtsB06x01KobetsuMeisai1To2(ByVal convertTable As DataTable) As DataTable
        convertTable.Columns.Add("MeisaiKbn", GetType(String))
        AddColumnHtsB06x01KobetsuMeisai1To2 = convertTable
    End Function

#End Region

#Region "M_HtsB06x01KambenMeisai2015 別表六(一) 明細 表"

    ''' <summary>
    ''' Same dependency as the individual detail table: ConvertHtsB06x01KambenMeisai1To2 writes "0"
    ''' into this column.
    ''' </summary>
    Private Function AddColumnHtsB06x01KambenMeisai1To2(ByVal convertTable As DataTable) As DataTable
        convertTable.Columns.Add("MeisaiKbn", GetType(String))

        AddColumnHtsB06x01KambenMeisai1To2 = convertTable
    End Function

#End Region

#Region "M_HtsB06x01OtherMeisai2015 別表六(一)　その他明細 表"

    ''' <summary>
    ''' The column is filled with "0" by ConvertHtsB06x01OtherMeisai1To2.
    ''' </summary>
    Private Function AddColumnHtsB06x01OtherMeisai1To2(ByVal convertTable As DataTable) As DataTable
        convertTable.Columns.Add("MeisaiKbn", GetType(String))

        AddColumnHtsB06x01OtherMeisai1To2 = convertTable
    End Function

#End Region

#Region "M_HtsB16x10x2015 別表十六（十）表"

    ''' <summary>
    ''' Adds a single Decimal column; no later step fills it.
    ''' </summary>
    Private Function AddColumnHtsB16x10(ByVal convertTable As DataTable) As DataTable
        convertTable.Columns.Add("DojyoSpecialKazeishireKojoTaishogai", GetType(Decimal))

        AddColumnHtsB16x10 = convertTable
    End Function

#End Region

#Region "M_HtsChihoBasicInfo2015 基本情報地方 表"

    ''' <summary>
    ''' KimatsuShihontoKbn is set False by ConvertHtsChihoBasicInfoFrom1To2, while KimatsuShihonto
    ''' stays empty.
    ''' </summary>
    Private Function AddColumnHtsChihoBasicInfo(ByVal convertTable As DataTable) As DataTable
        convertTable.Columns.Add("KimatsuShihonto", GetType(Decimal))   '期末現在の資本金等の額
        convertTable.Columns.Add("KimatsuShihontoKbn", GetType(Boolean))   '期末現在の資本金等の額　区分
        AddColumnHtsChihoBasicInfo = convertTable
    End Function

#End Region

#Region "M_HtsC06x2015 別表一(附表六)表"

    ''' <summary>
    ''' KeiriSekininshaFuriganaKbn is set False in stage two by ConvertHtsC06From1To2; the other two
    ''' columns stay empty.
    ''' </summary>
    Private Function AddColumnHtsC06(ByVal convertTable As DataTable) As DataTable
        convertTable.Columns.Add("KeiriSekininshaFurigana", GetType(String))         '（内部用）経理責任者　フリガナ
        convertTable.Columns.Add("KeiriSekininshaFuriganaKbn", GetType(Boolean))       '（内部用）経理責任者　フリガナ区分
        convertTable.Columns.Add("KaiseiFusokuKojoGaku", GetType(Decimal))
        AddColumnHtsC06 = convertTable
    End Function

#End Region

#Region "M_HtsC06x05x02x2015 別表一(附表六)　五の二　表"

    ''' <summary>
    ''' Five empty Decimal columns, left unfilled by stage two.
    ''' </summary>
    Private Function AddColumnHtsC06x05x02(ByVal convertTable As DataTable) As DataTable
        convertTable.Columns.Add("KoyoShikyuZokaGaku", GetType(Decimal))
        convertTable.Columns.Add("ShihonGassanKishuGaku", GetType(Decimal))
        convertTable.Columns.Add("ShihonGassanGenshoGaku", GetType(Decimal))
        convertTable.Columns.Add("ShihonGassanZokaGaku", GetType(Decimal))
        convertTable.Columns.Add("ShihonGassanKimatsuGaku", GetType(Decimal))

        AddColumnHtsC06x05x02 = convertTable
    End Function

#End Region

#Region "M_HtsC06x05x02x03x2015 別表一(附表六)　五の二　五の三　表"

    ''' <summary>
    ''' Four empty Decimal columns, left unfilled by stage two.
    ''' </summary>
    Private Function AddColumnHtsC06x05x02x03(ByVal convertTable As DataTable) As DataTable
        convertTable.Columns.Add("TokureiShihonkinGaku", GetType(Decimal))     '資本金の額又は出資金の額
        convertTable.Columns.Add("TokureiShihonJunbikinGaku", GetType(Decimal))        '資本準備金の額
        convertTable.Columns.Add("TokureiKariTotal", GetType(Decimal))        '仮計
        convertTable.Columns.Add("TokureiShihonkintoGaku", GetType(Decimal))

        AddColumnHtsC06x05x02x03 = convertTable
    End Function

#End Region         

#Region "M_HtsC20Meisai2015 別表一(附表二十)　明細　表"

    ''' <summary>
    ''' The flag added here is set False by ConvertHtsC20MeisaiFrom1To2.
    ''' </summary>
    Private Function AddColumnHtsC20Meisai(ByVal convertTable As DataTable) As DataTable
        convertTable.Columns.Add("KeiriSekininshaFurigana", GetType(String))         '（内部用）経理責任者　フリガナ
        convertTable.Columns.Add("KeiriSekininshaFuriganaKbn", GetType(Boolean))       '（内部用）経理責任者　フリガナ区分
        AddColumnHtsC20Meisai = convertTable
    End Function

#End Region            

#Region "M_HtsY07x2015 特定同族会社等の留保金額に対する税額の計算に関する申告書　表"

    ''' <summary>
    ''' Its flag is set False by ConvertHtsY07From1To2; ZennenKaiseiFusokuKojoGaku stays empty.
    ''' </summary>
    Private Function AddColumnHtsY07(ByVal convertTable As DataTable) As DataTable
        convertTable.Columns.Add("KeiriSekininshaFurigana", GetType(String))         '（内部用）経理責任者　フリガナ
        convertTable.Columns.Add("KeiriSekininshaFuriganaKbn", GetType(Boolean))       '（内部用）経理責任者　フリガナ区分
        convertTable.Columns.Add("ZennenKaiseiFusokuKojoGaku", GetType(Decimal))
        AddColumnHtsY07 = convertTable
    End Function
#End Region

#Region "M_HtsC20x03x2015 住民税の分割基準に関する明細表"

    ''' <summary>
    ''' Its flag is set False by ConvertHtsC20x03From1To2.
    ''' </summary>
    Private Function AddColumnHtsC20x03(ByVal convertTable As DataTable) As DataTable
        convertTable.Columns.Add("KeiriSekininshaFurigana", GetType(String))         '（内部用）経理責任者　フリガナ
        convertTable.Columns.Add("KeiriSekininshaFuriganaKbn", GetType(Boolean))       '（内部用）経理責任者　フリガナ区分
        AddColumnHtsC20x03 = convertTable
    End Function

#End Region

#Region "基本情報 表"

    ''' <summary>
    ''' Sums two start-of-period columns from the first row of the M_HtsB05x01x2015 snapshot and
    ''' writes the sum into every row. Example: ShihonShusshiKishuTsumitate 10,000,000 and
    ''' ShihonReserveKishuTsumitate 2,000,000 give ZenKimatsuShihonGassan 12,000,000. It also stamps
    ''' UpdateVersion with ConvertedVersion, which later makes RequireConvert return False.
    ''' </summary>
    Private Function ConvertHtsBasicInfoFrom1To2(ByVal convertTable As DataTable, ByVal convertConditionData As DataSet) As DataTable
        Dim zenKimatsuShihonGassan As Decimal
        Dim convertedRow As DataRow
        Dim convertConditionTable As DataRow = convertConditionData.Tables("M_HtsB05x01x2015").Rows(0)

        '法人情報表の変換で必要な項目を準備する
        zenKimatsuShihonGassan = Decimal.Add(NDec(convertConditionTable("ShihonShusshiKishuTsumitate")), NDec(convertConditionTable("ShihonReserveKishuTsumitate")))

        For Each convertedRow In convertTable.Rows

            SetValue(convertedRow, "ZenKimatsuShihonGassan", zenKimatsuShihonGassan)    '前期末資本金等額
            SetValue(convertedRow, "UpdateVersion", ConvertedVersion)
        Next

        ConvertHtsBasicInfoFrom1To2 = convertTable

    End Function

#End Region

#Region "基本情報地方 表"

    ''' <summary>
    ''' Only sets KimatsuShihontoKbn False in every row; no other column is touched.
    ''' </summary>
    Private Function ConvertHtsChihoBasicInfoFrom1To2(ByVal convertTable As DataTable) As DataTable
        Dim convertedRow As DataRow

        For Each convertedRow In convertTable.Rows
            SetValue(convertedRow, "KimatsuShihontoKbn", False)
        Next

        ConvertHtsChihoBasicInfoFrom1To2 = convertTable
    End Function

#End Region

#Region "別表二以降 共通 表"

    Private Function ConvertHtsB010CommonFrom1To2(ByVal userContext As UserContextData, ByVal convertTable As DataTable, ByVal convertConditionData As DataSet) As DataTable
        Dim shinkokuKbn As Boolean
        Dim shinkokuKbnName As String
        Dim convertedRow As DataRow
        Dim convertConditionTable As DataRow = convertConditionData.Tables("M_HtsBasicInfo2015").Rows(0)

        '基本情報表の変換で必要な項目を準備する
        shinkokuKbn = False
        shinkokuKbnName = String.Empty
        Select Case NStr(convertConditionTable("ShinkokuKbn"))
            Case "1"
                shinkokuKbnName = "修正確定"
            Case "2"
                shinkokuKbnName = "中　　間"
                shinkokuKbn = True
            Case Else
                shinkokuKbnName = "確　　定"
        End Select

        For Each convertedRow In convertTable.Rows

            ' A row whose HojinzeiShinkokushoKbn is True keeps its stored HojinzeiShinkokusho;
            ' otherwise the label overwrites it.
            If Not NBool(convertedRow("HojinzeiShinkokushoKbn")) Then
                convertedRow("HojinzeiShinkokusho") = shinkokuKbnName     '法人税申告書区分
            End If

            '（2015地方法人税改正対応）
            If Not NBool(convertedRow("ChihoHojinzeiShinkokushoKbn")) AndAlso (Not shinkokuKbn OrElse (shinkokuKbn AndAlso DateValue("2015/10/01") <= userContext.Komonsaki.FromJigyoNendo)) Then
                convertedRow("ChihoHojinzeiShinkokusho") = shinkokuKbnName     '地方法人税申告書区分
            End If

        Next

        ConvertHtsB010CommonFrom1To2 = convertTable
    End Function

#End Region

#Region "別表六(一) 個別明細 表"

    ''' <summary>
    ''' Sets MeisaiKbn to "0" in every row. The column must already exist, which MatchTablesFrom1To2
    ''' ensures.
    ''' </summary>
    Private Function ConvertHtsB06x01KobetsuMeisai1To2(ByVal convertTable As DataTable) As DataTable
        Dim convertedRow As DataRow

        For Each convertedRow In convertTable.Rows
            convertedRow("MeisaiKbn") = "0"         '（0：通常、1：還付金額明細でマイナス値の場合、2：精算中分）
        Next

        ConvertHtsB06x01KobetsuMeisai1To2 = convertTable
    End Function

#End Region

#Region "別表六(一) 明細 表"

    ''' <summary>
    ''' Same rule as the individual detail table: every row gets MeisaiKbn "0".
    ''' </summary>
    Private Function ConvertHtsB06x01KambenMeisai1To2(ByVal convertTable As DataTable) As DataTable
        Dim convertedRow As DataRow

        For Each convertedRow In convertTable.Rows
            convertedRow("MeisaiKbn") = "0"         '（0：通常、1：還付金額明細でマイナス値の場合、2：精算中分）
        Next

        ConvertHtsB06x01KambenMeisai1To2 = convertTable
    End Function

#End Region

#Region "別表六(一)　その他明細 表"

    ''' <summary>
    ''' Same rule: every row gets MeisaiKbn "0".
    ''' </summary>
    Private Function ConvertHtsB06x01OtherMeisai1To2(ByVal convertTable As DataTable) As DataTable
        Dim convertedRow As DataRow

        For Each convertedRow In convertTable.Rows
            convertedRow("MeisaiKbn") = "0"         '（0：通常、1：還付金額明細でマイナス値の場合、2：精算中分）
        Next

        ConvertHtsB06x01OtherMeisai1To2 = convertTable
    End Function

#End Region

#Region "M_HtsC06x2015 別表一(附表六)表　表"

    ''' <summary>
    ''' 事業年度によって税率が異なるテーブルの変換
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="convertTable"></param>
    ''' <param name="convertConditionData"></param>        
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06From1To2(ByVal userContext As UserContextData, ByVal convertTable As DataTable, ByVal convertConditionData As DataSet) As DataTable
        ' Sets ShotokuwariZeiritsu in every row from HojinKbn, capital and the client's year
        ' start, and clears KeiriSekininshaFuriganaKbn. The capital test applies to HojinKbn "0"
        ' without FutsuHojinIppanShadanKbn: Shihonkin above 100,000,000, or KaisanShihonkin when
        ' SeisanHojinKbn is "2". For such a client, a start of 2014/12/01 gives 67.4, 2015/06/01
        ' gives 93.5 and 2014/04/01 gives 148. Capital of exactly 100,000,000 fails the strict
        ' test and gives 43.2 from 2014/10/01, or 81 before that.
        Dim convertedRow As DataRow
        Dim seisanHojinKbn As String
        Dim sonkinJyoKbn As Boolean
        Dim ChousoKbn As Boolean
        Dim KokyokokuKbn As Boolean
        Dim ShihonKingaku As Decimal
        Dim KaisanShihonkin As Decimal
        seisanHojinKbn = NStr(convertConditionData.Tables("M_HtsBasicInfo2015").Rows(0)("SeisanHojinKbn"))
        ShihonKingaku = NDec(convertConditionData.Tables("M_CmmKomonsakiInfo").Rows(0)("Shihonkin"))
        KaisanShihonkin = NDec(convertConditionData.Tables("M_HtsB010Common2015").Rows(0)("KaisanShihonkin"))
        ' True only for starts from 2014/10/01 to 2015/03/31 inclusive. It is checked before
        ' KokyokokuKbn, so in that window the first rate wins.
        sonkinJyoKbn = If(DateValue("2014/10/01") <= userContext.Komonsaki.FromJigyoNendo AndAlso _
                           userContext.Komonsaki.FromJigyoNendo <= DateValue("2015/03/31"), True, False)
        ChousoKbn = DateValue("2014/10/01") <= userContext.Komonsaki.FromJigyoNendo
        KokyokokuKbn = DateValue("2015/04/01") <= userContext.Komonsaki.FromJigyoNendo

        For Each convertedRow In convertTable.Rows

            SetValue(convertedRow, "KeiriSekininshaFuriganaKbn", False)

            Select Case NStr(convertConditionData.Tables("M_HtsBasicInfo2015").Rows(0)("HojinKbn"))
                Case HojinKbnFutsu
                    If Not NBool(convertConditionData.Tables("M_HtsBasicInfo2015").Rows(0)("FutsuHojinIppanShadanKbn")) _
                        AndAlso (seisanHojinKbn <> SeisanKbnSeisan AndAlso ShihonKingaku > 100000000 _
                        OrElse seisanHojinKbn = SeisanKbnSeisan AndAlso KaisanShihonkin > 100000000) Then

                        If sonkinJyoKbn Then
                            convertedRow("ShotokuwariZeiritsu") = New Decimal(67.4)
                        ElseIf KokyokokuKbn Then
                            convertedRow("ShotokuwariZeiritsu") = New Decimal(93.5)
                        Else
                            convertedRow("ShotokuwariZeiritsu") = New Decimal(148)
                        End If
                    Else
                        If ChousoKbn Then
                            convertedRow("ShotokuwariZeiritsu") = New Decimal(43.2)
                        Else
                            convertedRow("ShotokuwariZeiritsu") = New Decimal(81)
                        End If
                    End If
                Case HojinKbnKoeki
                    If ChousoKbn Then
                        convertedRow("ShotokuwariZeiritsu") = New Decimal(43.2)
                    Else
                        convertedRow("ShotokuwariZeiritsu") = New Decimal(81)
                    End If
                Case Else
                    If ChousoKbn Then
                        convertedRow("ShotokuwariZeiritsu") = New Decimal(43.2)
                    Else
                        convertedRow("ShotokuwariZeiritsu") = New Decimal(81)
                    End If
            End Select
        Next

        ConvertHtsC06From1To2 = convertTable
    End Function

#End Region

#Region "M_HtsC06x05x06x2015 別表一(附表六)　表"

    ''' <summary>
    ''' Appends one keyed row whose Kbn flags start False and whose
    ''' KijunKoyoshaKyuyoShikyugakuCalcKbn is "0"; all amounts stay empty.
    ''' </summary>
    Private Function ConvertHtsC06x05x06From1To2(ByVal userContext As UserContextData, ByVal convertTable As DataTable) As DataTable

        Dim newrow As DataRow = convertTable.NewRow()
        SetValue(newrow, "JimushoID", userContext.JimushoID)
        SetValue(newrow, "NaibuID", userContext.Komonsaki.NaibuID)     '顧問先内部ID
        SetValue(newrow, "KoyoshaKyuyoZokaRateKbn", False)
        SetValue(newrow, "Sorei27JyoKeisanKbn", False)
        SetValue(newrow, "KijunKoyoshaKyuyoShikyugakuCalcKbn", "0")
        SetValue(newrow, "ZenJigyoNendoHeikinKyuyoShikyugakuKbn", False)
        SetValue(newrow, "HikazeiKojogakuKbn", False)
        SetValue(newrow, "KoyoAnteiKojogakuKbn", False)
        SetValue(newrow, "FukakachiKojogakuKbn", False)

        convertTable.Rows.Add(newrow)

        ConvertHtsC06x05x06From1To2 = convertTable
    End Function

#End Region

#Region "M_HtsC06x05x07x2015 別表一(附表六) 表"

    Private Function ConvertHtsC06x05x07From1To2(ByVal userContext As UserContextData, ByVal convertTable As DataTable, ByVal convertConditionData As DataSet) As DataTable
        Dim convertedRow As DataRow

        For Each row As DataRow In convertConditionData.Tables("M_HtsC06x2015").Rows
            convertedRow = convertTable.NewRow()

            SetValue(convertedRow, "JimushoID", userContext.JimushoID)      '事務所ID
            SetValue(convertedRow, "NaibuID", userContext.Komonsaki.NaibuID)     '顧問先内部ID
            SetValue(convertedRow, "TodofukenCode", row("TodofukenCode"))        '都道府県
            SetValue(convertedRow, "ShutsuryokuKbn", False)      '出力区分
            SetValue(convertedRow, "TodofukenName", row("TodofukenName"))        '都道府県
            convertTable.Rows.Add(convertedRow)

        Next

        ConvertHtsC06x05x07From1To2 = convertTable
    End Function

#End Region

#Region "M_HtsC06x14x2015 別表一(附表六)別表十四 表"

    ''' <summary>
    ''' Uses the same capital and date tests as ConvertHtsC06From1To2 to set four rates in every
    ''' row. A large capital client starting 2014/12/01 gets 2.2, 3.2, 4.3 and 4.3, one starting
    ''' 2015/06/01 gets 1.6, 2.3, 3.1 and 3.1, and earlier starts get 1.5, 2.2, 2.9 and 2.9. Other
    ''' clients with HojinKbn "0" or "1" get 3.4, 5.1, 6.7 and 6.7 from 2014/10/01, otherwise 2.7,
    ''' 4, 5.3 and 5.3.
    ''' </summary>
    Private Function ConvertHtsC06x14From1To2(ByVal userContext As UserContextData, ByVal convertTable As DataTable, ByVal convertConditionData As DataSet) As DataTable
        Dim convertedRow As DataRow
        Dim seisanHojinKbn As String
        Dim sonkinJyoKbn As Boolean
        Dim ChousoKbn As Boolean
        Dim KokyokokuKbn As Boolean
        Dim ShihonKingaku As Decimal
        Dim KaisanShihonkin As Decimal
        seisanHojinKbn = NStr(convertConditionData.Tables("M_HtsBasicInfo2015").Rows(0)("SeisanHojinKbn"))
        ShihonKingaku = NDec(convertConditionData.Tables("M_CmmKomonsakiInfo").Rows(0)("Shihonkin"))
        KaisanShihonkin = NDec(convertConditionData.Tables("M_HtsB010Common2015").Rows(0)("KaisanShihonkin"))
        sonkinJyoKbn = If(DateValue("2014/10/01") <= userContext.Komonsaki.FromJigyoNendo AndAlso _
                           userContext.Komonsaki.FromJigyoNendo <= DateValue("2015/03/31"), True, False)
        ChousoKbn = DateValue("2014/10/01") <= userContext.Komonsaki.FromJigyoNendo
        KokyokokuKbn = DateValue("2015/04/01") <= userContext.Komonsaki.FromJigyoNendo

        For Each convertedRow In convertTable.Rows
            Select Case NStr(convertConditionData.Tables("M_HtsBasicInfo2015").Rows(0)("HojinKbn"))
                Case HojinKbnFutsu
                    If Not NBool(convertConditionData.Tables("M_HtsBasicInfo2015").Rows(0)("FutsuHojinIppanShadanKbn")) _
                        AndAlso (seisanHojinKbn <> SeisanKbnSeisan AndAlso ShihonKingaku > 100000000 _
                        OrElse seisanHojinKbn = SeisanKbnSeisan AndAlso KaisanShihonkin > 100000000) Then
                        If sonkinJyoKbn Then
                            convertedRow("Nen400ikaZeiritsu") = New Decimal(2.2)
                            convertedRow("Nen800ikaZeiritsu") = New Decimal(3.2)
                            convertedRow("Nen800ChoZeiritsu") = New Decimal(4.3)
                            convertedRow("KeigenZeiritsu") = New Decimal(4.3)
                        ElseIf KokyokokuKbn Then
                            convertedRow("Nen400ikaZeiritsu") = New Decimal(1.6)
                            convertedRow("Nen800ikaZeiritsu") = New Decimal(2.3)
                            convertedRow("Nen800ChoZeiritsu") = New Decimal(3.1)
                            convertedRow("KeigenZeiritsu") = New Decimal(3.1)
                        Else
                            convertedRow("Nen400ikaZeiritsu") = New Decimal(1.5)
                            convertedRow("Nen800ikaZeiritsu") = New Decimal(2.2)
                            convertedRow("Nen800ChoZeiritsu") = New Decimal(2.9)
                            convertedRow("KeigenZeiritsu") = New Decimal(2.9)
                        End If
                    Else
                        If ChousoKbn Then
                            convertedRow("Nen400ikaZeiritsu") = New Decimal(3.4)
                            convertedRow("Nen800ikaZeiritsu") = New Decimal(5.1)
                            convertedRow("Nen800ChoZeiritsu") = New Decimal(6.7)
                            convertedRow("KeigenZeiritsu") = New Decimal(6.7)
                        Else
                            convertedRow("Nen400ikaZeiritsu") = New Decimal(2.7)
                            convertedRow("Nen800ikaZeiritsu") = New Decimal(4)
                            convertedRow("Nen800ChoZeiritsu") = New Decimal(5.3)
                            convertedRow("KeigenZeiritsu") = New Decimal(5.3)
                        End If
                    End If
                Case HojinKbnKoeki
                    If ChousoKbn Then
                        convertedRow("Nen400ikaZeiritsu") = New Decimal(3.4)
                        convertedRow("Nen800ikaZeiritsu") = New Decimal(5.1)
                        convertedRow("Nen800ChoZeiritsu") = New Decimal(6.7)
                        convertedRow("KeigenZeiritsu") = New Decimal(6.7)
                    Else
                        convertedRow("Nen400ikaZeiritsu") = New Decimal(2.7)
                        convertedRow("Nen800ikaZeiritsu") = New Decimal(4)
                        convertedRow("Nen800ChoZeiritsu") = New Decimal(5.3)
                        convertedRow("KeigenZeiritsu") = New Decimal(5.3)
                    End If
                ' Any other HojinKbn uses a three-rate set: 3.4 and 4.6 from 2014/10/01, otherwise
                ' 2.7 and 3.6. Nen800ChoZeiritsu is always cleared to DBNull in this branch.
                Case Else
                    If ChousoKbn Then
                        convertedRow("Nen400ikaZeiritsu") = New Decimal(3.4)
                        convertedRow("Nen800ikaZeiritsu") = New Decimal(4.6)
                        convertedRow("KeigenZeiritsu") = New Decimal(4.6)
                    Else
                        convertedRow("Nen400ikaZeiritsu") = New Decimal(2.7)
                        convertedRow("Nen800ikaZeiritsu") = New Decimal(3.6)
                        convertedRow("KeigenZeiritsu") = New Decimal(3.6)
                    End If
                    convertedRow("Nen800ChoZeiritsu") = DBNull.Value
            End Select
        Next

        ConvertHtsC06x14From1To2 = convertTable
    End Function

#End Region

#Region "M_HtsC20Meisai2015 別表一(附表二十)　明細　表"

    ''' <summary>
    ''' Only sets KeiriSekininshaFuriganaKbn False in each row.
    ''' </summary>
    Private Function ConvertHtsC20MeisaiFrom1To2(ByVal convertTable As DataTable) As DataTable
        Dim convertedRow As DataRow

        For Each convertedRow In convertTable.Rows
            SetValue(convertedRow, "KeiriSekininshaFuriganaKbn", False)
        Next

        ConvertHtsC20MeisaiFrom1To2 = convertTable
    End Function

#End Region

#Region "M_HtsY07x2015 特定同族会社等の留保金額に対する税額の計算に関する申告書　表"

    ''' <summary>
    ''' Only sets the furigana flag False in each row.
    ''' </summary>
    Private Function ConvertHtsY07From1To2(ByVal convertTable As DataTable) As DataTable
        Dim convertedRow As DataRow

        For Each convertedRow In convertTable.Rows
            SetValue(convertedRow, "KeiriSekininshaFuriganaKbn", False)
        Next

        ConvertHtsY07From1To2 = convertTable
    End Function
#End Region

#Region "M_HtsC20x03x2015 住民税の分割基準に関する明細表"

    ''' <summary>
    ''' Only sets the furigana flag False in each row.
    ''' </summary>
    Private Function ConvertHtsC20x03From1To2(ByVal convertTable As DataTable) As DataTable
        Dim convertedRow As DataRow

        For Each convertedRow In convertTable.Rows
            SetValue(convertedRow, "KeiriSekininshaFuriganaKbn", False)
        Next

        ConvertHtsC20x03From1To2 = convertTable
    End Function

#End Region

#End Region

    ''' <summary>
    ''' 変換済みフラグを更新する
    ''' </summary>
    ''' <param name="userContext">ログインユーザ事務所・顧問先情報</param>
    ''' <param name="convertKbn">処理区分(True:申告書作成, False:申告データ取込)</param>
    ''' <param name="convertedData">変換データ</param>
    ''' <param name="connection">接続情報</param>
    ''' <param name="transaction">トランザクション情報</param>
    ''' <remarks></remarks>
    Private Sub UpdateConvertFlg(ByVal userContext As UserContextData _
                                , ByVal convertKbn As Boolean _
                                , ByVal convertedData As DataSet _
                                , ByVal connection As SqlClient.SqlConnection _
                                , ByVal transaction As SqlClient.SqlTransaction)

        ' Marks every row of M_HtsBasicInfo2015 with ConvertFlg True in memory. The table must
        ' exist in convertedData, and nothing is written through the connection here.
        Dim convertRow As DataRow
        For Each convertRow In convertedData.Tables("M_HtsBasicInfo2015").Rows
            SetValue(convertRow, "ConvertFlg", True)
        Next

    End Sub

#End Region

#End Region

#End Region

End Class

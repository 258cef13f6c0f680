' Upgrades a client's return data held in an ADO.NET DataSet from the 2020 table layout to the
' 2021 layout, in two stages. In the first stage, ConvertTables, AddTables, RemoveTables and
' RenameTableName reshape each 2020 table by copying it, adding or dropping columns and seeding
' rows, then give it its 2021 name; this stage stamps UpdateVersion "20210601". In the second
' stage, MenuConvertController or Convert2 reach ConvertFrom1To2, which adds the BasicInfo columns
' and five new 2021 tables, seeds one row in each from earlier tables, and stamps "20210901". The
' tables of the DataSet passed in are copied before any change. The only shared state is the name
' lists and column map built in the constructor.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports System.Data.SqlClient

''' <summary>
'''確報データ変換ロジック2021
''' </summary>
Public Class HtsConvert2021Logic
    Inherits HtsConvertBase

    ''' <summary>変換後確定データバージョン</summary>
    Private Const ConvertedVersion As String = "20210901"

    ''' <summary>リビジョン番号</summary>
    Private Const Revision As String = "33.1.0"

    ''' <summary>削除するテーブル名一覧</summary>
    Private ReadOnly m_deleteTableNameList20210601 As String()

    ''' <summary>名前を変えるテーブル名一覧</summary>
    Private ReadOnly m_renameTableList20210601 As Dictionary(Of String, String)

    ''' <summary>
    ''' Maps each column that ReDefineTableFrom1To2 adds to M_HtsBasicInfo2021 to a Type full name,
    ''' which AddColumn resolves with Type.GetType. GetAddColumnInfo hands out this same instance
    ''' rather than a copy, so anything added to it would reach every later conversion made by this
    ''' object. The field is assigned only in the constructor.
    ''' </summary>
    Private m_addCoumunListBasicInfo As Dictionary(Of String, String)


    ''' <summary>
    ''' Builds the three lookups that RenameTableName, RemoveTables and GetAddColumnInfo read. The
    ''' class keeps no other per-instance state, so any number of conversions can run on one
    ''' instance without resetting anything.
    ''' </summary>
    Sub New()

        ' 削除するテーブル名
        m_deleteTableNameList20210601 = New String() {
            "M_HtsWB17x04Maex2020"
        }

        ' 名前を変えるテーブル名
        m_renameTableList20210601 = New Dictionary(Of String, String)

        ' Keys are table names as they leave the ConvertTables dispatch, where these four fall to
        ' the plain-copy branch. Values are final 2021 names and bypass ReplaceVersion. For
        ' example, M_HtsB06x11x2020 becomes M_HtsB06x12x2021. That frees the name M_HtsB06x11x2021
        ' for the new empty table from AddTablesFrom1To2, and Convert2 tests for that name.
        ' Dictionary.Add throws on a duplicate key, so each source name may appear only once.
        m_renameTableList20210601.Add("M_HtsB06x11x2020", "M_HtsB06x12x2021")
        m_renameTableList20210601.Add("M_HtsB06x11Meisai2x2020", "M_HtsB06x12Meisai2x2021")
        m_renameTableList20210601.Add("M_HtsB12x12x2020", "M_HtsB12x13x2021")
        m_renameTableList20210601.Add("M_HtsB12x12Meisai2020", "M_HtsB12x13Meisai2021")

        ' GetType(String).FullName yields "System.String". Type.GetType can resolve that name
        ' without an assembly qualifier, which AddColumn depends on.
        m_addCoumunListBasicInfo = New Dictionary(Of String, String) From {
           {"KyuyoShikyugakuKbn", GetType(String).FullName},
           {"KyuyoShikyugakuChohyoKbn", GetType(String).FullName}
       }

    End Sub


    ''' <summary>
    ''' 2020 is the year of the source layout. ConvertTables passes it to
    ''' HtsConvert2020Logic.Convert when older data has to be raised to the 2020 layout first.
    ''' </summary>
    Friend Overrides ReadOnly Property CurrentVersion As Integer
        Get
            Return 2020
        End Get
    End Property

    ''' <summary>
    ''' 2021 is the target layout year, the same suffix carried by every table name this class
    ''' creates, such as M_HtsSaigaiKesson2021 and M_HtsB06x27x2021.
    ''' </summary>
    Friend Overrides ReadOnly Property NextVersion As Integer
        Get
            Return 2021
        End Get
    End Property

    ''' <summary>
    ''' 変換の実行を制御するメソッド
    ''' </summary>
    ''' <param name="userContext">利用者情報</param>
    ''' <param name="convertKbn">変換の実行区分</param>
    ''' <param name="originalData">変換元データ</param>
    ''' <param name="updateVersion">対象税務年度の基本情報.更新バージョン</param>
    ''' <param name="connection">DB接続</param>
    ''' <param name="transaction">トランザクション</param>
    ''' <returns>変換結果データセット</returns>
    Public Function MenuConvertController(userContext As UserContextData,
                                      convertKbn As Boolean,
                                      originalData As DataSet,
                                      updateVersion As String,
                                      connection As SqlConnection,
                                      transaction As SqlTransaction) As DataSet

        ' Records whether ConvertFrom1To2 actually ran, so the convert flag is set only on a
        ' DataSet this method produced and never on the caller's untouched input.
        Dim revisionCheckFlag As Boolean = False
        Dim ret As DataSet = Nothing
        ' AndAlso short-circuits, so RequireConvert is evaluated only after IsRevisionCheck
        ' accepts the Revision constant. Worked case: UpdateVersion "20210601", the value
        ' ConvertHtsBasicInfo writes, differs from "20210901", so the data is converted.
        ' UpdateVersion "20210901" skips conversion and returns the input as is.
        If Me.IsRevisionCheck(userContext, Revision) AndAlso Me.RequireConvert(updateVersion) Then

            ' Goes straight to ConvertFrom1To2 and skips ReDefineTableFrom1To2. originalData must
            ' therefore already carry the 2021 tables and the BasicInfo columns; any target table
            ' it lacks simply gets no seeded row, because ConvertDataFrom1To2 dispatches on table
            ' names.
            ret = Me.ConvertFrom1To2(userContext, originalData)
            revisionCheckFlag = True

        Else
            ' Returns the very same DataSet instance with no copy. The caller gets back its own
            ' object, and UpdateConvertFlg is not applied to it.
            ret = originalData
        End If

        ' Runs only after a conversion. UpdateConvertFlg looks up M_HtsBasicInfo2021 in ret, so
        ' the converted DataSet must contain that table.
        If revisionCheckFlag Then
            ' 変換を実行した場合、変換フラグを設定する
            Me.UpdateConvertFlg(userContext, convertKbn, ret)
        End If

        Return ret

    End Function

    ''' <summary>
    ''' 確報データ移行処理要求の有無を判定します。
    ''' </summary>
    ''' <param name="updateVersion">対象税務年度の基本情報.更新バージョン</param>
    ''' <returns>変換が必要な場合にTrue。変換済みの場合にFalseを返します。</returns>
    Public Function RequireConvert(updateVersion As String) As Boolean

        ' String.Equals is an exact, case-sensitive comparison with ConvertedVersion "20210901".
        ' Any other stamp, such as "20200901" or the intermediate "20210601", means conversion is
        ' still needed. A null updateVersion throws NullReferenceException here, because Equals is
        ' called on it.
        Return Not updateVersion.Equals(ConvertedVersion)

    End Function

    ''' <summary>
    ''' テーブルごとにデータ変換処理を行います。
    ''' </summary>
    ''' <param name="userContext">利用者情報</param>
    ''' <param name="convertKbn">変換の実行区分</param>
    ''' <param name="originalData">変換元データ</param>
    ''' <param name="convertedData">変換後データ</param>
    Protected Overrides Sub ConvertTables(userContext As UserContextData,
                                         convertKbn As Boolean,
                                         convertedData As DataSet,
                                         originalData As DataSet,
                                         connection As SqlConnection,
                                         transaction As SqlTransaction)


        ' 変換元データが20200901でなければ、先に2020年版の変換を行う
        If Not (NStr(originalData.Tables("M_HtsBasicInfo2020").Rows(0)("UpdateVersion")).Equals("20200901")) Then

            ' Reached when the first row of M_HtsBasicInfo2020 is not stamped exactly "20200901".
            ' That table must exist with at least one row, or the check itself throws. The older
            ' data is first brought to the 2020 layout so that the dispatch below sees the column
            ' sets it expects.
            Dim converter2020Logic As HtsConvert2020Logic = New HtsConvert2020Logic()
            ' Reassigns only the local parameter, so the caller's DataSet reference is unchanged.
            ' From here on the loop enumerates the 2020 converter's result instead of the input.
            originalData = converter2020Logic.Convert(userContext, originalData, convertKbn, connection, transaction, Me.CurrentVersion)

        End If

        ' Reset at the top of each pass, so a table never inherits the previous table's result.
        Dim convertedTable As DataTable = Nothing

        ' Fetched once before the loop because ConvertHtsB06x07 searches it for every row of
        ' M_HtsB06x07x2020. If the DataSet has no table of this name, the indexer returns Nothing
        ' and that conversion fails as soon as it enumerates the lookup.
        Dim keizokuKoyoshaCalcTable As DataTable = originalData.Tables("M_HtsKeizokuKoyoshaCalc2020")

        ' Every source table yields exactly one table in convertedData, including the one named in
        ' m_deleteTableNameList20210601. That table still arrives here and is dropped later by
        ' RemoveTables under its unchanged 2020 name.
        For Each originalTable As DataTable In originalData.Tables

            convertedTable = Nothing


            ' Case labels are exact, case-sensitive 2020 names. A table that arrives under any
            ' other spelling falls to Case Else and is copied without change.
            Select Case originalTable.TableName
                Case "M_HtsBasicInfo2020"
                    ' 変換元データに項目を追加する
                    convertedTable = ConvertHtsBasicInfo(userContext, originalTable)
                Case "M_HtsB01x2020"
                    ' 変換元データに項目を追加する
                    convertedTable = ConvertHtsB01(originalTable)
                Case "M_HtsTokubetsuKojoMeisai2020"
                    ' 変換元データに項目を追加する
                    convertedTable = ConvertHtsTokubetsuKojoMeisai(originalTable)

                Case "M_HtsChokaKoseigakuMeisai2020"
                    ' 変換元データから項目を削除する
                    convertedTable = ConvertHtsChokaKoseigakuMeisai(originalTable)

                ' Only this converter needs a second table; it pulls values from
                ' M_HtsKeizokuKoyoshaCalc2020 row by row into the new columns.
                Case "M_HtsB06x07x2020"
                    ' 変換元データに項目を追加する
                    convertedTable = ConvertHtsB06x07(originalTable, keizokuKoyoshaCalcTable)
                Case "M_HtsB06x08x2020"
                    ' 変換元データに項目を追加する
                    convertedTable = ConvertHtsB06x08(originalTable)
                Case "M_HtsB06x09x2020"
                    ' 変換元データに項目を追加する
                    convertedTable = ConvertHtsB06x09(originalTable)


                Case "M_HtsB07x01x2020"
                    ' 変換元データに項目を追加する
                    convertedTable = ConvertHtsB07x01(originalTable)

                Case "M_HtsB07x01Meisai2020"
                    ' 変換元データに項目を追加する
                    convertedTable = ConvertHtsB07x01Meisai(originalTable)
                Case "M_HtsB16x06x2020"
                    ' 変換元データに項目を追加する
                    convertedTable = ConvertHtsB16x06(originalTable)
                Case "M_HtsB16x06KintoMeisai2020"
                    ' 変換元データに項目を追加する
                    convertedTable = ConvertHtsB16x06KintoMeisai(originalTable)
                Case "M_HtsChihoBasicInfo2020"
                    ' 変換元データに項目を追加する
                    convertedTable = ConvertHtsChihoBasicInfo(originalTable)

                ' Rows are appended rather than columns. See ConvertHtsBeppyoAutoTenki for the two
                ' fixed MeisaiID values.
                Case "M_HtsBeppyoAutoTenki2020"
                    ' 変換元データに行を追加する
                    convertedTable = ConvertHtsBeppyoAutoTenki(userContext, originalTable)
                ' Rows are swapped: one report registration is removed and another added.
                Case "M_HtsWordProcessorOutputInfo2020"
                    ' 変換元データの行を入れ替える
                    convertedTable = ConvertHtsWordProcessorOutputInfo(userContext, originalTable)
                Case Else
                    ' Copy is required even when nothing changes, because a DataTable can belong
                    ' to only one DataSet. Adding originalTable itself to convertedData would
                    ' throw ArgumentException.
                    convertedTable = originalTable.Copy()

            End Select

            ' Renaming comes after conversion, so the Select Case above still matches the 2020
            ' names. RenameTableName changes the table it receives and returns that same instance.
            Dim addTable As DataTable = RenameTableName(convertedTable)

            ' データをコピー
            convertedData.Tables.Add(addTable)

        Next

    End Sub

    ''' <summary>
    ''' テーブルを追加します。
    ''' </summary>
    ''' <param name="userContext">利用者情報</param>
    ''' <param name="convertKbn">変換の実行区分</param>
    ''' <param name="convertedData">変換後データ</param>
    Protected Overrides Sub AddTables(userContext As UserContextData,
                                         convertKbn As Boolean,
                                         convertedData As DataSet,
                                         connection As SqlConnection,
                                         transaction As SqlTransaction)


        '災害損失欠損金の繰戻し還付請求（共通）
        convertedData.Tables.Add(ConverHtsSaigaiKampuSeikyuCommon(userContext))
        '災害損失欠損金の繰戻し還付請求
        convertedData.Tables.Add(ConverHtsSaigaiKampuSeikyu(userContext))
        '災害欠損金
        convertedData.Tables.Add(ConverHtsSaigaiKesson(userContext))
        '災害に係る損金額
        convertedData.Tables.Add(ConverHtsSaigaiSonkin(userContext))
        '災害に係る損失額
        convertedData.Tables.Add(ConverHtsSaigaiSonshitsu(userContext))
        '災害損失特別勘定
        convertedData.Tables.Add(ConverHtsSaigaiEkikin(userContext))
        '利子割額
        convertedData.Tables.Add(ConvertHtsWB16x09Ato(userContext))

    End Sub


    ''' <summary>
    ''' テーブルを削除します。
    ''' </summary>
    ''' <param name="userContext">利用者情報</param>
    ''' <param name="convertKbn">変換の実行区分</param>
    ''' <param name="convertedData">変換後データ</param>
    Protected Overrides Sub RemoveTables(userContext As UserContextData,
                                         convertKbn As Boolean,
                                         convertedData As DataSet,
                                         connection As SqlConnection,
                                         transaction As SqlTransaction)

        ' RemoveTables finds tables by their 2020 name, because RenameTableName leaves listed
        ' tables unrenamed. DataTableCollection.Remove(String) throws ArgumentException when the
        ' name is absent, so each listed table must be present in convertedData when this runs.
        For Each removeTableName In m_deleteTableNameList20210601
            convertedData.Tables.Remove(removeTableName)
        Next

    End Sub
    ''' <summary>
    ''' Convert2 is the path for data that already carries 2021 table names. When oldVerUpdateFlg is
    ''' set and M_HtsB06x11x2021 already exists, the table-adding step is skipped:
    ''' ReDefineTableFrom1To2 would try to add the five 2021 tables again, and
    ''' DataTableCollection.Add rejects a second table with the same name. The row-filling step runs
    ''' in both branches.
    ''' </summary>
    Protected Overrides Function Convert2(userContext As UserContextData, originalData As DataSet, convertKbn As Boolean, connection As SqlConnection, transaction As SqlTransaction, oldVerUpdateFlg As Boolean) As DataSet
        Dim ret As DataSet = Nothing


        ' 利用者が修正再計算を行った場合
        If oldVerUpdateFlg AndAlso originalData.Tables.Contains("M_HtsB06x11x2021") Then

            ' Reuses the caller's DataSet without redefinition. ConvertDataFrom1To2 still copies
            ' each table before changing it, so the caller's tables are not written to.
            ret = originalData

        Else

            ' Produces copies of all tables, with the two extra BasicInfo columns and five empty
            ' 2021 tables for ConvertFrom1To2 to seed.
            ret = ReDefineTableFrom1To2(originalData)
        End If

        ' After either branch, fills the new tables, registers the new report and stamps
        ' UpdateVersion "20210901" in the basic-info table.
        ret = ConvertFrom1To2(userContext, ret)


        Return ret
    End Function

    ''' <summary>
    ''' 変換後のテーブルを SetValue し、項目を削除します。
    ''' </summary>
    ''' <param name="userContext">利用者情報</param>
    ''' <param name="originalTable">変換元テーブル</param>
    ''' <returns>変換後のテーブルシェイプを含めた DataTable</returns>
    Private Function ConvertHtsBasicInfo(userContext As UserContextData, originalTable As DataTable) As DataTable

        ' Copies the table so the source DataSet keeps its original basic-info rows and columns.
        Dim convertedTable As DataTable = originalTable.Copy()

        For Each row As DataRow In convertedTable.Rows
            ' "20210601" marks that the 2020-to-2021 reshape has run. It still differs from
            ' ConvertedVersion, so RequireConvert keeps returning True until
            ' ConvertDataHtsBasicInfoFrom1To2 stamps "20210901".
            SetValue(row, "UpdateVersion", "20210601")
        Next

        ' 変更前の項目を削除
        Dim removeColumnNames = New String() {
             "NewCoronaKigenEnchoKbn"
                                                  }
        ' Column names are gathered into a RemovedColumnCollection and handed to RemoveColumns in
        ' one call. The other converters that drop columns follow the same pattern.
        Dim removedColumnList = New RemovedColumnCollection
        For Each columnName As String In removeColumnNames
            removedColumnList.Add(columnName)
        Next
        RemoveColumns(convertedTable, removedColumnList)

        Return convertedTable
    End Function

    ''' <summary>
    ''' 変換後のテーブルに項目を追加し、SetValue します。
    ''' </summary>
    ''' <param name="originalTable">変換元テーブル</param>
    ''' <returns>変換後のテーブルシェイプを含めた DataTable</returns>
    Private Function ConvertHtsB01(originalTable As DataTable) As DataTable

        ' Works on a copy, so the columns added below never appear in the source table.
        Dim convertedTable As DataTable = originalTable.Copy()

        ' A column added to a table that already has rows gets DBNull in each existing row, since
        ' no DefaultValue is set. Only YokukiKurikoshiKessonKbn is filled below; the two Decimal
        ' limit columns stay DBNull.
        convertedTable.Columns.Add("YokukiKurikoshiKessonKbn", GetType(Boolean))
        convertedTable.Columns.Add("ChihoKampuZeiSotoZenkiLimit", GetType(Decimal))
        convertedTable.Columns.Add("ChihoKampuZeiSotoZenzenkiLimit", GetType(Decimal))

        For Each convertedRow As DataRow In convertedTable.Rows
            SetValue(convertedRow, "YokukiKurikoshiKessonKbn", False)
        Next

        Return convertedTable
    End Function

    ''' <summary>
    ''' Adds ten Decimal columns that are left DBNull in every row, then drops two EnergySetsubi
    ''' totals. The added and dropped names are disjoint, so the two steps could run in either
    ''' order.
    ''' </summary>
    Private Function ConvertHtsTokubetsuKojoMeisai(originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()

        convertedTable.Columns.Add("KyuyoShikyugakuUpKojoKanogakuToki", GetType(Decimal))
        convertedTable.Columns.Add("KyuyoShikyugakuUpChokaKoseigakuToki", GetType(Decimal))
        convertedTable.Columns.Add("ChushoKyuyoShikyugakuUpKojoKanogakuToki", GetType(Decimal))
        convertedTable.Columns.Add("ChushoKyuyoShikyugakuUpChokaKoseigakuToki", GetType(Decimal))
        convertedTable.Columns.Add("JigyoTekioSetsubiKojoKanogakuJyohoToki", GetType(Decimal))
        convertedTable.Columns.Add("JigyoTekioSetsubiChokaKoseigakuJyohoToki", GetType(Decimal))
        convertedTable.Columns.Add("JigyoTekioSetsubiKojoKanogakuKurinobeToki", GetType(Decimal))
        convertedTable.Columns.Add("JigyoTekioSetsubiChokaKoseigakuKurinobeToki", GetType(Decimal))
        convertedTable.Columns.Add("JigyoTekioSetsubiKojoKanogakuKoritsukaToki", GetType(Decimal))
        convertedTable.Columns.Add("JigyoTekioSetsubiChokaKoseigakuKoritsukaToki", GetType(Decimal))


        ' Drops the same two total names that ConvertHtsChokaKoseigakuMeisai also removes from its
        ' table.
        Dim removeColumnNames = New String() {
            "EnergySetsubiKojoKanogakuZenkiKei",
            "EnergySetsubiChokaKoseigakuZenkiKei"
                                                            }

        Dim removedColumn = New RemovedColumnCollection()
        For Each columnName As String In removeColumnNames
            removedColumn.Add(columnName)
        Next
        RemoveColumns(convertedTable, removedColumn)

        Return convertedTable
    End Function

    ''' <summary>
    ''' Only removes columns: two numbered groups (suffix 1 and 2) of four EnergySetsubi items each,
    ''' plus their two totals, ten names in all. Row values in the remaining columns are carried
    ''' over unchanged by Copy.
    ''' </summary>
    Private Function ConvertHtsChokaKoseigakuMeisai(originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()


        Dim removeColumnNames = New String() {
            "EnergySetsubiJigyonendoFrom1",
            "EnergySetsubiJigyonendoTo1",
            "EnergySetsubiTokiKojoKanogaku1",
            "EnergySetsubiChokaKoseigaku1",
            "EnergySetsubiJigyonendoFrom2",
            "EnergySetsubiJigyonendoTo2",
            "EnergySetsubiTokiKojoKanogaku2",
            "EnergySetsubiChokaKoseigaku2",
            "EnergySetsubiKojoKanogakuZenkiKei",
            "EnergySetsubiChokaKoseigakuZenkiKei"
                                                            }

        Dim removedColumn = New RemovedColumnCollection()
        For Each columnName As String In removeColumnNames
            removedColumn.Add(columnName)
        Next
        RemoveColumns(convertedTable, removedColumn)

        Return convertedTable
    End Function
    ''' <summary>
    ''' Adds 22 columns to the copied table in three groups: Tekiyo, ZenJigyoNendo and Tokutei. For
    ''' each row it then copies twelve values from the matching row of the keizoku lookup table
    ''' passed in from ConvertTables. Added columns that nothing below assigns remain DBNull.
    ''' </summary>
    Private Function ConvertHtsB06x07(originalTable As DataTable, keizokuKoyoshaCalcTable As DataTable) As DataTable

        Dim convertedTable As DataTable = originalTable.Copy()

        convertedTable.Columns.Add("TekiyoKyuyoTashaShiharaiGaku", GetType(Decimal))
        convertedTable.Columns.Add("TekiyoKoyoAnteiJoseiGaku", GetType(Decimal))
        convertedTable.Columns.Add("TekiyoSashihikiGaku", GetType(Decimal))
        convertedTable.Columns.Add("TekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku", GetType(Decimal))

        convertedTable.Columns.Add("ZenJigyoNendoJigyoNendoFrom", GetType(Date))
        convertedTable.Columns.Add("ZenJigyoNendoJigyoNendoTo", GetType(Date))
        convertedTable.Columns.Add("ZenJigyoNendoKyuyoTashaShiharaiGaku", GetType(Decimal))
        convertedTable.Columns.Add("ZenJigyoNendoKoyoAnteiJoseiGaku", GetType(Decimal))
        convertedTable.Columns.Add("ZenJigyoNendoSashihikiGaku", GetType(Decimal))
        convertedTable.Columns.Add("ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku", GetType(Decimal))
        convertedTable.Columns.Add("ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn", GetType(Boolean))

        convertedTable.Columns.Add("TokuteiKikanJigyoNendoFrom", GetType(Date))
        convertedTable.Columns.Add("TokuteiKikanJigyoNendoTo", GetType(Date))
        convertedTable.Columns.Add("TokuteiKoyoshaKyuyoShikyuGaku", GetType(Decimal))
        convertedTable.Columns.Add("TokuteiKyuyoTashaShiharaiGaku", GetType(Decimal))
        convertedTable.Columns.Add("TokuteiKoyoAnteiJoseiGaku", GetType(Decimal))
        convertedTable.Columns.Add("TokuteiSashihikiGaku", GetType(Decimal))
        convertedTable.Columns.Add("TokuteiKikanJigyoNendoTsukisu", GetType(Integer))
        convertedTable.Columns.Add("TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku", GetType(Decimal))
        convertedTable.Columns.Add("SonEkiGenkaShokyakuhi", GetType(Decimal))
        convertedTable.Columns.Add("TokubetsuShokyakuJumbikinTsumitateGaku", GetType(Decimal))
        convertedTable.Columns.Add("GenkaShokyakuhiTotal", GetType(Decimal))


        ' Each row of the copied table is matched to exactly one lookup row before its values are
        ' filled.
        For Each convertedRow As DataRow In convertedTable.Rows

            ' Both sides are normalised the same way, with NStr on JimushoID and NInt on NaibuID,
            ' before comparing. First throws InvalidOperationException when no row matches, so
            ' each row here needs a partner row. When several match, the first in table order
            ' wins. The lookup is a linear scan for each row.
            Dim originalRow As DataRow = keizokuKoyoshaCalcTable.AsEnumerable() _
                .Where(Function(r) NStr(r("JimushoID")) = NStr(convertedRow("JimushoID")) _
                         AndAlso NInt(r("NaibuID")) = NInt(convertedRow("NaibuID"))) _
                .First()

            ' TekiyoKoyoshaKyuyoShikyuGaku is not among the columns added above, so the source
            ' table must already have it. The same holds for ZenJigyoNendoKoyoshaKyuyoShikyuGaku
            ' below. Source and target names differ: the lookup's ...Kingaku columns feed
            ' ...KyuyoShikyuGaku columns.
            SetValue(convertedRow, "TekiyoKoyoshaKyuyoShikyuGaku", originalRow("TekiyoKeizokuKoyoshaKingaku"))
            SetValue(convertedRow, "ZenJigyoNendoJigyoNendoFrom", originalRow("ZenJigyoNendoJigyoNendoFrom"))
            SetValue(convertedRow, "ZenJigyoNendoJigyoNendoTo", originalRow("ZenJigyoNendoJigyoNendoTo"))
            SetValue(convertedRow, "ZenJigyoNendoKoyoshaKyuyoShikyuGaku", originalRow("ZenJigyoNendoKeizokuKoyoshaKingaku"))
            ' Source and target names differ here too: ZenJigyoNendoKeizokuKoyoshaKyuyoShikyuGaku
            ' goes into the Hikaku-named column, and its Kbn flag is carried alongside into the
            ' matching Kbn column.
            SetValue(convertedRow, "ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku", originalRow("ZenJigyoNendoKeizokuKoyoshaKyuyoShikyuGaku"))
            SetValue(convertedRow, "ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn", originalRow("ZenJigyoNendoKeizokuKoyoshaKyuyoShikyuGakuKbn"))
            SetValue(convertedRow, "TokuteiKikanJigyoNendoFrom", originalRow("TokuteiKikanJigyoNendoFrom"))
            SetValue(convertedRow, "TokuteiKikanJigyoNendoTo", originalRow("TokuteiKikanJigyoNendoTo"))
            ' TokuteiKikanKeizokuKoyoshaKingaku feeds TokuteiKoyoshaKyuyoShikyuGaku. The other
            ' Tokutei amounts added above are left DBNull.
            SetValue(convertedRow, "TokuteiKoyoshaKyuyoShikyuGaku", originalRow("TokuteiKikanKeizokuKoyoshaKingaku"))
            SetValue(convertedRow, "TokuteiKikanJigyoNendoTsukisu", originalRow("TokuteiKikanJigyoNendoTsukisu"))
            SetValue(convertedRow, "SonEkiGenkaShokyakuhi", originalRow("SonEkiGenkaShokyakuhi"))
            SetValue(convertedRow, "TokubetsuShokyakuJumbikinTsumitateGaku", originalRow("TokubetsuShokyakuJumbikinTsumitateGaku"))
        Next
        Return convertedTable
    End Function

    ''' <summary>
    ''' Adds four Decimal columns and assigns no values, so every existing row holds DBNull in them.
    ''' </summary>
    Private Function ConvertHtsB06x08(originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()

        convertedTable.Columns.Add("ZogenShikenKenkyuhiRateOver", GetType(Decimal))
        convertedTable.Columns.Add("ZeigakuKojoRateOver", GetType(Decimal))
        convertedTable.Columns.Add("KijunNendoGenshoRateOver", GetType(Decimal))
        convertedTable.Columns.Add("GenshoWariaiTokureiKasanRate", GetType(Decimal))


        Return convertedTable
    End Function
    ''' <summary>
    ''' Adds only GenshoWariaiTokureiKasanRate, the same column name ConvertHtsB06x08 adds to its
    ''' table, left DBNull.
    ''' </summary>
    Private Function ConvertHtsB06x09(originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()

        convertedTable.Columns.Add("GenshoWariaiTokureiKasanRate", GetType(Decimal))

        Return convertedTable
    End Function
    ''' <summary>
    ''' Adds seven Boolean flags, each derived from the amount column whose name it extends with
    ''' Kbn.
    ''' </summary>
    Private Function ConvertHtsB07x01(originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()
        ' 新規項目の追加
        convertedTable.Columns.Add("TokiSaigaiKurimodoshiGakuKbn", GetType(Boolean))
        convertedTable.Columns.Add("MesshitsuTanaoroshiGakuKbn", GetType(Boolean))
        convertedTable.Columns.Add("MesshitsuKoteiGakuKbn", GetType(Boolean))
        convertedTable.Columns.Add("KaifukuTanaoroshiGakuKbn", GetType(Boolean))
        convertedTable.Columns.Add("KaifukuKoteiGakuKbn", GetType(Boolean))
        convertedTable.Columns.Add("HasseiKakudaiBoshiTanaoroshiGakuKbn", GetType(Boolean))
        convertedTable.Columns.Add("HasseiKakudaiBoshiKoteiGakuKbn", GetType(Boolean))


        For Each convertedRow As DataRow In convertedTable.Rows
            ' The flag is True whenever NDec of the amount is non-zero, which includes negative
            ' amounts. For example, TokiSaigaiKurimodoshiGaku 250000 gives True and 0 gives False.
            ' The same rule is repeated for each of the six pairs that follow.
            If NDec(convertedRow("TokiSaigaiKurimodoshiGaku")) <> 0 Then
                SetValue(convertedRow, "TokiSaigaiKurimodoshiGakuKbn", True)
            Else
                SetValue(convertedRow, "TokiSaigaiKurimodoshiGakuKbn", False)
            End If
            If NDec(convertedRow("MesshitsuTanaoroshiGaku")) <> 0 Then
                SetValue(convertedRow, "MesshitsuTanaoroshiGakuKbn", True)
            Else
                SetValue(convertedRow, "MesshitsuTanaoroshiGakuKbn", False)
            End If
            If NDec(convertedRow("MesshitsuKoteiGaku")) <> 0 Then
                SetValue(convertedRow, "MesshitsuKoteiGakuKbn", True)
            Else
                SetValue(convertedRow, "MesshitsuKoteiGakuKbn", False)
            End If
            If NDec(convertedRow("KaifukuTanaoroshiGaku")) <> 0 Then
                SetValue(convertedRow, "KaifukuTanaoroshiGakuKbn", True)
            Else
                SetValue(convertedRow, "KaifukuTanaoroshiGakuKbn", False)
            End If
            If NDec(convertedRow("KaifukuKoteiGaku")) <> 0 Then
                SetValue(convertedRow, "KaifukuKoteiGakuKbn", True)
            Else
                SetValue(convertedRow, "KaifukuKoteiGakuKbn", False)
            End If
            If NDec(convertedRow("HasseiKakudaiBoshiTanaoroshiGaku")) <> 0 Then
                SetValue(convertedRow, "HasseiKakudaiBoshiTanaoroshiGakuKbn", True)
            Else
                SetValue(convertedRow, "HasseiKakudaiBoshiTanaoroshiGakuKbn", False)
            End If
            If NDec(convertedRow("HasseiKakudaiBoshiKoteiGaku")) <> 0 Then
                SetValue(convertedRow, "HasseiKakudaiBoshiKoteiGakuKbn", True)
            Else
                SetValue(convertedRow, "HasseiKakudaiBoshiKoteiGakuKbn", False)
            End If
        Next
        Return convertedTable
    End Function

    ''' <summary>
    ''' Unlike ConvertHtsB07x01, no amount is inspected: both new flags are set to False on every
    ''' row.
    ''' </summary>
    Private Function ConvertHtsB07x01Meisai(originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()
        ' 新規項目の追加
        convertedTable.Columns.Add("AoiroSaigaiTokiKojoGakuKbn", GetType(Boolean))
        convertedTable.Columns.Add("AoiroSaigaiYokukiKojoGakuKbn", GetType(Boolean))

        For Each convertedRow As DataRow In convertedTable.Rows
            SetValue(convertedRow, "AoiroSaigaiTokiKojoGakuKbn", False)
            SetValue(convertedRow, "AoiroSaigaiYokukiKojoGakuKbn", False)
        Next
        Return convertedTable

    End Function

    ''' <summary>
    ''' Adds ten Decimal total columns with no values, so they stay DBNull until recalculated
    ''' elsewhere.
    ''' </summary>
    Private Function ConvertHtsB16x06(originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()

        convertedTable.Columns.Add("KintoSpecialShokyakuLimitGakuTotalSoto", GetType(Decimal))
        convertedTable.Columns.Add("KintoSpecialShokyakuLimitGakuTotal", GetType(Decimal))
        convertedTable.Columns.Add("KintoZenkiKurikoshiFusokuGakuTotal", GetType(Decimal))
        convertedTable.Columns.Add("KintoTokiShokyakuLimitGakuTotalTotal", GetType(Decimal))
        convertedTable.Columns.Add("KintoYokukiKurikoshiFusokuGakuTotal", GetType(Decimal))
        convertedTable.Columns.Add("KintoTokiKirisuteFusokuGakuTotal", GetType(Decimal))
        convertedTable.Columns.Add("KintoSashihikiYokukiKurikoshiGakuTotal", GetType(Decimal))
        convertedTable.Columns.Add("KintoYokukiKurikoshiFusokuGakuZenkiTotal", GetType(Decimal))
        convertedTable.Columns.Add("KintoYokukiKurikoshiFusokuGakuTokiTotal", GetType(Decimal))
        convertedTable.Columns.Add("KintoGappeiShokyakuFusokuGakuTotal", GetType(Decimal))

        Return convertedTable
    End Function
    ''' <summary>
    ''' Adds seventeen columns of mixed types and assigns none of them. Several names mirror the
    ''' Kinto...Total columns that ConvertHtsB16x06 adds to M_HtsB16x06x2020.
    ''' </summary>
    Private Function ConvertHtsB16x06KintoMeisai(originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()
        convertedTable.Columns.Add("KubunNumber", GetType(String))
        convertedTable.Columns.Add("KubunNumberSub", GetType(Integer))
        convertedTable.Columns.Add("TekiyoMeisaiID", GetType(Integer))
        convertedTable.Columns.Add("TekiyoJo", GetType(String))
        convertedTable.Columns.Add("TekiyoJo2", GetType(String))
        convertedTable.Columns.Add("TekiyoKo", GetType(String))
        convertedTable.Columns.Add("TekiyoJoKoShokyakuRitsu", GetType(Integer))
        convertedTable.Columns.Add("SpecialShokyakuLimitGaku", GetType(Decimal))
        convertedTable.Columns.Add("SpecialShokyakuLimitGakuSoto", GetType(Decimal))
        convertedTable.Columns.Add("ZenkiKurikoshiFusokuGaku", GetType(Decimal))
        convertedTable.Columns.Add("TokiShokyakuLimitGakuTotal", GetType(Decimal))
        convertedTable.Columns.Add("YokukiKurikoshiFusokuGaku", GetType(Decimal))
        convertedTable.Columns.Add("TokiKirisuteFusokuGaku", GetType(Decimal))
        convertedTable.Columns.Add("SashihikiYokukiKurikoshiGaku", GetType(Decimal))
        convertedTable.Columns.Add("YokukiKurikoshiFusokuGakuZenki", GetType(Decimal))
        convertedTable.Columns.Add("YokukiKurikoshiFusokuGakuToki", GetType(Decimal))
        convertedTable.Columns.Add("GappeiShokyakuFusokuGaku", GetType(Decimal))

        Return convertedTable
    End Function
    ''' <summary>
    ''' 変換後のテーブルに行を追加します。
    ''' </summary>
    ''' <param name="userContext">利用者情報</param>
    ''' <param name="originalTable">変換元テーブル</param>
    ''' <returns>変換後のテーブルシェイプを含めた DataTable</returns>
    Private Function ConvertHtsBeppyoAutoTenki(userContext As UserContextData, originalTable As DataTable) As DataTable

        ' Rows are appended to a copy, leaving the source table's rows as they were.
        Dim convertedTable As DataTable = originalTable.Copy()

        Dim addRow As DataRow

        ' The loop yields exactly two rows, MeisaiID 22 and 23, appended whatever rows the table
        ' already holds. Nothing checks for existing rows with these IDs. If the copied table kept
        ' a primary key on these key columns, Rows.Add would reject a duplicate with
        ' ConstraintException.
        For meisaiID As Integer = 22 To 23
            addRow = convertedTable.NewRow()
            SetValue(addRow, "JimushoID", userContext.JimushoID)
            SetValue(addRow, "NaibuID", userContext.Komonsaki.NaibuID)
            SetValue(addRow, "MeisaiID", meisaiID)

            ' Both rows share TenkiKbn True, ShotokuCalcShoriKbn "0" and the same
            ' RiekiTsumitateName. They differ in KomokuName and ShotokuCalcName, in
            ' ShotokuCalcKagenKbn ("0" for 22, "1" for 23) and in RiekiTsumitateShoriKbn ("1" for
            ' 22, "2" for 23).
            Select Case meisaiID
                Case 22
                    SetValue(addRow, "KomokuName", "災害損失特別勘定取崩不足額")
                    SetValue(addRow, "TenkiKbn", True)
                    SetValue(addRow, "ShotokuCalcName", "災害損失特別勘定取崩不足")
                    SetValue(addRow, "ShotokuCalcKagenKbn", "0")
                    SetValue(addRow, "ShotokuCalcShoriKbn", "0")
                    SetValue(addRow, "RiekiTsumitateName", "災害損失特別勘定")
                    SetValue(addRow, "RiekiTsumitateShoriKbn", "1")

                Case 23
                    SetValue(addRow, "KomokuName", "災害損失特別勘定取崩超過額")
                    SetValue(addRow, "TenkiKbn", True)
                    SetValue(addRow, "ShotokuCalcName", "災害損失特別勘定取崩超過")
                    SetValue(addRow, "ShotokuCalcKagenKbn", "1")
                    SetValue(addRow, "ShotokuCalcShoriKbn", "0")
                    SetValue(addRow, "RiekiTsumitateName", "災害損失特別勘定")
                    SetValue(addRow, "RiekiTsumitateShoriKbn", "2")
            End Select

            ' Columns not assigned above stay at the new row's defaults, normally DBNull.
            convertedTable.Rows.Add(addRow)

        Next

        Return convertedTable
    End Function


    ''' <summary>
    ''' Replaces the single date column ShinkokuKisoDate with four parts: era as text, plus year,
    ''' month and day as integers.
    ''' </summary>
    Private Function ConvertHtsChihoBasicInfo(originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()

        convertedTable.Columns.Add("ShinkokuKisoEra", GetType(String))
        convertedTable.Columns.Add("ShinkokuKisoYear", GetType(Integer))
        convertedTable.Columns.Add("ShinkokuKisoMonth", GetType(Integer))
        convertedTable.Columns.Add("ShinkokuKisoDay", GetType(Integer))

        Dim japaneseEra As JapaneseEra
        For Each convertedRow As DataRow In convertedTable.Rows
            ' Rows without a date are skipped, so their four new columns stay DBNull. Rows with a
            ' date get all four parts filled together.
            If IsDBNull(convertedRow("ShinkokuKisoDate")) = False Then
                ' 日付を和暦に変換する
                Dim shinkokuKisoDate As Date = System.Convert.ToDateTime(convertedRow("ShinkokuKisoDate"))
                Dim dateUtil As DateUtil = New DateUtil()
                ' A new DateUtil is created for each row. EraNumber is stored through ToString
                ' because ShinkokuKisoEra is a String column, while Year, Month and Day fill
                ' Integer columns.
                japaneseEra = dateUtil.ToJapaneseEra(shinkokuKisoDate)
                SetValue(convertedRow, "ShinkokuKisoEra", japaneseEra.EraNumber.ToString())
                SetValue(convertedRow, "ShinkokuKisoYear", japaneseEra.Year)
                SetValue(convertedRow, "ShinkokuKisoMonth", japaneseEra.Month)
                SetValue(convertedRow, "ShinkokuKisoDay", japaneseEra.Day)
            End If
        Next

        ' 変更前の項目を削除
        Dim removeColumnNames = New String() {
            "ShinkokuKisoDate"
                                                  }
        Dim removedColumn = New RemovedColumnCollection()
        For Each columnName As String In removeColumnNames
            removedColumn.Add(columnName)
        Next
        ' Must come after the loop, which still reads ShinkokuKisoDate. Dropping the column first
        ' would make that read fail.
        RemoveColumns(convertedTable, removedColumn)

        Return convertedTable
    End Function

    ''' <summary>
    ''' 追加するテーブルを作成して返します。
    ''' </summary>
    ''' <param name="userContext">利用者情報</param>
    ''' <returns>追加テーブルシェイプを含めた DataTable</returns>
    Private Function ConverHtsSaigaiKampuSeikyuCommon(userContext As UserContextData) As DataTable

        ' Builds the single row of the new common table. It holds the key columns plus the fixed
        ' codes "1" for KampuKinyuBankKbn and "2" for KampuKinyuShitenKbn, taken as they stand;
        ' every other column stays DBNull.
        Dim convertedTable As DataTable = AddHtsSaigaiKampuSeikyuCommon()
        Dim convertedRow As DataRow

        convertedRow = convertedTable.NewRow()
        SetValue(convertedRow, "JimushoID", userContext.JimushoID)
        SetValue(convertedRow, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(convertedRow, "KampuKinyuBankKbn", "1")
        SetValue(convertedRow, "KampuKinyuShitenKbn", "2")

        convertedTable.Rows.Add(convertedRow)
        Return convertedTable
    End Function

    ''' <summary>
    ''' Seeds two detail rows, MeisaiID 0 and 1, under the same JimushoID and NaibuID. Each gets
    ''' KurimodoshiSaigaiKessonKingakuKbn False, so the flag is never DBNull.
    ''' </summary>
    Private Function ConverHtsSaigaiKampuSeikyu(userContext As UserContextData) As DataTable

        Dim convertedTable As DataTable = AddHtsSaigaiKampuSeikyu()

        Dim addRow As DataRow
        For meisaiID As Integer = 0 To 1
            addRow = convertedTable.NewRow()
            SetValue(addRow, "JimushoID", userContext.JimushoID)
            SetValue(addRow, "NaibuID", userContext.Komonsaki.NaibuID)
            SetValue(addRow, "MeisaiID", meisaiID)

            SetValue(addRow, "KurimodoshiSaigaiKessonKingakuKbn", False)

            convertedTable.Rows.Add(addRow)
        Next

        Return convertedTable

    End Function

    ''' <summary>
    ''' Seeds one row holding only the key columns. The amount and date columns stay DBNull until
    ''' entered.
    ''' </summary>
    Private Function ConverHtsSaigaiKesson(userContext As UserContextData) As DataTable

        Dim convertedTable As DataTable = AddHtsSaigaiKesson()
        Dim convertedRow As DataRow

        convertedRow = convertedTable.NewRow()
        SetValue(convertedRow, "JimushoID", userContext.JimushoID)
        SetValue(convertedRow, "NaibuID", userContext.Komonsaki.NaibuID)

        convertedTable.Rows.Add(convertedRow)

        Return convertedTable
    End Function

    ''' <summary>
    ''' Seeds one key-only row, in the same way as ConverHtsSaigaiKesson.
    ''' </summary>
    Private Function ConverHtsSaigaiSonkin(userContext As UserContextData) As DataTable

        Dim convertedTable As DataTable = AddHtsSaigaiSonkin()
        Dim convertedRow As DataRow

        convertedRow = convertedTable.NewRow()
        SetValue(convertedRow, "JimushoID", userContext.JimushoID)
        SetValue(convertedRow, "NaibuID", userContext.Komonsaki.NaibuID)

        convertedTable.Rows.Add(convertedRow)

        Return convertedTable
    End Function

    ''' <summary>
    ''' Seeds one key-only row, in the same way as ConverHtsSaigaiKesson.
    ''' </summary>
    Private Function ConverHtsSaigaiSonshitsu(userContext As UserContextData) As DataTable


        Dim convertedTable As DataTable = AddHtsSaigaiSonshitsu()
        Dim convertedRow As DataRow

        convertedRow = convertedTable.NewRow()
        SetValue(convertedRow, "JimushoID", userContext.JimushoID)
        SetValue(convertedRow, "NaibuID", userContext.Komonsaki.NaibuID)

        convertedTable.Rows.Add(convertedRow)

        Return convertedTable
    End Function

    ''' <summary>
    ''' Seeds one row and sets all five Boolean flags to False. The table's Date and Decimal columns
    ''' are left DBNull.
    ''' </summary>
    Private Function ConverHtsSaigaiEkikin(userContext As UserContextData) As DataTable


        Dim convertedTable As DataTable = AddHtsSaigaiEkikin()
        Dim convertedRow As DataRow

        convertedRow = convertedTable.NewRow()
        SetValue(convertedRow, "JimushoID", userContext.JimushoID)
        SetValue(convertedRow, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(convertedRow, "TorikuzushiGakuKbn", False)
        SetValue(convertedRow, "LastTorikuzushiNendoKbn", False)
        SetValue(convertedRow, "LastTorikuzushiNendoGakuKbn", False)
        SetValue(convertedRow, "YoTorikuzushiGakuKbn", False)
        SetValue(convertedRow, "EkikinSannyuGakuKbn", False)

        convertedTable.Rows.Add(convertedRow)

        Return convertedTable
    End Function


    ''' <summary>
    ''' Swaps report registrations. Every row for HtsWB17x04MaeEdit is removed, matching the table
    ''' that RemoveTables drops. One row for HtsWB16x09AtoEdit is added, matching the table that
    ''' AddTables creates.
    ''' </summary>
    Private Function ConvertHtsWordProcessorOutputInfo(userContext As UserContextData, originalTable As DataTable) As DataTable

        Dim convertedTable As DataTable = originalTable.Copy()
        ' ToList materialises the matches first. Removing rows from Rows while the same collection
        ' is being enumerated would throw InvalidOperationException. Rows.Remove takes each row
        ' out entirely, so it does not linger as a Deleted row.
        convertedTable.AsEnumerable().Where(Function(r) NStr(r("ReportClassName")) = "HtsWB17x04MaeEdit").ToList().ForEach(
            Sub(r) convertedTable.Rows.Remove(r)
        )

        ' 利子割額
        Dim addRow As DataRow = convertedTable.NewRow()
        ' OutputKbn "0" is the value given to the new report registration, the same code
        ' ConvertDataHtsWordProcessorOutputInfoFrom1To2 uses for its report.
        SetValue(addRow, "JimushoID", userContext.JimushoID)
        SetValue(addRow, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(addRow, "ReportClassName", "HtsWB16x09AtoEdit")
        SetValue(addRow, "OutputKbn", "0")
        SetValue(addRow, "LastUpdateUserID", userContext.User.UserID)
        ' Now is local machine time. The audit columns of every row this class seeds use it.
        SetValue(addRow, "LastUpdateTime", Now)
        convertedTable.Rows.Add(addRow)

        Return convertedTable
    End Function
    ''' <summary>
    ''' 追加するテーブルを作成して返します。
    ''' </summary>
    ''' <param name="userContext">利用者情報</param>
    ''' <returns>追加テーブルシェイプを含めた DataTable</returns>
    Private Function ConvertHtsWB16x09Ato(userContext As UserContextData) As DataTable

        ' Seeds one page row, PageNumber 1, plus audit columns. All M1–M4 item columns stay
        ' DBNull.
        Dim convertedTable As DataTable = AddHtsWB16x09Ato()
        Dim convertedRow As DataRow

        convertedRow = convertedTable.NewRow()
        SetValue(convertedRow, "JimushoID", userContext.JimushoID)
        SetValue(convertedRow, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(convertedRow, "PageNumber", 1)
        SetValue(convertedRow, "LastUpdateUserID", userContext.User.UserID)
        SetValue(convertedRow, "LastUpdateTime", Now)
        convertedTable.Rows.Add(convertedRow)

        Return convertedTable
    End Function

    ''' <summary>
    ''' Builds the empty schema for the common refund-request table. All the Add... schema builders
    ''' share one shape: JimushoID and NaibuID first, RowVersion, LastUpdateUserID and
    ''' LastUpdateTime last. None of them declares a primary key or constraint, so nothing rejects
    ''' duplicate rows. The names already end in 2021 and never pass through RenameTableName.
    ''' </summary>
    Private Function AddHtsSaigaiKampuSeikyuCommon() As DataTable

        Dim tbl As New DataTable("M_HtsSaigaiKampuSeikyuCommon2021")

        tbl.Columns.Add("JimushoID", GetType(String))
        tbl.Columns.Add("NaibuID", GetType(Integer))

        tbl.Columns.Add("KampuKinyuBankName", GetType(String))
        tbl.Columns.Add("KampuKinyuBankKbn", GetType(String))
        tbl.Columns.Add("KampuKinyuShitenName", GetType(String))
        tbl.Columns.Add("KampuKinyuShitenKbn", GetType(String))
        tbl.Columns.Add("KampuKinyuYokinShurui", GetType(String))
        tbl.Columns.Add("KampuKinyuKozaNumber", GetType(String))
        tbl.Columns.Add("KampuKinyuYuchoSign", GetType(String))
        tbl.Columns.Add("KampuKinyuYuchoNumber", GetType(String))
        tbl.Columns.Add("KampuKinyuYubinName", GetType(String))

        tbl.Columns.Add("RowVersion", GetType(Byte()))
        tbl.Columns.Add("LastUpdateUserID", GetType(String))
        tbl.Columns.Add("LastUpdateTime", GetType(Date))

        '---------------------------------------------
        'テーブルを返却
        '---------------------------------------------
        Return tbl

    End Function

    ''' <summary>
    ''' MeisaiID is a third key column, so ConverHtsSaigaiKampuSeikyu can store its rows 0 and 1
    ''' side by side.
    ''' </summary>
    Private Function AddHtsSaigaiKampuSeikyu() As DataTable

        Dim tbl As New DataTable("M_HtsSaigaiKampuSeikyu2021")

        tbl.Columns.Add("JimushoID", GetType(String))
        tbl.Columns.Add("NaibuID", GetType(Integer))
        tbl.Columns.Add("MeisaiID", GetType(Integer))

        tbl.Columns.Add("SaigaiKessonNendoFrom", GetType(Date))
        tbl.Columns.Add("SaigaiKessonNendoTo", GetType(Date))
        tbl.Columns.Add("KampuJigyoNendoFrom", GetType(Date))
        tbl.Columns.Add("KampuJigyoNendoTo", GetType(Date))
        tbl.Columns.Add("SaigaiKessonKingaku", GetType(Decimal))
        tbl.Columns.Add("KurimodoshiSaigaiKessonKingaku", GetType(Decimal))
        tbl.Columns.Add("KurimodoshiSaigaiKessonKingakuKbn", GetType(Boolean))
        tbl.Columns.Add("ShotokuKingaku", GetType(Decimal))
        tbl.Columns.Add("KiKurimodoshiKingaku", GetType(Decimal))
        tbl.Columns.Add("SashihikiShotokuKingaku", GetType(Decimal))
        tbl.Columns.Add("KakuteiHojinZeigaku", GetType(Decimal))
        tbl.Columns.Add("KasoKeiriKojoZeigaku", GetType(Decimal))
        tbl.Columns.Add("KojoZeigaku", GetType(Decimal))
        tbl.Columns.Add("ShitoHitokuZeigaku", GetType(Decimal))
        tbl.Columns.Add("TochiJotoZeigaku", GetType(Decimal))
        tbl.Columns.Add("LeaseTorimodoshiZeigaku", GetType(Decimal))
        tbl.Columns.Add("HojinZeigaku", GetType(Decimal))
        tbl.Columns.Add("KiKampuZeigaku", GetType(Decimal))
        tbl.Columns.Add("SashihikiHojinZeigaku", GetType(Decimal))
        tbl.Columns.Add("KampuKingaku", GetType(Decimal))
        tbl.Columns.Add("LimitDate", GetType(Date))
        tbl.Columns.Add("ShinkokushoDate", GetType(Date))
        tbl.Columns.Add("RowVersion", GetType(Byte()))
        tbl.Columns.Add("LastUpdateUserID", GetType(String))
        tbl.Columns.Add("LastUpdateTime", GetType(Date))

        '---------------------------------------------
        'テーブルを返却
        '---------------------------------------------
        Return tbl

    End Function

    ''' <summary>
    ''' Schema with two numbered groups (1 and 2) of From/To dates and an amount, plus overall
    ''' amounts.
    ''' </summary>
    Private Function AddHtsSaigaiKesson() As DataTable

        Dim tbl As New DataTable("M_HtsSaigaiKesson2021")

        tbl.Columns.Add("JimushoID", GetType(String))
        tbl.Columns.Add("NaibuID", GetType(Integer))

        tbl.Columns.Add("SaigaiKessonKingaku", GetType(Decimal))
        tbl.Columns.Add("KampuNendoKurimodoshiKingaku", GetType(Decimal))
        tbl.Columns.Add("KurimodoshiKampuNendo1From", GetType(Date))
        tbl.Columns.Add("KurimodoshiKampuNendo1To", GetType(Date))
        tbl.Columns.Add("KurimodoshiKessonKingaku1", GetType(Decimal))
        tbl.Columns.Add("KurimodoshiKampuNendo2From", GetType(Date))
        tbl.Columns.Add("KurimodoshiKampuNendo2To", GetType(Date))
        tbl.Columns.Add("KurimodoshiKessonKingaku2", GetType(Decimal))
        tbl.Columns.Add("RowVersion", GetType(Byte()))
        tbl.Columns.Add("LastUpdateUserID", GetType(String))
        tbl.Columns.Add("LastUpdateTime", GetType(Date))

        '---------------------------------------------
        'テーブルを返却
        '---------------------------------------------
        Return tbl

    End Function

    ''' <summary>
    ''' Schema of one date and a set of Decimal amounts; ConverHtsSaigaiSonkin fills only the keys.
    ''' </summary>
    Private Function AddHtsSaigaiSonkin() As DataTable

        Dim tbl As New DataTable("M_HtsSaigaiSonkin2021")

        tbl.Columns.Add("JimushoID", GetType(String))
        tbl.Columns.Add("NaibuID", GetType(Integer))

        tbl.Columns.Add("SaigaiDate", GetType(Date))
        tbl.Columns.Add("MitsumoriTotal", GetType(Decimal))
        tbl.Columns.Add("HokenKinTotal", GetType(Decimal))
        tbl.Columns.Add("NounyuLimitGaku", GetType(Decimal))
        tbl.Columns.Add("TokiKuriireGaku", GetType(Decimal))
        tbl.Columns.Add("KuriireLimitGaku", GetType(Decimal))
        tbl.Columns.Add("KuriireLimitOverGaku", GetType(Decimal))
        tbl.Columns.Add("KimatsuSaigaiSonshitsuZandaka", GetType(Decimal))
        tbl.Columns.Add("RowVersion", GetType(Byte()))
        tbl.Columns.Add("LastUpdateUserID", GetType(String))
        tbl.Columns.Add("LastUpdateTime", GetType(Date))

        '---------------------------------------------
        'テーブルを返却
        '---------------------------------------------
        Return tbl

    End Function

    ''' <summary>
    ''' Schema of Jodan/Gedan amount pairs and totals, all Decimal; seeded with keys only.
    ''' </summary>
    Private Function AddHtsSaigaiSonshitsu() As DataTable

        Dim tbl As New DataTable("M_HtsSaigaiSonshitsu2021")

        tbl.Columns.Add("JimushoID", GetType(String))
        tbl.Columns.Add("NaibuID", GetType(Integer))

        tbl.Columns.Add("HigaiKaifukuGakuTokubetsuKanjoJodan", GetType(Decimal))
        tbl.Columns.Add("HigaiKaifukuGakuTokubetsuKanjoGedan", GetType(Decimal))
        tbl.Columns.Add("TokubetsuKanjoTotalJodan", GetType(Decimal))
        tbl.Columns.Add("TokubetsuKanjoTotalGedan", GetType(Decimal))
        tbl.Columns.Add("ShisanMesshitsuGakuTotal", GetType(Decimal))
        tbl.Columns.Add("HigaiKaifukuHiyouGakuTotal", GetType(Decimal))
        tbl.Columns.Add("HigaiBoshiGakuTotal", GetType(Decimal))
        tbl.Columns.Add("SonshitsuGakuTotal", GetType(Decimal))
        tbl.Columns.Add("HokenKinOrSongaiBaishoKinTotal", GetType(Decimal))

        tbl.Columns.Add("RowVersion", GetType(Byte()))
        tbl.Columns.Add("LastUpdateUserID", GetType(String))
        tbl.Columns.Add("LastUpdateTime", GetType(Date))

        '---------------------------------------------
        'テーブルを返却
        '---------------------------------------------
        Return tbl

    End Function

    ''' <summary>
    ''' Schema whose five Boolean Kbn columns are the ones ConverHtsSaigaiEkikin sets to False.
    ''' </summary>
    Private Function AddHtsSaigaiEkikin() As DataTable

        Dim tbl As New DataTable("M_HtsSaigaiEkikin2021")

        tbl.Columns.Add("JimushoID", GetType(String))
        tbl.Columns.Add("NaibuID", GetType(Integer))

        tbl.Columns.Add("SaigaiDate", GetType(Date))
        tbl.Columns.Add("SaigaiAfter1YearDate", GetType(Date))
        tbl.Columns.Add("ShuzenLateKanryoNendoFrom", GetType(Date))
        tbl.Columns.Add("ShuzenLateKanryoNendoTo", GetType(Date))
        tbl.Columns.Add("TorikuzushiGaku", GetType(Decimal))
        tbl.Columns.Add("TorikuzushiGakuKbn", GetType(Boolean))
        tbl.Columns.Add("HokenkinHotenGaku", GetType(Decimal))
        tbl.Columns.Add("LastTorikuzushiNendoKbn", GetType(Boolean))
        tbl.Columns.Add("LastTorikuzushiNendoGaku", GetType(Decimal))
        tbl.Columns.Add("LastTorikuzushiNendoGakuKbn", GetType(Boolean))
        tbl.Columns.Add("YoTorikuzushiGaku", GetType(Decimal))
        tbl.Columns.Add("YoTorikuzushiGakuKbn", GetType(Boolean))
        tbl.Columns.Add("EkikinSannyuGaku", GetType(Decimal))
        tbl.Columns.Add("EkikinSannyuGakuKbn", GetType(Boolean))
        tbl.Columns.Add("ZeimuKeisanTokubetsuGaku", GetType(Decimal))
        tbl.Columns.Add("KishuGenzaiGaku", GetType(Decimal))
        tbl.Columns.Add("ShuzenTorikuzushiGaku", GetType(Decimal))
        tbl.Columns.Add("ShuzenIgaiTorikuzushiGaku", GetType(Decimal))
        tbl.Columns.Add("TokiTorikuzushiTotal", GetType(Decimal))
        tbl.Columns.Add("SashihikiKimatsuGenzaiGaku", GetType(Decimal))
        tbl.Columns.Add("ZenkiEkikinSannyuGaku", GetType(Decimal))
        tbl.Columns.Add("TokiEkikinSannyuGaku", GetType(Decimal))
        tbl.Columns.Add("KimatsuSaigaiTokubetsuZandaka", GetType(Decimal))

        tbl.Columns.Add("RowVersion", GetType(Byte()))
        tbl.Columns.Add("LastUpdateUserID", GetType(String))
        tbl.Columns.Add("LastUpdateTime", GetType(Date))

        '---------------------------------------------
        'テーブルを返却
        '---------------------------------------------
        Return tbl

    End Function

    ''' <summary>
    ''' Groups M1 to M3 carry the same full item set. Group M4 has only No07 to No21 and No23 to
    ''' No28, with no No01–No06 and no No22 date pair. Column names must match these spellings
    ''' exactly for any code that fills them.
    ''' </summary>
    Private Function AddHtsWB16x09Ato() As DataTable

        Dim tbl As New DataTable("M_HtsWB16x09Atox2021")

        tbl.Columns.Add("JimushoID", GetType(String))
        tbl.Columns.Add("NaibuID", GetType(Integer))
        tbl.Columns.Add("PageNumber", GetType(Integer))
        tbl.Columns.Add("No17_From", GetType(Date))
        tbl.Columns.Add("No17_To", GetType(Date))
        tbl.Columns.Add("No25_Tsukisu", GetType(Decimal))
        tbl.Columns.Add("M1_No01_Jyo", GetType(String))
        tbl.Columns.Add("M1_No01_Kou", GetType(String))
        tbl.Columns.Add("M1_No01_Gou", GetType(String))
        tbl.Columns.Add("M1_No02", GetType(String))
        tbl.Columns.Add("M1_No03", GetType(String))
        tbl.Columns.Add("M1_No04", GetType(String))
        tbl.Columns.Add("M1_No05", GetType(Date))
        tbl.Columns.Add("M1_No06", GetType(Decimal))
        tbl.Columns.Add("M1_No07", GetType(Decimal))
        tbl.Columns.Add("M1_No08", GetType(Decimal))
        tbl.Columns.Add("M1_No09", GetType(Decimal))
        tbl.Columns.Add("M1_No10", GetType(Decimal))
        tbl.Columns.Add("M1_No11", GetType(Decimal))
        tbl.Columns.Add("M1_No12", GetType(Decimal))
        tbl.Columns.Add("M1_No13", GetType(Decimal))
        tbl.Columns.Add("M1_No14", GetType(Decimal))
        tbl.Columns.Add("M1_No15", GetType(Decimal))
        tbl.Columns.Add("M1_No16", GetType(Decimal))
        tbl.Columns.Add("M1_No17", GetType(Decimal))
        tbl.Columns.Add("M1_No18", GetType(Decimal))
        tbl.Columns.Add("M1_No19", GetType(Decimal))
        tbl.Columns.Add("M1_No20", GetType(Decimal))
        tbl.Columns.Add("M1_No21", GetType(Decimal))
        tbl.Columns.Add("M1_No22_From", GetType(Date))
        tbl.Columns.Add("M1_No22_To", GetType(Date))
        tbl.Columns.Add("M1_No23", GetType(Decimal))
        tbl.Columns.Add("M1_No24", GetType(Decimal))
        tbl.Columns.Add("M1_No25", GetType(Decimal))
        tbl.Columns.Add("M1_No26", GetType(Decimal))
        tbl.Columns.Add("M1_No27", GetType(Decimal))
        tbl.Columns.Add("M1_No28", GetType(Decimal))
        tbl.Columns.Add("M2_No01_Jyo", GetType(String))
        tbl.Columns.Add("M2_No01_Kou", GetType(String))
        tbl.Columns.Add("M2_No01_Gou", GetType(String))
        tbl.Columns.Add("M2_No02", GetType(String))
        tbl.Columns.Add("M2_No03", GetType(String))
        tbl.Columns.Add("M2_No04", GetType(String))
        tbl.Columns.Add("M2_No05", GetType(Date))
        tbl.Columns.Add("M2_No06", GetType(Decimal))
        tbl.Columns.Add("M2_No07", GetType(Decimal))
        tbl.Columns.Add("M2_No08", GetType(Decimal))
        tbl.Columns.Add("M2_No09", GetType(Decimal))
        tbl.Columns.Add("M2_No10", GetType(Decimal))
        tbl.Columns.Add("M2_No11", GetType(Decimal))
        tbl.Columns.Add("M2_No12", GetType(Decimal))
        tbl.Columns.Add("M2_No13", GetType(Decimal))
        tbl.Columns.Add("M2_No14", GetType(Decimal))
        tbl.Columns.Add("M2_No15", GetType(Decimal))
        tbl.Columns.Add("M2_No16", GetType(Decimal))
        tbl.Columns.Add("M2_No17", GetType(Decimal))
        tbl.Columns.Add("M2_No18", GetType(Decimal))
        tbl.Columns.Add("M2_No19", GetType(Decimal))
        tbl.Columns.Add("M2_No20", GetType(Decimal))
        tbl.Columns.Add("M2_No21", GetType(Decimal))
        tbl.Columns.Add("M2_No22_From", GetType(Date))
        tbl.Columns.Add("M2_No22_To", GetType(Date))
        tbl.Columns.Add("M2_No23", GetType(Decimal))
        tbl.Columns.Add("M2_No24", GetType(Decimal))
        tbl.Columns.Add("M2_No25", GetType(Decimal))
        tbl.Columns.Add("M2_No26", GetType(Decimal))
        tbl.Columns.Add("M2_No27", GetType(Decimal))
        tbl.Columns.Add("M2_No28", GetType(Decimal))
        tbl.Columns.Add("M3_No01_Jyo", GetType(String))
        tbl.Columns.Add("M3_No01_Kou", GetType(String))
        tbl.Columns.Add("M3_No01_Gou", GetType(String))
        tbl.Columns.Add("M3_No02", GetType(String))
        tbl.Columns.Add("M3_No03", GetType(String))
        tbl.Columns.Add("M3_No04", GetType(String))
        tbl.Columns.Add("M3_No05", GetType(Date))
        tbl.Columns.Add("M3_No06", GetType(Decimal))
        tbl.Columns.Add("M3_No07", GetType(Decimal))
        tbl.Columns.Add("M3_No08", GetType(Decimal))
        tbl.Columns.Add("M3_No09", GetType(Decimal))
        tbl.Columns.Add("M3_No10", GetType(Decimal))
        tbl.Columns.Add("M3_No11", GetType(Decimal))
        tbl.Columns.Add("M3_No12", GetType(Decimal))
        tbl.Columns.Add("M3_No13", GetType(Decimal))
        tbl.Columns.Add("M3_No14", GetType(Decimal))
        tbl.Columns.Add("M3_No15", GetType(Decimal))
        tbl.Columns.Add("M3_No16", GetType(Decimal))
        tbl.Columns.Add("M3_No17", GetType(Decimal))
        tbl.Columns.Add("M3_No18", GetType(Decimal))
        tbl.Columns.Add("M3_No19", GetType(Decimal))
        tbl.Columns.Add("M3_No20", GetType(Decimal))
        tbl.Columns.Add("M3_No21", GetType(Decimal))
        tbl.Columns.Add("M3_No22_From", GetType(Date))
        tbl.Columns.Add("M3_No22_To", GetType(Date))
        tbl.Columns.Add("M3_No23", GetType(Decimal))
        tbl.Columns.Add("M3_No24", GetType(Decimal))
        tbl.Columns.Add("M3_No25", GetType(Decimal))
        tbl.Columns.Add("M3_No26", GetType(Decimal))
        tbl.Columns.Add("M3_No27", GetType(Decimal))
        tbl.Columns.Add("M3_No28", GetType(Decimal))
        tbl.Columns.Add("M4_No07", GetType(Decimal))
        tbl.Columns.Add("M4_No08", GetType(Decimal))
        tbl.Columns.Add("M4_No09", GetType(Decimal))
        tbl.Columns.Add("M4_No10", GetType(Decimal))
        tbl.Columns.Add("M4_No11", GetType(Decimal))
        tbl.Columns.Add("M4_No12", GetType(Decimal))
        tbl.Columns.Add("M4_No13", GetType(Decimal))
        tbl.Columns.Add("M4_No14", GetType(Decimal))
        tbl.Columns.Add("M4_No15", GetType(Decimal))
        tbl.Columns.Add("M4_No16", GetType(Decimal))
        tbl.Columns.Add("M4_No17", GetType(Decimal))
        tbl.Columns.Add("M4_No18", GetType(Decimal))
        tbl.Columns.Add("M4_No19", GetType(Decimal))
        tbl.Columns.Add("M4_No20", GetType(Decimal))
        tbl.Columns.Add("M4_No21", GetType(Decimal))
        tbl.Columns.Add("M4_No23", GetType(Decimal))
        tbl.Columns.Add("M4_No24", GetType(Decimal))
        tbl.Columns.Add("M4_No25", GetType(Decimal))
        tbl.Columns.Add("M4_No26", GetType(Decimal))
        tbl.Columns.Add("M4_No27", GetType(Decimal))
        tbl.Columns.Add("M4_No28", GetType(Decimal))
        tbl.Columns.Add("RowVersion", GetType(Byte()))
        tbl.Columns.Add("LastUpdateUserID", GetType(String))
        tbl.Columns.Add("LastUpdateTime", GetType(Date))

        '---------------------------------------------
        'テーブルを返却
        '---------------------------------------------
        Return tbl

    End Function

    ''' <summary>
    ''' 変換済みテーブルに Rename が必要なテーブルであればリネームする
    ''' </summary>
    ''' <param name="convertedTable">変換済みテーブル</param>
    ''' <returns>リネーム済みテーブル</returns>
    Private Function RenameTableName(convertedTable As DataTable) As DataTable

        ' Resolves each table's final name three ways: listed for deletion, explicit rename, or
        ' ReplaceVersion. For example, M_HtsB12x12Meisai2020 maps to M_HtsB12x13Meisai2021, while
        ' an unlisted name is passed to ReplaceVersion.
        Dim tableName As String = convertedTable.TableName
        ' Tables listed for deletion keep their 2020 name. RemoveTables relies on that name to
        ' find and drop them.
        If m_deleteTableNameList20210601.Contains(tableName) Then

        ElseIf m_renameTableList20210601.Keys.Contains(tableName) Then
            ' Keys match exactly and case-sensitively. A mapped name replaces the old one outright
            ' and skips ReplaceVersion.
            convertedTable.TableName = m_renameTableList20210601(tableName)

        Else
            '税務プログラム更新毎のVERSIONを付与する
            convertedTable.TableName = Me.ReplaceVersion(convertedTable.TableName)
        End If
        Return convertedTable
    End Function

    ''' <summary>
    ''' Returns the column map only for M_HtsBasicInfo2021 and Nothing for every other name, which
    ''' ReDefineTableFrom1To2 reads as nothing to add. The returned dictionary is the shared field
    ''' itself, so callers must not change it.
    ''' </summary>
    Private Function GetAddColumnInfo(tableName As String) As Dictionary(Of String, String)
        ' 基本情報の場合、データ変換追加列を返却する
        Select Case tableName
            Case "M_HtsBasicInfo2021"
                Return Me.m_addCoumunListBasicInfo
            Case Else
                ' データなし
                Return Nothing
        End Select

    End Function

    ''' <summary>
    ''' テーブル定義を変えるメソッド
    ''' </summary>
    ''' <param name="originalData">変換元データセット</param>
    ''' <returns>定義済みデータセット</returns>
    Private Function ReDefineTableFrom1To2(originalData As DataSet) As DataSet

        ' Builds a new DataSet, so the input's tables stay attached to the input and unchanged.
        Dim returnData As New DataSet()
        Dim targetTable As DataTable = Nothing
        Dim addColumnInfo As Dictionary(Of String, String) = Nothing

        For Each originalTable As DataTable In originalData.Tables

            ' Copy detaches the table from originalData, which both allows it to join returnData
            ' and allows AddColumn to change it.
            targetTable = originalTable.Copy()

            addColumnInfo = Me.GetAddColumnInfo(targetTable.TableName)
            If addColumnInfo IsNot Nothing Then
                ' Adds the mapped columns to the copy. Columns.Add throws DuplicateNameException
                ' if a column already exists, so this step is not meant for data redefined before.
                targetTable = AddColumn(targetTable, addColumnInfo)

                addColumnInfo = Nothing
            End If

            ' Source table names are unique within originalData, so this Add cannot collide. The
            ' five tables appended next can collide when the input already has them.
            returnData.Tables.Add(targetTable)

            targetTable = Nothing

        Next

        ' 新規テーブルを追加
        AddTablesFrom1To2(returnData)

        ' Holds every copied source table, plus the five empty 2021 tables from AddTablesFrom1To2.
        Return returnData
    End Function


    ''' <summary>
    ''' データ上書きを行うメソッド
    ''' </summary>
    ''' <param name="userContext">利用者情報</param>
    ''' <param name="originalData">変換元データセット</param>
    ''' <returns>変換結果データセット</returns>
    Private Function ConvertFrom1To2(userContext As UserContextData,
                                           originalData As DataSet) As DataSet


        ' Thin wrapper: all the work, including copying, happens in ConvertDataFrom1To2.
        Dim convertedData As DataSet = ConvertDataFrom1To2(userContext,
                                                                   originalData)

        ' データを返す
        Return convertedData
    End Function

    ''' <summary>
    ''' データを上書きするメソッド
    ''' </summary>
    ''' <param name="userContext">利用者情報</param>
    ''' <param name="originalData">変換元データセット</param>
    ''' <returns>変換後データセット</returns>
    Private Function ConvertDataFrom1To2(userContext As UserContextData,
                                  originalData As DataSet) As DataSet

        ' A fresh DataSet receives a copy of every table, so the input's tables are never modified
        ' here.
        Dim convertedData As New DataSet()
        Dim convertedTable As DataTable = Nothing
        Dim addColumnInfo As Dictionary(Of String, String) = Nothing


        ' The source tables are fetched from originalData before the loop, so their values are
        ' read in their unconverted state. A missing name yields Nothing. Each filler reads
        ' Rows(0) of its source, so whenever a target table is present its source must exist with
        ' at least one row.
        Dim b06x24Table As DataTable = originalData.Tables("M_HtsB06x24x2021")
        Dim b06x25Table As DataTable = originalData.Tables("M_HtsB06x25x2021")
        Dim c06x05x06x02Table As DataTable = originalData.Tables("M_HtsC06x05x06x02x2021")


        For Each originalTable As DataTable In originalData.Tables

            ' Every table is copied, including those the Select Case leaves untouched, so all of
            ' them can join convertedData.
            convertedTable = originalTable.Copy()

            ' The labels are 2021 names, matching the tables AddTablesFrom1To2 creates and the
            ' renamed basic-info table.
            Select Case originalTable.TableName
                Case "M_HtsBasicInfo2021"
                    ' 変換元データに値を設定する
                    convertedTable = ConvertDataHtsBasicInfoFrom1To2(userContext, convertedTable)

                ' Adds a single row holding keys and audit columns to the new table.
                Case "M_HtsB06x11x2021"
                    ' 変換元データに行を追加する
                    convertedTable = ConvertDataHtsB06x11From1To2(userContext, convertedTable)

                ' Fills one row from the B06x24 source, with its comparison-year slots condensed
                ' by GetIkoData.
                Case "M_HtsB06x27x2021"
                    ' 変換元データに行を追加する
                    convertedTable = ConvertDataHtsB06x27From1To2(userContext, convertedTable, b06x24Table)

                ' Fills one row from the B06x25 source, copying its slots 1 and 2 directly.
                Case "M_HtsB06x28x2021"
                    ' 変換元データに行を追加する
                    convertedTable = ConvertDataHtsB06x28From1To2(userContext, convertedTable, b06x25Table)

                ' Fills one row from the C06x05x06x02 source.
                Case "M_HtsC06x05x06x2021"
                    ' 変換元データに行を追加する
                    convertedTable = ConvertDataHtsC06x05x06From1To2(userContext, convertedTable, c06x05x06x02Table)

                ' Registers the report for the new M_HtsWB06x05x02x2021 table.
                Case "M_HtsWordProcessorOutputInfo2021"
                    ' 変換元データに行を追加する
                    convertedTable = ConvertDataHtsWordProcessorOutputInfoFrom1To2(userContext, convertedTable)

                ' Seeds one page row in the new report table.
                Case "M_HtsWB06x05x02x2021"
                    ' 変換元データに行を追加する
                    convertedTable = ConvertDataHtsWordProcessorReportFrom1To2(userContext, convertedTable)

            End Select

            ' AcceptChanges turns every row, including the rows just appended, into Unchanged.
            ' Later RowState checks therefore see no pending inserts or edits from this
            ' conversion. UpdateConvertFlg runs after this point.
            convertedTable.AcceptChanges()

            ' データをコピー
            convertedData.Tables.Add(convertedTable)

            ' Cleared so the next pass cannot reuse a table already added to convertedData.
            convertedTable = Nothing

        Next


        ' Holds every table of originalData in converted form. No table is added or removed here.
        Return convertedData

    End Function

    ''' <summary>
    ''' Appends the five empty 2021 tables. Their names must stay in step with the Case labels in
    ''' ConvertDataFrom1To2, or they will never receive their seeded rows. DataTableCollection.Add
    ''' throws DuplicateNameException if the DataSet already holds any of these names.
    ''' </summary>
    Private Sub AddTablesFrom1To2(convertedData As DataSet)

        ' 新規テーブルを追加（確報）
        convertedData.Tables.Add(AddTableHtsWB06x05x02())
        convertedData.Tables.Add(AddTableHtsB06x11())
        convertedData.Tables.Add(AddTableHtsB06x27())
        convertedData.Tables.Add(AddTableHtsB06x28())
        convertedData.Tables.Add(AddTableHtsC06x05x06())

    End Sub

    ''' <summary>
    ''' Schema for the new report table. It has No01–No05 with three sub-columns each, No6–No8, then
    ''' five Kobetsu groups, five Kanben groups plus Kanben_No19_bumbo, and five Sonota groups with
    ''' two Sonota_Kei totals. It contains no Boolean column.
    ''' </summary>
    Private Function AddTableHtsWB06x05x02() As DataTable

        Dim tbl As New DataTable("M_HtsWB06x05x02x2021")

        tbl.Columns.Add("JimushoID", GetType(String))
        tbl.Columns.Add("NaibuID", GetType(Integer))
        tbl.Columns.Add("PageNumber", GetType(Integer))
        tbl.Columns.Add("No01_01", GetType(Decimal))
        tbl.Columns.Add("No01_02", GetType(Decimal))
        tbl.Columns.Add("No01_03", GetType(Decimal))
        tbl.Columns.Add("No02_01", GetType(Decimal))
        tbl.Columns.Add("No02_02", GetType(Decimal))
        tbl.Columns.Add("No02_03", GetType(Decimal))
        tbl.Columns.Add("No03_01", GetType(Decimal))
        tbl.Columns.Add("No03_02", GetType(Decimal))
        tbl.Columns.Add("No03_03", GetType(Decimal))
        tbl.Columns.Add("No04_01", GetType(Decimal))
        tbl.Columns.Add("No04_02", GetType(Decimal))
        tbl.Columns.Add("No04_03", GetType(Decimal))
        tbl.Columns.Add("No05_01", GetType(Decimal))
        tbl.Columns.Add("No05_02", GetType(Decimal))
        tbl.Columns.Add("No05_03", GetType(Decimal))
        tbl.Columns.Add("No6", GetType(Decimal))
        tbl.Columns.Add("No7", GetType(Decimal))
        tbl.Columns.Add("No8", GetType(Decimal))
        tbl.Columns.Add("Kobetsu_M1_meigara", GetType(String))
        tbl.Columns.Add("Kobetsu_M1_No09", GetType(Decimal))
        tbl.Columns.Add("Kobetsu_M1_No10", GetType(Decimal))
        tbl.Columns.Add("Kobetsu_M1_No11", GetType(Integer))
        tbl.Columns.Add("Kobetsu_M1_No12", GetType(Integer))
        tbl.Columns.Add("Kobetsu_M1_No13", GetType(Decimal))
        tbl.Columns.Add("Kobetsu_M1_No14", GetType(Decimal))
        tbl.Columns.Add("Kobetsu_M2_meigara", GetType(String))
        tbl.Columns.Add("Kobetsu_M2_No09", GetType(Decimal))
        tbl.Columns.Add("Kobetsu_M2_No10", GetType(Decimal))
        tbl.Columns.Add("Kobetsu_M2_No11", GetType(Integer))
        tbl.Columns.Add("Kobetsu_M2_No12", GetType(Integer))
        tbl.Columns.Add("Kobetsu_M2_No13", GetType(Decimal))
        tbl.Columns.Add("Kobetsu_M2_No14", GetType(Decimal))
        tbl.Columns.Add("Kobetsu_M3_meigara", GetType(String))
        tbl.Columns.Add("Kobetsu_M3_No09", GetType(Decimal))
        tbl.Columns.Add("Kobetsu_M3_No10", GetType(Decimal))
        tbl.Columns.Add("Kobetsu_M3_No11", GetType(Integer))
        tbl.Columns.Add("Kobetsu_M3_No12", GetType(Integer))
        tbl.Columns.Add("Kobetsu_M3_No13", GetType(Decimal))
        tbl.Columns.Add("Kobetsu_M3_No14", GetType(Decimal))
        tbl.Columns.Add("Kobetsu_M4_meigara", GetType(String))
        tbl.Columns.Add("Kobetsu_M4_No09", GetType(Decimal))
        tbl.Columns.Add("Kobetsu_M4_No10", GetType(Decimal))
        tbl.Columns.Add("Kobetsu_M4_No11", GetType(Integer))
        tbl.Columns.Add("Kobetsu_M4_No12", GetType(Integer))
        tbl.Columns.Add("Kobetsu_M4_No13", GetType(Decimal))
        tbl.Columns.Add("Kobetsu_M4_No14", GetType(Decimal))
        tbl.Columns.Add("Kobetsu_M5_meigara", GetType(String))
        tbl.Columns.Add("Kobetsu_M5_No09", GetType(Decimal))
        tbl.Columns.Add("Kobetsu_M5_No10", GetType(Decimal))
        tbl.Columns.Add("Kobetsu_M5_No11", GetType(Integer))
        tbl.Columns.Add("Kobetsu_M5_No12", GetType(Integer))
        tbl.Columns.Add("Kobetsu_M5_No13", GetType(Decimal))
        tbl.Columns.Add("Kobetsu_M5_No14", GetType(Decimal))
        tbl.Columns.Add("Kanben_No19_bumbo", GetType(String))
        tbl.Columns.Add("Kanben_M1_meigara", GetType(String))
        tbl.Columns.Add("Kanben_M1_No15", GetType(Decimal))
        tbl.Columns.Add("Kanben_M1_No16", GetType(Decimal))
        tbl.Columns.Add("Kanben_M1_No17", GetType(Decimal))
        tbl.Columns.Add("Kanben_M1_No18", GetType(Decimal))
        tbl.Columns.Add("Kanben_M1_No19", GetType(Decimal))
        tbl.Columns.Add("Kanben_M1_No20", GetType(Decimal))
        tbl.Columns.Add("Kanben_M1_No21", GetType(Decimal))
        tbl.Columns.Add("Kanben_M2_meigara", GetType(String))
        tbl.Columns.Add("Kanben_M2_No15", GetType(Decimal))
        tbl.Columns.Add("Kanben_M2_No16", GetType(Decimal))
        tbl.Columns.Add("Kanben_M2_No17", GetType(Decimal))
        tbl.Columns.Add("Kanben_M2_No18", GetType(Decimal))
        tbl.Columns.Add("Kanben_M2_No19", GetType(Decimal))
        tbl.Columns.Add("Kanben_M2_No20", GetType(Decimal))
        tbl.Columns.Add("Kanben_M2_No21", GetType(Decimal))
        tbl.Columns.Add("Kanben_M3_meigara", GetType(String))
        tbl.Columns.Add("Kanben_M3_No15", GetType(Decimal))
        tbl.Columns.Add("Kanben_M3_No16", GetType(Decimal))
        tbl.Columns.Add("Kanben_M3_No17", GetType(Decimal))
        tbl.Columns.Add("Kanben_M3_No18", GetType(Decimal))
        tbl.Columns.Add("Kanben_M3_No19", GetType(Decimal))
        tbl.Columns.Add("Kanben_M3_No20", GetType(Decimal))
        tbl.Columns.Add("Kanben_M3_No21", GetType(Decimal))
        tbl.Columns.Add("Kanben_M4_meigara", GetType(String))
        tbl.Columns.Add("Kanben_M4_No15", GetType(Decimal))
        tbl.Columns.Add("Kanben_M4_No16", GetType(Decimal))
        tbl.Columns.Add("Kanben_M4_No17", GetType(Decimal))
        tbl.Columns.Add("Kanben_M4_No18", GetType(Decimal))
        tbl.Columns.Add("Kanben_M4_No19", GetType(Decimal))
        tbl.Columns.Add("Kanben_M4_No20", GetType(Decimal))
        tbl.Columns.Add("Kanben_M4_No21", GetType(Decimal))
        tbl.Columns.Add("Kanben_M5_meigara", GetType(String))
        tbl.Columns.Add("Kanben_M5_No15", GetType(Decimal))
        tbl.Columns.Add("Kanben_M5_No16", GetType(Decimal))
        tbl.Columns.Add("Kanben_M5_No17", GetType(Decimal))
        tbl.Columns.Add("Kanben_M5_No18", GetType(Decimal))
        tbl.Columns.Add("Kanben_M5_No19", GetType(Decimal))
        tbl.Columns.Add("Kanben_M5_No20", GetType(Decimal))
        tbl.Columns.Add("Kanben_M5_No21", GetType(Decimal))
        tbl.Columns.Add("Sonota_M1_HojinName", GetType(String))
        tbl.Columns.Add("Sonota_M1_Address", GetType(String))
        tbl.Columns.Add("Sonota_M1_ShiharaiYMD", GetType(Date))
        tbl.Columns.Add("Sonota_M1_No22", GetType(Decimal))
        tbl.Columns.Add("Sonota_M1_No23", GetType(Decimal))
        tbl.Columns.Add("Sonota_M1_Sanko", GetType(String))
        tbl.Columns.Add("Sonota_M2_HojinName", GetType(String))
        tbl.Columns.Add("Sonota_M2_Address", GetType(String))
        tbl.Columns.Add("Sonota_M2_ShiharaiYMD", GetType(Date))
        tbl.Columns.Add("Sonota_M2_No22", GetType(Decimal))
        tbl.Columns.Add("Sonota_M2_No23", GetType(Decimal))
        tbl.Columns.Add("Sonota_M2_Sanko", GetType(String))
        tbl.Columns.Add("Sonota_M3_HojinName", GetType(String))
        tbl.Columns.Add("Sonota_M3_Address", GetType(String))
        tbl.Columns.Add("Sonota_M3_ShiharaiYMD", GetType(Date))
        tbl.Columns.Add("Sonota_M3_No22", GetType(Decimal))
        tbl.Columns.Add("Sonota_M3_No23", GetType(Decimal))
        tbl.Columns.Add("Sonota_M3_Sanko", GetType(String))
        tbl.Columns.Add("Sonota_M4_HojinName", GetType(String))
        tbl.Columns.Add("Sonota_M4_Address", GetType(String))
        tbl.Columns.Add("Sonota_M4_ShiharaiYMD", GetType(Date))
        tbl.Columns.Add("Sonota_M4_No22", GetType(Decimal))
        tbl.Columns.Add("Sonota_M4_No23", GetType(Decimal))
        tbl.Columns.Add("Sonota_M4_Sanko", GetType(String))
        tbl.Columns.Add("Sonota_M5_HojinName", GetType(String))
        tbl.Columns.Add("Sonota_M5_Address", GetType(String))
        tbl.Columns.Add("Sonota_M5_ShiharaiYMD", GetType(Date))
        tbl.Columns.Add("Sonota_M5_No22", GetType(Decimal))
        tbl.Columns.Add("Sonota_M5_No23", GetType(Decimal))
        tbl.Columns.Add("Sonota_M5_Sanko", GetType(String))
        tbl.Columns.Add("Sonota_Kei_No22", GetType(Decimal))
        tbl.Columns.Add("Sonota_Kei_No23", GetType(Decimal))
        tbl.Columns.Add("RowVersion", GetType(Byte()))
        tbl.Columns.Add("LastUpdateUserID", GetType(String))
        tbl.Columns.Add("LastUpdateTime", GetType(Date))

        '---------------------------------------------
        'テーブルを返却
        '---------------------------------------------
        Return tbl
    End Function

    ''' <summary>
    ''' Schema for the new B06x11 table; ConvertDataHtsB06x11From1To2 seeds only its keys and audit
    ''' columns.
    ''' </summary>
    Private Function AddTableHtsB06x11() As DataTable

        Dim tbl As New DataTable("M_HtsB06x11x2021")

        tbl.Columns.Add("JimushoID", GetType(String))
        tbl.Columns.Add("NaibuID", GetType(Integer))
        tbl.Columns.Add("TokiUriageKingaku", GetType(Decimal))
        tbl.Columns.Add("KijunJigyoNendoFrom", GetType(Date))
        tbl.Columns.Add("KijunJigyoNendoTo", GetType(Date))
        tbl.Columns.Add("KijunJigyoNendoUriageKingaku", GetType(Decimal))
        tbl.Columns.Add("KijunJigyoNendoTsukisu", GetType(Integer))
        tbl.Columns.Add("KijunUriageKingaku", GetType(Decimal))
        tbl.Columns.Add("KijunNendoUriageDownGaku", GetType(Decimal))
        tbl.Columns.Add("KijunUriageDownRate", GetType(Decimal))
        tbl.Columns.Add("TokiShikenKenkyuhiGaku", GetType(Decimal))
        tbl.Columns.Add("KijunJigyoShikenKenkyuhiGaku", GetType(Decimal))
        tbl.Columns.Add("KijunNendoShikenKenkyuhiGaku", GetType(Decimal))
        tbl.Columns.Add("TokiKijunShikenKenkyuhiGaku", GetType(Decimal))
        tbl.Columns.Add("RowVersion", GetType(Byte()))
        tbl.Columns.Add("LastUpdateUserID", GetType(String))
        tbl.Columns.Add("LastUpdateTime", GetType(Date))

        '---------------------------------------------
        'テーブルを返却
        '---------------------------------------------
        Return tbl
    End Function

    ''' <summary>
    ''' Only comparison slots 1 and 2 exist for the HikakuKyoiku columns. This matches GetIkoData,
    ''' which returns at most two rows, written to suffixes 1 and 2.
    ''' </summary>
    Private Function AddTableHtsB06x27() As DataTable

        Dim tbl As New DataTable("M_HtsB06x27x2021")

        tbl.Columns.Add("JimushoID", GetType(String))
        tbl.Columns.Add("NaibuID", GetType(Integer))
        tbl.Columns.Add("KokunaiNewKoyoshaKyuyoGaku", GetType(Decimal))
        tbl.Columns.Add("ChoseiKoyoshaKyuyoGaku", GetType(Decimal))
        tbl.Columns.Add("ChoseiHikakuKoyoshaKyuyoGaku", GetType(Decimal))
        tbl.Columns.Add("ChoseiKoyoshaKyuyoShikyuZokaGaku", GetType(Decimal))
        tbl.Columns.Add("NewKoyoshaKyuyoGaku", GetType(Decimal))
        tbl.Columns.Add("NewKoyoshaHikakkuKyuyoGaku", GetType(Decimal))
        tbl.Columns.Add("NewKoyoshaKyuyoShikyuZokaGaku", GetType(Decimal))
        tbl.Columns.Add("NewKoyoshaKyuyoShikyuZokaRate", GetType(Decimal))
        tbl.Columns.Add("NewKoyoshaKyuyoShikyuZokaRateKbn", GetType(Boolean))
        tbl.Columns.Add("KyoikuKunrenhi", GetType(Decimal))
        tbl.Columns.Add("HikakuKyoikuKunrenhi", GetType(Decimal))
        tbl.Columns.Add("KyoikuKunrenhiZokaGaku", GetType(Decimal))
        tbl.Columns.Add("KyoikuKunrenhiZokaRate", GetType(Decimal))
        tbl.Columns.Add("KyoikuKunrenhiZokaRateKbn", GetType(Boolean))
        tbl.Columns.Add("KoyoshaKyuyoShikyuZokaKojogaku", GetType(Decimal))
        tbl.Columns.Add("KoyoshaKyuyoGaku", GetType(Decimal))
        tbl.Columns.Add("HojinZeigakuKojoLimitGakuOver", GetType(Decimal))
        tbl.Columns.Add("HojinZeigakuKojoLimitGakuUnder", GetType(Decimal))
        tbl.Columns.Add("HojinZeigakuKojoResult", GetType(Decimal))
        tbl.Columns.Add("HojinShotokuHojinzeigaku", GetType(Decimal))
        tbl.Columns.Add("HojinShotokuHojinzeigakuKbn", GetType(Boolean))
        tbl.Columns.Add("HojinTokiKijungaku", GetType(Decimal))
        tbl.Columns.Add("HojinTokizeiKojoKanogaku", GetType(Decimal))
        tbl.Columns.Add("HojinZeiChokaKoseigaku", GetType(Decimal))
        tbl.Columns.Add("HojinSpecialKojogaku", GetType(Decimal))
        tbl.Columns.Add("KyuyoGakuKokunaiKyuyoGaku", GetType(Decimal))
        tbl.Columns.Add("KyuyoGakuKokunaiNewKoyoshaGaku", GetType(Decimal))
        tbl.Columns.Add("KyuyoGakuIppanHihokenshaGaku", GetType(Decimal))
        tbl.Columns.Add("ShiharaiGakuKokunaiKyuyoGaku", GetType(Decimal))
        tbl.Columns.Add("ShiharaiGakuKokunaiNewKoyoshaGaku", GetType(Decimal))
        tbl.Columns.Add("ShiharaiGakuIppanHihokenshaGaku", GetType(Decimal))
        tbl.Columns.Add("KoyoJoseiGakuIppanHihokenshaGaku", GetType(Decimal))
        tbl.Columns.Add("HikakuJigyoNendoFrom", GetType(Date))
        tbl.Columns.Add("HikakuJigyoNendoTo", GetType(Date))
        tbl.Columns.Add("HikakuJigyoTsukisu", GetType(Integer))
        tbl.Columns.Add("HikakuKyuyoGakuKokunaiKyuyoGakuSoto", GetType(Decimal))
        tbl.Columns.Add("HikakuKyuyoGakuKokunaiKyuyoGaku", GetType(Decimal))
        tbl.Columns.Add("HikakuKyuyoGakuKokunaiNewKoyoshaGakuSoto", GetType(Decimal))
        tbl.Columns.Add("HikakuKyuyoGakuKokunaiNewKoyoshaGaku", GetType(Decimal))
        tbl.Columns.Add("HikakuKyuyoGakuIppanHihokenshaGakuSoto", GetType(Decimal))
        tbl.Columns.Add("HikakuKyuyoGakuIppanHihokenshaGaku", GetType(Decimal))
        tbl.Columns.Add("HikakuShiharaiGakuKokunaiKyuyoGakuSoto", GetType(Decimal))
        tbl.Columns.Add("HikakuShiharaiGakuKokunaiKyuyoGaku", GetType(Decimal))
        tbl.Columns.Add("HikakuShiharaiGakuKokunaiNewKoyoshaGakuSoto", GetType(Decimal))
        tbl.Columns.Add("HikakuShiharaiGakuKokunaiNewKoyoshaGaku", GetType(Decimal))
        tbl.Columns.Add("HikakuShiharaiGakuIppanHihokenshaGakuSoto", GetType(Decimal))
        tbl.Columns.Add("HikakuShiharaiGakuIppanHihokenshaGaku", GetType(Decimal))
        tbl.Columns.Add("HikakuKoyoJoseiGakuIppanHihokenshaGakuSoto", GetType(Decimal))
        tbl.Columns.Add("HikakuKoyoJoseiGakuIppanHihokenshaGaku", GetType(Decimal))
        tbl.Columns.Add("HikakuKoyoshaKyuyoGaku", GetType(Decimal))
        tbl.Columns.Add("HikakuKoyoshaKyuyoGakuKbn", GetType(Boolean))
        tbl.Columns.Add("NewKoyoshaHikakuKyuyoGaku", GetType(Decimal))
        tbl.Columns.Add("NewKoyoshaHikakuKyuyoGakuKbn", GetType(Boolean))
        tbl.Columns.Add("HikakuKyoikuJigyoNendoFrom1", GetType(Date))
        tbl.Columns.Add("HikakuKyoikuJigyoNendoTo1", GetType(Date))
        tbl.Columns.Add("HikakuKyoikuKyoikuKunrenhi1", GetType(Decimal))
        tbl.Columns.Add("HikakuKyoikuJigyoTsukisu1", GetType(Integer))
        tbl.Columns.Add("HikakuKyoikuKaiteiKyoikuKunrenhi1", GetType(Decimal))
        tbl.Columns.Add("HikakuKyoikuJigyoNendoFrom2", GetType(Date))
        tbl.Columns.Add("HikakuKyoikuJigyoNendoTo2", GetType(Date))
        tbl.Columns.Add("HikakuKyoikuKyoikuKunrenhi2", GetType(Decimal))
        tbl.Columns.Add("HikakuKyoikuJigyoTsukisu2", GetType(Integer))
        tbl.Columns.Add("HikakuKyoikuKaiteiKyoikuKunrenhi2", GetType(Decimal))
        tbl.Columns.Add("HikakuKyoikuKaiteiKyoikuKunrenhiTotal", GetType(Decimal))
        tbl.Columns.Add("HikakuKyoikuKunrenhi2", GetType(Decimal))
        tbl.Columns.Add("RowVersion", GetType(Byte()))
        tbl.Columns.Add("LastUpdateUserID", GetType(String))
        tbl.Columns.Add("LastUpdateTime", GetType(Date))

        '---------------------------------------------
        'テーブルを返却
        '---------------------------------------------
        Return tbl
    End Function

    ''' <summary>
    ''' Some names here use unusual spellings, such as HojinZeugakuChoseimaeHojinzeiGaku and
    ''' HikakuKoyoShaKyuyoGaku. ConvertDataHtsB06x28From1To2 must use them exactly.
    ''' </summary>
    Private Function AddTableHtsB06x28() As DataTable

        Dim tbl As New DataTable("M_HtsB06x28x2021")

        tbl.Columns.Add("JimushoID", GetType(String))
        tbl.Columns.Add("NaibuID", GetType(Integer))
        tbl.Columns.Add("KoyoshaKyuyoGaku", GetType(Decimal))
        tbl.Columns.Add("HikakuKoyoShaKyuyoGaku", GetType(Decimal))
        tbl.Columns.Add("ShikyuZokaKoyoshaKyuyoZokaGaku", GetType(Decimal))
        tbl.Columns.Add("KoyoshaKyuyoShikyuZokaRate", GetType(Decimal))
        tbl.Columns.Add("KoyoshaKyuyoShikyuZokaRateKbn", GetType(Boolean))
        tbl.Columns.Add("ChoseiKoyoshaKyuyoGaku", GetType(Decimal))
        tbl.Columns.Add("ChoseiHikakuKoyoshaKyuyoGaku", GetType(Decimal))
        tbl.Columns.Add("ChoseiKoyoshaKyuyoShikyuZokaGaku", GetType(Decimal))
        tbl.Columns.Add("KyoikuKunrenhiGaku", GetType(Decimal))
        tbl.Columns.Add("HikakuKyoikuKunrenhiGaku", GetType(Decimal))
        tbl.Columns.Add("KyoikuKunrenhiZokaGaku", GetType(Decimal))
        tbl.Columns.Add("KyoikuKunrenhiZokaRate", GetType(Decimal))
        tbl.Columns.Add("KyoikuKunrenhiZokaRateKbn", GetType(Boolean))
        tbl.Columns.Add("KoyoshaKyuyoShikyuZokaKojoGaku", GetType(Decimal))
        tbl.Columns.Add("KoyoshaKyuyoShikyuZokaGaku", GetType(Decimal))
        tbl.Columns.Add("HojinZeigakuKojoLimitGakuOver", GetType(Decimal))
        tbl.Columns.Add("KeieiryokuKojoYokenKbn", GetType(Boolean))
        tbl.Columns.Add("HojinZeigakuKojoLimitGakuUnder", GetType(Decimal))
        tbl.Columns.Add("HojinZeigakuKojoLimit", GetType(Decimal))
        tbl.Columns.Add("HojinZeugakuChoseimaeHojinzeiGaku", GetType(Decimal))
        tbl.Columns.Add("HojinZeugakuChoseimaeHojinzeiGakuKbn", GetType(Boolean))
        tbl.Columns.Add("HojinTokiKijungaku", GetType(Decimal))
        tbl.Columns.Add("HojinTokizeiKojoKanogakuResult", GetType(Decimal))
        tbl.Columns.Add("HojinZeiChokaKoseiGaku", GetType(Decimal))
        tbl.Columns.Add("HojinSpecialKojoGaku", GetType(Decimal))
        tbl.Columns.Add("KoyoshaKokunaiKyuyoShiharaiGaku", GetType(Decimal))
        tbl.Columns.Add("KoyoshaShiharaiGaku", GetType(Decimal))
        tbl.Columns.Add("KoyoshaKoyoAnteiJoseikinGaku", GetType(Decimal))
        tbl.Columns.Add("KoyoshaKoyoshaKyuyoGaku", GetType(Decimal))
        tbl.Columns.Add("KoyoshaChoseiKoyoshaKyuyoGaku", GetType(Decimal))
        tbl.Columns.Add("HikakuKoyoshaJigyoNendoFrom", GetType(Date))
        tbl.Columns.Add("HikakuKoyoshaJigyoNendoTo", GetType(Date))
        tbl.Columns.Add("HikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto", GetType(Decimal))
        tbl.Columns.Add("HikakuKoyoshaKokunaiKyuyoShiharaiGaku", GetType(Decimal))
        tbl.Columns.Add("HikakuKoyoshaShiharaiGakuSoto", GetType(Decimal))
        tbl.Columns.Add("HikakuKoyoshaShiharaiGaku", GetType(Decimal))
        tbl.Columns.Add("HikakuKoyoshaKoyoJoseiGakuSoto", GetType(Decimal))
        tbl.Columns.Add("HikakuKoyoshaKoyoJoseiGaku", GetType(Decimal))
        tbl.Columns.Add("HikakuKoyoshaZenJigyoTsuki", GetType(Integer))
        tbl.Columns.Add("HikakuKoyoshaCalcKyuyoGaku", GetType(Decimal))
        tbl.Columns.Add("HikakuKoyoshaCalcKyuyoGakuKbn", GetType(Boolean))
        tbl.Columns.Add("HikakuKoyoshaCalcChoseiKyuyoGaku", GetType(Decimal))
        tbl.Columns.Add("HikakuKoyoshaCalcChoseiKyuyoGakuKbn", GetType(Boolean))
        tbl.Columns.Add("HikakuKyoikuJigyoNendoFrom1", GetType(Date))
        tbl.Columns.Add("HikakuKyoikuJigyoNendoTo1", GetType(Date))
        tbl.Columns.Add("HikakuKyoikuKyoikuKunrenhi1", GetType(Decimal))
        tbl.Columns.Add("HikakuKyoikuJigyoTsukisu1", GetType(Integer))
        tbl.Columns.Add("HikakuKyoikuKaiteiKyoikuKunrenhi1", GetType(Decimal))
        tbl.Columns.Add("HikakuKyoikuJigyoNendoFrom2", GetType(Date))
        tbl.Columns.Add("HikakuKyoikuJigyoNendoTo2", GetType(Date))
        tbl.Columns.Add("HikakuKyoikuKyoikuKunrenhi2", GetType(Decimal))
        tbl.Columns.Add("HikakuKyoikuJigyoTsukisu2", GetType(Integer))
        tbl.Columns.Add("HikakuKyoikuKaiteiKyoikuKunrenhi2", GetType(Decimal))
        tbl.Columns.Add("HikakuKyoikuKaiteiKyoikuKunrenhiTotal", GetType(Decimal))
        tbl.Columns.Add("HikakuKyoikuKunrenhi", GetType(Decimal))
        tbl.Columns.Add("RowVersion", GetType(Byte()))
        tbl.Columns.Add("LastUpdateUserID", GetType(String))
        tbl.Columns.Add("LastUpdateTime", GetType(Date))

        '---------------------------------------------
        'テーブルを返却
        '---------------------------------------------
        Return tbl
    End Function

    ''' <summary>
    ''' Schema for the new C06x05x06 table. Its Hikazei and Fukakachi columns are filled from the
    ''' C06x05x06x02 source.
    ''' </summary>
    Private Function AddTableHtsC06x05x06() As DataTable

        Dim tbl As New DataTable("M_HtsC06x05x06x2021")

        tbl.Columns.Add("JimushoID", GetType(String))
        tbl.Columns.Add("NaibuID", GetType(Integer))
        tbl.Columns.Add("NewKoyoshaKyuyoGaku", GetType(Decimal))
        tbl.Columns.Add("NewKoyoshaHikakkuKyuyoGaku", GetType(Decimal))
        tbl.Columns.Add("NewKoyoshaKyuyoShikyuZokaGaku", GetType(Decimal))
        tbl.Columns.Add("NewKoyoshaKyuyoShikyuZokaRate", GetType(Decimal))
        tbl.Columns.Add("NewKoyoshaKyuyoShikyuZokaRateKbn", GetType(Boolean))
        tbl.Columns.Add("KokunaiNewKoyoshaKyuyoGaku", GetType(Decimal))
        tbl.Columns.Add("ChoseiKoyoshaKyuyoGaku", GetType(Decimal))
        tbl.Columns.Add("ChoseiHikakuKoyoshaKyuyoGaku", GetType(Decimal))
        tbl.Columns.Add("ChoseiKoyoshaKyuyoShikyuZokaGaku", GetType(Decimal))
        tbl.Columns.Add("KojoNewKoyoshaKyuyoGaku", GetType(Decimal))
        tbl.Columns.Add("KyuyoGakuKokunaiKyuyoGaku", GetType(Decimal))
        tbl.Columns.Add("KyuyoGakuKokunaiNewKoyoshaGaku", GetType(Decimal))
        tbl.Columns.Add("KyuyoGakuIppanHihokenshaGaku", GetType(Decimal))
        tbl.Columns.Add("ShiharaiGakuKokunaiKyuyoGaku", GetType(Decimal))
        tbl.Columns.Add("ShiharaiGakuKokunaiNewKoyoshaGaku", GetType(Decimal))
        tbl.Columns.Add("ShiharaiGakuIppanHihokenshaGaku", GetType(Decimal))
        tbl.Columns.Add("KoyoJoseiGakuIppanHihokenshaGaku", GetType(Decimal))
        tbl.Columns.Add("HikakuJigyoNendoFrom", GetType(Date))
        tbl.Columns.Add("HikakuJigyoNendoTo", GetType(Date))
        tbl.Columns.Add("HikakuJigyoTsukisu", GetType(Integer))
        tbl.Columns.Add("HikakuKyuyoGakuKokunaiKyuyoGakuSoto", GetType(Decimal))
        tbl.Columns.Add("HikakuKyuyoGakuKokunaiKyuyoGaku", GetType(Decimal))
        tbl.Columns.Add("HikakuKyuyoGakuKokunaiNewKoyoshaGakuSoto", GetType(Decimal))
        tbl.Columns.Add("HikakuKyuyoGakuKokunaiNewKoyoshaGaku", GetType(Decimal))
        tbl.Columns.Add("HikakuKyuyoGakuIppanHihokenshaGakuSoto", GetType(Decimal))
        tbl.Columns.Add("HikakuKyuyoGakuIppanHihokenshaGaku", GetType(Decimal))
        tbl.Columns.Add("HikakuShiharaiGakuKokunaiKyuyoGakuSoto", GetType(Decimal))
        tbl.Columns.Add("HikakuShiharaiGakuKokunaiKyuyoGaku", GetType(Decimal))
        tbl.Columns.Add("HikakuShiharaiGakuKokunaiNewKoyoshaGakuSoto", GetType(Decimal))
        tbl.Columns.Add("HikakuShiharaiGakuKokunaiNewKoyoshaGaku", GetType(Decimal))
        tbl.Columns.Add("HikakuShiharaiGakuIppanHihokenshaGakuSoto", GetType(Decimal))
        tbl.Columns.Add("HikakuShiharaiGakuIppanHihokenshaGaku", GetType(Decimal))
        tbl.Columns.Add("HikakuKoyoJoseiGakuIppanHihokenshaGakuSoto", GetType(Decimal))
        tbl.Columns.Add("HikakuKoyoJoseiGakuIppanHihokenshaGaku", GetType(Decimal))
        tbl.Columns.Add("HikakuKoyoshaKyuyoGaku", GetType(Decimal))
        tbl.Columns.Add("HikakuKoyoshaKyuyoGakuKbn", GetType(Boolean))
        tbl.Columns.Add("NewKoyoshaHikakuKyuyoGaku", GetType(Decimal))
        tbl.Columns.Add("NewKoyoshaHikakuKyuyoGakuKbn", GetType(Boolean))
        tbl.Columns.Add("RodoshaHakenHoshuKyuyogaku", GetType(Decimal))
        tbl.Columns.Add("RodoshaHakenHoshuKyuyogakuTotal", GetType(Decimal))
        tbl.Columns.Add("RodoshaHakenHakensakiShiharaiKingakuTotal", GetType(Decimal))
        tbl.Columns.Add("RodoshaHakenShogaku", GetType(Decimal))
        tbl.Columns.Add("RodoshaHakenKojogaku", GetType(Decimal))
        tbl.Columns.Add("HikazeiShotokukazeiJigyogaku", GetType(Decimal))
        tbl.Columns.Add("HikazeiShunyukazeiJigyogaku", GetType(Decimal))
        tbl.Columns.Add("HikazeiKojogaku", GetType(Decimal))
        tbl.Columns.Add("HikazeiKojogakuKbn", GetType(Boolean))
        tbl.Columns.Add("HikazeiShotokukazeiJyugyoshasu", GetType(Integer))
        tbl.Columns.Add("HikazeiShunyukazeiJyugyoshasu", GetType(Integer))
        tbl.Columns.Add("HikazeiJyugyoshasu", GetType(Integer))
        tbl.Columns.Add("HoshuKyuyoGaku", GetType(Decimal))
        tbl.Columns.Add("KoyoAnteiKoyoAnteiKojogaku", GetType(Decimal))
        tbl.Columns.Add("KoyoAnteiKojogakuChoseiRateBunshi", GetType(Decimal))
        tbl.Columns.Add("KoyoAnteiKojogakuChoseiRateBunbo", GetType(Decimal))
        tbl.Columns.Add("FukakachiKojogaku", GetType(Decimal))
        tbl.Columns.Add("FukakachiKojogakuKbn", GetType(Boolean))
        tbl.Columns.Add("RowVersion", GetType(Byte()))
        tbl.Columns.Add("LastUpdateUserID", GetType(String))
        tbl.Columns.Add("LastUpdateTime", GetType(Date))

        '---------------------------------------------
        'テーブルを返却
        '---------------------------------------------
        Return tbl
    End Function

    ''' <summary>
    ''' KyuyoShikyugakuKbn receives the text "0" because AddColumn created it as a String column.
    ''' KyuyoShikyugakuChohyoKbn, added alongside it, is left DBNull.
    ''' </summary>
    Private Function ConvertDataHtsBasicInfoFrom1To2(userContext As UserContextData, targetTable As DataTable) As DataTable
        ' 列追加は.xsdに任せ、データないの処理を追加する

        For Each targetRow As DataRow In targetTable.Rows

            ' The stamp written next is ConvertedVersion "20210901". Once it is saved,
            ' RequireConvert returns False and MenuConvertController no longer converts this data.
            SetValue(targetRow, "KyuyoShikyugakuKbn", "0")
            ' 確定バージョンを設定する
            SetValue(targetRow, "UpdateVersion", ConvertedVersion)
        Next

        Return targetTable
    End Function


    ''' <summary>
    ''' Appends one row of keys and audit values to whatever rows the table holds. All amount and
    ''' date columns stay DBNull.
    ''' </summary>
    Private Function ConvertDataHtsB06x11From1To2(userContext As UserContextData, targetTable As DataTable) As DataTable
        ' 列追加は.xsdに任せ、データないの処理を追加する

        Dim addRow = targetTable.NewRow()
        With addRow
            SetValue(addRow, "JimushoID", userContext.JimushoID)
            SetValue(addRow, "NaibuID", userContext.Komonsaki.NaibuID)
            SetValue(addRow, "LastUpdateUserID", userContext.User.UserID)
            SetValue(addRow, "LastUpdateTime", Now)
        End With
        targetTable.Rows.Add(addRow)

        Return targetTable
    End Function

    ''' <summary>
    ''' Builds the single B06x27 row. It takes values from the first row of the B06x24 source and
    ''' its comparison-year slots from GetIkoData, which must run first.
    ''' </summary>
    Private Function ConvertDataHtsB06x27From1To2(userContext As UserContextData, targetTable As DataTable, b06x24Table As DataTable) As DataTable
        ' 列追加は.xsdに任せ、データないの処理を追加する

        Dim ikoTable As DataTable
        Dim addRow = targetTable.NewRow()
        Dim i As Integer

        ' Reduces the source's four comparison slots to at most two rows before they are written
        ' into suffixes 1 and 2.
        ikoTable = GetIkoData(userContext, b06x24Table)

        With addRow
            SetValue(addRow, "JimushoID", userContext.JimushoID)
            SetValue(addRow, "NaibuID", userContext.Komonsaki.NaibuID)

            SetValue(addRow, "NewKoyoshaKyuyoShikyuZokaRateKbn", False)
            ' Only the first row of b06x24Table is read. The table must have at least one row, or
            ' Rows(0) throws.
            SetValue(addRow, "KyoikuKunrenhi", b06x24Table.Rows(0)("KyoikuKunrenhi"))
            ' The rate is copied only when its Kbn flag reads True through NBool; otherwise the
            ' target rate stays DBNull. The flag itself is always copied. Example: flag False and
            ' rate 12.5 in the source gives target rate DBNull and flag False.
            If NBool(b06x24Table.Rows(0)("KyoikuKunrenhiZokaRateKbn")) Then
                SetValue(addRow, "KyoikuKunrenhiZokaRate", b06x24Table.Rows(0)("KyoikuKunrenhiZokaRate"))
            End If
            SetValue(addRow, "KyoikuKunrenhiZokaRateKbn", b06x24Table.Rows(0)("KyoikuKunrenhiZokaRateKbn"))
            SetValue(addRow, "KoyoshaKyuyoShikyuZokaKojogaku", b06x24Table.Rows(0)("KoyoshaKyuyoShikyuZokaKojogaku"))
            ' Follows the same flag rule as the rate: the amount is copied only when
            ' HojinShotokuHojinzeigakuKbn is True, and the flag is always copied.
            If NBool(b06x24Table.Rows(0)("HojinShotokuHojinzeigakuKbn")) Then
                SetValue(addRow, "HojinShotokuHojinzeigaku", b06x24Table.Rows(0)("HojinShotokuHojinzeigaku"))
            End If
            SetValue(addRow, "HojinShotokuHojinzeigakuKbn", b06x24Table.Rows(0)("HojinShotokuHojinzeigakuKbn"))
            ' Source and target names differ: ShikyuZokaKoyoshaKyuyoShikyugaku feeds
            ' KyuyoGakuKokunaiKyuyoGaku, and the HikakuKokunai... pair below feeds the
            ' HikakuKyuyoGakuKokunai... columns.
            SetValue(addRow, "KyuyoGakuKokunaiKyuyoGaku", b06x24Table.Rows(0)("ShikyuZokaKoyoshaKyuyoShikyugaku"))
            SetValue(addRow, "HikakuJigyoNendoFrom", b06x24Table.Rows(0)("HikakuJigyoNendoFrom"))
            SetValue(addRow, "HikakuJigyoNendoTo", b06x24Table.Rows(0)("HikakuJigyoNendoTo"))
            SetValue(addRow, "HikakuJigyoTsukisu", b06x24Table.Rows(0)("HikakuJigyoTsukisu"))
            SetValue(addRow, "HikakuKyuyoGakuKokunaiKyuyoGakuSoto", b06x24Table.Rows(0)("HikakuKokunaiKyuyoShikyugakuSoto"))
            SetValue(addRow, "HikakuKyuyoGakuKokunaiKyuyoGaku", b06x24Table.Rows(0)("HikakuKokunaiKyuyoShikyugaku"))
            SetValue(addRow, "HikakuKoyoshaKyuyoGakuKbn", False)
            SetValue(addRow, "NewKoyoshaHikakuKyuyoGakuKbn", False)
            ' Row i of ikoTable goes to suffix i+1. Zero rows leave all slot columns DBNull, one
            ' row fills only suffix 1, and two rows fill both.
            For i = 0 To ikoTable.Rows.Count - 1
                SetValue(addRow, $"HikakuKyoikuJigyoNendoFrom{i + 1}", ikoTable.Rows(i)("JigyoNendoFrom"))
                SetValue(addRow, $"HikakuKyoikuJigyoNendoTo{i + 1}", ikoTable.Rows(i)("JigyoNendoTo"))
                SetValue(addRow, $"HikakuKyoikuKyoikuKunrenhi{i + 1}", ikoTable.Rows(i)("KyoikuKyoikuKunrenhi"))
                SetValue(addRow, $"HikakuKyoikuJigyoTsukisu{i + 1}", ikoTable.Rows(i)("JigyoTsukisu"))
            Next
            SetValue(addRow, "LastUpdateUserID", userContext.User.UserID)
            SetValue(addRow, "LastUpdateTime", Now)
        End With
        targetTable.Rows.Add(addRow)

        Return targetTable
    End Function

    ''' <summary>
    ''' Same pattern as the B06x27 filler, but the B06x25 slots 1 and 2 are copied directly, without
    ''' GetIkoData's date filter or aggregation. Several target names differ from the source, for
    ''' example KyoikuKunrenhi feeds KyoikuKunrenhiGaku.
    ''' </summary>
    Private Function ConvertDataHtsB06x28From1To2(userContext As UserContextData, targetTable As DataTable, b06x25Table As DataTable) As DataTable
        ' 列追加は.xsdに任せ、データないの処理を追加する
        Dim addRow = targetTable.NewRow()
        Dim i As Integer

        With addRow
            SetValue(addRow, "JimushoID", userContext.JimushoID)
            SetValue(addRow, "NaibuID", userContext.Komonsaki.NaibuID)
            SetValue(addRow, "KoyoshaKyuyoShikyuZokaRateKbn", False)
            SetValue(addRow, "KyoikuKunrenhiGaku", b06x25Table.Rows(0)("KyoikuKunrenhi"))
            If NBool(b06x25Table.Rows(0)("KyoikuKunrenhiZokaRateKbn")) Then
                SetValue(addRow, "KyoikuKunrenhiZokaRate", b06x25Table.Rows(0)("KyoikuKunrenhiZokaRate"))
            End If
            SetValue(addRow, "KyoikuKunrenhiZokaRateKbn", b06x25Table.Rows(0)("KyoikuKunrenhiZokaRateKbn"))
            SetValue(addRow, "KoyoshaKyuyoShikyuZokaKojoGaku", b06x25Table.Rows(0)("KoyoshaKyuyoShikyuZokaKojogaku"))
            SetValue(addRow, "KeieiryokuKojoYokenKbn", b06x25Table.Rows(0)("KeieiryokuKojoYokenKbn"))
            ' The amount goes to the unusually spelled HojinZeugakuChoseimaeHojinzeiGaku only when
            ' the source flag is True; the flag itself is always copied.
            If NBool(b06x25Table.Rows(0)("HojinShotokuHojinzeigakuKbn")) Then
                SetValue(addRow, "HojinZeugakuChoseimaeHojinzeiGaku", b06x25Table.Rows(0)("HojinShotokuHojinzeigaku"))
            End If
            SetValue(addRow, "HojinZeugakuChoseimaeHojinzeiGakuKbn", b06x25Table.Rows(0)("HojinShotokuHojinzeigakuKbn"))
            SetValue(addRow, "KoyoshaKokunaiKyuyoShiharaiGaku", b06x25Table.Rows(0)("ShikyuZokaKoyoshaKyuyoShikyugaku"))
            SetValue(addRow, "HikakuKoyoshaJigyoNendoFrom", b06x25Table.Rows(0)("HikakuJigyoNendoFrom"))
            SetValue(addRow, "HikakuKoyoshaJigyoNendoTo", b06x25Table.Rows(0)("HikakuJigyoNendoTo"))
            SetValue(addRow, "HikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto", b06x25Table.Rows(0)("HikakuKokunaiKyuyoShikyugakuSoto"))
            SetValue(addRow, "HikakuKoyoshaKokunaiKyuyoShiharaiGaku", b06x25Table.Rows(0)("HikakuKokunaiKyuyoShikyugaku"))
            SetValue(addRow, "HikakuKoyoshaZenJigyoTsuki", b06x25Table.Rows(0)("HikakuJigyoTsukisu"))
            SetValue(addRow, "HikakuKoyoshaCalcKyuyoGakuKbn", False)
            SetValue(addRow, "HikakuKoyoshaCalcChoseiKyuyoGakuKbn", False)
            ' The source must have HikakuKyoiku columns with suffixes 1 and 2. Reading a missing
            ' column by name throws ArgumentException.
            For i = 1 To 2
                SetValue(addRow, $"HikakuKyoikuJigyoNendoFrom{i}", b06x25Table.Rows(0)($"HikakuKyoikuJigyoNendoFrom{i}"))
                SetValue(addRow, $"HikakuKyoikuJigyoNendoTo{i}", b06x25Table.Rows(0)($"HikakuKyoikuJigyoNendoTo{i}"))
                SetValue(addRow, $"HikakuKyoikuKyoikuKunrenhi{i}", b06x25Table.Rows(0)($"HikakuKyoikuKyoikuKunrenhi{i}"))
                SetValue(addRow, $"HikakuKyoikuJigyoTsukisu{i}", b06x25Table.Rows(0)($"HikakuKyoikuJigyoTsukisu{i}"))
            Next
            SetValue(addRow, "LastUpdateUserID", userContext.User.UserID)
            SetValue(addRow, "LastUpdateTime", Now)
        End With
        targetTable.Rows.Add(addRow)

        Return targetTable
    End Function

    ''' <summary>
    ''' Builds the single C06x05x06 row from the first row of the C06x05x06x02 source.
    ''' KoyoshaKyuyoShikyugaku feeds KyuyoGakuKokunaiKyuyoGaku, and the Hikaku and Hikazei values
    ''' carry over under matching names.
    ''' </summary>
    Private Function ConvertDataHtsC06x05x06From1To2(userContext As UserContextData, targetTable As DataTable, c06x05x06x02Table As DataTable) As DataTable
        ' 列追加は.xsdに任せ、データないの処理を追加する
        Dim addRow = targetTable.NewRow()

        With addRow
            SetValue(addRow, "JimushoID", userContext.JimushoID)
            SetValue(addRow, "NaibuID", userContext.Komonsaki.NaibuID)
            SetValue(addRow, "NewKoyoshaKyuyoShikyuZokaRateKbn", False)
            SetValue(addRow, "KyuyoGakuKokunaiKyuyoGaku", c06x05x06x02Table.Rows(0)("KoyoshaKyuyoShikyugaku"))
            SetValue(addRow, "HikakuJigyoNendoFrom", c06x05x06x02Table.Rows(0)("HikakuJigyoNendoFrom"))
            SetValue(addRow, "HikakuJigyoNendoTo", c06x05x06x02Table.Rows(0)("HikakuJigyoNendoTo"))
            SetValue(addRow, "HikakuJigyoTsukisu", c06x05x06x02Table.Rows(0)("HikakuJigyoTsukisu"))
            SetValue(addRow, "HikakuKyuyoGakuKokunaiKyuyoGakuSoto", c06x05x06x02Table.Rows(0)("HikakuKokunaiKyuyoShikyugakuSoto"))
            SetValue(addRow, "HikakuKyuyoGakuKokunaiKyuyoGaku", c06x05x06x02Table.Rows(0)("HikakuKokunaiKyuyoShikyugaku"))
            SetValue(addRow, "HikakuKoyoshaKyuyoGakuKbn", False)
            SetValue(addRow, "NewKoyoshaHikakuKyuyoGakuKbn", False)
            SetValue(addRow, "HikazeiShotokukazeiJigyogaku", c06x05x06x02Table.Rows(0)("HikazeiShotokukazeiJigyogaku"))
            SetValue(addRow, "HikazeiShunyukazeiJigyogaku", c06x05x06x02Table.Rows(0)("HikazeiShunyukazeiJigyogaku"))
            ' The deduction amount is copied only when its flag is True; the flag is always
            ' copied.
            If NBool(c06x05x06x02Table.Rows(0)("HikazeiKojogakuKbn")) Then
                SetValue(addRow, "HikazeiKojogaku", c06x05x06x02Table.Rows(0)("HikazeiKojogaku"))
            End If
            SetValue(addRow, "HikazeiKojogakuKbn", c06x05x06x02Table.Rows(0)("HikazeiKojogakuKbn"))
            SetValue(addRow, "HikazeiShotokukazeiJyugyoshasu", c06x05x06x02Table.Rows(0)("HikazeiShotokukazeiJyugyoshasu"))
            SetValue(addRow, "HikazeiShunyukazeiJyugyoshasu", c06x05x06x02Table.Rows(0)("HikazeiShunyukazeiJyugyoshasu"))
            SetValue(addRow, "HikazeiJyugyoshasu", c06x05x06x02Table.Rows(0)("HikazeiJyugyoshasu"))

            ' The same flag rule applies to FukakachiKojogaku.
            If NBool(c06x05x06x02Table.Rows(0)("FukakachiKojogakuKbn")) Then
                SetValue(addRow, "FukakachiKojogaku", c06x05x06x02Table.Rows(0)("FukakachiKojogaku"))
            End If
            SetValue(addRow, "FukakachiKojogakuKbn", c06x05x06x02Table.Rows(0)("FukakachiKojogakuKbn"))
            SetValue(addRow, "LastUpdateUserID", userContext.User.UserID)
            SetValue(addRow, "LastUpdateTime", Now)
        End With
        targetTable.Rows.Add(addRow)

        Return targetTable
    End Function

    ''' <summary>
    ''' 変換後のテーブルに行を追加します。
    ''' </summary>
    ''' <param name="userContext">利用者情報</param>
    ''' <param name="targetTable">変換元テーブル</param>
    ''' <returns>変換後のテーブルシェイプを含めた DataTable</returns>
    Private Function ConvertDataHtsWordProcessorOutputInfoFrom1To2(userContext As UserContextData, targetTable As DataTable) As DataTable

        ' Registers HtsWB06x05x02Edit, which pairs with the new table M_HtsWB06x05x02x2021, with
        ' OutputKbn "0". It is appended without checking whether a row for that report already
        ' exists.
        Dim addRow = targetTable.NewRow()
        SetValue(addRow, "JimushoID", userContext.JimushoID)
        SetValue(addRow, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(addRow, "ReportClassName", "HtsWB06x05x02Edit")
        SetValue(addRow, "OutputKbn", "0")
        SetValue(addRow, "LastUpdateUserID", userContext.User.UserID)
        SetValue(addRow, "LastUpdateTime", Now)
        targetTable.Rows.Add(addRow)
        Return targetTable
    End Function

    Private Function ConvertDataHtsWordProcessorReportFrom1To2(userContext As UserContextData, targetTable As DataTable) As DataTable

        ' Seeds one page row, PageNumber 1, for the new report table.
        Dim addRow = targetTable.NewRow()


        With addRow
            SetValue(addRow, "JimushoID", userContext.JimushoID)
            SetValue(addRow, "NaibuID", userContext.Komonsaki.NaibuID)
            SetValue(addRow, "PageNumber", 1)
            ' bool型の項目はFalseでセットする
            For Each col As DataColumn In targetTable.Columns
                ' Boolean columns are found by type rather than by name, so whatever Boolean
                ' columns the table has start as False instead of DBNull. The schema from
                ' AddTableHtsWB06x05x02 has none.
                If col.DataType Is GetType(Boolean) Then
                    SetValue(addRow, col.ColumnName, False)
                End If
            Next

            SetValue(addRow, "LastUpdateUserID", userContext.User.UserID)
            SetValue(addRow, "LastUpdateTime", Now)
        End With
        targetTable.Rows.Add(addRow)

        Return targetTable
    End Function

    ''' <summary>
    ''' Condenses up to four comparison slots into at most two rows. Take FromJigyoNendo 2021-04-01,
    ''' so the threshold is 2020-04-01. Suppose slots 2, 3 and 4 start on 2020-04-01, 2020-07-01 and
    ''' 2021-01-01, and slot 1 starts earlier. Slot 1 is dropped and slot 4 is the latest. The first
    ''' row spans 2020-04-01 to slot 3's end, combining the amounts and months of slots 2 and 3. The
    ''' second row is slot 4 as is.
    ''' </summary>
    Private Function GetIkoData(userContext As UserContextData, b06x24Table As DataTable) As DataTable
        ' A slot counts only if it starts on or after the date one year before the client's
        ' FromJigyoNendo.
        Dim u2019Nendo As DateTime = userContext.Komonsaki.FromJigyoNendo.AddYears(-1)
        Dim ikoTable As New DataTable()
        Dim ikoRow As DataRow
        Dim ikoSlots As New List(Of Integer)
        Dim slot As Integer
        Dim i As Integer
        Dim maxJigyoNendoFrom As Integer

        ikoTable.Columns.Add("JigyoNendoFrom", GetType(Date))
        ikoTable.Columns.Add("JigyoNendoTo", GetType(Date))
        ikoTable.Columns.Add("KyoikuKyoikuKunrenhi", GetType(Decimal))
        ikoTable.Columns.Add("JigyoTsukisu", GetType(Integer))
        ikoTable.AcceptChanges()

        maxJigyoNendoFrom = 0
        ' All four slots are read from the first row of b06x24Table, so that table needs at least
        ' one row.
        For i = 1 To 4
            ikoRow = b06x24Table.Rows(0)
            ' A slot with no start date is ignored, whatever its other columns hold.
            If ikoRow($"HikakuKyoikuJigyoNendoFrom{i}") IsNot DBNull.Value Then
                If u2019Nendo <= CDate(ikoRow($"HikakuKyoikuJigyoNendoFrom{i}")) Then
                    ikoSlots.Add(i)
                    ' OrElse keeps the slot-0 column, which does not exist, from being read on the
                    ' first hit. The strict "<" lets an earlier slot win a tie on start date.
                    If maxJigyoNendoFrom = 0 OrElse CDate(ikoRow($"HikakuKyoikuJigyoNendoFrom{maxJigyoNendoFrom}")) < CDate(ikoRow($"HikakuKyoikuJigyoNendoFrom{i}")) Then
                        maxJigyoNendoFrom = i
                    End If
                End If
            End If
            ikoRow = Nothing
        Next

        ' With zero, one or two qualifying slots, each becomes its own row in slot order; zero
        ' yields an empty table.
        If ikoSlots.Count <= 2 Then
            For Each slot In ikoSlots
                ikoRow = ikoTable.NewRow()
                ikoRow("JigyoNendoFrom") = b06x24Table.Rows(0)($"HikakuKyoikuJigyoNendoFrom{slot}")
                ikoRow("JigyoNendoTo") = b06x24Table.Rows(0)($"HikakuKyoikuJigyoNendoTo{slot}")
                ikoRow("KyoikuKyoikuKunrenhi") = b06x24Table.Rows(0)($"HikakuKyoikuKyoikuKunrenhi{slot}")
                ikoRow("JigyoTsukisu") = b06x24Table.Rows(0)($"HikakuKyoikuJigyoTsukisu{slot}")
                ikoTable.Rows.Add(ikoRow)
            Next
        Else
            ' その他の事業年度（from、to、教育訓練費、月数を加算）
            ikoRow = ikoTable.NewRow()
            ' With three or four qualifying slots, every slot except the latest folds into one
            ' row.
            For Each slot In ikoSlots
                If slot <> maxJigyoNendoFrom Then
                    ' Keeps the earliest start date among the folded slots. The new row starts at
                    ' DBNull, which the first slot replaces.
                    If ikoRow("JigyoNendoFrom") Is DBNull.Value OrElse CDate(b06x24Table.Rows(0)($"HikakuKyoikuJigyoNendoFrom{slot}")) < CDate(ikoRow("JigyoNendoFrom")) Then
                        ikoRow("JigyoNendoFrom") = b06x24Table.Rows(0)($"HikakuKyoikuJigyoNendoFrom{slot}")
                    End If
                    ' Keeps the latest end date among the folded slots.
                    If ikoRow("JigyoNendoTo") Is DBNull.Value OrElse CDate(ikoRow("JigyoNendoTo")) < CDate(b06x24Table.Rows(0)($"HikakuKyoikuJigyoNendoTo{slot}")) Then
                        ikoRow("JigyoNendoTo") = b06x24Table.Rows(0)($"HikakuKyoikuJigyoNendoTo{slot}")
                    End If
                    ' Amounts and month counts are added through NDec and NInt onto the row's
                    ' running value, which starts as DBNull in the new row.
                    ikoRow("KyoikuKyoikuKunrenhi") = NDec(ikoRow("KyoikuKyoikuKunrenhi")) + NDec(b06x24Table.Rows(0)($"HikakuKyoikuKyoikuKunrenhi{slot}"))
                    ikoRow("JigyoTsukisu") = NInt(ikoRow("JigyoTsukisu")) + NInt(b06x24Table.Rows(0)($"HikakuKyoikuJigyoTsukisu{slot}"))
                End If
            Next
            ikoTable.Rows.Add(ikoRow)
            ' 最大事業年度1行
            ikoRow = ikoTable.NewRow()
            ' The latest slot is added second, so the B06x27 filler writes it into suffix 2 and
            ' the folded row into suffix 1.
            ikoRow("JigyoNendoFrom") = b06x24Table.Rows(0)($"HikakuKyoikuJigyoNendoFrom{maxJigyoNendoFrom}")
            ikoRow("JigyoNendoTo") = b06x24Table.Rows(0)($"HikakuKyoikuJigyoNendoTo{maxJigyoNendoFrom}")
            ikoRow("KyoikuKyoikuKunrenhi") = b06x24Table.Rows(0)($"HikakuKyoikuKyoikuKunrenhi{maxJigyoNendoFrom}")
            ikoRow("JigyoTsukisu") = b06x24Table.Rows(0)($"HikakuKyoikuJigyoTsukisu{maxJigyoNendoFrom}")
            ikoTable.Rows.Add(ikoRow)
        End If
        ikoTable.AcceptChanges()

        Return ikoTable
    End Function

    ''' <summary>
    ''' Adds every entry to the table it receives and returns that same table. Type.GetType resolves
    ''' a name that is not assembly-qualified only from the calling assembly and the core library,
    ''' so entries should stay to types like System.String.
    ''' </summary>
    Private Function AddColumn(targetTable As DataTable, addColumnInfo As Dictionary(Of String, String)) As DataTable

        For Each c In addColumnInfo
            targetTable.Columns.Add(c.Key, Type.GetType(c.Value))
        Next

        Return targetTable
    End Function

    ''' <summary>
    ''' 基本情報テーブルに変換フラグを設定するメソッド
    ''' </summary>
    ''' <param name="userContext">利用者情報</param>
    ''' <param name="convertKbn">変換の実行区分</param>
    ''' <param name="convertedData">変換結果</param>
    Private Sub UpdateConvertFlg(userContext As UserContextData,
                                  convertKbn As Boolean,
                                  convertedData As DataSet)

        ' Every row of M_HtsBasicInfo2021 gets ConvertFlg True. The column must already exist,
        ' since it is not added here. This is written after ConvertDataFrom1To2 has already
        ' accepted changes.
        For Each row As DataRow In convertedData.Tables("M_HtsBasicInfo2021").Rows
            SetValue(row, "ConvertFlg", True)
        Next
    End Sub

End Class

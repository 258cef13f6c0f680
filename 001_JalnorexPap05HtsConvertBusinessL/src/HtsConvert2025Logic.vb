' Upgrades one client's tax-return DataSet from the 2024 table layout to the 2025 layout through
' the HtsConvertBase overrides. ConvertTables copies every table, adds or drops columns and seeds
' defaults for the tables it knows, then renames each table. AddTables supplies the new WB12x13
' table, and RemoveTables drops the old one, which RenameTableName leaves under its old name so
' the removal can find it. Convert2 and MenuConvertController run a second pass (ConvertFrom1To2)
' on tables that already carry 2025 names: it fills the TeikyoGaku and C06x05 values and stamps
' UpdateVersion with ConvertedVersion, so RequireConvert can skip that data the next time. The
' conversion steps copy tables before editing them.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Framework.Library.Strings
Imports System.Data.SqlClient
''' <summary>
''' HtsConvert2025Logic
''' </summary>
''' <remarks></remarks>
Public Class HtsConvert2025Logic
    Inherits HtsConvertBase

#Region "変数"
    ''' <summary>
    ''' Written into UpdateVersion of the 2025 basic-info rows by ConvertDataHtsBasicInfoFrom1To2
    ''' and compared by RequireConvert. Data carrying exactly this string counts as already
    ''' converted, so changing it makes every stored data set convert again through
    ''' MenuConvertController.
    ''' </summary>
    Private Const ConvertedVersion As String = "20250901"
    ''' <summary>
    ''' Handed to the base IsRevisionCheck in MenuConvertController; conversion there happens only
    ''' when that check and RequireConvert both return True.
    ''' </summary>
    Private Const Revision As String = "37.1.0"
    ''' <summary>削除するテーブル</summary>
    Private ReadOnly m_deleteTableNameList20250601() As String = {"M_HtsWB12x13x2024"}

    ''' <summary>テーブル更新</summary>
    Private ReadOnly m_renameTableList20250601 As New Dictionary(Of String, String) From _
       {
           {"M_HtsB10x07x2024", "M_HtsB10x08x2025"},
           {"M_HtsB10x07Meisai2024", "M_HtsB10x08Meisai2025"},
           {"M_HtsWB10x05x2024", "M_HtsWB10x06x2025"}
       }

    'ConvertFrom1To2
    ''' <summary>追加カラム情報</summary>
    ''' <remarks>key:カラム名 Value:データ型</remarks>
    Private m_addCoumunListB06x23 As New Dictionary(Of String, String) From _
    {
        {"TeikyoGaku00603Kbn", "System.Boolean"},
        {"TeikyoGaku00720Kbn", "System.Boolean"},
        {"TeikyoGaku00721Kbn", "System.Boolean"},
        {"TeikyoGaku00722Kbn", "System.Boolean"},
        {"TeikyoGaku00723Kbn", "System.Boolean"},
        {"TeikyoGakuKonzaiKbn", "System.Boolean"}
    }
    ''' <summary>
    ''' Looked up by GetAddColumnInfo under the name M_HtsC06x05x2025. ReDefineTableFrom1To2 adds
    ''' these two Decimal columns, and ConvertDataHtsC06x05From1To2 later fills the first one.
    ''' AddColumn resolves the type strings with Type.GetType, so each value must be a full type
    ''' name such as System.Decimal.
    ''' </summary>
    Private m_addCoumunListC06x05 As New Dictionary(Of String, String) From _
    {
        {"NogyoJumbiKinAndNoyochiAsshukuSonkinsannyu", "System.Decimal"},
        {"PatentJotoSpecialKojoSogaku", "System.Decimal"}
    }

#End Region

#Region "プロパティ"
    ''' <summary>
    ''' 処理中バージョン
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Overrides ReadOnly Property CurrentVersion As Integer
        Get
            ' Passed as the version argument to HtsConvert2024Logic.Convert when ConvertTables has
            ' to bring the 2024 data up to date first.
            Return 2024
        End Get
    End Property

    ''' <summary>
    ''' 変換後バージョン
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Overrides ReadOnly Property NextVersion As Integer
        Get
            ' Matches the suffix of the table names this class builds and looks up, such as
            ' M_HtsBasicInfo2025 and M_HtsWB12x13x2025.
            Return 2025
        End Get
    End Property
#End Region

#Region "メニューコンバート制御"
    ''' <summary>
    ''' メニューコンバート制御
    ''' </summary>
    ''' <param name="userContext">UserContext</param>
    ''' <param name="convertKbn">コンバート区分</param>
    ''' <param name="originalData">コンバート前データセット</param>
    '''<returns>コンバート後データセット</returns>
    ''' <remarks>メニューコンバート一括実行画面にて使用</remarks>
    Public Function MenuConvertController(ByVal userContext As UserContextData, _
                                          ByVal convertKbn As Boolean, _
                                          ByVal originalData As DataSet, _
                                          ByVal updateVersion As String, _
                                          ByVal connection As SqlConnection, _
                                          ByVal transaction As SqlTransaction) As DataSet
        ' Records whether conversion ran, so UpdateConvertFlg touches only data that was actually
        ' converted.
        Dim updateFlg As Boolean = False
        ' When no conversion is needed, the caller gets back the very DataSet it passed in, not a
        ' copy.
        Dim convertedData As DataSet = Nothing

        '対象データのコンバートの実行要否判定
        If Me.IsRevisionCheck(userContext, Revision) AndAlso Me.RequireConvert(updateVersion) Then
            '2024 → 2025仕様のコンバート処理を実行
            convertedData = ConvertFrom1To2(userContext, originalData)
            ' The flag is set only after ConvertFrom1To2 returns, so an exception in that call
            ' skips the ConvertFlg stamp as well.
            updateFlg = True
        Else
            'コンバート不要の場合、コンバート前データを返却する
            convertedData = originalData
        End If

        '更新処理
        If updateFlg Then
            ' Runs on the returned DataSet, since ConvertFrom1To2 builds a new one and flags set
            ' on originalData would not appear in the result.
            UpdateConvertFlg(userContext, convertKbn, convertedData)
        End If

        Return convertedData
    End Function

    ''' <summary>
    ''' データコンバートの要否を判定する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function RequireConvert(ByVal updateVersion As String) As Boolean
        ' Plain string comparison: an UpdateVersion equal to ConvertedVersion returns False and
        ' any other value returns True. A Nothing argument throws NullReferenceException, because
        ' Equals is called on it.
        Return Not updateVersion.Equals(ConvertedVersion)
    End Function

#End Region

#Region "１施設分でのコンバート処理"
    ''' <summary>
    ''' 1施設分でのコンバート処理
    ''' </summary>
    ''' <param name="userContext">UserContext</param>
    ''' <param name="convertKbn">コンバート区分</param>
    ''' <param name="convertedData">コンバート後データセット</param>
    ''' <param name="originalData">コンバート前データセット</param>
    ''' <remarks>１施設分でのコンバート処理</remarks>
    Protected Overrides Sub ConvertTables(ByVal userContext As UserContextData, _
                                          ByVal convertKbn As Boolean, _
                                          ByVal convertedData As DataSet, _
                                          ByVal originalData As DataSet, _
                                          ByVal connection As SqlConnection, _
                                          ByVal transaction As SqlTransaction)

        '2024分がまだバージョンアップしていない場合、事前に2024分のコンバートを実施する
        If Not NStr(originalData.Tables("M_HtsBasicInfo2024").Rows(0)("UpdateVersion")).Equals("20240901") Then
            ' Data whose 2024 basic info does not carry the finished 2024 stamp is first run
            ' through the previous year's converter, so the switch below works on that output
            ' instead of on a partly upgraded layout. Only the first row of M_HtsBasicInfo2024 is
            ' inspected, so that table must exist and hold at least one row.
            Dim convert2024 As HtsConvert2024Logic = New HtsConvert2024Logic
            ' Reassigning the ByVal parameter affects only this method. The caller's DataSet
            ' reference is unchanged, while the table lookups and the loop below read the returned
            ' DataSet.
            originalData = convert2024.Convert(userContext, originalData, convertKbn, connection, transaction, Me.CurrentVersion)
        End If

        Dim ConvertedTable As DataTable = Nothing
        ' Data-access object used here only to read the client master row; the query runs on the
        ' caller's connection and transaction.
        Dim dac As New HtsConvertDac

        '顧問先情報を取得
        Dim basicInfoKomonsaki As DataTable = dac.GetKomonsakiInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, connection, transaction, 0).Tables("M_CmmKomonsakiInfo")
        ' The client row and the B010 common table feed the capital test in ConvertHtsBasicInfo,
        ' which reads only Rows(0) of each.
        Dim b010Meisai As DataTable = originalData.Tables("M_HtsB010Common2024")
        ' The original B15 detail table is captured here because ConvertHtsB15 totals rows that
        ' ConvertHtsB15Meisai removes from its own copy. Reading from originalData keeps the
        ' totals the same whichever of the two tables the loop reaches first.
        Dim b15meisai As DataTable = originalData.Tables("M_HtsB15Meisai2024")
        ' Each source table yields exactly one output table, which is converted or copied
        ' unchanged, then renamed and added to convertedData. Copies are required because a
        ' DataTable that already belongs to originalData cannot be added to another DataSet, and
        ' Tables.Add throws DuplicateNameException if convertedData already holds the resulting
        ' name.
        For Each origTable As DataTable In originalData.Tables
            ConvertedTable = Nothing
            ' Case labels are the 2024 table names; any table with another name falls to Case Else
            ' and is only renamed.
            Select Case origTable.TableName
                ' Besides the table itself, this step needs the client row and the B010 common
                ' table for the capital threshold.
                Case "M_HtsBasicInfo2024"
                    '基本情報
                    ConvertedTable = ConvertHtsBasicInfo(userContext, origTable, basicInfoKomonsaki, b010Meisai)
                Case "M_HtsB03x01x2024"
                    '別表3（一）　課税方式区分
                    ConvertedTable = ConvertHtsB03x01(userContext, origTable)
                Case "M_HtsB04x2024"
                    '別表4　所得金額の計算
                    ConvertedTable = ConvertHtsB04(userContext, origTable)
                ' Adds only the limit columns; the TeikyoGaku flags for this table come later,
                ' from ReDefineTableFrom1To2 and ConvertFrom1To2.
                Case "M_HtsB06x23x2024"
                    '別表6（23）
                    ConvertedTable = ConvertHtsB06x23(userContext, origTable)
                Case "M_HtsB06x23Meisai2024"
                    '別表6（23）明細
                    ConvertedTable = ConvertHtsB06x23Meisai(userContext, origTable)
                ' Drops seven columns and adds none.
                Case "M_HtsB06x24x2024"
                    '別表6（24）
                    ConvertedTable = ConvertHtsB06x24(userContext, origTable)
                ' Receives the original B15 detail table so the 控除対象外消費税額等 rows can be totalled
                ' into new header columns.
                Case "M_HtsB15x2024"
                    '別表15
                    ConvertedTable = ConvertHtsB15(userContext, origTable, b15meisai)
                ' Removes those same rows from the detail copy and pads the table back up to 20
                ' rows.
                Case "M_HtsB15Meisai2024"
                    '別表15　明細
                    ConvertedTable = ConvertHtsB15Meisai(userContext, origTable)
                Case "M_HtsWordProcessorOutputInfo2024"
                    'Word出力情報
                    ConvertedTable = ConvertHtsWordProcessorOutputInfo(userContext, origTable)
                Case "M_HtsChihoBasicInfo2024"
                    '地方税別表
                    ConvertedTable = ConvertHtsChihoBasicInfo(userContext, origTable)
                Case "M_HtsC06x2024"
                    '別表6
                    ConvertedTable = ConvertHtsC06(userContext, origTable)
                Case "M_HtsC06Sono2x2024"
                    '別表6　その2
                    ConvertedTable = ConvertHtsC06Sono2(userContext, origTable)
                ' The source name ends in x06x03; RenameTableName gives the table its 2025 name,
                ' not this converter.
                Case "M_HtsC06x05x06x03x2024"
                    '別表6（5）、（6）
                    ConvertedTable = ConvertHtsC06x05x06x03(userContext, origTable)
                Case "M_HtsC20Meisai2024"
                    '別表20の明細
                    ConvertedTable = ConvertHtsC20(userContext, origTable)
                ' Tables with no schema change still get a fresh copy, so no DataTable in
                ' convertedData is shared with originalData.
                Case Else
                    'その他のテーブルの場合
                    ConvertedTable = origTable.Copy()
            End Select
            'テーブル名リネーム
            Dim renamedTable As DataTable = RenameTableName(ConvertedTable)
            '変換されたテーブルをDataSetに追加する
            convertedData.Tables.Add(renamedTable)
        Next

    End Sub

    ''' <summary>
    ''' 1施設分でのコンバート時、テーブル追加あり時の処理
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="convertKbn">コンバート区分</param>
    ''' <param name="convertedData">コンバート後データセット</param>
    ''' <remarks></remarks>
    Protected Overrides Sub AddTables(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, ByVal convertedData As DataSet, ByVal connection As SqlConnection, ByVal transaction As SqlTransaction)

        ' The WB12x13 table is built from scratch under its 2025 name, so it is added without
        ' RenameTableName. Tables.Add throws DuplicateNameException if convertedData already holds
        ' a table of that name.
        Dim convertedTable As DataTable
        '追加されたテーブルをDataSetに追加する
        convertedTable = ConvertHtsWB12x13(userContext)
        convertedData.Tables.Add(convertedTable)

    End Sub

    ''' <summary>
    ''' 1施設分でのコンバート時、テーブル削除あり時の処理
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="convertKbn">コンバート区分</param>
    ''' <param name="convertedData">コンバート後データセット</param>
    ''' <remarks>削除対象のテーブルを削除する</remarks>
    Protected Overrides Sub RemoveTables(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, ByVal convertedData As DataSet, ByVal connection As SqlConnection, ByVal transaction As SqlTransaction)

        '削除テーブル削除
        For Each deleteTable As String In m_deleteTableNameList20250601
            ' DataTableCollection.Remove by name throws ArgumentException when the table is
            ' absent. This therefore relies on ConvertTables having copied M_HtsWB12x13x2024 into
            ' convertedData under its unchanged old name.
            convertedData.Tables.Remove(deleteTable)
        Next
    End Sub

    ''' <summary>
    ''' 当該バージョンのカラム定義に変更
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキストデータ</param>
    ''' <param name="originalData">コンバート前データセット</param>
    ''' <param name="convertKbn">コンバート区分</param>
    ''' <param name="connection">コネクション</param>
    ''' <param name="transaction">トランザクション</param>
    ''' <returns>コンバート後データセット</returns>
    ''' <remarks></remarks>
    Protected Overrides Function Convert2(ByVal userContext As UserContextData, _
                                          ByVal originalData As DataSet, _
                                          ByVal convertKbn As Boolean, _
                                          ByVal connection As SqlConnection, _
                                          ByVal transaction As SqlTransaction, _
                                          ByVal oldVerUpdateFlg As Boolean) As DataSet
        Dim convertedData As DataSet = Nothing
        ' When oldVerUpdateFlg is True and the 2025 B06x23 table already has TeikyoGaku00603Kbn,
        ' that single column is taken as proof that the added columns exist. Adding them again
        ' would throw DuplicateNameException. With the flag True, M_HtsB06x23x2025 must be
        ' present, or the Columns access throws NullReferenceException.
        If (oldVerUpdateFlg = True AndAlso originalData.Tables("M_HtsB06x23x2025").Columns.Contains("TeikyoGaku00603Kbn")) Then
            ' This branch passes the input on without copying; ConvertFrom1To2 still copies each
            ' table before editing.
            convertedData = originalData
        Else
            ' Returns a new DataSet of copies, with the extra columns added to the two tables that
            ' GetAddColumnInfo knows.
            convertedData = ReDefineTableFrom1To2(originalData)
        End If

        'データの追加を実施
        convertedData = ConvertFrom1To2(userContext, convertedData)

        Return convertedData

    End Function

    ''' <summary>
    ''' 基本情報を変換する
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <param name="b010Common">Ｂ０１０用の共通入力項目のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsBasicInfo(ByVal userContext As UserContextData, _
                                         ByVal originalTable As DataTable, _
                                         ByVal komonsakiInfo As DataTable, _
                                         ByVal b010Common As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()

        '2025/06/01追加項目
        convertedTable.Columns.Add("GaikeiKazeiAutoKbn", GetType(String))
        convertedTable.Columns.Add("GaikeiKazeiKbn", GetType(Boolean))
        convertedTable.Columns.Add("GaikeiKazeiSeisanIgaiKbn", GetType(Boolean))
        convertedTable.Columns.Add("ZenkiGaikeiKazeiKbn", GetType(Boolean))
        ' These four Decimal capital columns are only created; the loop below leaves them DBNull.
        convertedTable.Columns.Add("ShihonJoyokinGaku", GetType(Decimal))
        convertedTable.Columns.Add("ShihonShihonJoyokinGassanGaku", GetType(Decimal))
        convertedTable.Columns.Add("KaisanShihonJoyokinGaku", GetType(Decimal))
        convertedTable.Columns.Add("KaisanShihonShihonJoyokinGassanGaku", GetType(Decimal))
        convertedTable.Columns.Add("GaikeiKaiseiInfoFlg", GetType(Boolean))

        '2025/06/01規定を基に初期値の設定を行う
        Dim shihonkin_3 As Decimal = NullReplace.NDec(komonsakiInfo.Rows(0)("Shihonkin"))
        ' Both amounts come from the first row of their tables and are the same for every row. A
        ' missing or empty table fails here with an exception before any row is updated.
        Dim kaisanShihonkin As Decimal = NullReplace.NDec(b010Common.Rows(0)("KaisanShihonkin"))

        ' Example: HojinKbn "0", FutsuHojinIppanShadanKbn False, SeisanHojinKbn "1" and client
        ' Shihonkin 150,000,000 give ZenkiGaikeiKazeiKbn True. With SeisanHojinKbn "2", the B010
        ' KaisanShihonkin is tested instead, and a value of exactly 100,000,000 gives False
        ' because the comparison is strictly greater than.
        For Each convertedRow As DataRow In convertedTable.Rows
            ' GaikeiKazeiAutoKbn is a String column and so gets the text "1", while the two Kbn
            ' flags beside it start False.
            SetValue(convertedRow, "GaikeiKazeiAutoKbn", "1")
            SetValue(convertedRow, "GaikeiKazeiKbn", False)
            SetValue(convertedRow, "GaikeiKazeiSeisanIgaiKbn", False)
            '法人区分＝０（法人）、且つ普通法人一般社団区分＝FALSEの場合
            If NStr(convertedRow("HojinKbn")) = "0" AndAlso Not NBool(convertedRow("FutsuHojinIppanShadanKbn")) Then
                '資本金（清算法人の場合は解散時の資本金）が１億円超の場合は前期外形標準課税の対象とする
                If (NStr(convertedRow("SeisanHojinKbn")) <> "2" AndAlso 100000000 < shihonkin_3) _
                OrElse (NStr(convertedRow("SeisanHojinKbn")) = "2" AndAlso 100000000 < kaisanShihonkin) Then
                    '前期経過外形標準課税
                    SetValue(convertedRow, "ZenkiGaikeiKazeiKbn", True)
                Else
                    SetValue(convertedRow, "ZenkiGaikeiKazeiKbn", False)
                End If
            Else
                'それ以外の場合
                SetValue(convertedRow, "ZenkiGaikeiKazeiKbn", False)
            End If
            ' Writes an intermediate UpdateVersion value. When ConvertDataHtsBasicInfoFrom1To2
            ' later runs on M_HtsBasicInfo2025, it overwrites this with ConvertedVersion.
            SetValue(convertedRow, "UpdateVersion", "20250601")
            SetValue(convertedRow, "GaikeiKaiseiInfoFlg", False)
        Next

        '出力
        Return convertedTable
    End Function

    ''' <summary>
    ''' 別表3（1）
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB03x01(ByVal userContext As UserContextData, _
                                         ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()
        ' Only adds the column; its value stays DBNull in every row.
        convertedTable.Columns.Add("ShotokuPatentJotoSpecialKojo", GetType(Decimal))
        Return convertedTable
    End Function

    ''' <summary>
    ''' 別表4
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB04(ByVal userContext As UserContextData, _
                                         ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()
        Dim sum As Decimal
        ' Indexes 1 and 3 are the two Ryuho columns summed below. All four columns are removed
        ' after the loop, so the sum has to be taken before RemoveColumns runs.
        Dim removeColumns() As String = {"NogyoKeieiJumbiKinSonkinsannyuSogaku", "NogyoKeieiJumbiKinSonkinsannyuRyuho", "NoyochiAsshukuGakuSonkinsannyuSogaku", "NoyochiAsshukuGakuSonkinsannyuRyuho"}

        '２０２５/06/01追加項目
        convertedTable.Columns.Add("NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku", GetType(Decimal))
        convertedTable.Columns.Add("NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho", GetType(Decimal))
        ' The Sogaku total and the two patent columns are created empty; only the merged Ryuho
        ' column is filled.
        convertedTable.Columns.Add("PatentJotoSpecialKojoSogaku", GetType(Decimal))
        convertedTable.Columns.Add("PatentJotoSpecialKojoShagaiKingaku", GetType(Decimal))

        '農業経営基盤強化準備金及び農用地等を取得した場合の圧縮額の損金算入留保金額 ＝ 農業経営基盤強化準備金等の損金算入留保額 ＋ 農用地等を取得した場合の圧縮額の損金算入留保額
        For Each convertedRow As DataRow In convertedTable.Rows
            '農用地の統合に伴い取り扱いフラグの判定は不要（QAY11858）
            sum = NullReplace.NDec(convertedRow(removeColumns(1))) + NullReplace.NDec(convertedRow(removeColumns(3)))
            ' Example: NogyoKeieiJumbiKinSonkinsannyuRyuho 300,000 plus
            ' NoyochiAsshukuGakuSonkinsannyuRyuho 200,000 gives 500,000 in the merged column. The
            ' old Sogaku pair is dropped without being carried over.
            SetValue(convertedRow, "NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho", sum)
        Next
        ' RemovedColumnCollection and RemoveColumns come from HtsConvertBase; ConvertHtsB06x24
        ' drops its columns the same way.
        Dim columnCollection As HtsConvertBase.RemovedColumnCollection = New HtsConvertBase.RemovedColumnCollection
        For Each removeColumn As String In removeColumns
            columnCollection.Add(removeColumn)
        Next
        Me.RemoveColumns(convertedTable, columnCollection)

        Return convertedTable
    End Function

    ''' <summary>
    ''' 別表6（23）
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x23(ByVal userContext As UserContextData, _
                                         ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()
        ' HojinTokiTatemonoGaku and HojinTokiTatemonoIgaiGaku stay DBNull; the loop seeds only the
        ' two limit fields.
        convertedTable.Columns.Add("HojinTokiTatemonoGaku", GetType(Decimal))
        convertedTable.Columns.Add("HojinTokiTatemonoIgaiGaku", GetType(Decimal))
        convertedTable.Columns.Add("HojinTokiKojoLimitBunshi", GetType(String))
        convertedTable.Columns.Add("HojinTokiKojoLimitKbn", GetType(Boolean))

        '２０２５/06/01追加項目
        For Each convertedRow As DataRow In convertedTable.Rows
            ' HojinTokiKojoLimitBunshi is a String column, so its default is the text "0" and not
            ' a number.
            SetValue(convertedRow, "HojinTokiKojoLimitBunshi", "0")
            SetValue(convertedRow, "HojinTokiKojoLimitKbn", False)
        Next

        Return convertedTable
    End Function

    ''' <summary>
    ''' 別表6（23）明細
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x23Meisai(ByVal userContext As UserContextData, _
                                         ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()
        ' KeieiKojoGaitoKbnKo and KeieiKojoGaitoKbnGo are left DBNull; only SochihoGaitogo and
        ' KaiteiShutokuGakuKbn get defaults below.
        convertedTable.Columns.Add("SochihoGaitogo", GetType(String))
        convertedTable.Columns.Add("KeieiKojoGaitoKbnKo", GetType(String))
        convertedTable.Columns.Add("KeieiKojoGaitoKbnGo", GetType(String))
        convertedTable.Columns.Add("KaiteiShutokuGakuKbn", GetType(Boolean))

        '２０２５/06/01追加項目
        For Each convertedRow As DataRow In convertedTable.Rows
            SetValue(convertedRow, "SochihoGaitogo", "0")
            SetValue(convertedRow, "KaiteiShutokuGakuKbn", False)
        Next

        Return convertedTable
    End Function

    ''' <summary>
    ''' 別表6（24）
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x24(ByVal userContext As UserContextData, _
                                         ByVal originalTable As DataTable) As DataTable
        ' Columns are only removed here; none of their values is moved to another column.
        Dim convertedTable As DataTable = originalTable.Copy()

        '削除カラム一覧
        Dim removeColumns() As String = _
                New String() {"TekiyoKbn", _
                              "Dai1TekiyoKeizokuKyuyoZokaRateOver", _
                              "Dai1TekiyoKyoikuKunrenhiZokaRateOver", _
                              "Dai1TekiyoZeigakuKojoGendoGaku", _
                              "Dai2TekiyoKoyoshaKyuyoShikyuZokaRateOver", _
                              "Dai2TekiyoKyoikuKunrenhiZokaRateOver", _
                              "Dai2TekiyoChushoZeigakuKojoGendoGaku"}

        Dim columnCollection As HtsConvertBase.RemovedColumnCollection = New HtsConvertBase.RemovedColumnCollection
        For Each removeColumn As String In removeColumns
            columnCollection.Add(removeColumn)
        Next
        Me.RemoveColumns(convertedTable, columnCollection)

        Return convertedTable
    End Function

    ''' <summary>
    ''' 別表15
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <param name="b15meisai">別表１５明細</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB15(ByVal userContext As UserContextData, _
                                        ByVal originalTable As DataTable, _
                                        ByVal b15meisai As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()

        convertedTable.Columns.Add("KojoTaishoGaiShishutsuGaku", GetType(Decimal))      '支出額
        convertedTable.Columns.Add("KojoTaishoGaiKojoGaku", GetType(Decimal))           '控除額
        convertedTable.Columns.Add("KojoTaishoGaiSashihikiGaku", GetType(Decimal))      '差引金額
        convertedTable.Columns.Add("KojoTaishoGaiSettaiInshokuGaku", GetType(Decimal))  '接待飲食費の損金不算入額

        '2025/06/01追加項目
        '項目「支出額」を、２０２５/06/01以降の項目「支出額」とマッピングする
        '項目「控除額」を、２０２５/06/01以降の項目「控除額」とマッピングする
        '項目「接待飲食費の損金不算入額」を２０２５/06/01以降の項目「接待飲食費の損金不算入額」とマッピングする
        Dim shishutsuRowValue As Decimal = Nothing
        ' A Decimal initialised with Nothing is 0. When no detail row matches, every header row
        ' therefore receives 0 rather than DBNull.
        Dim kojoRowValue As Decimal = Nothing
        Dim settaiInshokuRowValue As Decimal = Nothing

        ' KamokuName is compared after RemoveSpace, so labels typed with embedded spaces still
        ' match. Example: two matching rows with ShishutsuGaku 10,000 and 5,000 give 15,000, which
        ' goes into every B15 header row. KojoTaishoGaiSashihikiGaku is not computed and stays
        ' DBNull.
        b15meisai.Select.Where(Function(r) RemoveSpace(NStr(r.Item("KamokuName"))) = "控除対象外消費税額等").ToList.ForEach(Sub(r)
                                                                                                                              shishutsuRowValue += NullReplace.NDec(r("ShishutsuGaku"))
                                                                                                                              kojoRowValue += NullReplace.NDec(r("KojoGaku"))
                                                                                                                              settaiInshokuRowValue += NullReplace.NDec(r("KosaihiSettaiInshokuGaku"))
                                                                                                                          End Sub)

        For Each convertedRow As DataRow In convertedTable.Rows
            SetValue(convertedRow, "KojoTaishoGaiShishutsuGaku", shishutsuRowValue)
            SetValue(convertedRow, "KojoTaishoGaiKojoGaku", kojoRowValue)
            SetValue(convertedRow, "KojoTaishoGaiSettaiInshokuGaku", settaiInshokuRowValue)
        Next

        Return convertedTable
    End Function

    ''' <summary>
    ''' 別表15の明細
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のデータセット</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB15Meisai(ByVal userContext As UserContextData, _
                                         ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()
        ' Counts from 0, which matches the MeisaiID numbering given to the padding rows.
        Dim reindexNo As Integer = 0

        '類別が「控除対象外消費税額等」の行を削除する
        convertedTable.Select.Where(Function(r) RemoveSpace(NStr(r.Item("KamokuName"))) = "控除対象外消費税額等").ToList.ForEach(Sub(r) convertedTable.Rows.Remove(r))

        ' Renumbering and padding happen only when fewer than 20 rows remain; a table that still
        ' holds 20 or more keeps its original MeisaiID values. Example: 22 rows with 3 matching
        ' leave 19, which are renumbered 0 to 18, and one new row gets MeisaiID 19.
        If convertedTable.Rows.Count < 20 Then
            'レコードを削除した後にレコードを再インデックスする
            For Each convertedRow As DataRow In convertedTable.Rows
                SetValue(convertedRow, "MeisaiID", reindexNo)
                reindexNo += 1
            Next
            'レコードの件数が20行より少ない場合にデータを追加する
            For i As Integer = reindexNo To 19
                ' Padding rows get only the key and last-update columns. All other columns keep
                ' DBNull or their column default.
                Dim newRow As DataRow = convertedTable.NewRow
                SetValue(newRow, "JimushoID", userContext.JimushoID)
                SetValue(newRow, "NaibuID", userContext.Komonsaki.NaibuID)
                SetValue(newRow, "MeisaiID", i)
                SetValue(newRow, "LastUpdateUserID", userContext.User.UserID)
                SetValue(newRow, "LastUpdateTime", Now)

                convertedTable.Rows.Add(newRow)
            Next i
        End If

        Return convertedTable
    End Function

    ''' <summary>
    ''' Word出力情報
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsWordProcessorOutputInfo(ByVal userContext As UserContextData, _
                                                       ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy

        ' Maps an old ReportClassName to its replacement. Further report renames can be added as
        ' extra pairs.
        Dim changedOutputFormat As New Dictionary(Of String, String) From _
                    {
                        {"HtsWB10x05Edit", "HtsWB10x06Edit"}
                    }

        For Each chg In changedOutputFormat
            ' When no row has the old ReportClassName the change is skipped, and only the first
            ' matching row is changed. This pairs with the M_HtsWB10x05x2024 entry in
            ' m_renameTableList20250601.
            Dim updateRow As DataRow = convertedTable.Select.Where(Function(r) NStr(r.Item("ReportClassName")).Equals(chg.Key)).FirstOrDefault
            If updateRow IsNot Nothing Then
                ' The match is an exact String.Equals on the NStr value, so a class name that
                ' differs in case or spacing is not renamed.
                SetValue(updateRow, "ReportClassName", chg.Value)
            End If
        Next

        Return convertedTable
    End Function

    ''' <summary>
    ''' 別表13（1）
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsWB12x13(ByVal userContext As UserContextData) As DataTable
        ' Builds the empty 2025 schema plus one page row; AddTables places the result in the
        ' converted DataSet without passing it through RenameTableName.
        Dim convertedTable As DataTable = AddHtsWB12x13()
        Dim convertedRow As DataRow = convertedTable.NewRow

        SetValue(convertedRow, "JimushoID", userContext.JimushoID)
        SetValue(convertedRow, "NaibuID", userContext.Komonsaki.NaibuID)
        ' PageNumber starts at 1; every amount and period column of the new row stays DBNull.
        SetValue(convertedRow, "PageNumber", 1)
        SetValue(convertedRow, "LastUpdateUserID", userContext.User.UserID)
        SetValue(convertedRow, "LastUpdateTime", Now)
        convertedTable.Rows.Add(convertedRow)

        Return convertedTable
    End Function

    ''' <summary>
    ''' 地方税別表
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsChihoBasicInfo(ByVal userContext As UserContextData, _
                                              ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()
        '２０２５/06/01追加項目
        convertedTable.Columns.Add("HojinNozeichiAddress1", GetType(String))
        convertedTable.Columns.Add("HojinNozeichiAddress1Kbn", GetType(Boolean))
        convertedTable.Columns.Add("HojinNozeichiTel1", GetType(String))
        convertedTable.Columns.Add("HojinNozeichiTel1Kbn", GetType(Boolean))
        convertedTable.Columns.Add("HojinNozeichiAddress2", GetType(String))
        convertedTable.Columns.Add("HojinNozeichiAddress2Kbn", GetType(Boolean))
        convertedTable.Columns.Add("HojinNozeichiTel2", GetType(String))
        convertedTable.Columns.Add("HojinNozeichiTel2Kbn", GetType(Boolean))

        For Each convertedRow As DataRow In convertedTable.Rows
            ' The address and telephone string columns are left DBNull; only their four Kbn flags
            ' are set.
            SetValue(convertedRow, "HojinNozeichiAddress1Kbn", False)
            SetValue(convertedRow, "HojinNozeichiTel1Kbn", False)
            SetValue(convertedRow, "HojinNozeichiAddress2Kbn", False)
            SetValue(convertedRow, "HojinNozeichiTel2Kbn", False)
        Next

        '出力
        Return convertedTable
    End Function

    ''' <summary>
    ''' M_HtsC06x2024
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06(ByVal userContext As UserContextData, _
                                              ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()
        'No.52 QAY11525　住民税、事業税の「欠損金の繰戻し還付の請求に係る還付所得事業税額」がエラーチェック対象になる
        convertedTable.Columns.Add("YokukiChukanShinkokuYouhi", GetType(Boolean))       '翌期中間の申告書の有無
        convertedTable.Columns.Add("YokukiChukanShinkokuYouhiKbn", GetType(Boolean))    '翌期中間の有無区分

        'とりあえずFalseを設定する
        For Each convertedRow As DataRow In convertedTable.Rows
            ' Both flags default to False in every row. ConvertHtsC06Sono2 and ConvertHtsC20 add
            ' and seed the same pair of columns.
            SetValue(convertedRow, "YokukiChukanShinkokuYouhi", False)
            SetValue(convertedRow, "YokukiChukanShinkokuYouhiKbn", False)
        Next

        '出力
        Return convertedTable
    End Function
    ''' <summary>
    ''' M_HtsC06Sono2x2024
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06Sono2(ByVal userContext As UserContextData, _
                                              ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()
        convertedTable.Columns.Add("YokukiChukanShinkokuYouhi", GetType(Boolean))       '翌期中間の申告書の有無
        convertedTable.Columns.Add("YokukiChukanShinkokuYouhiKbn", GetType(Boolean))    '翌期中間の有無区分

        'とりあえずFalseを設定する
        For Each convertedRow As DataRow In convertedTable.Rows
            ' Same columns and defaults as ConvertHtsC06.
            SetValue(convertedRow, "YokukiChukanShinkokuYouhi", False)
            SetValue(convertedRow, "YokukiChukanShinkokuYouhiKbn", False)
        Next

        '出力
        Return convertedTable
    End Function
    ''' <summary>
    ''' 別表6（5）と別表6（6）
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06x05x06x03(ByVal userContext As UserContextData, _
                                         ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()
        '２０２５/06/01追加項目
        convertedTable.Columns.Add("KoyoshaKyuyoShikyuZokaRate", GetType(Decimal))
        ' The rate itself is created empty; only its Kbn flag is seeded.
        convertedTable.Columns.Add("KoyoshaKyuyoShikyuZokaRateKbn", GetType(Boolean))

        For Each convertedRow As DataRow In convertedTable.Rows
            SetValue(convertedRow, "KoyoshaKyuyoShikyuZokaRateKbn", False)
        Next

        Return convertedTable
    End Function
    ''' <summary>
    ''' M_htsC20Meisai
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC20(ByVal userContext As UserContextData, _
                                             ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()
        'No.52 QAY11525　住民税、事業税の「欠損金の繰戻し還付の請求に係る還付所得事業税額」がエラーチェック対象になる
        convertedTable.Columns.Add("YokukiChukanShinkokuYouhi", GetType(Boolean))       '翌期中間の申告書の有無
        convertedTable.Columns.Add("YokukiChukanShinkokuYouhiKbn", GetType(Boolean))    '翌期中間の有無区分

        'とりあえずFalseを設定する
        For Each convertedRow As DataRow In convertedTable.Rows
            SetValue(convertedRow, "YokukiChukanShinkokuYouhi", False)
            SetValue(convertedRow, "YokukiChukanShinkokuYouhiKbn", False)
        Next

        '出力
        Return convertedTable
    End Function

    ''' <summary>
    ''' テーブル登録
    ''' </summary>
    ''' <remarks></remarks>
    Private Function AddHtsWB12x13() As DataTable
        ' Defines the whole schema in code, since there is no source table to copy. The 2025
        ' suffix is part of the name here, so the table needs no renaming.
        Dim convertedTable As DataTable = New DataTable("M_HtsWB12x13x2025")
        convertedTable.Columns.Add("JimushoID", GetType(String))
        convertedTable.Columns.Add("NaibuID", GetType(Int32))
        convertedTable.Columns.Add("PageNumber", GetType(Int32))
        convertedTable.Columns.Add("No01", GetType(String))
        convertedTable.Columns.Add("No02", GetType(Decimal))
        convertedTable.Columns.Add("No03", GetType(Decimal))
        convertedTable.Columns.Add("No04", GetType(Decimal))
        convertedTable.Columns.Add("No05", GetType(Decimal))
        convertedTable.Columns.Add("No06", GetType(Decimal))
        convertedTable.Columns.Add("No07", GetType(Decimal))
        convertedTable.Columns.Add("No08", GetType(Decimal))
        convertedTable.Columns.Add("No09", GetType(Decimal))
        convertedTable.Columns.Add("No10", GetType(Decimal))
        convertedTable.Columns.Add("No11", GetType(Decimal))
        convertedTable.Columns.Add("No12", GetType(Decimal))
        convertedTable.Columns.Add("No13", GetType(Decimal))
        convertedTable.Columns.Add("No14", GetType(Decimal))
        convertedTable.Columns.Add("No15", GetType(Decimal))
        convertedTable.Columns.Add("No16", GetType(Decimal))
        convertedTable.Columns.Add("No17", GetType(Decimal))
        convertedTable.Columns.Add("No18", GetType(Decimal))
        convertedTable.Columns.Add("No19", GetType(Decimal))
        convertedTable.Columns.Add("No20", GetType(Decimal))
        convertedTable.Columns.Add("No21", GetType(Decimal))
        ' Groups M1 to M6 each hold a From/To period plus amounts starting at No22; M1 stops at
        ' No26, while M2 to M6 also carry No27.
        convertedTable.Columns.Add("M1_From", GetType(DateTime))
        convertedTable.Columns.Add("M1_To", GetType(DateTime))
        convertedTable.Columns.Add("M1_No22", GetType(Decimal))
        convertedTable.Columns.Add("M1_No23", GetType(Decimal))
        convertedTable.Columns.Add("M1_No24", GetType(Decimal))
        convertedTable.Columns.Add("M1_No25", GetType(Decimal))
        convertedTable.Columns.Add("M1_No26", GetType(Decimal))
        convertedTable.Columns.Add("M2_From", GetType(DateTime))
        convertedTable.Columns.Add("M2_To", GetType(DateTime))
        convertedTable.Columns.Add("M2_No22", GetType(Decimal))
        convertedTable.Columns.Add("M2_No23", GetType(Decimal))
        convertedTable.Columns.Add("M2_No24", GetType(Decimal))
        convertedTable.Columns.Add("M2_No25", GetType(Decimal))
        convertedTable.Columns.Add("M2_No26", GetType(Decimal))
        convertedTable.Columns.Add("M2_No27", GetType(Decimal))
        convertedTable.Columns.Add("M3_From", GetType(DateTime))
        convertedTable.Columns.Add("M3_To", GetType(DateTime))
        convertedTable.Columns.Add("M3_No22", GetType(Decimal))
        convertedTable.Columns.Add("M3_No23", GetType(Decimal))
        convertedTable.Columns.Add("M3_No24", GetType(Decimal))
        convertedTable.Columns.Add("M3_No25", GetType(Decimal))
        convertedTable.Columns.Add("M3_No26", GetType(Decimal))
        convertedTable.Columns.Add("M3_No27", GetType(Decimal))
        convertedTable.Columns.Add("M4_From", GetType(DateTime))
        convertedTable.Columns.Add("M4_To", GetType(DateTime))
        convertedTable.Columns.Add("M4_No22", GetType(Decimal))
        convertedTable.Columns.Add("M4_No23", GetType(Decimal))
        convertedTable.Columns.Add("M4_No24", GetType(Decimal))
        convertedTable.Columns.Add("M4_No25", GetType(Decimal))
        convertedTable.Columns.Add("M4_No26", GetType(Decimal))
        convertedTable.Columns.Add("M4_No27", GetType(Decimal))
        convertedTable.Columns.Add("M5_From", GetType(DateTime))
        convertedTable.Columns.Add("M5_To", GetType(DateTime))
        convertedTable.Columns.Add("M5_No22", GetType(Decimal))
        convertedTable.Columns.Add("M5_No23", GetType(Decimal))
        convertedTable.Columns.Add("M5_No24", GetType(Decimal))
        convertedTable.Columns.Add("M5_No25", GetType(Decimal))
        convertedTable.Columns.Add("M5_No26", GetType(Decimal))
        convertedTable.Columns.Add("M5_No27", GetType(Decimal))
        convertedTable.Columns.Add("M6_From", GetType(DateTime))
        convertedTable.Columns.Add("M6_To", GetType(DateTime))
        convertedTable.Columns.Add("M6_No22", GetType(Decimal))
        convertedTable.Columns.Add("M6_No23", GetType(Decimal))
        convertedTable.Columns.Add("M6_No24", GetType(Decimal))
        convertedTable.Columns.Add("M6_No25", GetType(Decimal))
        convertedTable.Columns.Add("M6_No26", GetType(Decimal))
        convertedTable.Columns.Add("M6_No27", GetType(Decimal))
        convertedTable.Columns.Add("Toki_No22", GetType(Decimal))
        convertedTable.Columns.Add("Toki_No27", GetType(Decimal))
        convertedTable.Columns.Add("Kei_No22", GetType(Decimal))
        convertedTable.Columns.Add("Kei_No23", GetType(Decimal))
        convertedTable.Columns.Add("Kei_No24", GetType(Decimal))
        convertedTable.Columns.Add("Kei_No25", GetType(Decimal))
        convertedTable.Columns.Add("Kei_No26", GetType(Decimal))
        convertedTable.Columns.Add("Kei_No27", GetType(Decimal))
        ' The M11, M22 and M33 groups share one layout: a String No28, a DateTime No29 and Decimal
        ' amounts No30 to No33, No39, No41 and No42.
        convertedTable.Columns.Add("M11_No28", GetType(String))
        convertedTable.Columns.Add("M11_No29", GetType(DateTime))
        convertedTable.Columns.Add("M11_No30", GetType(Decimal))
        convertedTable.Columns.Add("M11_No31", GetType(Decimal))
        convertedTable.Columns.Add("M11_No32", GetType(Decimal))
        convertedTable.Columns.Add("M11_No33", GetType(Decimal))
        convertedTable.Columns.Add("M11_No39", GetType(Decimal))
        convertedTable.Columns.Add("M11_No41", GetType(Decimal))
        convertedTable.Columns.Add("M11_No42", GetType(Decimal))
        convertedTable.Columns.Add("M22_No28", GetType(String))
        convertedTable.Columns.Add("M22_No29", GetType(DateTime))
        convertedTable.Columns.Add("M22_No30", GetType(Decimal))
        convertedTable.Columns.Add("M22_No31", GetType(Decimal))
        convertedTable.Columns.Add("M22_No32", GetType(Decimal))
        convertedTable.Columns.Add("M22_No33", GetType(Decimal))
        convertedTable.Columns.Add("M22_No39", GetType(Decimal))
        convertedTable.Columns.Add("M22_No41", GetType(Decimal))
        convertedTable.Columns.Add("M22_No42", GetType(Decimal))
        convertedTable.Columns.Add("M33_No28", GetType(String))
        convertedTable.Columns.Add("M33_No29", GetType(DateTime))
        convertedTable.Columns.Add("M33_No30", GetType(Decimal))
        convertedTable.Columns.Add("M33_No31", GetType(Decimal))
        convertedTable.Columns.Add("M33_No32", GetType(Decimal))
        convertedTable.Columns.Add("M33_No33", GetType(Decimal))
        convertedTable.Columns.Add("M33_No39", GetType(Decimal))
        convertedTable.Columns.Add("M33_No41", GetType(Decimal))
        convertedTable.Columns.Add("M33_No42", GetType(Decimal))
        convertedTable.Columns.Add("Kei_No30", GetType(Decimal))
        convertedTable.Columns.Add("Kei_No31", GetType(Decimal))
        convertedTable.Columns.Add("Kei_No32", GetType(Decimal))
        convertedTable.Columns.Add("Kei_No33", GetType(Decimal))
        convertedTable.Columns.Add("Kei_No34", GetType(Decimal))
        convertedTable.Columns.Add("Kei_No35", GetType(Decimal))
        convertedTable.Columns.Add("Kei_No36", GetType(Decimal))
        convertedTable.Columns.Add("Kei_No37", GetType(Decimal))
        convertedTable.Columns.Add("Kei_No38", GetType(Decimal))
        convertedTable.Columns.Add("Kei_No39", GetType(Decimal))
        convertedTable.Columns.Add("Kei_No40", GetType(Decimal))
        convertedTable.Columns.Add("Kei_No42", GetType(Decimal))
        ' Byte-array column, left empty in the row that ConvertHtsWB12x13 builds.
        convertedTable.Columns.Add("RowVersion", GetType(Byte()))
        convertedTable.Columns.Add("LastUpdateUserID", GetType(String))
        convertedTable.Columns.Add("LastUpdateTime", GetType(DateTime))

        Return convertedTable
    End Function

    ''' <summary>
    ''' テーブル名処理
    ''' </summary>
    ''' <param name="convertedTable">処理対象テーブル</param>
    ''' <remarks></remarks>
    Private Function RenameTableName(ByVal convertedTable As DataTable) As DataTable
        Dim updateTableName As String = convertedTable.TableName
        ' A table listed for deletion keeps its old name so RemoveTables can drop it by that name,
        ' and explicit renames take priority over ReplaceVersion. Example: M_HtsB10x07x2024
        ' becomes M_HtsB10x08x2025 from m_renameTableList20250601, while a table in neither list
        ' goes through the base ReplaceVersion.
        If m_deleteTableNameList20250601.Contains(updateTableName) Then
            '削除対象のテーブルはリネームしない
        ElseIf m_renameTableList20250601.Keys.Contains(updateTableName) Then
            convertedTable.TableName = m_renameTableList20250601(updateTableName)
        Else
            convertedTable.TableName = ReplaceVersion(convertedTable.TableName)
        End If

        ' Returns the same DataTable instance with its TableName changed. The rename happens
        ' before the table joins convertedData.
        Return convertedTable
    End Function
#End Region

#Region "ConvertFrom1To2"
    ''' <summary>
    ''' 追加カラム情報を取得する
    ''' </summary>
    ''' <param name="tableName">テーブル名</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetAddColumnInfo(ByVal tableName As String) As Dictionary(Of String, String)
        ' Keys are 2025 table names, and the dictionary returned is the shared field itself, not a
        ' copy.
        Select Case tableName
            Case "M_HtsB06x23x2025"
                Return m_addCoumunListB06x23
            Case "M_HtsC06x05x2025"
                Return m_addCoumunListC06x05
        End Select
        ' Any other table name returns Nothing, which ReDefineTableFrom1To2 treats as no columns
        ' to add.
        Return Nothing
    End Function

    ''' <summary>
    ''' 2024 → 2025仕様のテーブルコンバート項目追加処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Function ReDefineTableFrom1To2(ByVal originalData As DataSet) As DataSet
        Dim convertTable As DataSet = New DataSet
        Dim newDataTable As DataTable = Nothing
        Dim addColumnList As Dictionary(Of String, String) = Nothing

        For Each originalTable As DataTable In originalData.Tables
            ' The copy is needed before adding columns because the source table still belongs to
            ' originalData.
            newDataTable = originalTable.Copy()
            '項目追加
            addColumnList = GetAddColumnInfo(newDataTable.TableName)
            If Not addColumnList Is Nothing Then
                newDataTable = AddColumn(newDataTable, addColumnList)
                addColumnList = Nothing
            End If

            convertTable.Tables.Add(newDataTable)
            newDataTable = Nothing
        Next

        Return convertTable
    End Function


    ''' <summary>
    ''' 2024 → 2025仕様におけるコンバート処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Function ConvertFrom1To2(ByVal userContext As UserContextData, _
                                      ByVal originalData As DataSet) As DataSet
        ' All work is done in ConvertDataFrom1To2.
        Return ConvertDataFrom1To2(userContext, originalData)
    End Function

    ''' <summary>
    ''' 2024 → 2025仕様のテーブルコンバート実処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Function ConvertDataFrom1To2(ByVal userContext As UserContextData, _
                                          ByVal originalData As DataSet) As DataSet
        Dim convertTable As DataSet = New DataSet
        ' Looked up once by name and passed to the C06x05 step. Tables(name) returns Nothing when
        ' a table is absent, and that step only reads these tables if it has rows to process.
        Dim basicInfo As DataTable = originalData.Tables("M_HtsBasicInfo2025")
        Dim beppyoRelationTable As DataTable = originalData.Tables("M_HtsBeppyoRelation2025")

        Dim newDataTable As DataTable = Nothing
        Dim addColumnList As Dictionary(Of String, String) = Nothing
        For Each originalTable As DataTable In originalData.Tables
            ' Per-table converters edit this copy and the copy joins the new DataSet, so
            ' originalData is left unmodified.
            newDataTable = originalTable.Copy()
            Select Case originalTable.TableName
                Case "M_HtsBasicInfo2025"
                    '更新バージョン項目を更新
                    newDataTable = ConvertDataHtsBasicInfoFrom1To2(userContext, newDataTable)
                Case "M_HtsB06x23x2025"
                    '各項目に初期値を設定する
                    newDataTable = ConvertDataHtsB06x23From1To2(userContext, newDataTable)
                Case "M_HtsC06x05x2025"
                    '別表６（５）の項目の初期値を設定する
                    newDataTable = ConvertDataHtsC06x05From1To2(userContext, newDataTable, basicInfo, beppyoRelationTable)
            End Select
            '追加処理を実施後RowStateをUnChangedに変更する
            newDataTable.AcceptChanges()
            ' AcceptChanges on the line above commits the defaults just set, so every row in the
            ' result reports RowState Unchanged and the conversion edits are not seen as pending
            ' changes.
            convertTable.Tables.Add(newDataTable)
            newDataTable = Nothing
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' 基本情報コンバート処理
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="targetTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertDataHtsBasicInfoFrom1To2(ByVal userContext As UserContextData, _
                                                      ByVal targetTable As DataTable) As DataTable
        '以前の製品バージョンより上がってきたことのフラグを設定
        For Each convertRow As DataRow In targetTable.Rows
            ' Every row gets ConvertedVersion, the value RequireConvert compares against, so this
            ' data is not converted again.
            SetValue(convertRow, "UpdateVersion", ConvertedVersion)
        Next
        Return targetTable
    End Function
    ''' <summary>
    ''' 別表６（２３）コンバート処理
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="targetTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertDataHtsB06x23From1To2(ByVal userContext As UserContextData, _
                                                      ByVal targetTable As DataTable) As DataTable
        ' The six TeikyoGaku flags start False; the table must already have those columns, which
        ' ReDefineTableFrom1To2 adds.
        For Each convertRow As DataRow In targetTable.Rows
            SetValue(convertRow, "TeikyoGaku00603Kbn", False)
            SetValue(convertRow, "TeikyoGaku00720Kbn", False)
            SetValue(convertRow, "TeikyoGaku00721Kbn", False)
            SetValue(convertRow, "TeikyoGaku00722Kbn", False)
            SetValue(convertRow, "TeikyoGaku00723Kbn", False)
            SetValue(convertRow, "TeikyoGakuKonzaiKbn", False)

        Next

        Return targetTable
    End Function

    ''' <summary>
    ''' 別表６（５）コンバート処理
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="targetTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertDataHtsC06x05From1To2(ByVal userContext As UserContextData, _
                                                      ByVal targetTable As DataTable, _
                                                      ByVal basicInfo As DataTable, _
                                                      ByVal beppyoRelationTable As DataTable) As DataTable

        ' The cutoff compares the fiscal-year start taken from userContext, so the outcome is the
        ' same for every row. Clients starting before it keep all rows unchanged.
        For Each convertRow As DataRow In targetTable.Rows
            '事業年度開始日が2025/04/01以降の場合、
            '農業経営基盤強化準備金及び農用地等を取得した場合の圧縮額の損金算入額の初期値に
            '農業経営基盤強化準備金等の損金算入額＋農用地等を取得した場合の圧縮額の損金算入額を設定する
            If DateValue("2025/04/01") <= userContext.Komonsaki.FromJigyoNendo Then
                ' A row is filled only when JigyoYoshikiKbn is "0" with HojinKojinRendoKbn False,
                ' or when it is "1" unless DenkiKyokyuGyoKbn and HojinKojinRendoKbn are both True;
                ' any other case continues to the next row unchanged. Examples: "0" with the flag
                ' False is filled, "1" with both flags True is skipped, and "2" is skipped. The
                ' flags come from Rows(0) of the basic-info and relation tables.
                If Not (NStr(basicInfo.Rows(0)("JigyoYoshikiKbn")) = "0" AndAlso Not NBool(beppyoRelationTable.Rows(0)("HojinKojinRendoKbn"))) _
                AndAlso (NStr(basicInfo.Rows(0)("JigyoYoshikiKbn")) <> "1" _
                OrElse (NBool(basicInfo.Rows(0)("DenkiKyokyuGyoKbn")) AndAlso NBool(beppyoRelationTable.Rows(0)("HojinKojinRendoKbn")))) Then
                    Continue For
                End If

                ' Example: NogyoKeieiJumbiKinSonkinsannyu 1,000,000 plus
                ' NoyochiAsshukuGakuSonkinsannyu 250,000 sets the merged column to 1,250,000. The
                ' two source columns are kept.
                SetValue(convertRow, "NogyoJumbiKinAndNoyochiAsshukuSonkinsannyu", _
                         NDec(convertRow("NogyoKeieiJumbiKinSonkinsannyu")) + NDec(convertRow("NoyochiAsshukuGakuSonkinsannyu")))
            End If

        Next

        Return targetTable
    End Function

    ''' <summary>
    '''  カラム追加処理
    ''' </summary>
    ''' <param name="targetTable"></param>
    ''' <param name="addColumnInfo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function AddColumn(ByVal targetTable As DataTable, _
                               ByVal addColumnInfo As Dictionary(Of String, String)) As DataTable

        ' Each value is a type name resolved with Type.GetType. The columns are added to the table
        ' passed in, which is also the return value. Adding a name that already exists throws
        ' DuplicateNameException, which Convert2 avoids by checking for TeikyoGaku00603Kbn first.
        For Each columnInfo In addColumnInfo
            targetTable.Columns.Add(columnInfo.Key, System.Type.GetType(columnInfo.Value))
        Next

        Return targetTable
    End Function


#End Region

#Region "コンバート後処理"
    ''' <summary>
    ''' コンバート後処理
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="convertKbn">コンバート区分</param>
    ''' <param name="convertedData">コンバート後データセット</param>
    ''' <remarks></remarks>
    Private Sub UpdateConvertFlg(ByVal userContext As UserContextData, _
                                 ByVal convertKbn As Boolean, _
                                 ByVal convertedData As DataSet)
        ' Only rows of M_HtsBasicInfo2025 are flagged. That table has to be in the converted
        ' DataSet, or the lookup yields Nothing and the loop throws.
        For Each convertedRow As DataRow In convertedData.Tables("M_HtsBasicInfo2025").Rows
            SetValue(convertedRow, "ConvertFlg", True)
        Next
    End Sub
#End Region

End Class

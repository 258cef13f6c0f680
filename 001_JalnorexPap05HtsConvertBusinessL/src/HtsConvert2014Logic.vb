' Rolls a data set of tax-form tables from the 2013 layout to the 2014 layout, then through two
' later 2014 layout stages. The HtsConvertBase overrides ConvertTables, AddTables and RemoveTables
' do the year rollover: each 2013 table is copied, reshaped and renamed, two B16x10 tables are
' created and four tables are dropped. Stages 1→2 and 2→3 each have a structural half
' (MatchTables…, which adds columns and tables) and a value half (ConvertFrom…, which fills
' defaults and rewrites rates), and each half returns a new DataSet of copies. The basic-info
' UpdateVersion records progress, and MenuConvertController and Convert2 read it, or marker tables
' and columns, to choose the halves still needed.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Convert.BusinessLogic.HtsConvertBase

''' <summary>
''' The class keeps no per-call state: every step takes the data set, user context, connection and
''' transaction as parameters and returns new or modified tables. The connection and transaction are
''' only passed along to other methods here and are never used for queries in this class.
''' </summary>
<ClassVersion("10.1.0")> Public Class HtsConvert2014Logic
    Inherits HtsConvertBase

    ''' <summary>
    ''' Stamp that ConvertHtsBasicInfoFrom2To3 writes into UpdateVersion at the end of stage 3.
    ''' RequireConvert compares incoming versions against this exact string, so a set carrying it is
    ''' treated as fully converted and both stages are skipped.
    ''' </summary>
    Private Const ConvertedVersion As String = "20150101"
    ''' <summary>
    ''' Revision key passed to IsRevisionCheck in MenuConvertController; it gates only the stage 2→3
    ''' call there.
    ''' </summary>
    Private Const Revision As String = "26.2.0"

    ''' <summary>
    ''' Stamp that ConvertHtsBasicInfoFrom1To2 writes at the end of stage 1→2. MenuConvertController
    ''' skips that stage when the incoming UpdateVersion equals it, so stage 1→2 runs at most once
    ''' per data set along that path.
    ''' </summary>
    Private Const ConvertedVersion26_1 As String = "20140901"
    ''' <summary>
    ''' Revision key checked through IsRevisionCheck before stage 1→2 runs in MenuConvertController.
    ''' </summary>
    Private Const Revision26_1 As String = "26.1.0"

#Region "プロパティ"
    ''' <summary>
    ''' 元の事業年度
    ''' </summary>
    Friend Overrides ReadOnly Property CurrentVersion As Integer
        Get
            ' Passed as the target year when ConvertTables asks HtsConvert2013Logic to finish an
            ' incomplete 2013 conversion. It matches the 2013 suffix of every table name handled
            ' in ConvertTables.
            Return 2013
        End Get
    End Property

    ''' <summary>
    ''' 次の事業年度
    ''' </summary>
    Friend Overrides ReadOnly Property NextVersion As Integer
        Get
            ' The year whose suffix appears on every table name that stages 1→2 and 2→3 look up,
            ' such as M_HtsBasicInfo2014.
            Return 2014
        End Get
    End Property
#End Region

#Region "Publicメソッド"
    ''' <summary>
    ''' 変換シートを作成します
    ''' </summary>
    ''' <param name="originalData">変換元のバージョンのデータセット</param>
    ''' <returns>変換結果（DataSet）</returns>
    ''' <remarks></remarks>
    Public Function MenuConvertController(ByVal userContext As UserContextData, ByVal convertKbn As Boolean,
                                  ByVal originalData As DataSet, ByVal updateVersion As String,
                                  ByVal connection As SqlClient.SqlConnection,
                                  ByVal transaction As SqlClient.SqlTransaction) As DataSet

        ' Set to True only when at least one stage actually ran. UpdateConvertFlg depends on it,
        ' so a set that needs no stage comes back without a ConvertFlg change.
        Dim hasTransaction As Boolean = False

        '変換後のデータセット
        Dim convertedData As New DataSet

        ' Stage 1→2 runs only when the user passes the Revision26_1 check and the incoming
        ' data is not already marked ConvertedVersion26_1 or ConvertedVersion. This path calls ConvertFrom1To2
        ' directly, not MatchTablesFrom1To2. So no columns or tables are added here, only
        ' values set on what the incoming tables hold. In particular, ConvertHtsB06x21From1To2
        ' adds its row only if M_HtsB06x21x2014 is already in the set.
        If IsRevisionCheck(userContext, Revision26_1) _
           AndAlso Not updateVersion.Equals(ConvertedVersion26_1) _
           AndAlso RequireConvert(updateVersion) Then
            ' Worked case: a set freshly rolled over by ConvertTables carries "20140601", which
            ' equals neither ConvertedVersion26_1 nor ConvertedVersion, so this call runs if the
            ' revision check passes. The result is a new DataSet built from copies, and
            ' originalData itself is not modified by this step.
            convertedData = ConvertFrom1To2(userContext, convertKbn, originalData,
                                            connection, transaction)
            ' Marks that a stage ran, so the convert flag is updated after stage 2→3 is decided.
            hasTransaction = True
        Else
            ' No copy is made here: stage 2→3 then reads the caller's set directly, and still
            ' builds its own new tables from it.
            convertedData = originalData
        End If

        '書類改正対応
        If IsRevisionCheck(userContext, Revision) _
            AndAlso RequireConvert(updateVersion) Then
            ' Runs whether or not stage 1→2 ran above. Worked case: an incoming "20140901" skips
            ' stage 1→2 but reaches here, while "20150101" fails RequireConvert and skips both.
            ' Only the value half runs here, so the incoming tables must already hold the columns
            ' that MatchTablesFrom2To3 adds.
            convertedData = ConvertFrom2To3(userContext, convertKbn,
                                              convertedData, connection, transaction)
            ' Records that stage 2→3 ran, so that UpdateConvertFlg is called below.
            hasTransaction = True
        End If

        '変換日付の更新
        If hasTransaction Then
            ' Runs after both stages so that the flag lands on the final set; marking an
            ' intermediate set would be lost when stage 2→3 builds new tables.
            UpdateConvertFlg(userContext, convertKbn, convertedData, connection, transaction)
        End If

        ' This is either a new DataSet or, when neither stage ran, the same instance the caller
        ' passed in.
        Return convertedData
    End Function

    ''' <summary>
    ''' 変換が必要かどうか判定します
    ''' </summary>
    ''' <param name="updateVersion">変換元のバージョン</param>
    ''' <returns>変換が必要かどうか（変換が必要な場合はTrue，それ以外はFalse）</returns>
    ''' <remarks></remarks>
    Public Function RequireConvert(ByVal updateVersion As String) As Boolean

        '変換元のバージョンと現在のバージョンが同じならば変換の必要はない
        If updateVersion.Equals(ConvertedVersion) Then
            ' Only an exact, case-sensitive match counts as up to date; a Nothing updateVersion
            ' throws NullReferenceException on the Equals call, so callers must pass a string.
            Return False
        Else
            ' Any other stamp, including the intermediate ConvertedVersion26_1 ("20140901"), means
            ' stage 2→3 still has to run.
            Return True
        End If

    End Function

    ''' <summary>
    ''' 過年度シートを年度更新します．
    ''' 手入力シートで対応しているテーブルの変換を行います．
    ''' </summary>
    ''' <param name="originalData">変換元のデータセット</param>
    ''' <param name="convertedData">変換結果を格納するデータセット</param>
    ''' <remarks></remarks>
    Protected Overrides Sub ConvertTables(ByVal userContext As UserContextData, ByVal convertKbn As Boolean,
                                          ByVal convertedData As DataSet, ByVal originalData As DataSet,
                                          ByVal connection As SqlClient.SqlConnection,
                                          ByVal transaction As SqlClient.SqlTransaction)

        '元のデータセットが前年度の最新版に変換されているかの判断
        If Not (NullReplace.NStr(originalData.Tables("M_HtsBasicInfo2013").Rows(0)("UpdateVersion")).Equals("20130901")) Then
            ' When the 2013 basic-info row does not carry "20130901", the set first goes through
            ' the 2013 logic so that this year's converters see the latest 2013 layout. The test
            ' reads Rows(0), so M_HtsBasicInfo2013 must exist and hold at least one row.
            Dim previousLogic As New HtsConvert2013Logic

            ' Reassigns the ByVal parameter, so only this method's later steps see the upgraded
            ' set; the caller's reference is untouched.
            originalData = previousLogic.Convert(userContext, originalData, convertKbn, connection,
                                     transaction, CurrentVersion)
        End If

        ' The loop below turns each table of originalData into exactly one table of convertedData,
        ' in the set's own order.
        Dim originalTable As DataTable
        Dim convertedTable As DataTable
        ' Every branch yields a table detached from originalData, either a converter's Copy-based
        ' result or a plain Copy. This matters because a DataTable may belong to only one DataSet,
        ' so adding an original table directly to convertedData would throw.
        For Each originalTable In originalData.Tables
            ' Reset so that a table never inherits the previous iteration's result.
            convertedTable = Nothing

            '各テーブルの変換処理を行い，変換後のテーブルを取得
            Select Case originalTable.TableName
                Case "M_HtsBasicInfo2013"
                    convertedTable = ConvertHtsBasicInfo(originalTable)
                Case "M_HtsB02x2013"
                    convertedTable = ConvertHtsB02(originalTable)
                Case "M_HtsB05x02x2013"
                    convertedTable = ConvertHtsB05x02(originalTable)
                Case "M_HtsB06x06x2013"
                    ' The B06x06 converter needs the saved carry-forward sheet, passed as a copy
                    ' so that its source table is not changed. M_HtsB06x06f2013 must be present,
                    ' otherwise .Copy is called on Nothing. That f table also reaches Case Else
                    ' and is copied; RemoveTables later drops a table named M_HtsB06x06f2014.
                    convertedTable = ConvertHtsB06x06(originalTable,
                                      originalData.Tables("M_HtsB06x06f2013").Copy)
                Case "M_HtsB06x07x2013"
                    convertedTable = ConvertHtsB06x07(originalTable)
                Case "M_HtsB06x08x2013"
                    convertedTable = ConvertHtsB06x08(originalTable)
                Case "M_HtsB06x12x2013"
                    convertedTable = ConvertHtsB06x12(originalTable)
                Case "M_HtsB06x12Meisai2013"
                    convertedTable = ConvertHtsB06x12Meisai(originalTable)
                Case "M_HtsB06x17x2013"
                    convertedTable = ConvertHtsB06x17(originalTable)
                Case "M_HtsB06x20x2013"
                    convertedTable = ConvertHtsB06x20(originalTable)
                Case "M_HtsB06x23x2013"
                    ' Sheet 23 tables are converted by the sheet 24 converters; their new names
                    ' are set by the second Select below, not by ReplaceVersion.
                    convertedTable = ConvertHtsB06x24(originalTable)
                Case "M_HtsB06x23f2013"
                    convertedTable = ConvertHtsB06x24f(originalTable)
                Case "M_HtsB06x23fMeisai2013"
                    ' Takes the user context because it appends new rows that need JimushoID and
                    ' NaibuID.
                    convertedTable = ConvertHtsB06x24fMeisai(userContext, originalTable)
                Case "M_HtsB08x01x2013"
                    convertedTable = ConvertHtsB08x01(originalTable)
                Case "M_HtsB11x01x2013"
                    convertedTable = ConvertHtsB11x01(originalTable)
                Case "M_HtsB11x01x02x2013"
                    convertedTable = ConvertHtsB11x01x02(originalTable)
                Case "M_HtsB15x2013"
                    convertedTable = ConvertHtsB15(originalTable)
                Case "M_HtsB15Meisai2013"
                    convertedTable = ConvertHtsB15Meisai(originalTable)
                Case "M_HtsB16x01Meisai2013"
                    convertedTable = ConvertHtsB16x01Meisai(originalTable)
                Case "M_HtsB16x02Meisai2013"
                    convertedTable = ConvertHtsB16x02Meisai(originalTable)
                Case "M_HtsKampuSeikyusho2013"
                    convertedTable = ConvertHtsKampuSeikyusho(originalTable)
                Case "M_HtsChihoBasicInfo2013"
                    convertedTable = ConvertHtsChihoBasicInfo(originalTable)
                Case "M_HtsNoufuList2013"
                    ' The user context is passed but the converter body uses only originalTable.
                    convertedTable = ConvertHtsNoufuList(userContext, originalTable)
                Case "M_HtsNoufuListMeisai2013"
                    convertedTable = ConvertHtsNoufuListMeisai(userContext, originalTable)
                Case "M_HtsBeppyoAutoTenki2013"
                    convertedTable = ConvertHtsBeppyoAutoTenki(userContext, originalTable)
                Case "M_HtsFukkoB01x2013"
                    convertedTable = ConvertHtsFukkoB01(originalTable)
                ' Tables without a converter, such as M_HtsB12x12x2013, keep their content but can
                ' still be renamed below.
                Case Else
                    '上記以外のテーブルは変換なしとしてそのままコピー
                    convertedTable = originalTable.Copy
            End Select

            '変換後テーブル名を設定
            convertedTable.TableName = ReplaceVersion(originalTable.TableName)
            ' Worked case: M_HtsB06x23x2013 ends up as M_HtsB06x24x2014 whatever ReplaceVersion
            ' returned. Two convertedTables with the same name would make Tables.Add throw
            ' DuplicateNameException, so each target name here must be unique in the set.
            Select Case originalTable.TableName
                Case "M_HtsB06x23x2013"
                    convertedTable.TableName = "M_HtsB06x24x2014"
                Case "M_HtsB06x23f2013"
                    convertedTable.TableName = "M_HtsB06x24f2014"
                Case "M_HtsB06x23fMeisai2013"
                    convertedTable.TableName = "M_HtsB06x24fMeisai2014"
                Case "M_HtsB12x12x2013"
                    ' B12x12 becomes B12x14 by renaming only; its columns and rows go through the
                    ' plain copy above.
                    convertedTable.TableName = "M_HtsB12x14x2014"
                Case "M_HtsB12x12Meisai2013"
                    convertedTable.TableName = "M_HtsB12x14Meisai2014"
            End Select

            ' convertedDataに変換後のテーブルを追加
            convertedData.Tables.Add(convertedTable)
        Next originalTable

    End Sub

    ''' <summary>
    ''' 新規のテーブルに初期値を設定します
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="convertedData">変換結果を格納するデータセット</param>
    ''' <remarks></remarks>
    Protected Overrides Sub AddTables(ByVal userContext As UserContextData, ByVal convertKbn As Boolean,
                                      ByVal convertedData As DataSet, ByVal connection As SqlClient.SqlConnection,
                                      ByVal transaction As SqlClient.SqlTransaction)

        '各テーブルの初期値を設定して各テーブルデータをコレクションに追加
        convertedData.Tables.Add(ConvertHtsB16x10(userContext))
        ' Both new tables are named with the 2014 suffix directly and skip ConvertTables'
        ' renaming. The header table gets one row and the detail table six rows, with MeisaiID 0
        ' to 5.
        convertedData.Tables.Add(ConvertHtsB16x10Meisai(userContext))
    End Sub

    ''' <summary>
    ''' 不要なテーブルを削除します
    ''' </summary>
    ''' <param name="convertedData">不要なテーブルを含む書式結果に反映させるデータセット</param>
    ''' <remarks></remarks>
    Protected Overrides Sub RemoveTables(ByVal userContext As UserContextData, ByVal convertKbn As Boolean,
                                      ByVal convertedData As DataSet, ByVal connection As SqlClient.SqlConnection,
                                      ByVal transaction As SqlClient.SqlTransaction)

        '削除されたテーブルを除外
        convertedData.Tables.Remove("M_HtsB06x06f2014")
        ' DataTableCollection.Remove by name throws ArgumentException when the table is absent, so
        ' all four tables named here must exist in convertedData when this runs.
        convertedData.Tables.Remove("M_HtsB06x13x2014")
        convertedData.Tables.Remove("M_HtsB06x13Meisai2014")
        ' After this, the set has no sheet B11x03 table for 2014.
        convertedData.Tables.Remove("M_HtsB11x03x2014")

    End Sub

    ''' <summary>
    ''' 過年度シートを過年度の翌事業年度に更新します．
    ''' </summary>
    ''' <param name="originalData">変換元のデータセット</param>
    ''' <returns>変換した後のデータセット</returns>
    ''' <remarks></remarks>
    Protected Overrides Function Convert2(ByVal userContext As UserContextData, ByVal originalData As DataSet,
                            ByVal convertKbn As Boolean, ByVal connection As SqlClient.SqlConnection,
                            ByVal transaction As SqlClient.SqlTransaction, ByVal oldVerUpdateFlg As Boolean) As DataSet
        ' Builds the set up through stage 2→3, running each half only when markers show it has not
        ' already been applied.
        Dim convertedData As DataSet

        '元のデータセットが26.1.0から変換されているかの判断
        If oldVerUpdateFlg AndAlso Not IsNothing(originalData.Tables("M_HtsB06x21x2014")) Then
            ' With oldVerUpdateFlg set, an existing M_HtsB06x21x2014 shows that
            ' MatchTablesFrom1To2 already ran. Running it again would re-add its columns and
            ' tables and throw DuplicateNameException.
            convertedData = originalData
        Else
            ' Without oldVerUpdateFlg this always runs, and it adds B06x21 and its detail table
            ' empty.
            convertedData = MatchTablesFrom1To2(userContext, convertKbn,
                                            originalData, connection, transaction)
        End If

        ' An empty B06x21 means ConvertHtsB06x21From1To2 has not yet added its row. Worked case:
        ' with oldVerUpdateFlg False, the line above has just created the table with 0 rows, so
        ' stage 1→2 values are always applied. The table must exist here, which both branches
        ' above ensure.
        If convertedData.Tables("M_HtsB06x21x2014").Rows.Count = 0 Then
            convertedData = ConvertFrom1To2(userContext, convertKbn, convertedData,
                                            connection, transaction)
        End If

        ' The HojinzeiShinkokusho column, added only by AddColumnHtsB010CommonFrom2To3, marks that
        ' stage 2→3's structure is already in place. Columns(name) returns Nothing when the column
        ' is missing, but Tables(name) also returns Nothing, so M_HtsB010Common2014 itself must
        ' exist or this line throws.
        If Not oldVerUpdateFlg OrElse IsNothing(convertedData.Tables("M_HtsB010Common2014").Columns("HojinzeiShinkokusho")) Then
            convertedData = MatchTablesFrom2To3(userContext, convertKbn,
                                            convertedData, connection, transaction)
        End If

        ' The value half of stage 2→3 has no guard of its own and runs on every call of Convert2.
        Return ConvertFrom2To3(userContext, convertKbn, convertedData, connection, transaction)
    End Function

#End Region

#Region "Privateメソッド(前処理)"
    ''' <summary>
    ''' 基本情報シートの更新
    ''' </summary>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsBasicInfo(originalTable As DataTable) As DataTable

        ' Copy keeps the schema and rows but detaches the table from the source set.
        Dim convertTable As DataTable = originalTable.Copy
        For Each row As DataRow In convertTable.Rows
            ' Reset to False here; stage 1→2 later copies this field into the B06x08 flag
            ' KenkyuhiZoukaKoujogendogakuKbn, so that flag starts as False unless the field
            ' changes in between.
            SetValue(row, "ReserveBitField1", False)
            ' The "20140601" stamp equals neither ConvertedVersion26_1 nor ConvertedVersion, so
            ' MenuConvertController treats a freshly rolled set as needing both stages.
            SetValue(row, "UpdateVersion", "20140601")
            SetValue(row, "JigyoZeiritsuHenkoFlg", False)
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' B02_株主等に関する事項テーブルの更新
    ''' </summary>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB02(originalTable As DataTable) As DataTable
        Dim convertTable As DataTable = originalTable.Copy
        ' A column added with Columns.Add holds DBNull in every existing row, so the loop below
        ' gives the new flag False. The same pattern recurs in the converters below: flags are
        ' set, while new amount columns are usually left DBNull.
        convertTable.Columns.Add("KabunushiGiketsukenSuKbn", GetType(Boolean))
        For Each row As DataRow In convertTable.Rows
            SetValue(row, "KabunushiGiketsukenSuKbn", False)
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' b05x02 受取配当等益金不算入計算書 更新
    ''' </summary>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB05x02(originalTable As DataTable) As DataTable
        Dim convertTable As DataTable = originalTable.Copy
        ' The two new amount columns stay DBNull; only the two flag columns get False below.
        convertTable.Columns.Add("HojinKakuteiToukiHasseiZeiKampu", GetType(Decimal))
        convertTable.Columns.Add("HojinKakuteiKimatsuMinouZeiKampu", GetType(Decimal))
        convertTable.Columns.Add("HojinKakuteiKimatsuMinouZeiKampuKbn", GetType(Boolean))
        convertTable.Columns.Add("HojinKakuteiKimatsuMinouZeiKbn", GetType(Boolean))

        For Each row As DataRow In convertTable.Rows
            SetValue(row, "HojinKakuteiKimatsuMinouZeiKampuKbn", False)
            SetValue(row, "HojinKakuteiKimatsuMinouZeiKbn", False)
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' b06x06 繰越欠損金（控除）の計算書 更新
    ''' </summary>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x06(originalTable As DataTable, b06x06f As DataTable) As DataTable

        Dim convertTable As DataTable = originalTable.Copy

        convertTable.Columns.Add("KurikoshiJigyonendoFrom1", GetType(Date))
        convertTable.Columns.Add("KurikoshiJigyonendoTo1", GetType(Date))
        convertTable.Columns.Add("KurikoshiGendogakuSogaku1", GetType(Decimal))
        convertTable.Columns.Add("KurikoshiGendogakuToku1", GetType(Decimal))
        convertTable.Columns.Add("KurikoshiKanogakuSogaku1", GetType(Decimal))
        convertTable.Columns.Add("KurikoshiKanogakuToku1", GetType(Decimal))

        convertTable.Columns.Add("KurikoshiJigyonendoFrom2", GetType(Date))
        convertTable.Columns.Add("KurikoshiJigyonendoTo2", GetType(Date))
        convertTable.Columns.Add("KurikoshiGendogakuSogaku2", GetType(Decimal))
        convertTable.Columns.Add("KurikoshiGendogakuToku2", GetType(Decimal))
        convertTable.Columns.Add("KurikoshiKanogakuSogaku2", GetType(Decimal))
        convertTable.Columns.Add("KurikoshiKanogakuToku2", GetType(Decimal))
        convertTable.Columns.Add("KurikoshiKurikoshigakuSogakuSoto2", GetType(Decimal))
        convertTable.Columns.Add("KurikoshiKurikoshigakuSogaku2", GetType(Decimal))
        convertTable.Columns.Add("KurikoshiKurikoshigakuTokuSoto2", GetType(Decimal))
        convertTable.Columns.Add("KurikoshiKurikoshigakuToku2", GetType(Decimal))

        convertTable.Columns.Add("KurikoshiGendogakuSogakuKei", GetType(Decimal))
        convertTable.Columns.Add("KurikoshiGendogakuTokuKei", GetType(Decimal))
        convertTable.Columns.Add("KurikoshiKanogakuSogakuKei", GetType(Decimal))
        convertTable.Columns.Add("KurikoshiKanogakuTokuKei", GetType(Decimal))
        convertTable.Columns.Add("KurikoshiKurikoshigakuSogakuKei", GetType(Decimal))
        convertTable.Columns.Add("KurikoshiKurikoshigakuTokuKei", GetType(Decimal))

        convertTable.Columns.Add("KurikoshiGendogakuSogakuToki", GetType(Decimal))
        convertTable.Columns.Add("KurikoshiGendogakuTokuToki", GetType(Decimal))
        convertTable.Columns.Add("KurikoshiKanogakuSogakuToki", GetType(Decimal))
        convertTable.Columns.Add("KurikoshiKanogakuTokuToki", GetType(Decimal))
        convertTable.Columns.Add("KurikoshiKurikoshigakuSogakuSotoToki", GetType(Decimal))
        convertTable.Columns.Add("KurikoshiKurikoshigakuSogakuToki", GetType(Decimal))
        convertTable.Columns.Add("KurikoshiKurikoshigakuTokuSotoToki", GetType(Decimal))
        convertTable.Columns.Add("KurikoshiKurikoshigakuTokuToki", GetType(Decimal))

        convertTable.Columns.Add("KurikoshiKurikoshigakuSogakuTotal", GetType(Decimal))
        convertTable.Columns.Add("KurikoshiKurikoshigakuTokuTotal", GetType(Decimal))

        For Each row As DataRow In convertTable.Rows
            '金額欄2と3を合算し，内容欄は金額のある方（両方ある場合は「その他」）を設定
            If NullReplace.NDec(row("SpecialKenkyuGaku2")) = 0 Then
                ' Case where amount 2 is zero: text 3 replaces text 2 only when amount 3 is
                ' non-zero.
                If NullReplace.NDec(row("SpecialKenkyuGaku3")) = 0 Then
                    ' Both amounts are zero, so text 2 is written back with its own value.
                    SetValue(row, "SpecialKenkyuNaiyo2", row("SpecialKenkyuNaiyo2"))
                Else
                    SetValue(row, "SpecialKenkyuNaiyo2", row("SpecialKenkyuNaiyo3"))
                End If
            Else
                ' Case where amount 2 is non-zero: text 2 is kept unless amount 3 is non-zero too.
                If NullReplace.NDec(row("SpecialKenkyuGaku3")) = 0 Then
                    SetValue(row, "SpecialKenkyuNaiyo2", row("SpecialKenkyuNaiyo2"))
                Else
                    ' Both amounts are present, so the merged line gets the fixed label instead of
                    ' either text.
                    SetValue(row, "SpecialKenkyuNaiyo2", "その他")
                End If
            End If
            ' The sum is written after the text choice because that choice reads the original
            ' amount 2. Worked case: amount 2 = 300 and amount 3 = 200 give text "その他" and amount
            ' 2 = 500; amount 2 = 0 and amount 3 = 500 give text 3 and amount 2 = 500.
            SetValue(row, "SpecialKenkyuGaku2", NullReplace.NDec(row("SpecialKenkyuGaku2")) + NullReplace.NDec(row("SpecialKenkyuGaku3")))

            '前回に登録内容があれば繰越状況情報に反映
            If Not b06x06f.Rows.Count = 0 Then
                SetValue(row, "KurikoshiJigyonendoFrom1", b06x06f.Rows(0)("KurikoshiJigyonendoFrom1"))
                SetValue(row, "KurikoshiJigyonendoTo1", b06x06f.Rows(0)("KurikoshiJigyonendoTo1"))
                SetValue(row, "KurikoshiGendogakuSogaku1", b06x06f.Rows(0)("KurikoshiGendogakuSogaku1"))
                SetValue(row, "KurikoshiGendogakuToku1", b06x06f.Rows(0)("KurikoshiGendogakuToku1"))
                SetValue(row, "KurikoshiKanogakuSogaku1", b06x06f.Rows(0)("KurikoshiKanogakuSogaku1"))
                SetValue(row, "KurikoshiKanogakuToku1", b06x06f.Rows(0)("KurikoshiKanogakuToku1"))
                SetValue(row, "KurikoshiJigyonendoFrom2", b06x06f.Rows(0)("KurikoshiJigyonendoFrom2"))
                SetValue(row, "KurikoshiJigyonendoTo2", b06x06f.Rows(0)("KurikoshiJigyonendoTo2"))
                SetValue(row, "KurikoshiGendogakuSogaku2", b06x06f.Rows(0)("KurikoshiGendogakuSogaku2"))
                SetValue(row, "KurikoshiGendogakuToku2", b06x06f.Rows(0)("KurikoshiGendogakuToku2"))
                SetValue(row, "KurikoshiKanogakuSogaku2", b06x06f.Rows(0)("KurikoshiKanogakuSogaku2"))
                SetValue(row, "KurikoshiKanogakuToku2", b06x06f.Rows(0)("KurikoshiKanogakuToku2"))
            End If
        Next

        ' Removal happens after the loop because the loop still reads SpecialKenkyuGaku3 and
        ' SpecialKenkyuNaiyo3; dropping them first would make those reads fail.
        Dim removeCols As New RemovedColumnCollection
        removeCols.Add("ZenkiPrintDelLineKbnLeft")
        removeCols.Add("ZenkiPrintDelLineKbnRight")
        removeCols.Add("H21KurikoshiGendogaku")
        removeCols.Add("H22KurikoshiGendogaku")
        removeCols.Add("KurikoshiGendogakuKei")
        removeCols.Add("SpecialKenkyuNaiyo3")
        removeCols.Add("SpecialKenkyuGaku3")
        RemoveColumns(convertTable, removeCols)

        Return convertTable
    End Function

    ''' <summary>
    ''' b06x07 欠損金額の損金算入に関する明細書 列の削除
    ''' </summary>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x07(originalTable As DataTable) As DataTable
        Dim convertTable As DataTable = originalTable.Copy

        ' This sheet only loses columns: the delete-line flags and every H21 and H22 carry-forward
        ' column, so their values are gone from the converted table.
        Dim removeCols As New RemovedColumnCollection
        removeCols.Add("SashihikiPrintDelLineKbnLeft")
        removeCols.Add("SashihikiPrintDelLineKbnRight")
        removeCols.Add("H21KurikoshiZeigakuKojoOver")
        removeCols.Add("H22KurikoshiZeigakuKojoOver")
        removeCols.Add("KurikoshiZeigakuKojoOverKei")
        removeCols.Add("H21JigyonendoFrom1")
        removeCols.Add("H21JigyonendoTo1")
        removeCols.Add("H21ZenkiKurikoshigaku1")
        removeCols.Add("H21TokiKojogaku1")
        removeCols.Add("H21YokukiKojogaku1")
        removeCols.Add("H21YokukiKojogaku1Soto")
        removeCols.Add("H21JigyonendoFrom2")
        removeCols.Add("H21JigyonendoTo2")
        removeCols.Add("H21ZenkiKurikoshigaku2")
        removeCols.Add("H21TokiKojogaku2")
        removeCols.Add("H21YokukiKojogaku2")
        removeCols.Add("H21YokukiKojogaku2Soto")
        removeCols.Add("H21ZenkiKurikoshigakuKei")
        removeCols.Add("H21TokiKojogakuKei")
        removeCols.Add("H21YokukiKurikoshigakuKei")
        removeCols.Add("H21ZenkiKurikoshigakuTokibun")
        removeCols.Add("H21TokiKojogakuTokibun")
        removeCols.Add("H21YokukiKurikoshigakuTokibun")
        removeCols.Add("H21YokukiKurikoshigakuTokibunSoto")
        removeCols.Add("H21YokukiKurikoshigakuTotal")
        removeCols.Add("H22JigyonendoFrom1")
        removeCols.Add("H22JigyonendoTo1")
        removeCols.Add("H22ZenkiKurikoshigaku1")
        removeCols.Add("H22TokiKojogaku1")
        removeCols.Add("H22YokukiKojogaku1")
        removeCols.Add("H22YokukiKojogaku1Soto")
        removeCols.Add("H22JigyonendoFrom2")
        removeCols.Add("H22JigyonendoTo2")
        removeCols.Add("H22ZenkiKurikoshigaku2")
        removeCols.Add("H22TokiKojogaku2")
        removeCols.Add("H22YokukiKojogaku2")
        removeCols.Add("H22YokukiKojogaku2Soto")
        removeCols.Add("H22ZenkiKurikoshigakuKei")
        removeCols.Add("H22TokiKojogakuKei")
        removeCols.Add("H22YokukiKurikoshigakuKei")
        removeCols.Add("H22ZenkiKurikoshigakuTokibun")
        removeCols.Add("H22TokiKojogakuTokibun")
        removeCols.Add("H22YokukiKurikoshigakuTokibun")
        removeCols.Add("H22YokukiKurikoshigakuTokibunSoto")
        removeCols.Add("H22YokukiKurikoshigakuTotal")
        RemoveColumns(convertTable, removeCols)

        Return convertTable
    End Function

    ''' <summary>
    ''' b06x08 試験研究費の額の特別控除に関する明細書 列の追加
    ''' </summary>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x08(originalTable As DataTable) As DataTable
        Dim convertTable As DataTable = originalTable.Copy
        ' The rate columns stay DBNull; the three flags are set below. Stage 1→2 adds a further
        ' flag, KenkyuhiZoukaKoujogendogakuKbn, which is distinct from the Left/Right pair added
        ' here.
        convertTable.Columns.Add("ShikenKenkyuhiZoukagakuRate", GetType(Decimal))
        convertTable.Columns.Add("ShikenKenkyuhiZoukagakuRateKbn", GetType(Boolean))
        convertTable.Columns.Add("ShikenKenkyuhiZoukagakuKojoRate", GetType(Decimal))
        convertTable.Columns.Add("KenkyuhiZoukaKoujogendogakuPrintDelLineKbnLeft", GetType(Boolean))
        convertTable.Columns.Add("KenkyuhiZoukaKoujogendogakuPrintDelLineKbnRight", GetType(Boolean))

        For Each row As DataRow In convertTable.Rows
            SetValue(row, "ShikenKenkyuhiZoukagakuRateKbn", False)
            SetValue(row, "KenkyuhiZoukaKoujogendogakuPrintDelLineKbnLeft", False)
            SetValue(row, "KenkyuhiZoukaKoujogendogakuPrintDelLineKbnRight", False)
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' b06x12 中小企業者等について特別償却不足額がある場合の控除試験研究費額の計算に関する明細書 列の追加
    ''' </summary>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x12(originalTable As DataTable) As DataTable
        Dim convertTable As DataTable = originalTable.Copy

        ' Only the three Boolean columns get False below; every new Decimal column stays DBNull.
        convertTable.Columns.Add("TokuteiChushoKigyo", GetType(Boolean))

        convertTable.Columns.Add("TokiTokuteiShutokuGakuTotal", GetType(Decimal))

        convertTable.Columns.Add("TokiTokuteiShutokuGakuTotalKbn", GetType(Boolean))

        convertTable.Columns.Add("TokiTokuteiKoujoLimitGaku", GetType(Decimal))
        convertTable.Columns.Add("TokiTokuteiToukiZeiKijunGaku", GetType(Decimal))
        convertTable.Columns.Add("TokiTokuteiTokiZeiKojoKanoGaku", GetType(Decimal))
        convertTable.Columns.Add("TokiTokuteiZeiChokaKoseiGaku", GetType(Decimal))
        convertTable.Columns.Add("TokiTokuteiTokiKojoGaku", GetType(Decimal))
        convertTable.Columns.Add("ZenkiTokuteiShutokuGakuTotal", GetType(Decimal))
        convertTable.Columns.Add("ZenkiTokuteiShutokuGakuTotalKbn", GetType(Boolean))
        ' Stage 1→2 later subtracts this column's value from YokukiChoka1ZenkiKurikoshi, but only
        ' when it is greater than zero, and here it starts as DBNull.
        convertTable.Columns.Add("ZenkiTokuteiKurikoshiGendoChokaKasanGaku", GetType(Decimal))
        convertTable.Columns.Add("YokukiChokaToukiShutokuTokuteiZenkiKurikoshi", GetType(Decimal))
        convertTable.Columns.Add("YokukiChokaToukiShutokuTokuteiToukiKojo", GetType(Decimal))
        convertTable.Columns.Add("YokukiChokaToukiShutokuTokuteiYokukiKurikoshi", GetType(Decimal))
        convertTable.Columns.Add("YokukiChokaToukiShutokuTokuteiYokukiKurikoshiSoto", GetType(Decimal))
        convertTable.Columns.Add("YokukiChokaTokiTotalYokukiKurikoshi", GetType(Decimal))

        For Each row As DataRow In convertTable.Rows
            SetValue(row, "TokuteiChushoKigyo", False)
            SetValue(row, "TokiTokuteiShutokuGakuTotalKbn", False)
            SetValue(row, "ZenkiTokuteiShutokuGakuTotalKbn", False)
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' b06x12明細 列の追加
    ''' </summary>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x12Meisai(originalTable As DataTable) As DataTable
        Dim convertTable As DataTable = originalTable.Copy
        ' Each detail row gets the new flag as False.
        convertTable.Columns.Add("TokuteiSetsubiGaitoKbn", GetType(Boolean))

        For Each row As DataRow In convertTable.Rows
            SetValue(row, "TokuteiSetsubiGaitoKbn", False)
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' b06x17 収用換地等の場合の課税の特例に関する明細書 列の削除
    ''' </summary>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x17(originalTable As DataTable) As DataTable
        Dim convertTable As DataTable = originalTable.Copy

        ' Only the two delete-line flags are removed; rows are unchanged otherwise.
        Dim removeCols As New RemovedColumnCollection
        removeCols.Add("PrintDelLineKbnLeft")
        removeCols.Add("PrintDelLineKbnRight")
        RemoveColumns(convertTable, removeCols)

        Return convertTable
    End Function

    ''' <summary>
    ''' b06x20 雇用者給与等支給額が増加した場合の特別控除に関する明細書 列の追加
    ''' </summary>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x20(originalTable As DataTable) As DataTable
        Dim convertTable As DataTable = originalTable.Copy

        ' Adds the per-year, elapsed-year, average and total column groups; integer month counts
        ' and all amounts stay DBNull.
        convertTable.Columns.Add("TekiyoNendoHiHokenshaShikyugaku", GetType(Decimal))
        convertTable.Columns.Add("TekiyoNendoKeizokuKoyoSeidoShikyugaku", GetType(Decimal))
        convertTable.Columns.Add("TekiyoNendoKeizokuKoyoKyuyoShikyugaku", GetType(Decimal))
        convertTable.Columns.Add("ZenJigyoNendoHiHokenshaShikyugaku", GetType(Decimal))
        convertTable.Columns.Add("ZenJigyoNendoKeizokuKoyoSeidoShikyugaku", GetType(Decimal))
        convertTable.Columns.Add("ZenJigyoNendoKeizokuKoyoKyuyoShikyugaku", GetType(Decimal))
        convertTable.Columns.Add("KeikanendoFrom", GetType(Date))
        convertTable.Columns.Add("KeikanendoTo", GetType(Date))
        convertTable.Columns.Add("KeikaKeikaKoyoshaKyuyoShikyugaku", GetType(Decimal))
        convertTable.Columns.Add("KeikaKeikaKoyoshaKyuyoShikyugakuSoto", GetType(Decimal))
        convertTable.Columns.Add("KeikaKeikaKijunKoyoshaKyuyoShikyugaku", GetType(Decimal))
        convertTable.Columns.Add("KeikaKeikaKijunKoyoshaKyuyoShikyugakuSoto", GetType(Decimal))
        convertTable.Columns.Add("KeikaKeikaKeikaKoyoshaKyuyoZokagaku", GetType(Decimal))
        convertTable.Columns.Add("KeikaKeikaKeikaKoyoshaKyuyoZokagakuSoto", GetType(Decimal))
        convertTable.Columns.Add("KeikaKyuyoKoyoshaShikyuZokaRate", GetType(Decimal))
        convertTable.Columns.Add("KeikaKyuyoKoyoshaShikyuZokaRateKbn", GetType(Boolean))
        convertTable.Columns.Add("KeikaKijunKoyoshaTsukisu", GetType(Integer))
        convertTable.Columns.Add("KeikaKijunKijunnendoTsukisu", GetType(Integer))
        convertTable.Columns.Add("KeikaKijunKijunKoyoshakyuyoshikyugaku", GetType(Decimal))
        convertTable.Columns.Add("KeikaHikakuZenjigyonendoFrom", GetType(Date))
        convertTable.Columns.Add("KeikaHikakuZenjigyonendoTo", GetType(Date))
        convertTable.Columns.Add("KeikaKokunaiKoyoshaKyuyoShikyugaku", GetType(Decimal))
        convertTable.Columns.Add("KeikaKanendoTsukisu", GetType(Integer))
        convertTable.Columns.Add("KeikaZenJigyonendoTsukisu", GetType(Integer))
        convertTable.Columns.Add("KeikaHikakuKoyoshaKyuyoShikyugaku", GetType(Decimal))

        convertTable.Columns.Add("KeikaHeikinKeikaKoyoshaKyuyoShikyugaku", GetType(Decimal))
        convertTable.Columns.Add("KeikaHeikinKeikaHiHokenshaShikyugaku", GetType(Decimal))
        convertTable.Columns.Add("KeikaHeikinKeikaKeizokuSeidoShikyugaku", GetType(Decimal))
        convertTable.Columns.Add("KeikaHeikinKeikaKeizokuKoyoShikyugaku", GetType(Decimal))
        convertTable.Columns.Add("KeikaHeikinKeikaTsukibetsuShikyushaTotal", GetType(Integer))
        convertTable.Columns.Add("KeikaHeikinKeikaHeikinKyuyoShikyugaku", GetType(Decimal))
        convertTable.Columns.Add("KeikaHeikinZenJigyoKoyoshaKyuyoShikyugaku", GetType(Decimal))
        convertTable.Columns.Add("KeikaHeikinZenJigyoHiHokenshaShikyugaku", GetType(Decimal))
        convertTable.Columns.Add("KeikaHeikinZenJigyoKeizokuSeidoShikyugaku", GetType(Decimal))
        convertTable.Columns.Add("KeikaHeikinZenJigyoKeizokuKoyoShikyugaku", GetType(Decimal))
        convertTable.Columns.Add("KeikaHeikinZenJigyoTsukibetsuShikyushaTotal", GetType(Integer))
        convertTable.Columns.Add("KeikaHeikinZenJigyoHeikinKyuyoShikyugaku", GetType(Decimal))
        convertTable.Columns.Add("KeikaHeikinZenJigyoHeikinKyuyoShikyugakuKbn", GetType(Boolean))

        convertTable.Columns.Add("KeikaTotalTekiyoNendoTsukisu", GetType(Integer))
        convertTable.Columns.Add("KeikaTotalKeikaNendoTsukisu", GetType(Integer))
        convertTable.Columns.Add("KeikaTotalKojoJogenRate", GetType(Decimal))
        convertTable.Columns.Add("KeikaTotalKojoJogenRateKbn", GetType(Boolean))
        convertTable.Columns.Add("KeikaTotalKeikaKoyoshaShikyuGakuTotal", GetType(Decimal))
        convertTable.Columns.Add("KeikaTotalKeikaKoyoshaShikyuGakuTotalKbn", GetType(Boolean))

        ' Only the four Kbn flags among the new columns are set to False.
        For Each row As DataRow In convertTable.Rows
            SetValue(row, "KeikaKyuyoKoyoshaShikyuZokaRateKbn", False)
            SetValue(row, "KeikaHeikinZenJigyoHeikinKyuyoShikyugakuKbn", False)
            SetValue(row, "KeikaTotalKojoJogenRateKbn", False)
            SetValue(row, "KeikaTotalKeikaKoyoshaShikyuGakuTotalKbn", False)
        Next

        ' The two day-hire amount columns are dropped after the new columns are in place; the new
        ' columns do not reuse their values.
        Dim removeCols As New RemovedColumnCollection
        removeCols.Add("TekiyoNendoHibiKoyoKingaku")
        removeCols.Add("ZenJigyoNendoHibiKoyoKingaku")
        RemoveColumns(convertTable, removeCols)

        Return convertTable
    End Function

    ''' <summary>
    ''' b06x23 → b06x24
    ''' </summary>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x24(originalTable As DataTable) As DataTable
        Dim convertTable As DataTable = originalTable.Copy

        ' The new columns are added first because the loop writes into Dai12goChokaKoseigakuToki
        ' and others. The loop then moves each line's values up one number, assigning from the
        ' highest target down (12←11, 11←10, 10←9, 9←8) so that every source is read before it is
        ' overwritten. Worked case: if Dai8 to Dai11 held a, b, c, d, then Dai9 to Dai12 end up as
        ' a, b, c, d, and Dai8 takes Dai7's values while Dai7 becomes DBNull.
        convertTable.Columns.Add("TokiZeigakuKijyunGaku", GetType(Decimal))
        convertTable.Columns.Add("Dai5goKojoKanogakuTokiTokutei", GetType(Decimal))
        convertTable.Columns.Add("Dai5goChokaKoseigakuTokiTokutei", GetType(Decimal))
        convertTable.Columns.Add("Dai8goKojoKanogakuKei", GetType(Decimal))
        convertTable.Columns.Add("Dai8goChokaKoseigakuKei", GetType(Decimal))
        convertTable.Columns.Add("Dai11goKojoKanogakuKei", GetType(Decimal))
        convertTable.Columns.Add("Dai11goChokaKoseigakuKei", GetType(Decimal))
        convertTable.Columns.Add("Dai12goKojoKanogakuToki", GetType(Decimal))
        convertTable.Columns.Add("Dai12goChokaKoseigakuToki", GetType(Decimal))
        convertTable.Columns.Add("Dai13goKojoKanogakuToki", GetType(Decimal))
        convertTable.Columns.Add("Dai13goChokaKoseigakuToki", GetType(Decimal))

        '既存の7から8へのデータ受け渡し
        For Each row As DataRow In convertTable.Rows
            'Dai12goChokaKoseigakuTokiにDai11goChokaKoseigakuTokiの値を入れる
            SetValue(row, "Dai12goChokaKoseigakuToki", row("Dai11goChokaKoseigakuToki"))
            'Dai11goChokaKoseigakuTokiにDai10goChokaKoseigakuTokiの値を入れる
            SetValue(row, "Dai11goChokaKoseigakuToki", row("Dai10goChokaKoseigakuToki"))
            'Dai10goChokaKoseigakuTokiにDai9goChokaKoseigakuTokiの値を入れる
            SetValue(row, "Dai10goChokaKoseigakuToki", row("Dai9goChokaKoseigakuToki"))
            'Dai9goChokaKoseigakuTokiにDai8goChokaKoseigakuTokiの値を入れる
            SetValue(row, "Dai9goChokaKoseigakuToki", row("Dai8goChokaKoseigakuToki"))
            'Dai8goKojoKanogakuTokiにDai7goKojoKanogakuTokiの値を入れる
            SetValue(row, "Dai8goKojoKanogakuToki", row("Dai7goKojoKanogakuToki"))
            'Dai8goChokaKoseigakuTokiにDai7goChokaKoseigakuTokiの値を入れる
            SetValue(row, "Dai8goChokaKoseigakuToki", row("Dai7goChokaKoseigakuToki"))
            'Dai7goKojoKanogakuTokiをNULLにする
            SetValue(row, "Dai7goKojoKanogakuToki", DBNull.Value)
            'Dai7goChokaKoseigakuTokiをNULLにする
            SetValue(row, "Dai7goChokaKoseigakuToki", DBNull.Value)

        Next
        ' Removed after the shift, because the loop still reads columns that stay but does not
        ' need these sum columns.
        Dim removeCols As New RemovedColumnCollection
        removeCols.Add("Dai10goKojoKanogakuKei")
        removeCols.Add("Dai10goChokaKoseigakuKei")
        removeCols.Add("Before23Dai7goKojoKanogakuKei")
        removeCols.Add("Before23Dai7goChokaKoseigakuKei")
        removeCols.Add("Before23Dai7goKojoKanogakuToki1")
        removeCols.Add("Before23Dai7goChokaKoseigakuToki1")
        removeCols.Add("Before23Dai7goKojoKanogakuToki2")
        removeCols.Add("Before23Dai7goChokaKoseigakuToki2")
        RemoveColumns(convertTable, removeCols)

        Return convertTable
    End Function

    ''' <summary>
    ''' b06x23f → b06x24f
    ''' </summary>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x24f(originalTable As DataTable) As DataTable
        ' The same Kei columns that ConvertHtsB06x24 adds and removes, applied to the f table,
        ' which gets no value shifting.
        Dim convertTable As DataTable = originalTable.Copy
        convertTable.Columns.Add("Dai8goKojoKanogakuKei", GetType(Decimal))
        convertTable.Columns.Add("Dai8goChokaKoseigakuKei", GetType(Decimal))
        convertTable.Columns.Add("Dai11goKojoKanogakuKei", GetType(Decimal))
        convertTable.Columns.Add("Dai11goChokaKoseigakuKei", GetType(Decimal))

        Dim removeCols As New RemovedColumnCollection
        removeCols.Add("Dai10goKojoKanogakuKei")
        removeCols.Add("Dai10goChokaKoseigakuKei")
        removeCols.Add("Before23Dai7goKojoKanogakuKei")
        removeCols.Add("Before23Dai7goChokaKoseigakuKei")
        RemoveColumns(convertTable, removeCols)

        Return convertTable
    End Function

    ''' <summary>
    ''' b06x23fMeisai → b06x24fMeisai
    ''' </summary>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x24fMeisai(userContext As UserContextData, originalTable As DataTable) As DataTable

        Dim convertTable As DataTable = originalTable.Copy

        Dim dr As DataRow

        ' Iterates by index from the end because Rows.RemoveAt shifts later rows down; going
        ' backwards keeps the rows not yet visited at their indexes, and For Each could not be
        ' used while rows are removed.
        For i As Integer = convertTable.Rows.Count - 1 To 0 Step -1
            dr = convertTable.Rows(i)

            ' MeisaiKbn is compared as a string, so "7" without the leading zero would match no
            ' case.
            Select Case NullReplace.NStr(dr("MeisaiKbn"))
                Case "01", "02"
                    ' Rows of kind "01" or "02" with MeisaiID 2 to 5 inclusive are dropped. Worked
                    ' case: ID 3 is removed, while IDs 1 and 6 stay.
                    If NullReplace.NInt(dr("MeisaiID")) >= 2 AndAlso NullReplace.NInt(dr("MeisaiID")) <= 5 Then
                        convertTable.Rows.RemoveAt(i)
                    End If
                Case "07"
                    ' Kind "07" becomes "08" and "10" becomes "11"; other kinds, including
                    ' existing "08" and "11", keep their value.
                    SetValue(dr, "MeisaiKbn", "08")
                Case "10"
                    SetValue(dr, "MeisaiKbn", "11")
                Case "27"
                    ' Every kind "27" row is removed, whatever its MeisaiID.
                    convertTable.Rows.RemoveAt(i)
            End Select
        Next

        Dim dr2 As DataRow

        ' Two new kind "07" rows are added only after the backward loop has ended, so the loop
        ' never renumbers them to "08".
        For Each meisaiId As Integer In {0, 1}
            dr2 = convertTable.NewRow
            SetValue(dr2, "JimushoID", userContext.JimushoID)
            SetValue(dr2, "NaibuID", userContext.Komonsaki.NaibuID)
            SetValue(dr2, "MeisaiKbn", "07")
            SetValue(dr2, "MeisaiID", meisaiId)
            convertTable.Rows.Add(dr2)
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' b08x01 所得金額又は欠損金額の計算書 列の追加
    ''' </summary>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB08x01(originalTable As DataTable) As DataTable
        Dim convertTable As DataTable = originalTable.Copy

        ' The selection column is a string and every row gets "0"; the two flags get False.
        convertTable.Columns.Add("EkiFusannyuSelectKbn", GetType(String))
        convertTable.Columns.Add("TonenHaitoEkiFusannyuGakuKbn", GetType(Boolean))
        convertTable.Columns.Add("KijunHaitoEkiFusannyuGakuKbn", GetType(Boolean))

        For Each row As DataRow In convertTable.Rows
            SetValue(row, "EkiFusannyuSelectKbn", "0")
            SetValue(row, "TonenHaitoEkiFusannyuGakuKbn", False)
            SetValue(row, "KijunHaitoEkiFusannyuGakuKbn", False)
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' b11x01
    ''' </summary>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB11x01(originalTable As DataTable) As DataTable
        Dim convertTable As DataTable = originalTable.Copy

        ' Only the delete-line flag 3 is removed.
        Dim removeCols As New RemovedColumnCollection
        removeCols.Add("KuriireKeikasochiTotalDelLineKbn3")
        RemoveColumns(convertTable, removeCols)

        Return convertTable
    End Function

    ''' <summary>
    ''' b11x01x02 
    ''' </summary>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB11x01x02(originalTable As DataTable) As DataTable
        Dim convertTable As DataTable = originalTable.Copy

        ' Same kind of change as ConvertHtsB11x01, for the attached sheet's delete-line flag 3.
        Dim removeCols As New RemovedColumnCollection
        removeCols.Add("KuriireKeikasochiPrintDelLineKbn3")
        RemoveColumns(convertTable, removeCols)

        Return convertTable
    End Function

    ''' <summary>
    ''' b15
    ''' </summary>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB15(originalTable As DataTable) As DataTable
        Dim convertTable As DataTable = originalTable.Copy

        ' The three new amounts stay DBNull; the Teigaku delete-line flags are dropped. Stage 1→2
        ' removes one more column from the 2014 form of this table.
        convertTable.Columns.Add("ShishutsuSettaiSonkinSannyuGaku", GetType(Decimal))
        convertTable.Columns.Add("KosaihiSettaiInshokuGaku", GetType(Decimal))
        convertTable.Columns.Add("SettaiInshokuGakuTotal", GetType(Decimal))

        Dim removeCols As New RemovedColumnCollection
        removeCols.Add("TeigakuPrintDelLineKbnLeft")
        removeCols.Add("TeigakuPrintDelLineKbnCenter")
        removeCols.Add("TeigakuPrintDelLineKbnRight")
        RemoveColumns(convertTable, removeCols)

        Return convertTable
    End Function

    ''' <summary>
    ''' b15明細
    ''' </summary>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB15Meisai(originalTable As DataTable) As DataTable
        Dim convertTable As DataTable = originalTable.Copy

        ' The detail table gets the same new amount column as ConvertHtsB15, left DBNull in every
        ' row.
        convertTable.Columns.Add("KosaihiSettaiInshokuGaku", GetType(Decimal))

        Return convertTable
    End Function

    ''' <summary>
    ''' 還付請求書
    ''' </summary>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsKampuSeikyusho(originalTable As DataTable) As DataTable
        Dim convertTable As DataTable = originalTable.Copy

        ' The three removed columns hold an amount and two dates; their values do not survive into
        ' the 2014 table.
        Dim removedCols As New RemovedColumnCollection
        With removedCols
            .Add("ToshoKampuKingaku")
            .Add("ToshoDate")
            .Add("ShuseiDate")
        End With

        RemoveColumns(convertTable, removedCols)

        Return convertTable
    End Function

    ''' <summary>
    ''' b16x01明細
    ''' </summary>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB16x01Meisai(originalTable As DataTable) As DataTable
        Dim convertTable As DataTable = originalTable.Copy

        ' Month count stays DBNull and its flag gets False; ConvertHtsB16x02Meisai applies the
        ' same change to the other detail sheet.
        convertTable.Columns.Add("TokiShokyakuTsuki", GetType(Integer))
        convertTable.Columns.Add("TokiShokyakuTsukiKbn", GetType(Boolean))

        For Each row As DataRow In convertTable.Rows
            SetValue(row, "TokiShokyakuTsukiKbn", False)
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' b16x02明細
    ''' </summary>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB16x02Meisai(originalTable As DataTable) As DataTable
        Dim convertTable As DataTable = originalTable.Copy

        convertTable.Columns.Add("TokiShokyakuTsuki", GetType(Integer))
        convertTable.Columns.Add("TokiShokyakuTsukiKbn", GetType(Boolean))

        For Each row As DataRow In convertTable.Rows
            SetValue(row, "TokiShokyakuTsukiKbn", False)
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' b16x10 新規テーブルの作成と初期レコードの追加
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB16x10(userContext As UserContextData) As DataTable

        ' Starts from an empty schema-only table and adds one row carrying only the two IDs; every
        ' amount stays DBNull.
        Dim convertTable As DataTable = AddTableHtsB16x10()

        '新規レコードの追加
        Dim addDr As DataRow = convertTable.NewRow
        ' NaibuID comes from the client held in the user context, the same source every new row in
        ' this class uses.
        SetValue(addDr, "JimushoID", userContext.JimushoID)
        SetValue(addDr, "NaibuID", userContext.Komonsaki.NaibuID)

        convertTable.Rows.Add(addDr)

        Return convertTable
    End Function

    ''' <summary>
    ''' b16x10meisai 新規テーブルの作成と初期レコードの追加
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB16x10Meisai(userContext As UserContextData) As DataTable

        Dim convertTable As DataTable = AddTableHtsB16x10Meisai()
        Dim addDr As DataRow

        '新規レコードの追加
        For Each meisaiId As Integer In {0, 1, 2, 3, 4, 5}
            ' Six rows with MeisaiID 0 to 5 are created, each with its five flags set to False;
            ' amounts and dates stay DBNull.
            addDr = convertTable.NewRow
            SetValue(addDr, "JimushoID", userContext.JimushoID)
            SetValue(addDr, "NaibuID", userContext.Komonsaki.NaibuID)
            SetValue(addDr, "MeisaiID", meisaiId)
            SetValue(addDr, "TokiSonkinSanyuGendogakuKbn", False)
            SetValue(addDr, "SashihikiSonkinSanyuFusokugakuKbn", False)
            SetValue(addDr, "SashihikiSonkinSanyuChokagakuKbn", False)
            SetValue(addDr, "SonkinChokaNinyogakuKbn", False)
            SetValue(addDr, "SonkinChokaYokukiKurikoshigakuKbn", False)
            convertTable.Rows.Add(addDr)
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' 地方基本情報
    ''' </summary>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsChihoBasicInfo(originalTable As DataTable) As DataTable
        Dim convertTable As DataTable = originalTable.Copy

        ' Unlike the other new flags in this class, this one defaults to True in every existing
        ' row.
        convertTable.Columns.Add("ShotokuGaikokuHojinZeiKbn", GetType(Boolean))
        For Each row As DataRow In convertTable.Rows
            SetValue(row, "ShotokuGaikokuHojinZeiKbn", True)
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' 納付一覧表
    ''' </summary>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsNoufuList(userContext As UserContextData, originalTable As DataTable) As DataTable
        Dim convertTable As DataTable = originalTable.Copy

        ' Both columns are added before the loop writes them; the fixed literal 480000 is written
        ' into the amount of every row.
        convertTable.Columns.Add("ShohizeiNofu2Optional", GetType(Decimal))
        convertTable.Columns.Add("ShohizeiNofu2OptionalKbn", GetType(Boolean))

        For Each row As DataRow In convertTable.Rows
            SetValue(row, "ShohizeiNofu2Optional", 480000D)
            SetValue(row, "ShohizeiNofu2OptionalKbn", False)
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' 納付一覧表明細
    ''' </summary>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsNoufuListMeisai(userContext As UserContextData, originalTable As DataTable) As DataTable
        Dim convertTable As DataTable = originalTable.Copy

        ' The new flag gets False in every existing row; stage 2→3 sets it again on the rows it
        ' adds.
        convertTable.Columns.Add("RaikiyoteiNofuKbn", GetType(Boolean))

        For Each row As DataRow In convertTable.Rows
            SetValue(row, "RaikiyoteiNofuKbn", False)
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' 別表自動転記
    ''' </summary>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsBeppyoAutoTenki(userContext As UserContextData, originalTable As DataTable) As DataTable
        Dim convertTable As DataTable = originalTable.Copy

        Dim dr As DataRow
        'ID20,21のレコードを追加し，所得計算・利益積立に関する情報を設定する
        For Each meisaiId As Integer In {20, 21}
            ' Rows with MeisaiID 20 and 21 are built from scratch and appended to the copied rows.
            dr = convertTable.NewRow
            SetValue(dr, "JimushoID", userContext.JimushoID)
            SetValue(dr, "NaibuID", userContext.Komonsaki.NaibuID)
            SetValue(dr, "MeisaiID", meisaiId)

            ' The two rows share the RiekiTsumitate name and ShotokuCalcShoriKbn "0"; they differ
            ' in ShotokuCalcKagenKbn ("0" for 20, "1" for 21) and RiekiTsumitateShoriKbn ("1" for
            ' 20, "2" for 21).
            Select Case meisaiId
                Case 20
                    SetValue(dr, "KomokuName", "控除対象外消費税損金超過")
                    SetValue(dr, "TenkiKbn", True)
                    SetValue(dr, "ShotokuCalcName", "控除対象外消費税損金超過")
                    SetValue(dr, "ShotokuCalcKagenKbn", "0")
                    SetValue(dr, "ShotokuCalcShoriKbn", "0")
                    SetValue(dr, "RiekiTsumitateName", "繰延消費税額等")
                    SetValue(dr, "RiekiTsumitateShoriKbn", "1")
                Case 21
                    SetValue(dr, "KomokuName", "控除対象外消費税損金認容")
                    SetValue(dr, "TenkiKbn", True)
                    SetValue(dr, "ShotokuCalcName", "控除対象外消費税損金認容")
                    SetValue(dr, "ShotokuCalcKagenKbn", "1")
                    SetValue(dr, "ShotokuCalcShoriKbn", "0")
                    SetValue(dr, "RiekiTsumitateName", "繰延消費税額等")
                    SetValue(dr, "RiekiTsumitateShoriKbn", "2")
            End Select
            convertTable.Rows.Add(dr)
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' 復興特別法人税 別表一
    ''' </summary>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsFukkoB01(originalTable As DataTable) As DataTable
        Dim convertTable As DataTable = originalTable.Copy

        ' Only the two delete-line flags of the base-amount line are removed.
        Dim removeCols As New RemovedColumnCollection

        removeCols.Add("KazeiStandardHojinZeiDelLineKbnLeft")
        removeCols.Add("KazeiStandardHojinZeiDelLineKbnRight")

        RemoveColumns(convertTable, removeCols)
        Return convertTable
    End Function

    ''' <summary>
    ''' b16x10 (テーブル作成のみ)
    ''' </summary>
    ''' <returns>作成したテーブル</returns>
    ''' <remarks></remarks>
    Private Function AddTableHtsB16x10() As DataTable
        ' Schema only, with no rows; ConvertHtsB16x10 adds the single row. The name already
        ' carries the 2014 suffix because this table never passes through ConvertTables' renaming.
        Dim addTable As New DataTable("M_HtsB16x10x2014")

        addTable.Columns.Add("JimushoID", GetType(String))
        addTable.Columns.Add("NaibuID", GetType(Integer))
        addTable.Columns.Add("KazeiHyojyunShohiZeigaku", GetType(Decimal))
        addTable.Columns.Add("KazeiShireZeigaku", GetType(Decimal))
        addTable.Columns.Add("DojyoShohizeiKojoTaishogai", GetType(Decimal))
        addTable.Columns.Add("DojyoShisanKingaku", GetType(Decimal))
        addTable.Columns.Add("KazeiUriageWariai", GetType(Decimal))
        addTable.Columns.Add("TokiSonkinSanyugaku", GetType(Decimal))
        addTable.Columns.Add("Dojyo80perIjyoKojoTaishogai", GetType(Decimal))
        addTable.Columns.Add("DojyoTanaoroshiKojoTaishogai", GetType(Decimal))
        addTable.Columns.Add("Dojyo20perMimanKojoTaishogai", GetType(Decimal))
        addTable.Columns.Add("TokiKurikoshiShohizeigaku", GetType(Decimal))
        addTable.Columns.Add("RowVersion", GetType(Byte()))
        addTable.Columns.Add("LastUpdateUserID", GetType(String))
        addTable.Columns.Add("LastUpdateTime", GetType(Date))

        Return addTable
    End Function

    ''' <summary>
    ''' b16x10Meisai (テーブル作成のみ)
    ''' </summary>
    ''' <returns>作成したテーブル</returns>
    ''' <remarks></remarks>
    Private Function AddTableHtsB16x10Meisai() As DataTable
        ' Schema only; ConvertHtsB16x10Meisai adds its six rows, and the MeisaiID column keys each
        ' detail line.
        Dim addTable As New DataTable("M_HtsB16x10Meisai2014")

        addTable.Columns.Add("JimushoID", GetType(String))
        addTable.Columns.Add("NaibuID", GetType(Integer))
        addTable.Columns.Add("MeisaiID", GetType(Integer))
        addTable.Columns.Add("KurinobeShohizegaku", GetType(Decimal))
        addTable.Columns.Add("JigyoNendoFrom", GetType(Date))
        addTable.Columns.Add("JigyoNendoTo", GetType(Date))
        addTable.Columns.Add("TokiSonkinSanyuGendogaku", GetType(Decimal))
        addTable.Columns.Add("TokiSonkinSanyuGendogakuKbn", GetType(Boolean))
        addTable.Columns.Add("TokiSonkinKeirigaku", GetType(Decimal))
        addTable.Columns.Add("SashihikiSonkinSanyuFusokugaku", GetType(Decimal))
        addTable.Columns.Add("SashihikiSonkinSanyuFusokugakuKbn", GetType(Boolean))
        addTable.Columns.Add("SashihikiSonkinSanyuChokagaku", GetType(Decimal))
        addTable.Columns.Add("SashihikiSonkinSanyuChokagakuKbn", GetType(Boolean))
        addTable.Columns.Add("SonkinChokaZenkiKurikoshigaku", GetType(Decimal))
        addTable.Columns.Add("SonkinChokaNinyogaku", GetType(Decimal))
        addTable.Columns.Add("SonkinChokaNinyogakuKbn", GetType(Boolean))
        addTable.Columns.Add("SonkinChokaYokukiKurikoshigaku", GetType(Decimal))
        addTable.Columns.Add("SonkinChokaYokukiKurikoshigakuKbn", GetType(Boolean))
        addTable.Columns.Add("ZenkiSonkinSanyuGaku", GetType(Decimal))
        addTable.Columns.Add("RowVersion", GetType(Byte()))
        addTable.Columns.Add("LastUpdateUserID", GetType(String))
        addTable.Columns.Add("LastUpdateTime", GetType(Date))

        Return addTable
    End Function
#End Region

#Region "Privateメソッド(次期処理)"
    ''' <summary>
    ''' テーブル追加 事業年度以外の処理
    ''' </summary>
    ''' <param name="originalData">変換元のデータセット</param>
    ''' <returns>変換後のデータセット</returns>
    ''' <remarks></remarks>
    Private Function MatchTablesFrom1To2(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, ByVal originalData As DataSet, ByVal connection As SqlClient.SqlConnection, ByVal transaction As SqlClient.SqlTransaction) As DataSet
        ' Structural half of stage 1→2: each table is copied, tables listed below gain or lose
        ' columns, and the two B06x21 tables are appended. No values are filled here;
        ' ConvertFrom1To2 does that.
        Dim convertedData As New DataSet

        For Each originalTable As DataTable In originalData.Tables
            Dim convertedTable As DataTable = Nothing

            ' Copying first lets every helper below change the copy in place and hand it back,
            ' while the source set is left untouched.
            convertedTable = originalTable.Copy

            Select Case originalTable.TableName
                Case "M_HtsBasicInfo2014"
                    convertedTable = AddColumnHtsBasicInfo(convertedTable)
                Case "M_HtsB06x08x2014"
                    convertedTable = AddColumnHtsB06x08(convertedTable)
                Case "M_HtsB06x12x2014"
                    convertedTable = AddColumnHtsB06x12(convertedTable)
                Case "M_HtsB06x24x2014"
                    convertedTable = AddColumnHtsB06x24(convertedTable)
                Case "M_HtsB08x01x2014"
                    convertedTable = RemoveColumnHtsB08x01(convertedTable)
                Case "M_HtsB15x2014"
                    convertedTable = RemoveColumnHtsB15(convertedTable)
                Case "M_HtsFukkoB01x2014"
                    convertedTable = AddColumnHtsFukkoB01(convertedTable)
                Case "M_HtsC06x09x2014"
                    convertedTable = RemoveColumnHtsC06x09(convertedTable)
            End Select

            convertedData.Tables.Add(convertedTable)
        Next originalTable

        ' The two B06x21 tables are appended after all copies; if the input already had them,
        ' Tables.Add would throw DuplicateNameException, which is why Convert2 checks for
        ' M_HtsB06x21x2014 first.
        AddTablesFrom1To2(convertedData)

        Return convertedData
    End Function
    ''' <summary>
    ''' テーブル変換
    ''' </summary>
    ''' <param name="originalData">変換元のデータセット</param>
    ''' <returns>変換後のデータセット</returns>
    ''' <remarks></remarks>
    Private Function ConvertFrom1To2(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, ByVal originalData As DataSet, ByVal connection As SqlClient.SqlConnection, ByVal transaction As SqlClient.SqlTransaction) As DataSet
        ' Value half of stage 1→2: fills a new, empty DataSet from copies of originalData.
        Dim convertedData As New DataSet

        ConvertTablesFrom1To2(userContext, convertKbn, convertedData, originalData, connection, transaction)

        Return convertedData
    End Function

    ''' <summary>
    ''' テーブル変換
    ''' </summary>
    ''' <param name="convertedData">変換後のデータセット</param>
    ''' <param name="originalData">変換前のデータセット</param>
    ''' <remarks></remarks>
    Private Sub ConvertTablesFrom1To2(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, ByVal convertedData As DataSet, ByVal originalData As DataSet,
                                      ByVal connection As SqlClient.SqlConnection,
                                      ByVal transaction As SqlClient.SqlTransaction)

        '変換用データセット
        Dim convertConditionData As New DataSet()
        '変換用テーブル作成
        convertConditionData.Merge(originalData.Tables("M_HtsBasicInfo2014").Copy)

        ' The snapshot of basic info above is taken before this loop, so ConvertHtsB06x08From1To2
        ' reads ReserveBitField1 from the incoming table regardless of where basic info falls in
        ' the loop order. M_HtsBasicInfo2014 must be present, or the Copy above throws.
        For Each originalTable As DataTable In originalData.Tables
            Dim convertedTable As DataTable = Nothing

            ' Tables with no case below are carried over as plain copies.
            convertedTable = originalTable.Copy
            Select Case originalTable.TableName
                Case "M_HtsBasicInfo2014"
                    convertedTable = ConvertHtsBasicInfoFrom1To2(convertedTable)
                Case "M_HtsB03x01x2014"
                    convertedTable = ConvertHtsB03x01From1To2(userContext, convertedTable)
                Case "M_HtsB06x08x2014"
                    convertedTable = ConvertHtsB06x08From1To2(convertedTable, convertConditionData)
                Case "M_HtsB06x12x2014"
                    convertedTable = ConvertHtsB06x12From1To2(convertedTable)
                Case "M_HtsB06x21x2014"
                    ' Adds one row to B06x21; it reaches here only when that table is in
                    ' originalData.
                    convertedTable = ConvertHtsB06x21From1To2(userContext, convertedTable)
                Case "M_HtsB06x24x2014"
                    convertedTable = ConvertHtsB06x24From1To2(convertedTable)
                Case "M_HtsFukkoB01x2014"
                    convertedTable = ConvertHtsFukkoB01From1To2(userContext, convertedTable)
            End Select

            convertedData.Tables.Add(convertedTable)
        Next originalTable

    End Sub

    ''' <summary>
    ''' テーブル追加
    ''' </summary>
    ''' <param name="convertedData">変換後のデータセット</param>
    ''' <remarks></remarks>
    Private Sub AddTablesFrom1To2(ByVal convertedData As DataSet)
        ' Both tables start empty; rows for B06x21 come from ConvertHtsB06x21From1To2.
        convertedData.Tables.Add(AddTableHtsB06x21())
        convertedData.Tables.Add(AddTableHtsB06x21Meisai())
    End Sub
#Region "新テーブルの追加"
    ''' <summary>
    ''' b06x21 特別控除額の計算に関する付表（中小企業者等の法人税額の特別控除額の計算の特例に関する明細書）
    ''' </summary>
    ''' <remarks></remarks>
    Private Function AddTableHtsB06x21() As DataTable
        ' Header columns for the new B06x21 sheet; the five Kbn flags are the ones
        ' ConvertHtsB06x21From1To2 initialises to False.
        Dim addTable As New DataTable("M_HtsB06x21x2014")

        addTable.Columns.Add("JimushoID", GetType(String))
        addTable.Columns.Add("NaibuID", GetType(Integer))
        addTable.Columns.Add("ShutokugakuTotal", GetType(Decimal))
        addTable.Columns.Add("TatemonoKochikubutsugaku", GetType(Decimal))
        addTable.Columns.Add("TatemonoKochikubutsugakuKbn", GetType(Boolean))
        addTable.Columns.Add("Tokuteikikannaigaku", GetType(Decimal))
        addTable.Columns.Add("TokuteikikannaiTatemonoKochikubutsugaku", GetType(Decimal))
        addTable.Columns.Add("TokuteikikannaiTatemonoKochikubutsugakuKbn", GetType(Boolean))
        addTable.Columns.Add("ZeigakuKojoTokuteikikanigaiKikambun", GetType(Decimal))
        addTable.Columns.Add("ZeigakuKojoTokuteikikanigaiKikambunKbn", GetType(Boolean))
        addTable.Columns.Add("ZeigakuKojoTokuteiKikambun", GetType(Decimal))
        addTable.Columns.Add("ZeigakuKojoTokuteiKikambunKbn", GetType(Boolean))
        addTable.Columns.Add("ZeigakuKojoZeigakuKojoGendogaku", GetType(Decimal))
        addTable.Columns.Add("TokiShotokuHojinzeigaku", GetType(Decimal))
        addTable.Columns.Add("TokiShotokuHojinzeigakuKbn", GetType(Boolean))
        addTable.Columns.Add("TokiKijungaku", GetType(Decimal))
        addTable.Columns.Add("TokizeiKojoKanogaku", GetType(Decimal))
        addTable.Columns.Add("HojinZeiChokaKoseigaku", GetType(Decimal))
        addTable.Columns.Add("HojinSpecialKojogaku", GetType(Decimal))
        addTable.Columns.Add("SetsubiGaiyo", GetType(String))
        addTable.Columns.Add("RowVersion", GetType(Byte()))
        addTable.Columns.Add("LastUpdateUserID", GetType(String))
        addTable.Columns.Add("LastUpdateTime", GetType(Date))

        Return addTable
    End Function

    ''' <summary>
    ''' b06x21 Meisai 特別控除額の計算に関する付表（中小企業者等の法人税額の特別控除額の計算の特例に関する明細書）
    ''' </summary>
    ''' <remarks></remarks>
    Private Function AddTableHtsB06x21Meisai() As DataTable
        ' Detail columns for B06x21, keyed by MeisaiID. No method here adds rows to this table.
        Dim addTable As New DataTable("M_HtsB06x21Meisai2014")

        addTable.Columns.Add("JimushoID", GetType(String))
        addTable.Columns.Add("NaibuID", GetType(Integer))
        addTable.Columns.Add("MeisaiID", GetType(Integer))
        addTable.Columns.Add("JigyoShumoku", GetType(String))
        addTable.Columns.Add("ShisanShurui", GetType(String))
        addTable.Columns.Add("SetsubiName", GetType(String))
        addTable.Columns.Add("ShisanSaimoku", GetType(String))
        addTable.Columns.Add("ShutokuDate", GetType(Date))
        addTable.Columns.Add("JigyoDate", GetType(Date))
        addTable.Columns.Add("ShutokuGaku", GetType(Decimal))
        addTable.Columns.Add("AsshukuTsumitatekin", GetType(Decimal))
        addTable.Columns.Add("KaiteiShutokuGaku", GetType(Decimal))
        addTable.Columns.Add("RowVersion", GetType(Byte()))
        addTable.Columns.Add("LastUpdateUserID", GetType(String))
        addTable.Columns.Add("LastUpdateTime", GetType(Date))

        Return addTable
    End Function


#End Region

#Region "既存テーブルへ項目追加"

    ''' <summary>
    ''' 基本情報
    ''' </summary>
    ''' <param name="convertTable">更新元データテーブル</param>
    ''' <returns>convertedData 変換後のデータテーブル</returns>
    ''' <remarks></remarks>
    Private Function AddColumnHtsBasicInfo(ByVal convertTable As DataTable) As DataTable
        '列の追加:【法人】別表の様式の選択
        convertTable.Columns.Add("HojinYoshikiSelectKbn", GetType(Boolean))
        '列の追加:【地方】別表の様式の選択
        convertTable.Columns.Add("ChihoYoshikiSelectKbn", GetType(Boolean))

        ' Both selection flags are added without values; HojinYoshikiSelectKbn is filled later by
        ' ConvertHtsBasicInfoFrom2To3.
        Return convertTable
    End Function
    ''' <summary>
    '''b06x08
    ''' </summary>
    ''' <param name="convertTable">更新元データテーブル</param>
    ''' <returns>convertedData 変換後のデータテーブル</returns>
    ''' <remarks></remarks>
    Private Function AddColumnHtsB06x08(ByVal convertTable As DataTable) As DataTable
        '列の追加
        convertTable.Columns.Add("KenkyuhiZoukaKoujogendogakuKbn", GetType(Boolean))

        ' Filled during stage 1→2 by ConvertHtsB06x08From1To2 from the basic-info
        ' ReserveBitField1.
        Return convertTable
    End Function
    ''' <summary>
    '''b06x12
    ''' </summary>
    ''' <param name="convertTable">更新元データテーブル</param>
    ''' <returns>convertedData 変換後のデータテーブル</returns>
    ''' <remarks></remarks>
    Private Function AddColumnHtsB06x12(ByVal convertTable As DataTable) As DataTable
        '列の追加
        convertTable.Columns.Add("YokukiChoka1ZenkiKurikoshiGedan", GetType(Decimal))

        ' The lower-line carry-forward amount starts as DBNull in every row.
        Return convertTable
    End Function

    ''' <summary>
    '''b06x24
    ''' </summary>
    ''' <param name="convertTable">更新元データテーブル</param>
    ''' <returns>convertedData 変換後のデータテーブル</returns>
    ''' <remarks></remarks>
    Private Function AddColumnHtsB06x24(ByVal convertTable As DataTable) As DataTable
        '列の追加
        convertTable.Columns.Add("Dai13goKojoKanogakuTokiKbn", GetType(Boolean))

        ' Filled by ConvertHtsB06x24From1To2 from whether Dai13goKojoKanogakuToki is non-zero.
        Return convertTable
    End Function

    ''' <summary>
    '''b08x01
    ''' </summary>
    ''' <param name="convertTable">更新元データテーブル</param>
    ''' <returns>convertedData 変換後のデータテーブル</returns>
    ''' <remarks></remarks>
    Private Function RemoveColumnHtsB08x01(ByVal convertTable As DataTable) As DataTable
        '列の削除
        Dim removeCol As New RemovedColumnCollection
        ' Drops both delete-line flags of the reference-company line from B08x01.
        removeCol.Add("KijunKankeiHojin120331PrintDelLineKbnLeft")
        removeCol.Add("KijunKankeiHojin120331PrintDelLineKbnRight")

        RemoveColumns(convertTable, removeCol)

        Return convertTable
    End Function

    ''' <summary>
    '''b15
    ''' </summary>
    ''' <param name="convertTable">更新元データテーブル</param>
    ''' <returns>convertedData 変換後のデータテーブル</returns>
    ''' <remarks></remarks>
    Private Function RemoveColumnHtsB15(ByVal convertTable As DataTable) As DataTable
        '列の削除
        Dim removeCol As New RemovedColumnCollection
        ' Only the right-hand delete-line flag is dropped; ConvertHtsB15 already removed the
        ' Teigaku flags during rollover.
        removeCol.Add("SonkinSannyuLimitGakuPrintDelLineKbnRight")

        RemoveColumns(convertTable, removeCol)

        Return convertTable
    End Function

    ''' <summary>
    '''FukkoB01
    ''' </summary>
    ''' <param name="convertTable">更新元データテーブル</param>
    ''' <returns>convertedData 変換後のデータテーブル</returns>
    ''' <remarks></remarks>
    Private Function AddColumnHtsFukkoB01(ByVal convertTable As DataTable) As DataTable
        '列の追加
        convertTable.Columns.Add("FukkoHojinZeiCalcKbn", GetType(Boolean))

        ' Filled by ConvertHtsFukkoB01From1To2 from the business-year start date.
        Return convertTable
    End Function

    ''' <summary>
    '''c06x09
    ''' </summary>
    ''' <param name="convertTable">更新元データテーブル</param>
    ''' <returns>convertedData 変換後のデータテーブル</returns>
    ''' <remarks></remarks>
    Private Function RemoveColumnHtsC06x09(ByVal convertTable As DataTable) As DataTable
        Dim removeCol As New RemovedColumnCollection
        ' The C06x09 amount column is dropped, along with its values.
        removeCol.Add("ToukibunAoiroKurimodoshiGaku")

        RemoveColumns(convertTable, removeCol)

        Return convertTable
    End Function

#End Region

#Region "既存項目の変更"
    ''' <summary>
    ''' 基本情報
    ''' </summary>
    ''' <param name="convertTable">更新元データテーブル</param>
    ''' <returns>convertedData 変換後のデータテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsBasicInfoFrom1To2(ByVal convertTable As DataTable) As DataTable
        ' Writes ConvertedVersion26_1 into every basic-info row; MenuConvertController compares
        ' against this stamp to skip stage 1→2 later.
        For Each convertRow As DataRow In convertTable.Rows
            '基本情報シート更新バージョン
            SetValue(convertRow, "UpdateVersion", ConvertedVersion26_1)
        Next
        Return convertTable
    End Function
    ''' <summary>
    '''b03x01
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="convertTable">更新元データテーブル</param>
    ''' <returns>convertedData 変換後のデータテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB03x01From1To2(ByVal userContext As UserContextData, ByVal convertTable As DataTable) As DataTable
        For Each convertRow As DataRow In convertTable.Rows
            ' The test depends only on the user context, so every row gets the same treatment.
            ' Worked case: a business year starting 2014-10-01 gets 16.3 written; one starting
            ' 2014-09-30 keeps its stored rate.
            If DateValue("2014/10/1") <= userContext.Komonsaki.FromJigyoNendo Then
                SetValue(convertRow, "TokiJuminZeiRate", 16.3D)
            End If
        Next
        Return convertTable
    End Function
    ''' <summary>
    '''b06x08
    ''' </summary>
    ''' <param name="convertTable">更新元データテーブル</param>
    ''' <returns>convertedData 変換後のデータテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x08From1To2(ByVal convertTable As DataTable, ByVal convertConditionData As DataSet) As DataTable
        ' Each B06x08 row gets the value from the first row of the snapshot, so the snapshot must
        ' hold at least one basic-info row; a DBNull there is copied as it is.
        For Each convertRow As DataRow In convertTable.Rows
            'KenkyuhiZoukaKoujogendogakuKbnに基本情報シートのReserveBitField1と同じ値を設定します。
            SetValue(convertRow, "KenkyuhiZoukaKoujogendogakuKbn", convertConditionData.Tables("M_HtsBasicInfo2014").Rows(0)("ReserveBitField1"))
        Next
        Return convertTable
    End Function
    ''' <summary>
    '''b06x12
    ''' </summary>
    ''' <param name="convertTable">更新元データテーブル</param>
    ''' <returns>convertedData 変換後のデータテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x12From1To2(ByVal convertTable As DataTable) As DataTable
        For Each convertRow As DataRow In convertTable.Rows
            '前期特定繰越限度超過加算額がある場合のみ，前期繰越額から差し引く
            If 0 < NullReplace.NDec(convertRow("ZenkiTokuteiKurikoshiGendoChokaKasanGaku")) Then
                ' Worked case: a carry-forward of 1000 with an added excess of 300 becomes 700; an
                ' excess of 0, negative or DBNull leaves the carry-forward unchanged.
                SetValue(convertRow, "YokukiChoka1ZenkiKurikoshi", NullReplace.NDec(convertRow("YokukiChoka1ZenkiKurikoshi")) - NullReplace.NDec(convertRow("ZenkiTokuteiKurikoshiGendoChokaKasanGaku")))
            End If
        Next
        Return convertTable
    End Function
    ''' <summary>
    '''b06x21
    ''' </summary>
    ''' <param name="convertTable">更新元データテーブル</param>
    ''' <returns>convertedData 変換後のデータテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x21From1To2(ByVal userContext As UserContextData, ByVal convertTable As DataTable) As DataTable
        ' Adds one new row no matter how many rows the table already holds. The five flags start
        ' as False; all amounts and the description stay DBNull.
        Dim convertRow As DataRow = convertTable.NewRow
        SetValue(convertRow, "JimushoID", userContext.JimushoID)
        SetValue(convertRow, "NaibuID", userContext.Komonsaki.NaibuID)
        'Bool値の初期値をFalseにする
        SetValue(convertRow, "TatemonoKochikubutsugakuKbn", False)
        SetValue(convertRow, "TokuteikikannaiTatemonoKochikubutsugakuKbn", False)
        SetValue(convertRow, "ZeigakuKojoTokuteikikanigaiKikambunKbn", False)
        SetValue(convertRow, "ZeigakuKojoTokuteiKikambunKbn", False)
        SetValue(convertRow, "TokiShotokuHojinzeigakuKbn", False)
        convertTable.Rows.Add(convertRow)

        Return convertTable
    End Function

    ''' <summary>
    ''' Sets the flag to True exactly when the amount, as read through NullReplace.NDec, is not 0.
    ''' Worked case: 250 gives True and 0 gives False.
    ''' </summary>
    Private Function ConvertHtsB06x24From1To2(ByVal convertTable As DataTable) As DataTable
        For Each convertRow As DataRow In convertTable.Rows
            SetValue(convertRow, "Dai13goKojoKanogakuTokiKbn", Not (NullReplace.NDec(convertRow("Dai13goKojoKanogakuToki")) = 0))
        Next
        Return convertTable
    End Function
#End Region

    ''' <summary>
    ''' FukkoB01 復興特別法人税額の計算に関する申告書
    ''' </summary>
    ''' <remarks></remarks>
    Private Function ConvertHtsFukkoB01From1To2(ByVal userContext As UserContextData, ByVal convertTable As DataTable) As DataTable
        Dim isFukkoHojinZeiCalcKbn As Boolean = False
        ' The cutoff is inclusive: a start date of 2014-03-31 gives True, 2014-04-01 gives False,
        ' and every row receives the same value.
        If userContext.Komonsaki.FromJigyoNendo <= DateValue("2014/03/31") Then
            isFukkoHojinZeiCalcKbn = True
        End If
        For Each convertRow As DataRow In convertTable.Rows
            SetValue(convertRow, "FukkoHojinZeiCalcKbn", isFukkoHojinZeiCalcKbn)
        Next

        Return convertTable
    End Function

#End Region

#Region "書類改正対応Ver3.0.0"

    ''' <summary>
    ''' 既存のテーブルに項目を追加する場合
    ''' </summary>
    ''' <param name="originalData">変換元のデータセット</param>
    ''' <returns>変換後のデータセット</returns>
    ''' <remarks></remarks>
    Private Function MatchTablesFrom2To3(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, ByVal originalData As DataSet, ByVal connection As SqlClient.SqlConnection, ByVal transaction As SqlClient.SqlTransaction) As DataSet
        ' Structural half of stage 2→3: it only adds columns to copied tables, and
        ' ConvertTablesFrom2To3 gives them their values. Running it twice would throw
        ' DuplicateNameException, which is why Convert2 tests for HojinzeiShinkokusho first.
        Dim convertedData As New DataSet

        For Each originalTable As DataTable In originalData.Tables
            Dim convertedTable As DataTable = Nothing

            ' The helpers below add columns to this copy in place; other tables are carried over
            ' as plain copies.
            convertedTable = originalTable.Copy

            Select Case originalTable.TableName
                Case "M_HtsY07x2014"
                    convertedTable = AddColumnHtsY07From2To3(convertedTable)
                Case "M_HtsC20x03x2014"
                    convertedTable = AddColumnHtsC20x03From2To3(convertedTable)
                Case "M_HtsNoufuListMeisai2014"
                    convertedTable = AddColumnHtsNoufuListMeisaiFrom2To3(convertedTable)
                Case "M_HtsB010Common2014"
                    convertedTable = AddColumnHtsB010CommonFrom2To3(convertedTable)
                Case "M_HtsB01x01x2014"
                    convertedTable = AddColumnHtsB01x01From2To3(convertedTable)
                Case "M_HtsB01x02x2014"
                    convertedTable = AddColumnHtsB01x02From2To3(convertedTable)
                Case "M_HtsB05x02x2014"
                    convertedTable = AddColumnHtsB05x02From2To3(convertedTable)
            End Select

            convertedData.Tables.Add(convertedTable)
        Next originalTable

        Return convertedData
    End Function

    ''' <summary>
    ''' テーブル変換
    ''' </summary>
    ''' <param name="originalData">変換元のデータセット</param>
    ''' <returns>変換後のデータセット</returns>
    ''' <remarks></remarks>
    Private Function ConvertFrom2To3(ByVal userContext As UserContextData, ByVal convertKbn As Boolean,
                                     ByVal originalData As DataSet, ByVal connection As SqlClient.SqlConnection,
                                     ByVal transaction As SqlClient.SqlTransaction) As DataSet
        ' Value half of stage 2→3: fills a new, empty DataSet from copies of originalData.
        Dim convertedData As New DataSet

        ConvertTablesFrom2To3(userContext, convertKbn, convertedData, originalData,
                              connection, transaction)

        Return convertedData
    End Function

    ''' <summary>
    ''' テーブル変換
    ''' </summary>
    ''' <param name="originalData">変換元のデータセット</param>
    ''' <param name="convertedData">変換後のデータセット</param>
    ''' <remarks></remarks>
    Private Sub ConvertTablesFrom2To3(ByVal userContext As UserContextData, ByVal convertKbn As Boolean,
                                      ByVal convertedData As DataSet, ByVal originalData As DataSet,
                                      ByVal connection As SqlClient.SqlConnection,
                                      ByVal transaction As SqlClient.SqlTransaction)

        Dim originalTable As DataTable
        Dim convertedTable As DataTable
        ' Unlike stage 1→2, there is no snapshot here; the converters below read only their own
        ' table and the user context.
        For Each originalTable In originalData.Tables
            convertedTable = Nothing

            ' The copy is converted in place by the matching helper below, or carried over
            ' unchanged when no case matches.
            convertedTable = originalTable.Copy

            '各テーブルの変換処理→変換後テーブルを取得
            Select Case originalTable.TableName
                Case "M_HtsC06x2014"
                    convertedTable = ConvertHtsC06From2To3(userContext, convertedTable)
                Case "M_HtsC06x14x2014"
                    convertedTable = ConvertHtsC06x14From2To3(userContext, convertedTable)
                Case "M_HtsY07x2014"
                    convertedTable = ConvertHtsY07From2To3(convertedTable)
                Case "M_HtsC20x03x2014"
                    convertedTable = ConvertHtsC20x03From2To3(convertedTable)
                Case "M_HtsNoufuListMeisai2014"
                    convertedTable = ConvertHtsNoufuListMeisaiFrom2To3(userContext, convertedTable)
                Case "M_HtsB010Common2014"
                    convertedTable = ConvertHtsB010CommonFrom2To3(userContext, convertedTable)
                Case "M_HtsB01x01x2014"
                    convertedTable = ConvertHtsB01x01From2To3(convertedTable)
                Case "M_HtsB01x02x2014"
                    convertedTable = ConvertHtsB01x02From2To3(convertedTable)
                Case "M_HtsB05x02x2014"
                    convertedTable = ConvertHtsB05x02From2To3(convertedTable)
                Case "M_HtsBasicInfo2014"
                    ' Stamps ConvertedVersion, which is what makes RequireConvert return False for
                    ' this set afterwards.
                    convertedTable = ConvertHtsBasicInfoFrom2To3(userContext, convertedTable)
            End Select

            'convertedDataに変換後のテーブルを追加
            convertedData.Tables.Add(convertedTable)
        Next originalTable

    End Sub

#Region "既存テーブルへ項目追加"


    ''' <summary>
    ''' Y07x
    ''' </summary>
    ''' <param name="convertTable">更新元データテーブル</param>
    ''' <returns>convertedData 変換後のデータテーブル</returns>
    ''' <remarks></remarks>
    Private Function AddColumnHtsY07From2To3(ByVal convertTable As DataTable) As DataTable
        '列の追加
        convertTable.Columns.Add("TominzeiYoteiShinkokuKbn", GetType(Boolean))

        ' The new flag gets False in ConvertHtsY07From2To3.
        Return convertTable
    End Function

    ''' <summary>
    ''' c20x03
    ''' </summary>
    ''' <param name="convertTable">更新元データテーブル</param>
    ''' <returns>convertedData 変換後のデータテーブル</returns>
    ''' <remarks></remarks>
    Private Function AddColumnHtsC20x03From2To3(ByVal convertTable As DataTable) As DataTable
        '列の追加
        convertTable.Columns.Add("YoteiShinkokuZeigakuKbn", GetType(Boolean))

        ' The new flag gets False in ConvertHtsC20x03From2To3.
        Return convertTable
    End Function

    ''' <summary>
    ''' 納付一覧表meisai
    ''' </summary>
    ''' <param name="convertTable">更新元データテーブル</param>
    ''' <returns>convertedData 変換後のデータテーブル</returns>
    ''' <remarks></remarks>
    Private Function AddColumnHtsNoufuListMeisaiFrom2To3(ByVal convertTable As DataTable) As DataTable
        ' All four flags get False in ConvertHtsNoufuListMeisaiFrom2To3, including on the rows it
        ' adds.
        convertTable.Columns.Add("YoteichukanNofuKbn", GetType(Boolean))
        convertTable.Columns.Add("ShinkokuNofuDownKbn", GetType(Boolean))
        convertTable.Columns.Add("SashihikiNofuUpKbn", GetType(Boolean))
        convertTable.Columns.Add("SashihikiNofuDownKbn", GetType(Boolean))

        Return convertTable
    End Function

    ''' <summary>
    ''' b010 共通情報 
    ''' </summary>
    ''' <param name="convertTable">更新元データテーブル</param>
    ''' <returns>convertedData 変換後のデータテーブル</returns>
    ''' <remarks></remarks>
    Private Function AddColumnHtsB010CommonFrom2To3(ByVal convertTable As DataTable) As DataTable
        ' HojinzeiShinkokusho is the column Convert2 tests to see whether this structural step has
        ' already run, so it must stay among the columns added here.
        convertTable.Columns.Add("HojinzeiShinkokusho", GetType(String))
        convertTable.Columns.Add("HojinzeiShinkokushoKbn", GetType(Boolean))
        convertTable.Columns.Add("ChihoHojinzeiShinkokusho", GetType(String))
        convertTable.Columns.Add("ChihoHojinzeiShinkokushoKbn", GetType(Boolean))
        convertTable.Columns.Add("ChihoNofushoNofushoNumber", GetType(String))
        convertTable.Columns.Add("ChihoNofushoZeimokuNumber", GetType(String))
        convertTable.Columns.Add("ChihoNofushoZeimushoName", GetType(String))
        convertTable.Columns.Add("ChihoNofushoZeimushoNameKbn", GetType(Boolean))
        convertTable.Columns.Add("ChihoNofushoZeimushoNumber", GetType(String))
        convertTable.Columns.Add("ChihoNofushoSeiriNumber", GetType(String))
        convertTable.Columns.Add("ChihoNofushoSeiriNumberKbn", GetType(Boolean))
        convertTable.Columns.Add("ChihoNofushoZeimokuName", GetType(String))
        convertTable.Columns.Add("ChihoNofushoHonzeiKingaku", GetType(Decimal))
        convertTable.Columns.Add("ChihoNofushoHonzeiKingakuKbn", GetType(Boolean))
        convertTable.Columns.Add("ChihoNofushoJukazeiKingaku", GetType(Decimal))
        convertTable.Columns.Add("ChihoNofushoKasanzeiGaitoKbn", GetType(String))
        convertTable.Columns.Add("ChihoNofushoKasanzeiZeigaku", GetType(Decimal))
        convertTable.Columns.Add("ChihoNofushoRishigaku", GetType(Decimal))
        convertTable.Columns.Add("ChihoNofushoEntaigaku", GetType(Decimal))
        convertTable.Columns.Add("ChihoNofushoGokeigaku", GetType(Decimal))
        convertTable.Columns.Add("ChihoNofushoFromNoki", GetType(Date))
        convertTable.Columns.Add("ChihoNofushoToNoki", GetType(Date))
        convertTable.Columns.Add("ChihoNofushoAddress1", GetType(String))
        convertTable.Columns.Add("ChihoNofushoAddress2", GetType(String))
        convertTable.Columns.Add("ChihoNofushoAddressKbn", GetType(Boolean))
        convertTable.Columns.Add("ChihoNofushoTel", GetType(String))
        convertTable.Columns.Add("ChihoNofushoTelKbn", GetType(Boolean))
        convertTable.Columns.Add("ChihoNofushoName", GetType(String))
        convertTable.Columns.Add("ChihoNofushoNameKbn", GetType(Boolean))
        convertTable.Columns.Add("ChihoNofushoFurigana", GetType(String))
        convertTable.Columns.Add("ChihoNofushoFuriganaKbn", GetType(Boolean))
        Return convertTable
    End Function

    ''' <summary>
    ''' b01x01
    ''' </summary>
    ''' <param name="convertTable">更新元データテーブル</param>
    ''' <returns>convertedData 変換後のデータテーブル</returns>
    ''' <remarks></remarks>
    Private Function AddColumnHtsB01x01From2To3(ByVal convertTable As DataTable) As DataTable
        ' Adds the local-tax lines and their reason columns; the two Kbn flags and the two
        ' RateJiyo rates get values in ConvertHtsB01x01From2To3, and the other columns stay
        ' DBNull.
        convertTable.Columns.Add("ShuseiShotokuGakuTenki", GetType(Decimal))
        convertTable.Columns.Add("ShuseiNofuZeiTenkiSoto", GetType(Decimal))
        convertTable.Columns.Add("ShuseiNofuZeiTenki", GetType(Decimal))
        convertTable.Columns.Add("ChihoKijunHojinZei", GetType(Decimal))
        convertTable.Columns.Add("ChihoKijunRyuhoHojinZei", GetType(Decimal))
        convertTable.Columns.Add("ChihoKazeiHojinZei", GetType(Decimal))
        convertTable.Columns.Add("ChihoChihoHojinZei", GetType(Decimal))
        convertTable.Columns.Add("ChihoRyuhoHojinZei", GetType(Decimal))
        convertTable.Columns.Add("ChihoShotokuHojinZei", GetType(Decimal))
        convertTable.Columns.Add("ChihoForeignZei", GetType(Decimal))
        convertTable.Columns.Add("ChihoKasoKeiriKojoZei", GetType(Decimal))
        convertTable.Columns.Add("ChihoSashihikiHojinZei", GetType(Decimal))
        convertTable.Columns.Add("ChihoChukanHojinZei", GetType(Decimal))
        convertTable.Columns.Add("ChihoKakuteiHojinZei", GetType(Decimal))
        convertTable.Columns.Add("ChihoKampuZeiSoto", GetType(Decimal))
        convertTable.Columns.Add("ChihoKampuZeiSotoKbn", GetType(Boolean))
        convertTable.Columns.Add("ChihoKampuZei", GetType(Decimal))
        convertTable.Columns.Add("ChihoShuseiHojinZeiTenki", GetType(Decimal))
        convertTable.Columns.Add("ChihoShuseiRyuhoHojinZeiTenki", GetType(Decimal))
        convertTable.Columns.Add("ChihoShuseiKazeiHojinZeiTenki", GetType(Decimal))
        convertTable.Columns.Add("ChihoShuseiNofuZeiTenki", GetType(Decimal))
        convertTable.Columns.Add("ChihoShuseiHojinZeiJiyo", GetType(Decimal))
        convertTable.Columns.Add("ChihoShuseiRyuhoHojinZeiJiyo", GetType(Decimal))
        convertTable.Columns.Add("ChihoShuseiKazeiHojinZeiJiyo", GetType(Decimal))
        convertTable.Columns.Add("ChihoShuseiKakuteiHojinZeiJiyo", GetType(Decimal))
        convertTable.Columns.Add("ChihoShuseiChukanKampuJiyo", GetType(Decimal))
        convertTable.Columns.Add("ChihoShuseiKampuJiyo", GetType(Decimal))
        convertTable.Columns.Add("ChihoShuseiNofuZeiJiyo", GetType(Decimal))
        convertTable.Columns.Add("ChihoShuseiNofuZeiJiyoKbn", GetType(Boolean))

        convertTable.Columns.Add("ChihoShotokuHojinZeiJiyo", GetType(Decimal))
        convertTable.Columns.Add("ChihoRyuhoHojinZeiJiyo", GetType(Decimal))
        convertTable.Columns.Add("ChihoShotokuHojinRateJiyo", GetType(Decimal))
        convertTable.Columns.Add("ChihoShotokuHojinSotogakuJiyo", GetType(Decimal))
        convertTable.Columns.Add("ChihoRyuhoHojinRateJiyo", GetType(Decimal))
        convertTable.Columns.Add("ChihoRyuhoHojinSotogakuJiyo", GetType(Decimal))

        Return convertTable
    End Function

    ''' <summary>
    ''' b01x02
    ''' </summary>
    ''' <param name="convertTable">更新元データテーブル</param>
    ''' <returns>convertedData 変換後のデータテーブル</returns>
    ''' <remarks></remarks>
    Private Function AddColumnHtsB01x02From2To3(ByVal convertTable As DataTable) As DataTable

        ' A smaller set of the same kind of local-tax columns as B01x01; ConvertHtsB01x02From2To3
        ' fills two flags and one rate.
        convertTable.Columns.Add("ShuseiShotokuGakuTenki", GetType(Decimal))
        convertTable.Columns.Add("ShuseiNofuZeiTenkiSoto", GetType(Decimal))
        convertTable.Columns.Add("ShuseiNofuZeiTenki", GetType(Decimal))
        convertTable.Columns.Add("ChihoKazeiHojinZei", GetType(Decimal))
        convertTable.Columns.Add("ChihoShotokuHojinZei", GetType(Decimal))
        convertTable.Columns.Add("ChihoForeignZei", GetType(Decimal))
        convertTable.Columns.Add("ChihoKasoKeiriKojoZei", GetType(Decimal))
        convertTable.Columns.Add("ChihoSashihikiHojinZei", GetType(Decimal))
        convertTable.Columns.Add("ChihoKampuZeiSoto", GetType(Decimal))
        convertTable.Columns.Add("ChihoKampuZeiSotoKbn", GetType(Boolean))
        convertTable.Columns.Add("ChihoKampuZei", GetType(Decimal))
        convertTable.Columns.Add("ChihoShuseiKazeiHojinZeiTenki", GetType(Decimal))
        convertTable.Columns.Add("ChihoShuseiNofuZeiTenki", GetType(Decimal))
        convertTable.Columns.Add("ChihoShuseiKazeiHojinZeiJiyo", GetType(Decimal))
        convertTable.Columns.Add("ChihoShuseiKakuteiHojinZeiJiyo", GetType(Decimal))
        convertTable.Columns.Add("ChihoShuseiKampuZeiJiyo", GetType(Decimal))
        convertTable.Columns.Add("ChihoShuseiNofuZei", GetType(Decimal))
        convertTable.Columns.Add("ChihoShuseiNofuZeiKbn", GetType(Boolean))

        convertTable.Columns.Add("ChihoKazeiHojinZeiJiyo", GetType(Decimal))
        convertTable.Columns.Add("ChihoKazeiHojinZeiRateJiyo", GetType(Decimal))
        convertTable.Columns.Add("ChihoKazeiHojinZeiSotogakuJiyo", GetType(Decimal))

        Return convertTable
    End Function

    ''' <summary>
    ''' b05x02 受取配当等益金不算入計算書 
    ''' </summary>
    ''' <param name="convertTable">更新元データテーブル</param>
    ''' <returns>convertedData 変換後のデータテーブル</returns>
    ''' <remarks></remarks>
    Private Function AddColumnHtsB05x02From2To3(ByVal convertTable As DataTable) As DataTable
        ' The new flag gets False in ConvertHtsB05x02From2To3.
        convertTable.Columns.Add("HojinChukanToukiHasseiZeiKbn", GetType(Boolean))

        Return convertTable
    End Function
#End Region

#Region "既存項目の変更"

    ''' <summary>
    ''' c06
    ''' </summary>
    ''' <param name="convertTable">更新元データテーブル</param>
    ''' <returns>convertedData 変換後のデータテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06From2To3(ByVal userContext As UserContextData, ByVal convertTable As DataTable) As DataTable
        ' Rates are rewritten only for business years starting on or after 2014-10-01, and only
        ' when the stored value exactly equals one of the two old values. Worked case: 81 becomes
        ' 43.2 and 148 becomes 67.4, while 100 is unchanged. Neither new value is a source value,
        ' so running this again leaves converted rows as they are.
        For Each convertRow As DataRow In convertTable.Rows
            Dim nowJigyoNendo As Date = userContext.Komonsaki.FromJigyoNendo
            If DateValue("2014/10/1") <= nowJigyoNendo Then
                ' Decimal equality ignores scale, so a stored 81.0 also matches 81.
                Dim row06Zeiritsu As Decimal = NullReplace.NDec(convertRow("ShotokuwariZeiritsu"))
                If row06Zeiritsu = 81 Then
                    '新税率に更新
                    SetValue(convertRow, "ShotokuwariZeiritsu", 43.2D)
                ElseIf row06Zeiritsu = 148 Then
                    SetValue(convertRow, "ShotokuwariZeiritsu", 67.4D)
                End If
            End If
        Next
        Return convertTable
    End Function


    ''' <summary>
    ''' c06x14 税率の更新
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="convertTable">更新元データテーブル</param>
    ''' <returns>convertedData 変換後のデータテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06x14From2To3(ByVal userContext As UserContextData, ByVal convertTable As DataTable) As DataTable
        ' Same date gate as C06, applied to four rate columns, each with its own table of exact
        ' old-to-new values; values not listed are left as they are.
        For Each convertRow As DataRow In convertTable.Rows
            Dim nowJigyoNendo As Date = userContext.Komonsaki.FromJigyoNendo
            If DateValue("2014/10/1") <= nowJigyoNendo Then

                ' 2.7 becomes 3.4 and 1.5 becomes 2.2; 2.70 also matches, because Decimal
                ' comparison ignores trailing zeros.
                Dim Nen400ikaZeiritsu As Decimal = NullReplace.NDec(convertRow("Nen400ikaZeiritsu"))
                'Nen400ikaZeiritsu
                If Nen400ikaZeiritsu = 2.7D Then
                    SetValue(convertRow, "Nen400ikaZeiritsu", 3.4D)
                ElseIf Nen400ikaZeiritsu = 1.5D Then
                    SetValue(convertRow, "Nen400ikaZeiritsu", 2.2D)
                End If


                ' Three mappings: 4 to 5.1, 3.6 to 4.6 and 2.2 to 3.2. None of the results is
                ' itself a source value, so a repeated run changes nothing.
                Dim Nen800ikaZeiritsu As Decimal = NullReplace.NDec(convertRow("Nen800ikaZeiritsu"))
                'Nen800ikaZeiritsu
                If Nen800ikaZeiritsu = 4 Then
                    SetValue(convertRow, "Nen800ikaZeiritsu", 5.1D)
                ElseIf Nen800ikaZeiritsu = 3.6D Then
                    SetValue(convertRow, "Nen800ikaZeiritsu", 4.6D)
                ElseIf Nen800ikaZeiritsu = 2.2D Then
                    SetValue(convertRow, "Nen800ikaZeiritsu", 3.2D)
                End If
                'Nen800ChoZeiritsu
                Dim Nen800ChoZeiritsu As Decimal = NullReplace.NDec(convertRow("Nen800ChoZeiritsu"))

                ' Two mappings: 5.3 to 6.7 and 2.9 to 4.3.
                If Nen800ChoZeiritsu = 5.3D Then
                    SetValue(convertRow, "Nen800ChoZeiritsu", 6.7D)
                ElseIf Nen800ChoZeiritsu = 2.9D Then
                    SetValue(convertRow, "Nen800ChoZeiritsu", 4.3D)
                End If
                'KeigenZeiritsu
                Dim KeigenZeiritsu As Decimal = NullReplace.NDec(convertRow("KeigenZeiritsu"))
                ' Three mappings, sharing 5.3 and 2.9 with Nen800ChoZeiritsu, plus 3.6 to 4.6.
                If KeigenZeiritsu = 5.3D Then
                    SetValue(convertRow, "KeigenZeiritsu", 6.7D)
                ElseIf KeigenZeiritsu = 3.6D Then
                    SetValue(convertRow, "KeigenZeiritsu", 4.6D)
                ElseIf KeigenZeiritsu = 2.9D Then
                    SetValue(convertRow, "KeigenZeiritsu", 4.3D)
                End If
            End If
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' Y07x
    ''' </summary>
    ''' <param name="convertTable">更新元データテーブル</param>
    ''' <returns>convertedData 変換後のデータテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsY07From2To3(ByVal convertTable As DataTable) As DataTable
        ' The flag is reset to False on every row before the rate check, so it is set even when
        ' the rate is left alone.
        For Each convertRow As DataRow In convertTable.Rows
            '初期値の設定
            SetValue(convertRow, "TominzeiYoteiShinkokuKbn", False)
            ' Unlike C06, the date gate uses the row's own ZennendoFrom rather than the user
            ' context, and rows with a DBNull date keep their rate.
            If Not IsDBNull(convertRow("ZennendoFrom")) Then
                Dim nowJigyoNendo As Date = CDate(convertRow("ZennendoFrom"))
                ' Same rule as ConvertHtsC06From2To3: on or after 2014-10-01, 81 becomes 43.2 and
                ' 148 becomes 67.4.
                If DateValue("2014/10/1") <= nowJigyoNendo Then
                    Dim row06Zeiritsu As Decimal = NullReplace.NDec(convertRow("ShotokuwariZeiritsu"))
                    If row06Zeiritsu = 81 Then
                        '新税率に更新
                        SetValue(convertRow, "ShotokuwariZeiritsu", 43.2D)
                    ElseIf row06Zeiritsu = 148 Then
                        SetValue(convertRow, "ShotokuwariZeiritsu", 67.4D)
                    End If
                End If
            End If
        Next
        Return convertTable
    End Function

    ''' <summary>
    ''' ConvertHtsC20x03From2To3
    ''' </summary>
    ''' <param name="convertTable">更新元データテーブル</param>
    ''' <returns>convertedData 変換後のデータテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC20x03From2To3(ByVal convertTable As DataTable) As DataTable
        ' The only change to this table is the new flag, set to False in every row.
        For Each convertRow As DataRow In convertTable.Rows
            '初期値の設定
            SetValue(convertRow, "YoteiShinkokuZeigakuKbn", False)
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' ConvertHtsNoufuListMeisaiFrom2To3
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="convertTable">更新元データテーブル</param>
    ''' <returns>convertedData 変換後のデータテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsNoufuListMeisaiFrom2To3(ByVal userContext As UserContextData, ByVal convertTable As DataTable) As DataTable
        'MeisaiIDが19,20,21の新規レコードの追加
        Dim addDr As DataRow
        ' The three new rows are added before the flag loop below, so that loop also sets their
        ' four new flags to False. MeisaiID is handed to SetValue as a string.
        For Each Id As String In {"19", "20", "21"}
            addDr = convertTable.NewRow
            SetValue(addDr, "JimushoID", userContext.JimushoID)
            SetValue(addDr, "NaibuID", userContext.Komonsaki.NaibuID)
            SetValue(addDr, "MeisaiID", Id)
            ' The new rows also need the flag that ConvertHtsNoufuList's detail step set on the
            ' older rows.
            SetValue(addDr, "RaikiyoteiNofuKbn", False)
            convertTable.Rows.Add(addDr)
        Next Id
        ' Runs over the old and the new rows alike, setting all four flags that
        ' MatchTablesFrom2To3 added.
        For Each row As DataRow In convertTable.Rows
            SetValue(row, "YoteichukanNofuKbn", False)
            SetValue(row, "ShinkokuNofuDownKbn", False)
            SetValue(row, "SashihikiNofuUpKbn", False)
            SetValue(row, "SashihikiNofuDownKbn", False)
        Next

        Return convertTable
    End Function


    ''' <summary>
    ''' b010 共通情報 
    ''' </summary>
    ''' <param name="convertTable">更新元データテーブル</param>
    ''' <returns>convertedData 変換後のデータテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB010CommonFrom2To3(ByVal userContext As UserContextData, ByVal convertTable As DataTable) As DataTable

        ' Fills fixed defaults for the new payment-slip fields in every row. Amounts, names,
        ' addresses and the telephone number stay DBNull.
        For Each convertRow As DataRow In convertTable.Rows
            '初期値の設定
            SetValue(convertRow, "HojinzeiShinkokushoKbn", False)
            SetValue(convertRow, "ChihoHojinzeiShinkokushoKbn", False)
            ' Fixed code strings are written into every row as they stand.
            SetValue(convertRow, "ChihoNofushoNofushoNumber", "32619")
            SetValue(convertRow, "ChihoNofushoZeimokuNumber", "040")
            SetValue(convertRow, "ChihoNofushoZeimushoNameKbn", False)
            SetValue(convertRow, "ChihoNofushoSeiriNumberKbn", False)
            SetValue(convertRow, "ChihoNofushoZeimokuName", "地方法人")
            SetValue(convertRow, "ChihoNofushoHonzeiKingakuKbn", False)
            SetValue(convertRow, "ChihoNofushoKasanzeiGaitoKbn", "0")
            ' The payment period defaults to the business year held in the user context, from its
            ' start to its end date.
            SetValue(convertRow, "ChihoNofushoFromNoki", userContext.Komonsaki.FromJigyoNendo)
            SetValue(convertRow, "ChihoNofushoToNoki", userContext.Komonsaki.ToJigyoNendo)

            SetValue(convertRow, "ChihoNofushoAddressKbn", False)
            SetValue(convertRow, "ChihoNofushoTelKbn", False)
            SetValue(convertRow, "ChihoNofushoNameKbn", False)
            SetValue(convertRow, "ChihoNofushoFuriganaKbn", False)

        Next
        Return convertTable
    End Function

    ''' <summary>
    ''' b01x01
    ''' </summary>
    ''' <param name="convertTable">更新元データテーブル</param>
    ''' <returns>convertedData 変換後のデータテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB01x01From2To3(ByVal convertTable As DataTable) As DataTable

        ' Only two flags and two rate columns are set; the two rate columns get the literal 4.4,
        ' and every other new amount stays DBNull.
        For Each convertRow As DataRow In convertTable.Rows
            SetValue(convertRow, "ChihoKampuZeiSotoKbn", False)
            SetValue(convertRow, "ChihoShuseiNofuZeiJiyoKbn", False)
            SetValue(convertRow, "ChihoShotokuHojinRateJiyo", 4.4D)  ' 追加により初期値に
            SetValue(convertRow, "ChihoRyuhoHojinRateJiyo", 4.4D)  '追加により初期値に
        Next
        Return convertTable
    End Function

    ''' <summary>
    ''' b01x02
    ''' </summary>
    ''' <param name="convertTable">更新元データテーブル</param>
    ''' <returns>convertedData 変換後のデータテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB01x02From2To3(ByVal convertTable As DataTable) As DataTable

        ' Same pattern as B01x01: two flags False and one rate column set to 4.4.
        For Each convertRow As DataRow In convertTable.Rows
            SetValue(convertRow, "ChihoKampuZeiSotoKbn", False)
            SetValue(convertRow, "ChihoShuseiNofuZeiKbn", False)
            SetValue(convertRow, "ChihoKazeiHojinZeiRateJiyo", 4.4D)  ' 追加により初期値に
        Next
        Return convertTable
    End Function

    ''' <summary>
    ''' b05x02 受取配当等益金不算入計算書
    ''' </summary>
    ''' <param name="convertTable">更新元データテーブル</param>
    ''' <returns>convertedData 変換後のデータテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB05x02From2To3(ByVal convertTable As DataTable) As DataTable

        ' Sets the single flag that AddColumnHtsB05x02From2To3 added.
        For Each convertRow As DataRow In convertTable.Rows
            '初期値の設定
            SetValue(convertRow, "HojinChukanToukiHasseiZeiKbn", False)
        Next
        Return convertTable
    End Function

    ''' <summary>
    ''' 基本情報
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="convertTable">更新元データテーブル</param>
    ''' <returns>convertedData 変換後のデータテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsBasicInfoFrom2To3(ByVal userContext As UserContextData, ByVal convertTable As DataTable) As DataTable
        ' Writes ConvertedVersion into every row, then chooses the form-selection flag from the
        ' business-year start date.
        For Each convertRow As DataRow In convertTable.Rows
            '基本情報シート更新バージョン
            SetValue(convertRow, "UpdateVersion", ConvertedVersion)
            '【法人】別表の様式の選択：事業年度開始日により初期値を設定
            Dim nowFromJigyoNendo As Date = userContext.Komonsaki.FromJigyoNendo
            ' Inclusive cutoff: a year starting 2014-10-01 gets True, one starting 2014-09-30 gets
            ' False. The value depends only on the user context, so all rows match.
            If DateValue("2014/10/1") <= nowFromJigyoNendo Then
                SetValue(convertRow, "HojinYoshikiSelectKbn", True)
            Else
                SetValue(convertRow, "HojinYoshikiSelectKbn", False)
            End If
        Next
        Return convertTable
    End Function

#End Region

    ''' <summary>
    ''' 変換フラグ更新
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="convertedData">変換結果を格納するデータセット</param>
    ''' <remarks></remarks>
    Private Sub UpdateConvertFlg(ByVal userContext As UserContextData, ByVal convertKbn As Boolean,
                                 ByVal convertedData As DataSet, ByVal connection As SqlClient.SqlConnection,
                                 ByVal transaction As SqlClient.SqlTransaction)
        ' Changes convertedData in place and returns nothing; the caller keeps using the same set.
        Dim dr As DataRow
        ' Every basic-info row is marked as converted. M_HtsBasicInfo2014 must exist in
        ' convertedData, or Tables(name) returns Nothing and .Rows throws.
        For Each dr In convertedData.Tables("M_HtsBasicInfo2014").Rows
            SetValue(dr, "ConvertFlg", True)
        Next
    End Sub

#End Region

End Class

' Converts an HTS data set from its 2021 table layout to the 2022 layout. MenuConvertController
' checks the revision and the stored update version, and when conversion is needed it runs
' ConvertFrom1To2 and then UpdateConvertFlg. Convert2 first decides whether the table structure
' must be redefined, then always runs ConvertFrom1To2. The overrides ConvertTables, AddTables and
' RemoveTables each work on a target data set: ConvertTables rebuilds every 2021 table through a
' per-table converter and RenameTableName, AddTables appends the new 2022 tables, and RemoveTables
' drops the names in m_deleteTableNameList20220601. Every per-table converter works on a Copy of
' its input, adds columns, fills rows and drops obsolete columns, so the incoming data set's
' tables are left as they were.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports System.Data.SqlClient

''' <summary>
''' 2022年対応ロジック
''' </summary>
''' <remarks></remarks>
Partial Public Class HtsConvert2022Logic
    Inherits HtsConvertBase

#Region "定数定義"

    ''' <summary>
    ''' 変換後のバージョン
    ''' </summary>
    ''' <remarks></remarks>
    Private Const ConvertedVersion As String = "20220901"

    ''' <summary>
    ''' Revisionの番号
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Revision As String = "34.1.0"

#End Region

#Region "削除対象テーブル/カラム名を定数化"

    ''' <summary>
    ''' 削除するテーブル名一覧
    ''' </summary>
    ''' <remarks></remarks>
    Private ReadOnly m_deleteTableNameList20220601 As String() = {"M_HtsB06x22Meisai2021", "M_HtsB06x24x2021", "M_HtsKeizokuKoyoshaCalc2021", "M_HtsB06x25x2021",
                                                                  "M_HtsWB06x21x2021", "M_HtsWB13x01x2021", "M_HtsWB13x02x2021", "M_HtsWB13x04x2021",
                                                                  "M_HtsWB13x05x2021", "M_HtsWB16x09x2021", "M_HtsWB16x09Atox2021"}
    ''' <summary>
    ''' Holds a single table name; it sits apart from the 20220601 list, which is the only list
    ''' RemoveTables walks.
    ''' </summary>
    Private ReadOnly m_deleteTableNameList20220901 As String() = {"M_HtsC06x05x06x02x2022"}

#End Region

#Region "リネーム対象テーブルを定数化"

    ''' <summary>
    ''' Maps each 2021 table name to its 2022 name, and the numbering does not shift evenly:
    ''' B06x12x2021 becomes B06x14x2022 while B06x14x2021 becomes B06x18x2022. ConvertTables selects
    ''' converters by the 2021 key, but the converter is named after the 2022 value, for example
    ''' M_HtsB06x08x2021 → ConvertHtsB06x09. The From initializer calls Add, so a repeated key would
    ''' throw when the instance is constructed.
    ''' </summary>
    Private ReadOnly m_renameTableList20220601 As New Dictionary(Of String, String) From {
        {"M_HtsB06x08x2021", "M_HtsB06x09x2022"},
        {"M_HtsB06x09x2021", "M_HtsB06x10x2022"},
        {"M_HtsB06x10x2021", "M_HtsB06x11x2022"},
        {"M_HtsB06x10xUriageMeisai2021", "M_HtsB06x11xUriageMeisai2022"},
        {"M_HtsB06x10xShikenMeisai2021", "M_HtsB06x11xShikenMeisai2022"},
        {"M_HtsB06x11x2021", "M_HtsB06x12x2022"},
        {"M_HtsB06x12x2021", "M_HtsB06x14x2022"},
        {"M_HtsB06x12Meisai2x2021", "M_HtsB06x14Meisai2x2022"},
        {"M_HtsB06x14x2021", "M_HtsB06x18x2022"},
        {"M_HtsB06x14Meisai2021", "M_HtsB06x18Meisai2022"},
        {"M_HtsB06x22x2021", "M_HtsB06x26x2022"},
        {"M_HtsB06x23x2021", "M_HtsB06x27x2022"},
        {"M_HtsB06x23Meisai2021", "M_HtsB06x27Meisai2022"},
        {"M_HtsB06x27x2021", "M_HtsB06x28x2022"},
        {"M_HtsB06x28x2021", "M_HtsB06x29x2022"},
        {"M_HtsB14x05x2021", "M_HtsB14x06x2022"},
        {"M_HtsB14x05Meisai2021", "M_HtsB14x06Meisai2022"},
        {"M_HtsB14x08x2021", "M_HtsB14x09x2022"},
        {"M_HtsB07x02x2021", "M_HtsB07x03x2022"},
        {"M_HtsB07x02Meisai2021", "M_HtsB07x03Meisai2022"},
        {"M_HtsB07x03x2021", "M_HtsB07x04x2022"},
        {"M_HtsB07x03Meisai2021", "M_HtsB07x04Meisai2022"},
        {"M_HtsC06x02x03x2021", "M_HtsC06x02x05x2022"},
        {"M_HtsC06x02x03Meisai2021", "M_HtsC06x02x05Meisai2022"}
    }

#End Region

#Region "テーブルカラム追加のロジックを実装したマッピング"

    ''' <summary>
    ''' Each of these maps has column names as keys and .NET type names in "System.X" string form as
    ''' values, rather than Type objects.
    ''' </summary>
    Private m_addCoumunListBasicInfo As New Dictionary(Of String, String) From {
        {"AutoCreateZeiritsuHenkoFlg", "System.Boolean"}
    }
    Private m_addCoumunListB06x07 As New Dictionary(Of String, String) From {
        {"KeizokuKoyoZokaRateKbn", "System.Boolean"}
    }
    Private m_addCoumunListC06 As New Dictionary(Of String, String) From {
        {"ChohyoSakuseiAutoHandanKbn", "System.String"}
    }
    Private m_addCoumunListSaigaiKampuSeikyu As New Dictionary(Of String, String) From {
        {"SaigaiDate", "System.DateTime"},
        {"SaigaiShosai", "System.String"}
    }

#End Region

#Region "バージョン設定"

    ''' <summary>
    ''' 2021年度バージョン(現在のバージョン)
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Overrides ReadOnly Property CurrentVersion() As Integer
        Get
            ' This year is also passed as the version argument when ConvertTables has to bring
            ' older data up to the 2021 layout first.
            Return 2021
        End Get
    End Property

    ''' <summary>
    ''' 2022年度(次のバージョン)
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Overrides ReadOnly Property NextVersion() As Integer
        Get
            ' Paired with CurrentVersion, this gives the year this class converts into, one above
            ' the 2021 source.
            Return 2022
        End Get
    End Property

#End Region

#Region "コントローラーメソッド"

    ''' <summary>
    ''' コントローラ開始メソッド
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="convertKbn">True:変換する False:変換しない</param>
    ''' <param name="originalData"></param>
    ''' <param name="updateVersion"></param>
    ''' <param name="connection"></param>
    ''' <param name="transaction"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function MenuConvertController(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, ByVal originalData As DataSet, ByVal updateVersion As String, ByVal connection As SqlConnection, ByVal transaction As SqlTransaction) As DataSet
        ' updateFlg becomes True only on the path that actually converts, so UpdateConvertFlg
        ' never runs for data that is returned unchanged.
        Dim updateFlg As Boolean = False
        Dim convertedDo As DataSet = Nothing

        '該当Revision値の判定
        If IsRevisionCheck(userContext, Revision) Then

            '対象年度のバージョンと一致しない場合
            If RequireConvert(updateVersion) Then

                ' Runs only when the revision check passes and the stored version differs from
                ' ConvertedVersion. For example, updateVersion "20220601" leads here, while
                ' "20220901" falls to the Else branch.
                convertedDo = ConvertFrom1To2(userContext, originalData)
                updateFlg = True

            Else
                ' On both non-converting paths, the caller gets back the same DataSet instance it
                ' passed in, not a copy.
                convertedDo = originalData
            End If
        Else
            convertedDo = originalData
        End If

        '変換処理がある場合
        If updateFlg Then
            ' convertKbn is used only here, after conversion, and is passed through to the flag
            ' update together with the converted set.
            UpdateConvertFlg(userContext, convertKbn, convertedDo)
        End If

        ' Returns either the converted set or originalData itself, depending on which branch ran
        ' above.
        Return convertedDo

    End Function

    ''' <summary>
    ''' バージョンチェック
    ''' </summary>
    ''' <param name="updateVersion"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function RequireConvert(ByVal updateVersion As String) As Boolean
        ' The check is exact string equality, not an ordering. Any value other than "20220901",
        ' whether earlier or later, counts as needing conversion. A Nothing updateVersion throws
        ' here, because Equals is called on it.
        Return (Not updateVersion.Equals(ConvertedVersion))
    End Function

#End Region

#Region "コンバートメソッド定義"

    ''' <summary>
    ''' テーブル数やテーブル名が変わっている場合の再定義部
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="originalData"></param>
    ''' <param name="convertKbn"></param>
    ''' <param name="connection"></param>
    ''' <param name="transaction"></param>
    ''' <param name="oldVerUpdateFlg"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function Convert2(ByVal userContext As UserContextData, ByVal originalData As DataSet, ByVal convertKbn As Boolean, _
                                          ByVal connection As SqlConnection, ByVal transaction As SqlTransaction, ByVal oldVerUpdateFlg As Boolean) As DataSet

        ' The structure is redefined only when the data is not already in 2022 form. The value
        ' conversion below runs in both cases.
        Dim convertedDo As DataSet = Nothing

        '前年度までにテーブルが作られていた場合で、今年度準拠のテーブルになっている場合
        If oldVerUpdateFlg AndAlso originalData.Tables.Contains("M_HtsB06x31x2022") Then

            ' The presence of M_HtsB06x31x2022 is the marker that an older conversion already
            ' produced the 2022 table layout. That marker counts only when oldVerUpdateFlg is also
            ' set.
            convertedDo = originalData

        Else   '今年度より前のバージョンの場合
            ' Every other case, including oldVerUpdateFlg being False, goes through the structural
            ' redefinition before the value conversion.
            convertedDo = ReDefineTableFrom1To2(originalData)
        End If

        '前年度までに変換済みだった場合でも対象のコンバートは実行する
        convertedDo = ConvertFrom1To2(userContext, convertedDo)

        ' The result has always passed through ConvertFrom1To2 once in this method, whichever
        ' branch chose the input.
        Return convertedDo

    End Function

    ''' <summary>
    ''' 対象年度の変換ロジック実装
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="convertKbn">True:変換する False:変換しない</param>
    ''' <param name="convertedData"></param>
    ''' <param name="originalData"></param>
    ''' <param name="connection"></param>
    ''' <param name="transaction"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub ConvertTables(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, ByVal convertedData As DataSet, _
                                          ByVal originalData As DataSet, ByVal connection As SqlConnection, ByVal transaction As SqlTransaction)

        '2021定義テーブル生成
        '各テーブルのUpdateVersionのタイミング事故等に備えて、2021のデータを作っておいてから処理を分岐する
        Dim stUpdateVersion As String = NStr(originalData.Tables("M_HtsBasicInfo2021").Rows(0).Item("UpdateVersion"))

        ' Row 0 of M_HtsBasicInfo2021 must exist, or reading it throws. Only an exact "20210901"
        ' skips the 2021 pre-conversion.
        If Not stUpdateVersion.Equals("20210901") Then
            ' A separate 2021 converter brings data that is not yet in the 2021 layout up to it,
            ' so the per-table cases below can assume 2021 columns.
            Dim converter2021 As New HtsConvert2021Logic()
            ' The ByVal parameter is reassigned, so the loop below reads the 2021-converted set
            ' while the caller's reference is left unchanged.
            originalData = converter2021.Convert(userContext, originalData, convertKbn, _
                                                 connection, transaction, Me.CurrentVersion)
        End If

        'ラウンド用変数
        Dim convertedTable As DataTable = Nothing

        ' This iterates originalData and adds only to convertedData. The two collections must be
        ' distinct sets, or the loop would modify the collection it is enumerating.
        For Each originalTable As DataTable In originalData.Tables

            ' The variable is reset on each pass, so a table can never inherit the previous
            ' table's result.
            convertedTable = Nothing

            ' Matching is by exact 2021 table name. A table with any other name, including one
            ' already renamed, falls to Case Else.
            Select Case originalTable.TableName
                Case "M_HtsBasicInfo2021"
                    convertedTable = Me.ConvertHtsBasicInfo(userContext, originalTable)
                Case "M_HtsB010Common2021"
                    convertedTable = Me.ConvertHtsB010Common(userContext, originalTable)
                Case "M_HtsB01x2021"
                    convertedTable = Me.ConvertHtsB01(userContext, originalTable)
                Case "M_HtsB03x01x2021"
                    convertedTable = Me.ConvertHtsB03x01(userContext, originalTable)
                Case "M_HtsB04x2021"
                    convertedTable = Me.ConvertHtsB04(userContext, originalTable)
                Case "M_HtsB06x02x2021"
                    convertedTable = Me.ConvertHtsB06x02(userContext, originalTable)
                Case "M_HtsTokubetsuKojoMeisai2021"
                    convertedTable = Me.ConvertHtsTokubetsuKojoMeisai(userContext, originalTable)
                Case "M_HtsB06x07x2021"
                    convertedTable = Me.ConvertHtsB06x07(userContext, originalTable)
                Case "M_HtsB06x08x2021"
                    ' The 2021 B06x08 table is handled by the converter named for its 2022
                    ' successor B06x09, matching the rename map entry.
                    convertedTable = Me.ConvertHtsB06x09(userContext, originalTable)
                Case "M_HtsB06x22x2021"
                    ' In the same way, B06x22x2021 maps to B06x26x2022 in
                    ' m_renameTableList20220601, so the converter carries the 2022 number.
                    convertedTable = Me.ConvertHtsB06x26(userContext, originalTable)
                Case "M_HtsB08x01x2021"
                    convertedTable = Me.ConvertHtsB08x01(userContext, originalTable)
                Case "M_HtsB08x01KankeiMeisai2021"
                    convertedTable = Me.ConvertHtsB08x01KankeiMeisai(userContext, originalTable)
                Case "M_HtsB08x01OtherMeisai2021"
                    convertedTable = Me.ConvertHtsB08x01OtherMeisai(userContext, originalTable)
                Case "M_HtsB16x01x2021"
                    convertedTable = Me.ConvertHtsB16x01(userContext, originalTable)
                Case "M_HtsB16x01Meisai2021"
                    convertedTable = Me.ConvertHtsB16x01Meisai(userContext, originalTable)
                Case "M_HtsB16x02x2021"
                    convertedTable = Me.ConvertHtsB16x02(userContext, originalTable)
                Case "M_HtsB16x02Meisai2021"
                    convertedTable = Me.ConvertHtsB16x02Meisai(userContext, originalTable)
                Case "M_HtsB16x04x2021"
                    convertedTable = Me.ConvertHtsB16x04(userContext, originalTable)
                Case "M_HtsB16x04Meisai2021"
                    convertedTable = Me.ConvertHtsB16x04Meisai(userContext, originalTable)
                Case "M_HtsC06x05x2021"
                    convertedTable = Me.ConvertHtsC06x05(userContext, originalTable)
                Case "M_HtsC06x09x2021"
                    convertedTable = Me.ConvertHtsC06x09(userContext, originalTable)
                Case "M_HtsC06x09Meisai2021"
                    convertedTable = Me.ConvertHtsC06x09Meisai(userContext, originalTable)
                Case "M_HtsC06x11x2021"
                    convertedTable = Me.ConvertHtsC06x11(userContext, originalTable)
                Case "M_HtsC06x11Meisai2021"
                    convertedTable = Me.ConvertHtsC06x11Meisai(userContext, originalTable)

                Case "M_HtsC07x02x2021"
                    convertedTable = Me.ConvertHtsC07x02(userContext, originalTable)
                Case "M_HtsC10x2021"
                    convertedTable = Me.ConvertHtsC10(userContext, originalTable)
                Case "M_HtsC10xSeizo2021"
                    convertedTable = Me.ConvertHtsC10xSeizo(userContext, originalTable)
                Case "M_HtsC10xHiSeizo2021"
                    convertedTable = Me.ConvertHtsC10xHiSeizo(userContext, originalTable)

                Case "M_HtsWordProcessorOutputInfo2021"
                    convertedTable = Me.ConvertHtsWordProcessorOutputInfo(userContext, originalTable)

                Case Else
                    ' Copy gives a table that belongs to no DataSet. Adding originalTable itself
                    ' to convertedData would throw, because a DataTable can belong to only one
                    ' DataSet.
                    convertedTable = originalTable.Copy()
            End Select

            ' Renaming happens after conversion for every table, so the per-table converters above
            ' always see and return 2021 names.
            Dim table2022 As DataTable = Me.RenameTableName(convertedTable)

            ' Tables.Add throws if convertedData already holds a table of the same name, so the
            ' target set must not already contain the renamed tables.
            convertedData.Tables.Add(table2022)
        Next

    End Sub

    ''' <summary>
    ''' テーブルの追加実装メソッド
    ''' </summary>
    ''' <param name="userContext">利用者コンテキスト</param>
    ''' <param name="convertKbn">True:変換する False:変換しない</param>
    ''' <param name="convertedData">追加するテーブルを保持するデータセット</param>
    ''' <param name="connection"></param>
    ''' <param name="transaction"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub AddTables(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, ByVal convertedData As DataSet, _
                                       ByVal connection As SqlConnection, ByVal transaction As SqlTransaction)

        ''********************************************************************************************************************
        ''　　　　　　　　　　　　　　　　　　　　　　　　　　２０２２年度追加テーブル
        ''********************************************************************************************************************
        convertedData.Tables.Add(Me.ConvertHtsB08x01f01(userContext, convertedData))
        ' Calls that receive convertedData see the tables already present in it, including any
        ' added by the earlier lines of this method. Moving a call changes what it can read.
        convertedData.Tables.Add(Me.ConvertHtsC06Sono2(userContext, convertedData))
        ' These three builders take only the user context, so their tables do not depend on
        ' existing data in the set.
        convertedData.Tables.Add(Me.ConvertHtsC06x06(userContext))
        convertedData.Tables.Add(Me.ConvertHtsC06x06ShunyuMeisai(userContext))
        convertedData.Tables.Add(Me.ConvertHtsC06x06KojoMeisai(userContext))
        ' The two YoteiDofuken builders also read convertedData. They run after C06Sono2 and
        ' C06x06 and its detail tables have been added, so those tables are already in the set
        ' when they run.
        convertedData.Tables.Add(Me.ConvertHtsYoteiDofukenSono2(userContext, convertedData))
        convertedData.Tables.Add(Me.ConvertHtsYoteiDofukenSono2Jiyo(userContext, convertedData))

        '隣接する複数年度にあるテーブルに対する下方コンバート
        convertedData.Tables.Add(Me.ConvertHtsWB06x25(userContext))

        ' Each returned table must carry a name not yet in convertedData, or Tables.Add throws a
        ' duplicate name error.
        convertedData.Tables.Add(Me.ConvertHtsWB13x01(userContext))
        convertedData.Tables.Add(Me.ConvertHtsWB13x02(userContext))
        convertedData.Tables.Add(Me.ConvertHtsWB13x04(userContext))
        convertedData.Tables.Add(Me.ConvertHtsWB13x05(userContext))
        ' Only these user-context-based tables are added for the WB series, while the 2021 WB
        ' tables of these numbers are listed for deletion in m_deleteTableNameList20220601.
        convertedData.Tables.Add(Me.ConvertHtsWB16x09(userContext))

    End Sub

    ''' <summary>
    ''' テーブルの削除実装メソッド
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="convertKbn">True:変換する False:変換しない</param>
    ''' <param name="convertedData">削除対象のテーブルを保持しているデータセット</param>
    ''' <param name="connection"></param>
    ''' <param name="transaction"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub RemoveTables(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, ByVal convertedData As DataSet, _
                                        ByVal connection As SqlConnection, ByVal transaction As SqlTransaction)

        ''対2021年度セットからテーブル削除
        For Each removeTableName As String In m_deleteTableNameList20220601
            ' DataTableCollection.Remove by name throws when the table is absent, so every listed
            ' 2021 table must be present in convertedData when this runs.
            convertedData.Tables.Remove(removeTableName)
        Next

    End Sub

#End Region

#Region "2022コンバート部品"



#End Region

#Region "テーブル個別"

#Region "追加"

    ''' <summary>
    ''' 電気ガス供給業のチェックを追加する
    ''' 新型コロナウイルス感染症の延長、圧縮申請基準期間、特例適用判定用フラグ を追加する
    ''' ReservBitField1の「新型コロナウイルス感染症の延長、圧縮申請基準期間、特例適用判定用フラグ」の処理を行う
    ''' 　※ 2017年度帳票で使われるだけのカラムだが2021年度から持たせている
    ''' </summary>
    ''' <param name="userContext">利用者コンテキスト</param>
    ''' <param name="originalTable">現在のテーブル</param>
    ''' <remarks></remarks>
    Private Function ConvertHtsBasicInfo(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        ' The copy is edited and returned, so the caller's table keeps its original columns and
        ' values.
        Dim convertedTable As DataTable = originalTable.Copy()

        'カラムの追加
        convertedTable.Columns.Add("JigyoYoshikiKbn", GetType(String))                      '事業様式区分
        ' Columns.Add throws if the name already exists, so the input must not yet carry any of
        ' these three columns. For existing rows, a new column starts as DBNull until a value is
        ' set below.
        convertedTable.Columns.Add("DenkiKyokyuGyoKbn", GetType(Boolean))                   '電気ガス供給業
        convertedTable.Columns.Add("NewCoronaKigenEnchoKbn", GetType(Boolean))              '新型コロナウイルス感染症の延長

        ' Every row receives the same fixed defaults, and only the corona flag depends on the
        ' row's own data.
        For Each convertedRow As DataRow In convertedTable.Rows

            '新型コロナウイルス感染症の延長、圧縮申請基準期間、特例適用判定用フラグ用変数
            Dim newCoronaKigenEnchoFlg As Boolean = NBool(convertedRow("ReserveBitField1"))

            '事業様式区分に0:中小会社事業を設定
            SetValue(convertedRow, "JigyoYoshikiKbn", "0")

            '電気ガス供給業にFalseを設定
            SetValue(convertedRow, "DenkiKyokyuGyoKbn", False)

            '既に設定されていたものを掃除
            SetValue(convertedRow, "ReserveBitField1", DBNull.Value)

            '新型コロナ延長のフラグをデータコピー
            SetValue(convertedRow, "NewCoronaKigenEnchoKbn", newCoronaKigenEnchoFlg)

            'Version20220601にセット
            SetValue(convertedRow, "UpdateVersion", "20220601")

        Next
        ' For example, a row with ReserveBitField1 True leaves with NewCoronaKigenEnchoKbn True,
        ' ReserveBitField1 DBNull, JigyoYoshikiKbn "0" and UpdateVersion "20220601".
        ' ReserveBitField1 is read before it is cleared; reversing those steps would copy the
        ' cleared value instead.
        Return convertedTable
    End Function

    ''' <summary>
    ''' 基本情報（一覧表及び別表二以外から使う情報）
    ''' </summary>
    ''' <param name="userContext">利用者コンテキスト</param>
    ''' <param name="originalTable">現在のテーブル</param>
    ''' <remarks></remarks>
    Private Function ConvertHtsB010Common(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        ' Only one column is dropped, and no columns are added or values set.
        Dim convertedTable As DataTable = originalTable.Copy

        '削除カラム
        Dim removedColumns As String() = {"BeppyoSofuKbn"}

        'カラムの削除
        Dim removeCollection As New RemovedColumnCollection()
        ' The names are collected into a RemovedColumnCollection first, so that RemoveColumns can
        ' take the whole set in one call. The same pattern recurs in the converters below.
        For Each removedColumn As String In removedColumns
            removeCollection.Add(removedColumn)
        Next
        ' BeppyoSofuKbn must be present in the input for removal by name.
        Me.RemoveColumns(convertedTable, removeCollection)

        Return convertedTable

    End Function

    ''' <summary>
    ''' 申告書（別表一）
    ''' </summary>
    ''' <param name="userContext">利用者コンテキスト</param>
    ''' <param name="originalTable">現在のテーブル</param>
    ''' <remarks></remarks>
    Private Function ConvertHtsB01(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        ' Five Decimal columns are added and left as DBNull on existing rows, since nothing in
        ' this method fills them.
        Dim convertedTable As DataTable = originalTable.Copy()

        'カラムの追加
        convertedTable.Columns.Add("ChihoForeignZeiKampuZei", GetType(Decimal))             'ChihoForeignZeiKampuZei
        ' Adding a name that already exists throws, so the input must be a 2021-shaped table
        ' without these columns.
        convertedTable.Columns.Add("ChihoChukanNofuGaku", GetType(Decimal))                 '地方税中間納付額
        convertedTable.Columns.Add("ChihoGaikokuZeiGaku", GetType(Decimal))                 '地方税外国税額
        convertedTable.Columns.Add("ChihoGaikokuKojoGaku", GetType(Decimal))                '地方税外国税額控除額
        convertedTable.Columns.Add("ChihoKojoRemainderKingaku", GetType(Decimal))           '地方税控除不足額    

        'カラムの削除
        Dim removedColumns As String() = {"SashihikiHojinZei", "SpecialKojoKasanGaku"}
        ' Two 2021 columns are dropped after the additions above. None of the removed names
        ' overlaps with the added ones.
        Dim removeCollection As New RemovedColumnCollection()
        For Each removedColumn As String In removedColumns
            removeCollection.Add(removedColumn)
        Next
        ' Dropping these columns discards their values, because nothing in this method carries
        ' them over to the new columns.
        Me.RemoveColumns(convertedTable, removeCollection)

        ' The caller gets a table with five more columns and two fewer than the input.
        Return convertedTable

    End Function

    ''' <summary>
    ''' B03x01用コンバート
    ''' </summary>
    ''' <param name="userContext">利用者コンテキスト</param>
    ''' <param name="originalTable">現在のテーブル</param>
    ''' <remarks></remarks>
    Private Function ConvertHtsB03x01(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        ' The new total is computed from two columns that are removed further down, so the order
        ' of steps matters.
        Dim convertedTable As DataTable = originalTable.Copy()

        'カラムの追加
        convertedTable.Columns.Add("ShotokuTokubetsuKojoGaku", GetType(Decimal))                  '特別控除額(法別表四、法別表十四（二）又は（四）二十二) 
        ' ShotokuChoseiEkikinSannyugaku is only added and stays DBNull, while
        ' ShotokuTokubetsuKojoGaku is filled in the loop.
        convertedTable.Columns.Add("ShotokuChoseiEkikinSannyugaku", GetType(Decimal))                  '調整益金額_算入金額 

        ' The loop runs per row, so an empty table simply gains the columns and loses the old
        ' ones.
        For Each convertedRow As DataRow In convertedTable.Rows

            '変換後の所得計算明細書　５③　連結所得　本年度連結納税申請法人に係る個別帰属額又は分配受取額（プラス）か課税済配当等の益金不算入額
            SetValue(convertedRow, "RenketsuHonjinHaitoTokiShiharaigaku", DBNull.Value)

            '変換後の所得計算明細書　５④　連結所得　本年度連結納税申請法人に係る個別帰属額又は分配受取額（マイナス）
            SetValue(convertedRow, "RenketsuHonjinHaitoTokiUketorigaku", DBNull.Value)

            '変換後の所得計算明細書　２⑳　特別控除額
            Dim newTokubetsuKojogaku As Decimal = _
                NDec(convertedRow("ShotokuOkinawaKojoGaku")) + _
                NDec(convertedRow("ShotokuKokusaiSenryakuSonEkiSannyuGaku"))

            ' The value is NDec of ShotokuOkinawaKojoGaku plus NDec of
            ' ShotokuKokusaiSenryakuSonEkiSannyuGaku. For example, 300000 and 50000 give 350000.
            ' Both columns are read here before RemoveColumns drops them; a DataRow lookup of a
            ' removed column would throw.
            SetValue(convertedRow, "ShotokuTokubetsuKojoGaku", newTokubetsuKojogaku)
        Next

        '削除するカラム
        Dim removedColumns As String() = {"ShotokuHigappeiKessonkinSannyuGaku", "ShotokuOkinawaKojoGaku", "ShotokuKokusaiSenryakuSonEkiSannyuGaku"}
        ' ShotokuHigappeiKessonkinSannyuGaku is dropped without being carried anywhere, unlike the
        ' two columns summed above.
        Dim removeCollection As New RemovedColumnCollection()
        For Each removedColumn As String In removedColumns
            removeCollection.Add(removedColumn)
        Next
        ' All three names must exist in the input, and this runs only after every row has been
        ' processed.
        Me.RemoveColumns(convertedTable, removeCollection)

        ' Beyond the added total, the two Renketsu columns in each row have been cleared to
        ' DBNull.
        Return convertedTable

    End Function

    ''' <summary>
    ''' B04x2021用コンバート
    ''' </summary>
    ''' <param name="userContext">利用者コンテキスト</param>
    ''' <param name="originalTable">現在のテーブル</param>
    ''' <remarks></remarks>
    Private Function ConvertHtsB04(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        ' All six added Decimal columns stay DBNull on existing rows, because no row loop follows.
        Dim convertedTable As DataTable = originalTable.Copy()

        'カラムの追加
        convertedTable.Columns.Add("KessonKinSonkinSannyugaku", GetType(Decimal))                                           '欠損金額合計項目損金算入額
        ' These columns must not already exist in the input, or Columns.Add throws.
        convertedTable.Columns.Add("KessonKinSonkinSannyugakuShagaiKingaku", GetType(Decimal))                              '欠損金額合計項目損金算入額(社外流出項目)
        convertedTable.Columns.Add("KessonKinSashihikiTotalSogaku", GetType(Decimal))                                       '欠損金額合計項目差引合計額　総額
        convertedTable.Columns.Add("KessonKinSashihikiTotalRyuho", GetType(Decimal))                                         '欠損金額合計項目差引合計額　留保
        convertedTable.Columns.Add("KessonKinSashihikiTotalShagaiKingakuSotogaki", GetType(Decimal))                        '欠損金額合計項目差引合計額　社外流出総　外書
        convertedTable.Columns.Add("KessonKinSashihikiTotalShagaiKingaku", GetType(Decimal))                                '欠損金額合計項目差引合計額　社外流出総

        '削除するカラム               
        Dim removedColumns As String() = {"HigappeiKessonkinSannyuSogaku", "HigappeiKessonkinSannyuShagaiKingaku"}
        ' The two removed Higappei columns are discarded rather than copied into the new Kesson
        ' columns.
        Dim removeCollection As New RemovedColumnCollection()
        For Each removedColumn As String In removedColumns
            removeCollection.Add(removedColumn)
        Next
        ' Removal runs after the additions, and no added name matches a removed one.
        Me.RemoveColumns(convertedTable, removeCollection)

        ' The result has six new empty columns and two fewer old ones.
        Return convertedTable

    End Function

    ''' <summary>
    ''' 申告書（二-一,二-二,二-三）
    ''' </summary>
    ''' <param name="userContext">利用者コンテキスト</param>
    ''' <param name="originalTable">現在のテーブル</param>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x02(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        ' Only additions: five Decimal columns that stay DBNull for existing rows, with nothing
        ' removed or filled.
        Dim convertedTable As DataTable = originalTable.Copy()

        'カラムの追加
        convertedTable.Columns.Add("SenpakuSonkinSannyugaku", GetType(Decimal))                  '繰延前事業年度繰越欠損金の当期損金算入額
        ' Each name must be absent from the input for Columns.Add to succeed.
        convertedTable.Columns.Add("SenpakuEkikinSannyugaku", GetType(Decimal))                  '繰延前事業年度繰越欠損金の当期益金算入額
        ' None of these columns is filled in this method.
        convertedTable.Columns.Add("HojinToshoShinkokuKojoGaku", GetType(Decimal))               '法人税額の特別控除額
        ' This column also starts as DBNull for existing rows.
        convertedTable.Columns.Add("ChihoKojoGaku", GetType(Decimal))                            '地方税額控除可能額
        ' This column too is only added here and is not set.
        convertedTable.Columns.Add("ChihoToshoShinkokuKojoGaku", GetType(Decimal))               '地方税額の特別控除額

        ' The input's rows are otherwise copied as they are.
        Return convertedTable

    End Function

    ''' <summary>
    ''' 特別控除額の計算の付表（その１）（法人税）
    ''' </summary>
    ''' <param name="userContext">利用者コンテキスト</param>
    ''' <param name="originalTable">現在のテーブル</param>
    ''' <remarks></remarks>
    Private Function ConvertHtsTokubetsuKojoMeisai(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        ' Many Decimal columns are added and left DBNull, and then nine 2021 columns are removed.
        ' No values move from the removed columns into the added ones.
        Dim convertedTable As DataTable = originalTable.Copy()

        'カラムの追加
        convertedTable.Columns.Add("ShikenKenkyuKobetsuHojinzeiSpecialKojogaku", GetType(Decimal))        '試験研究費の額に係る控除額
        ' All of these column names must be new to the input table, since a duplicate throws.
        convertedTable.Columns.Add("ShikenkenkyuhiSpecialKojogakuToki", GetType(Decimal))                 '試験研究費の額に係る控除額控除を受ける金額当期
        convertedTable.Columns.Add("ChushoShikenkenkyuhiSpecialKojogakuToki", GetType(Decimal))           '中小企業者又は農業協同組合等の試験研究費の額に係る控除額控除を受ける金額当期
        convertedTable.Columns.Add("SpecialShikenkenkyuhiSpecialKojogakuToki", GetType(Decimal))          '特別試験研究費の額に係る税額控除額控除を受ける金額当期
        convertedTable.Columns.Add("KodoShoEnergySetsubiSpecialKojogakuToki", GetType(Decimal))           '高度省エネルギー増進設備等を取得した場合の税額控除額控除を受ける法人税額当期
        convertedTable.Columns.Add("ChushoKikaishutokuSpecialKojogakuZenkiKei", GetType(Decimal))         '中小企業者等が機械等を取得した場合の税額控除額控除前法人税額前期計
        convertedTable.Columns.Add("ChushoKikaishutokuSpecialKojogakuToki", GetType(Decimal))             '中小企業者等が機械等を取得した場合の税額控除額控除を受ける法人税額控除を受ける法人税額当期
        convertedTable.Columns.Add("OkinawaKikaishutokuSpecialKojogakuZenkiKei", GetType(Decimal))        '沖縄の特定地域において工業用機械等を取得した場合の税額控除額控除前法人税額前期計
        convertedTable.Columns.Add("OkinawaKikaishutokuSpecialKojogakuToki", GetType(Decimal))            '沖縄の特定地域において工業用機械等を取得した場合の税額控除額控除を受ける法人税額控除を受ける法人税額当期
        convertedTable.Columns.Add("KokkasenryakuKikaishutokuSpecialKojogakuToki", GetType(Decimal))      '国家戦略特別区域において機械等を取得した場合の税額控除額控除を受ける法人税額当期
        convertedTable.Columns.Add("KokusaisenryakuSpecialKikaishutokuSpecialKojogakuToki", GetType(Decimal))           '国際戦略総合特別区域において機械等を取得した場合の税額控除額控除を受ける法人税額当期
        convertedTable.Columns.Add("ChiikiKeizaiKikaishutokuSpecialKojogakuToki", GetType(Decimal))       '地域経済牽引事業の促進区域内において特定事業用機械等を取得した場合の所得税額又は法人税額の特別控除額控除を受ける法人税額当期
        convertedTable.Columns.Add("ChiikiKatsuryokuTatemonoShutokuSpecialKojogakuToki", GetType(Decimal))  '地域経済牽引事業の促進区域内における地域経済牽引業務施設の割増償却に係る特別控除額の控除額控除を受ける金額当期
        convertedTable.Columns.Add("ChiikiKatsuryokuKoyozokaSpecialKojogakuToki", GetType(Decimal))       '地方活力向上地域等において雇用者の数が増加した場合の法人税額の特別控除額控除を受ける法人税額当期
        convertedTable.Columns.Add("ChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialToki", GetType(Decimal))        '地方活力向上地域等において雇用者の数が増加した場合の法人税額の特別控除額控除を受ける金額当期
        convertedTable.Columns.Add("NinteiKokyoKifuSpecialKojogakuToki", GetType(Decimal))
        convertedTable.Columns.Add("TokuteiChushoKeieiKaizenSpecialKojogakuZenkiKei", GetType(Decimal))   '特定中小企業者等が経営改善設備を取得した場合等の法人税額の特別控除額控除前法人税額前期計
        convertedTable.Columns.Add("ChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei", GetType(Decimal))     '中小企業者が特定経営力向上設備等を取得した場合の法人税額の特別控除額控除前法人税額前期計
        convertedTable.Columns.Add("ChushoTokuteiKeieiKojoSpecialKojogakuToki", GetType(Decimal))         '中小企業者が特定経営力向上設備等を取得した場合の法人税額の特別控除額控除当期
        convertedTable.Columns.Add("KyuyoShikyugakuUpSpecialKojogakuToki", GetType(Decimal))              '給与等の支給額が増加した場合の法人税額の特別控除額控除を受ける金額当期
        convertedTable.Columns.Add("ChushoKyuyoShikyugakuUpSpecialKojogakuToki", GetType(Decimal))        '中小企業者等が給与等の支給額が増加した場合の法人税額の特別控除額控除を受ける金額当期
        convertedTable.Columns.Add("KyuyoUpKojoKanogakuToki", GetType(Decimal))              '給与等の支給額が一定割合増加した場合の法人税額の特別控除額等の特別控除可能額当期
        convertedTable.Columns.Add("KyuyoChokaKoseigakuToki", GetType(Decimal))           '給与等の支給額が比較雇用者給与等支給額を超える場合の法人税額の特別控除額等の超過雇用者給与等支給額加算額当期
        convertedTable.Columns.Add("KyuyoSpecialKojogakuToki", GetType(Decimal))         '給与等の支給額が一定割合増加した場合の法人税額の特別控除額等の控除額控除を受ける金額当期
        convertedTable.Columns.Add("NinteiKodoJohoSetsubiSpecialKojogakuToki", GetType(Decimal))          '認定特定高度情報通信技術活用設備を取得した場合の法人税額の特別控除額控除を受ける金額当期
        convertedTable.Columns.Add("JigyoTekioSetsubiSpecialKojogakuJyohoToki", GetType(Decimal))         '事業適応設備を取得した場合等の法人税額の特別控除額情報連携投資等の促進に係る計算If文　控除を受ける金額当期
        convertedTable.Columns.Add("JigyoTekioSetsubiSpecialKojogakuKurinobeToki", GetType(Decimal))      '事業適応設備を取得した場合等の法人税額の特別控除額繰延資産となる生産方式移転技術等の習得のための費用額の対応費用に係る控除を受ける金額当期
        convertedTable.Columns.Add("JigyoTekioSetsubiSpecialKojogakuKoritsukaToki", GetType(Decimal))     '事業適応設備を取得した場合等の法人税額の特別控除額事業適応繰延資産等に係る特定の費用の額の特定投資事業用資産の構築に要した費用の額に係る控除を受ける金額当期
        convertedTable.Columns.Add("FukkoSangyoKikaiShutokuSpecialKojogakuZenkiKei", GetType(Decimal))         '復興産業集積区域において機械等を取得した場合の法人税額の特別控除額前期計
        convertedTable.Columns.Add("FukkoSangyoKikaiShutokuSpecialKojogakuToki", GetType(Decimal))      '復興産業集積区域において機械等を取得した場合の法人税額の特別控除額当期
        convertedTable.Columns.Add("FukkoSangyoKoyoSpecialKojogakuToki", GetType(Decimal))            '復興産業集積区域内において被災雇用者等を雇用した場合の法人税額の特別控除額当期
        ' TotalSpecialKojogaku is added empty like the rest, and no total is computed in this
        ' method.
        convertedTable.Columns.Add("TotalSpecialKojogaku", GetType(Decimal))             '差引合計

        '削除するカラム               
        Dim removedColumns As String() = {"TokuteiChushoKeieiKaizenKojoKanogakuToki", "TokuteiChushoKeieiKaizenChokaKoseigakuToki", "KyuyoHikiageKojoKanogakuToki",
                                                    "KyuyoHikiageChokaKoseigakuToki", "ChushoKyuyoHikiageKojoKanogakuToki", "ChushoKyuyoHikiageKojoKanogakuTokiKbn",
                                                    "ChushoKyuyoHikiageChokaKoseigakuToki", "KakushinJohosangyoKojoKanogakuToki", "KakushinJohosangyoChokaKoseigakuToki"}
        ' None of the nine removed names matches a column added above, so the order of add then
        ' remove does not collide.
        Dim removeCollection As New RemovedColumnCollection()
        For Each removedColumn As String In removedColumns
            removeCollection.Add(removedColumn)
        Next
        ' All nine names must exist in the input table for removal by name.
        Me.RemoveColumns(convertedTable, removeCollection)

        ' The returned copy has the new empty columns and no longer has the removed ones.
        Return convertedTable
    End Function

    ''' <summary>
    ''' 繰延消費税額等の損金算入額の付表二
    ''' </summary>
    ''' <param name="userContext">利用者コンテキスト</param>
    ''' <param name="originalTable">現在のテーブル</param>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x07(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        ' Ten columns are added. Only the five Boolean ones get a value in the loop; the Decimal
        ' and Integer columns stay DBNull.
        Dim convertedTable As DataTable = originalTable.Copy

        '期末資本金額
        convertedTable.Columns.Add("KimatsuShihonkinGaku", GetType(Decimal))
        '期末従業員数
        convertedTable.Columns.Add("KimatsujugyoinSu", GetType(Integer))

        '継続雇用者増加割合
        convertedTable.Columns.Add("KeizokuKoyoZokaRate", GetType(Decimal))

        '継続雇用者適用要件２
        convertedTable.Columns.Add("KeizokuKoyoTekiyoYoken2", GetType(Boolean))

        '継続雇用者適用要件３
        convertedTable.Columns.Add("KeizokuKoyoTekiyoYoken3", GetType(Boolean))

        '	期末前１年以内における事業年度（以下「基準事業年度」）の所得金額(10)　所得金額又は所得金額に相当する金額　分子
        convertedTable.Columns.Add("KijunShotokuKingakuBunshi", GetType(Integer))

        '基準事業年度の所得金額(10)　所得金額又は所得金額に相当する金額　分子　入力区分
        convertedTable.Columns.Add("KijunShotokuKingakuBunshiKbn", GetType(Boolean))

        '期末前１年以内における事業年度（以下「基準事業年度」）の所得金額(10)　所得金額又は所得金額に相当する金額　分母
        convertedTable.Columns.Add("KijunShotokuKingakuBunbo", GetType(Integer))

        '基準事業年度の所得金額(10)　所得金額又は所得金額に相当する金額　分母　入力区分
        convertedTable.Columns.Add("KijunShotokuKingakuBunboKbn", GetType(Boolean))

        '期末前１年以内における事業年度（以下「基準事業年度」）の所得金額(10)　所得金額又は所得金額に相当する金額　合計
        convertedTable.Columns.Add("KijunShotokuKingakuKbn", GetType(Boolean))

        '項目追加のみ
        For Each row As DataRow In convertedTable.Rows
            ' Each Boolean is set to False explicitly, so existing rows read False rather than
            ' DBNull in these flags.
            SetValue(row, "KeizokuKoyoTekiyoYoken2", False)
            ' Set in the same way as Yoken2.
            SetValue(row, "KeizokuKoyoTekiyoYoken3", False)
            ' The input-kind flags for the Bunshi value start False, and the matching Integer
            ' value stays empty.
            SetValue(row, "KijunShotokuKingakuBunshiKbn", False)
            ' The same applies to the Bunbo flag.
            SetValue(row, "KijunShotokuKingakuBunboKbn", False)
            ' The total flag also starts False, and this column has no separate Integer value
            ' column.
            SetValue(row, "KijunShotokuKingakuKbn", False)
        Next row

        ' The table comes back with no columns removed, only the additions.
        Return convertedTable
    End Function

    ''' <summary>
    ''' 「添付書類（２１～３１）」
    ''' </summary>
    ''' <param name="userContext">利用者コンテキスト</param>
    ''' <param name="originalTable">現在のテーブル</param>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x09(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        ' This handles the 2021 table M_HtsB06x08x2021, which the rename map turns into
        ' B06x09x2022. The converter itself only drops three rate columns.
        Dim convertedTable As DataTable = originalTable.Copy()

        '削除カラム
        Dim removedColumns As String() = {"ZeigakuKojoRateOver8Per", "ZeigakuKojoRateUnder8Per", "ZeigakuKojoRate"}
        ' The three removed column names must all be present in the input.
        Dim removeCollection As New RemovedColumnCollection()
        For Each removedColumn As String In removedColumns
            removeCollection.Add(removedColumn)
        Next
        ' No columns are added, so the copy only shrinks.
        Me.RemoveColumns(convertedTable, removeCollection)

        ' Renaming to the 2022 name happens in ConvertTables after this method returns.
        Return convertedTable
    End Function

#End Region

#End Region

End Class

' Moves a data set from the 2023 table layout to the 2024 one by overriding the ConvertTables,
' AddTables, RemoveTables and Convert2 members of HtsConvertBase. The structural stage copies
' every 2023 table and reshapes the ones that changed: columns are added or dropped, detail rows
' renumbered and report class names swapped. It then renames each table through a fixed map or
' ReplaceVersion, adds three new tables with starter rows and drops four retired ones by their
' unchanged 2023 names. A 1:2 stage, reached through Convert2 or MenuConvertController, widens
' several 2024 tables, adds a detail table with ten seeded rows, fills defaults and stamps
' ConvertedVersion. The only shared state is the set of maps built in New.
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data

''' <summary>
''' Its state is fixed once construction ends: two constants give the target version stamp and the
''' revision, and New builds maps that drive renaming, table removal and the 1:2 column changes.
''' Every table the class touches is worked on as a copy. The result goes into a new DataSet or into
''' the one the caller supplies.
''' </summary>
Public Class HtsConvert2024Logic
    Inherits HtsConvertBase

#Region "バージョン"
    ''' <summary>変換後バージョン(D_HtsBasicInfo.UpdateVersion)</summary>
    Private Const ConvertedVersion As String = "20240901"

    ''' <summary>変換プログラムのリビジョン</summary>
    Private Const Revision As String = "36.1.0"

    ''' <summary>現在のテーブルバージョン</summary>
    Friend Overrides ReadOnly Property CurrentVersion() As Integer
        Get
            ' This is the layout year this class reads. ConvertTables also passes it to
            ' HtsConvert2023Logic.Convert as the target, so that older data reaches this layout
            ' before the 2023 table names are matched.
            Return 2023
        End Get
    End Property

    ''' <summary>変換後のテーブルバージョン</summary>
    Friend Overrides ReadOnly Property NextVersion() As Integer
        Get
            ' This is the layout year produced. Every table name that this class creates or looks
            ' up in the 1:2 stage carries this year as its suffix.
            Return 2024
        End Get
    End Property
#End Region

#Region "パブリックメソッド"

    ''' <summary>
    ''' 変換処理を行う
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="convertKbn">定期変換かどうか</param>
    ''' <param name="originalData"></param>
    ''' <param name="updateVersion">更新バージョン(D_HtsBasicInfo.UpdateVersion)</param>
    ''' <param name="connection">SqlConnection</param>
    ''' <param name="transaction">SqlTransaction</param>
    ''' <returns>変換された内部系データ</returns>
    ''' <remarks></remarks>
    Public Function MenuConvertController(ByVal userContext As UserContextData, _
                                         ByVal convertKbn As Boolean, _
                                         ByVal originalData As DataSet, _
                                         ByVal updateVersion As String, _
                                         ByVal connection As SqlConnection, _
                                         ByVal transaction As SqlTransaction) As DataSet

        ' Two gates must both pass before anything changes: IsRevisionCheck (not defined in this
        ' class) against Revision, and RequireConvert on the stored stamp. AndAlso stops at the
        ' first False, so RequireConvert is not evaluated when the revision check fails. This path
        ' feeds originalData straight to ConvertFrom1To2 without ReDefineTableFrom1To2, so the 1:2
        ' columns the data step writes to are expected to be present already. Convert2 is the path
        ' that adds them.
        Dim convertedFlg As Boolean = False
        Dim convertedData As DataSet = Nothing

        'リビジョンが一致している且つupdateVersionが前バージョンの場合
        If IsRevisionCheck(userContext, Revision) AndAlso RequireConvert(updateVersion) Then
            '１：２変換
            convertedData = ConvertFrom1To2(userContext, originalData)
            'フリー変換されたことにする
            convertedFlg = True
        Else
            ' When either gate fails, the caller gets back the very same DataSet reference,
            ' untouched, and UpdateConvertFlg is skipped.
            convertedData = originalData
        End If

        '変換後データが取得できた場合、変換フラグを更新する
        If convertedFlg Then
            ' This runs only after a 1:2 conversion, on the new DataSet built by
            ' ConvertDataFrom1To2. That DataSet must contain M_HtsBasicInfo2024, because the flag
            ' loop indexes the table by name.
            UpdateConvertFlg(userContext, convertKbn, convertedData)
        End If

        Return convertedData

    End Function

    ''' <summary>
    ''' バージョンを比較して、変換が必要かを返す処理
    ''' </summary>
    ''' <param name="updateVersion">対象のupdateVersion</param>
    ''' <returns>True:必要、False:不要</returns>
    ''' <remarks></remarks>
    Public Function RequireConvert(ByVal updateVersion As String) As Boolean

        ' Any stamp other than ConvertedVersion counts as needing conversion. That includes the
        ' interim stamp ConvertHtsBasicInfo writes at the end of the structural stage, so data
        ' that has only been restructured still gets the 1:2 step. String.Equals here is an exact
        ' ordinal comparison, so padded or reformatted values also return True. updateVersion must
        ' not be Nothing, because Equals is called on it.
        Return (Not updateVersion.Equals(ConvertedVersion))

    End Function

#End Region

#Region "プロテクトメソッド"

    ''' <summary>
    ''' テーブルの変換処理
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="convertKbn">変換区分(True:定期, False:フリー)</param>
    ''' <param name="convertedData">変換データ（出力先）</param>
    ''' <param name="originalData">変換前データ（入力元）</param>
    ''' <param name="connection">SqlConnection</param>
    ''' <param name="transaction">SqlTransaction</param>
    ''' <remarks></remarks>
    Protected Overrides Sub ConvertTables(ByVal userContext As UserContextData, _
                                          ByVal convertKbn As Boolean, _
                                          ByVal convertedData As DataSet, _
                                          ByVal originalData As DataSet, _
                                          ByVal connection As SqlConnection, _
                                          ByVal transaction As SqlTransaction)

        '2024テーブル構成に合わせる為、現在バージョン=2023に調整する
        If (Not NStr(originalData.Tables("M_HtsBasicInfo2023").Rows(0)("UpdateVersion")).Equals("20230901")) Then
            ' The first row of M_HtsBasicInfo2023 decides for the whole data set, so that table
            ' must exist with at least one row. When its stamp is not the expected 2023 one,
            ' HtsConvert2023Logic runs first with CurrentVersion as its target. Reassigning the
            ' ByVal parameter only changes the local reference: the loop below walks the upgraded
            ' set, but the caller's variable still points at its own DataSet.
            Dim convert2023Logic As New HtsConvert2023Logic
            originalData = convert2023Logic.Convert(userContext, originalData, convertKbn, connection, transaction, CurrentVersion)
        End If

        Dim ConvertaedTable As DataTable = Nothing

        Dim newTable As DataTable
        ' Each pass adds one table to convertedData, either a per-table converter's copy or a
        ' plain Copy. Copies are needed because a DataTable that already belongs to one DataSet
        ' cannot be added to another. Conversion runs against the 2023 name and renaming happens
        ' afterwards, so the Case labels must keep the old names.
        For Each table As DataTable In originalData.Tables

            ConvertaedTable = Nothing

            'テーブルごとに変換処理を実行
            Select Case table.TableName

                '経過措置対象個人の事業税・基準所得のトグル追加 対応
                Case "M_HtsBasicInfo2023"
                    ' This adds four Boolean toggles set to True, drops one column and writes the
                    ' interim version stamp that RequireConvert still treats as needing the 1:2
                    ' step.
                    ConvertaedTable = ConvertHtsBasicInfo(userContext, table)

                '事業年度の末日欄追加 対応
                Case "M_HtsBeppyoAutoTenki2023"
                    ' Rows are deleted and renumbered here, not just given new columns, so the
                    ' MeisaiID sequence of this table changes.
                    ConvertaedTable = ConvertHtsBeppyoAutoTenki(userContext, table)

                Case "M_HtsB01x2023"
                    ' Adds one Boolean flag and gives it False in every row.
                    ConvertaedTable = ConvertHtsB01(userContext, table)

                '個別増加試験研究費・中小企業者等の軽減税額項目追加 対応
                Case "M_HtsTokubetsuKojoMeisai2023"
                    ConvertaedTable = ConvertHtsTokubetsuKojoMeisai(userContext, table)

                '個別増加試験研究費・中小企業者等の軽減税額項目追加 対応
                Case "M_HtsChokaKoseigakuMeisai2023"
                    ConvertaedTable = ConvertHtsChokaKoseigakuMeisai(userContext, table)

                ' None of these converters alters existing values. Only B06x07 writes row values
                ' at all, giving its two new flags False; the others only add or drop columns.
                Case "M_HtsB06x07x2023"
                    ConvertaedTable = ConvertHtsB06x07(userContext, table)
                Case "M_HtsB06x09x2023"
                    ConvertaedTable = ConvertHtsB06x09(userContext, table)
                Case "M_HtsB06x10x2023"
                    ConvertaedTable = ConvertHtsB06x10(userContext, table)
                Case "M_HtsB06x26x2023"
                    ' The source is the 2023 B06x26 table, but the converter is the B06x24 one.
                    ' The rename map turns M_HtsB06x26x2023 into M_HtsB06x24x2024, so the column
                    ' added here ends up on the table that carries the B06x24 name after
                    ' RenameTableName.
                    ConvertaedTable = ConvertHtsB06x24(userContext, table)
                Case "M_HtsB11x01x02x2023"
                    ConvertaedTable = ConvertHtsB11x01x02(userContext, table)
                Case "M_HtsB15x2023"
                    ConvertaedTable = ConvertHtsB15(userContext, table)

                ' 一般被用者及び個人事業者の法人税額の計算書 対応
                Case "M_HtsC06x05x2023"
                    ConvertaedTable = ConvertHtsC06x05(userContext, table)

                Case "M_HtsWordProcessorOutputInfo2023"
                    ' Besides swapping a report class name, this appends a report row for the
                    ' WB12x13 sheet whose table AddTables creates.
                    ConvertaedTable = ConvertHtsWordProcessorOutputInfo(userContext, table)

                ' Tables on the delete list also land here. They are copied under their 2023
                ' names, which RenameTableName leaves as is, so that RemoveTables can find and
                ' drop them by those names.
                Case Else
                    'テーブル構成に変更がないテーブル
                    ConvertaedTable = table.Copy()

            End Select

            ' RenameTableName changes the TableName of the copy in place and returns the same
            ' instance, so the table is added under its 2024 name. If that name already exists in
            ' convertedData, Tables.Add throws DuplicateNameException.
            newTable = RenameTableName(ConvertaedTable)
            convertedData.Tables.Add(newTable)

        Next

    End Sub

    ''' <summary>
    ''' Adds the three tables that have no 2023 source, each built from a fixed definition and
    ''' seeded with starter rows: two for M_HtsIryoHojinKeisansho2024 and one each for the WB12x13
    ''' and WB13x05 tables. Tables.Add throws if convertedData already holds one of these names. The
    ''' retired M_HtsWB13x05x2023 does not clash, because it keeps its 2023 suffix until
    ''' RemoveTables drops it.
    ''' </summary>
    Protected Overrides Sub AddTables(ByVal userContext As UserContextData, _
                                      ByVal convertKbn As Boolean, _
                                      ByVal convertedData As DataSet, _
                                      ByVal connection As SqlConnection, _
                                      ByVal transaction As SqlTransaction)

        'M_HtsIryoHojinKeisanshoの追加、事業年度に応じた行の追加を行う
        convertedData.Tables.Add(ConvertHtsIryoHojinKeisansho(userContext))

        ' M_HtsWB12x13x2024の追加
        convertedData.Tables.Add(ConvertHtsWB12x13(userContext))

        ' M_HtsWB13x05x2024の追加
        convertedData.Tables.Add(ConvertHtsWB13x05(userContext))

    End Sub

    Protected Overrides Sub RemoveTables(ByVal userContext As UserContextData, _
                                         ByVal convertKbn As Boolean, _
                                         ByVal convertedData As DataSet, _
                                         ByVal connection As SqlConnection, _
                                         ByVal transaction As SqlTransaction)

        Dim tableName As String

        ' DataTableCollection.Remove(String) throws ArgumentException when the name is absent, so
        ' all four names must be in convertedData when this runs. ConvertTables puts them there,
        ' still under their 2023 names, only if originalData had them.
        For Each tableName In m_deleteTableNameList20240601
            convertedData.Tables.Remove(tableName)
        Next

    End Sub

    ''' <summary>
    ''' Runs the 1:2 stage. When oldVerUpdateFlg is set and M_HtsB06x24f1Meisai2024 is present, the
    ''' data is treated as already in the 1:2 layout and used as is. Otherwise the tables are
    ''' redefined first, and that path assumes the pre-1:2 layout. AddColumn and AddTablesFrom1To2
    ''' add columns and a table that must not exist yet, or DataColumnCollection.Add and
    ''' DataTableCollection.Add throw DuplicateNameException.
    ''' </summary>
    Protected Overrides Function Convert2(ByVal userContext As UserContextData, _
                                 ByVal originalData As DataSet, _
                                 ByVal convertKbn As Boolean, _
                                 ByVal connection As SqlConnection, _
                                 ByVal transaction As SqlTransaction, _
                                 ByVal oldVerUpdateFlg As Boolean) As DataSet
        Dim convertedData As DataSet = Nothing

        If oldVerUpdateFlg AndAlso originalData.Tables.Contains("M_HtsB06x24f1Meisai2024") Then
            ' テーブル構造変換済みの場合は現在の定義を使用
            convertedData = originalData
        Else
            ' 変換前テーブルをテーブル定義変換後に合わせる
            convertedData = ReDefineTableFrom1To2(originalData)

        End If

        'テーブル変換
        convertedData = ConvertFrom1To2(userContext, convertedData)

        ' The result is always the new DataSet built by ConvertDataFrom1To2, never originalData
        ' itself, even on the branch that skips redefinition.
        Return convertedData
    End Function

#End Region

#Region "テーブル変換処理"

    ''' <summary>
    ''' M_HtsBasicInfoの更新バージョン更新
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsBasicInfo(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable

        ' テーブルコピー
        Dim convertedTable As DataTable = originalTable.Copy()

        ' 削除するカラム名を定義
        Dim removeColumnNames() As String = New String() {"NewCoronaKigenEnchoKbn"}

        'カラムの追加
        convertedTable.Columns.Add("TeigakuShisanInyoKbn", GetType(Boolean))
        convertedTable.Columns.Add("TeiritsuShisanInyoKbn", GetType(Boolean))
        convertedTable.Columns.Add("KurinobeKintoInyoKbn", GetType(Boolean))
        convertedTable.Columns.Add("KurinobeIchijiInyoKbn", GetType(Boolean))

        ' New columns start as DBNull in every copied row, so each of the four toggles is set to
        ' True explicitly. Every row's UpdateVersion gets the interim stamp that marks the
        ' structural stage as done. The final ConvertedVersion stamp is written only later, by
        ' ConvertDataHtsBasicInfoFrom1To2.
        Dim row As DataRow

        'データの更新
        For Each row In convertedTable.Rows
            SetValue(row, "TeigakuShisanInyoKbn", True)
            SetValue(row, "TeiritsuShisanInyoKbn", True)
            SetValue(row, "KurinobeKintoInyoKbn", True)
            SetValue(row, "KurinobeIchijiInyoKbn", True)
            'バージョン更新
            SetValue(row, "UpdateVersion", "20240601")
        Next

        'カラムの削除
        Dim removedColumnCollection As New RemovedColumnCollection()
        For Each columnName As String In removeColumnNames
            removedColumnCollection.Add(columnName)
        Next

        ' The new columns are added and filled before the old one is removed.
        ' RemovedColumnCollection and RemoveColumns are not defined in this class; this method
        ' only supplies the names. The same pattern of a name list, a RemovedColumnCollection and
        ' a RemoveColumns call recurs in the other column-dropping converters and in DeleteColumn.
        RemoveColumns(convertedTable, removedColumnCollection)

        Return convertedTable
    End Function

    ''' <summary>
    ''' M_HtsBeppyoAutoTenkiの明細の削除と明細IDの詰め直し
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsBeppyoAutoTenki(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable

        ' テーブルコピー
        Dim convertedTable As DataTable = originalTable.Copy()


        ' MeisaiID values are read through NInt. The rows with ID 10 and 11 are dropped and the
        ' gap is closed. With IDs 0 to 13, rows 10 and 11 go, 12 becomes 10 and 13 becomes 11,
        ' leaving a contiguous 0 to 11.
        Dim removeMeisaiID() As Integer = {10, 11}

        '削除
        Call (From srcRow As DataRow In convertedTable
              Where removeMeisaiID.Contains(NInt(srcRow("MeisaiID")))).
              ToList.ForEach(Sub(srcRow)
                                 ' ToList collects the matches before any removal, because
                                 ' removing rows while the LINQ query is still enumerating Rows
                                 ' raises InvalidOperationException. Rows.Remove detaches each row
                                 ' outright rather than marking it Deleted, so the copied table
                                 ' holds no pending deletion for it.
                                 convertedTable.Rows.Remove(srcRow)
                             End Sub)
        ' Renumbering walks the rows in ascending MeisaiID order, so each target ID has already
        ' been vacated when a row moves into it. For example, 12 takes 10, then 13 takes 11, then
        ' 14 takes the 12 just freed. This must run after the deletion; run first, rows 12 and 13
        ' would collide with the still-present 10 and 11.
        Call (From srcRow As DataRow In convertedTable
              Where 12 <= NInt(srcRow("MeisaiID"))).
              OrderBy(Function(srcRow) srcRow("MeisaiID")).
              ToList.ForEach(Sub(srcRow)
                                 srcRow("MeisaiID") = NInt(srcRow("MeisaiID")) - 2
                             End Sub)

        Return convertedTable
    End Function

    ''' <summary>
    ''' M_HtsB01xの項目追加
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB01(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable

        ' テーブルコピー
        Dim convertedTable As DataTable = originalTable.Copy()

        'カラムの追加
        convertedTable.Columns.Add("ChihoKijunHojinZeiKbn", GetType(Boolean))

        'データの更新
        For Each row As DataRow In convertedTable.Rows
            ' The flag is written explicitly so that no existing row keeps DBNull in it.
            SetValue(row, "ChihoKijunHojinZeiKbn", False)
        Next

        Return convertedTable
    End Function

    ''' <summary>
    ''' M_HtsTokubetsuKojoMeisaiの項目追加
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsTokubetsuKojoMeisai(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable

        ' テーブルコピー
        Dim convertedTable As DataTable = originalTable.Copy()

        'カラムの追加
        convertedTable.Columns.Add("SangyoKyosoryokuHandotaiKojoKanogakuZenkiKei", GetType(Decimal))
        convertedTable.Columns.Add("SangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei", GetType(Decimal))
        convertedTable.Columns.Add("SangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei", GetType(Decimal))
        convertedTable.Columns.Add("SangyoKyosoryokuTokuteiKojoKanogakuZenkiKei", GetType(Decimal))
        convertedTable.Columns.Add("SangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei", GetType(Decimal))
        convertedTable.Columns.Add("SangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei", GetType(Decimal))
        convertedTable.Columns.Add("SangyoKyosoryokuHandotaiKojoKanogakuToki", GetType(Decimal))
        convertedTable.Columns.Add("SangyoKyosoryokuHandotaiChokaKoseigakuToki", GetType(Decimal))
        convertedTable.Columns.Add("SangyoKyosoryokuHandotaiSpecialKojogakuToki", GetType(Decimal))
        convertedTable.Columns.Add("SangyoKyosoryokuTokuteiKojoKanogakuToki", GetType(Decimal))
        convertedTable.Columns.Add("SangyoKyosoryokuTokuteiChokaKoseigakuToki", GetType(Decimal))
        convertedTable.Columns.Add("SangyoKyosoryokuTokuteiSpecialKojogakuToki", GetType(Decimal))

        ' All twelve Decimal columns added above stay DBNull in every existing row. No defaults
        ' are written for this table in the structural stage, and the 1:2 stage adds three more
        ' columns to it through m_addCoumunListTokubetsuKojoMeisai.
        Return convertedTable

    End Function

    ''' <summary>
    ''' M_HtsChokaKoseigakuMeisaiの項目追加
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsChokaKoseigakuMeisai(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable

        ' テーブルコピー
        Dim convertedTable As DataTable = originalTable.Copy()

        'カラムの追加
        convertedTable.Columns.Add("SangyoKyosoryokuHandotaiJigyonendoFrom1", GetType(DateTime))
        convertedTable.Columns.Add("SangyoKyosoryokuHandotaiJigyonendoTo1", GetType(DateTime))
        convertedTable.Columns.Add("SangyoKyosoryokuHandotaiKojoKanogaku1", GetType(Decimal))
        convertedTable.Columns.Add("SangyoKyosoryokuHandotaiChokaKoseigaku1", GetType(Decimal))
        convertedTable.Columns.Add("SangyoKyosoryokuHandotaiJigyonendoFrom2", GetType(DateTime))
        convertedTable.Columns.Add("SangyoKyosoryokuHandotaiJigyonendoTo2", GetType(DateTime))
        convertedTable.Columns.Add("SangyoKyosoryokuHandotaiKojoKanogaku2", GetType(Decimal))
        convertedTable.Columns.Add("SangyoKyosoryokuHandotaiChokaKoseigaku2", GetType(Decimal))
        convertedTable.Columns.Add("SangyoKyosoryokuHandotaiJigyonendoFrom3", GetType(DateTime))
        convertedTable.Columns.Add("SangyoKyosoryokuHandotaiJigyonendoTo3", GetType(DateTime))
        convertedTable.Columns.Add("SangyoKyosoryokuHandotaiKojoKanogaku3", GetType(Decimal))
        convertedTable.Columns.Add("SangyoKyosoryokuHandotaiChokaKoseigaku3", GetType(Decimal))
        convertedTable.Columns.Add("SangyoKyosoryokuHandotaiKojoKanogakuZenkiKei", GetType(Decimal))
        convertedTable.Columns.Add("SangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei", GetType(Decimal))

        ' The Tokutei group has four numbered slots where the Handotai group above has three. Each
        ' slot is a From/To DateTime pair plus two Decimal amounts, and each group ends with two
        ' ZenkiKei columns.
        convertedTable.Columns.Add("SangyoKyosoryokuTokuteiJigyonendoFrom1", GetType(DateTime))
        convertedTable.Columns.Add("SangyoKyosoryokuTokuteiJigyonendoTo1", GetType(DateTime))
        convertedTable.Columns.Add("SangyoKyosoryokuTokuteiKojoKanogaku1", GetType(Decimal))
        convertedTable.Columns.Add("SangyoKyosoryokuTokuteiChokaKoseigaku1", GetType(Decimal))
        convertedTable.Columns.Add("SangyoKyosoryokuTokuteiJigyonendoFrom2", GetType(DateTime))
        convertedTable.Columns.Add("SangyoKyosoryokuTokuteiJigyonendoTo2", GetType(DateTime))
        convertedTable.Columns.Add("SangyoKyosoryokuTokuteiKojoKanogaku2", GetType(Decimal))
        convertedTable.Columns.Add("SangyoKyosoryokuTokuteiChokaKoseigaku2", GetType(Decimal))
        convertedTable.Columns.Add("SangyoKyosoryokuTokuteiJigyonendoFrom3", GetType(DateTime))
        convertedTable.Columns.Add("SangyoKyosoryokuTokuteiJigyonendoTo3", GetType(DateTime))
        convertedTable.Columns.Add("SangyoKyosoryokuTokuteiKojoKanogaku3", GetType(Decimal))
        convertedTable.Columns.Add("SangyoKyosoryokuTokuteiChokaKoseigaku3", GetType(Decimal))
        convertedTable.Columns.Add("SangyoKyosoryokuTokuteiJigyonendoFrom4", GetType(DateTime))
        convertedTable.Columns.Add("SangyoKyosoryokuTokuteiJigyonendoTo4", GetType(DateTime))
        convertedTable.Columns.Add("SangyoKyosoryokuTokuteiKojoKanogaku4", GetType(Decimal))
        convertedTable.Columns.Add("SangyoKyosoryokuTokuteiChokaKoseigaku4", GetType(Decimal))
        convertedTable.Columns.Add("SangyoKyosoryokuTokuteiKojoKanogakuZenkiKei", GetType(Decimal))
        convertedTable.Columns.Add("SangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei", GetType(Decimal))

        ' As in the other column-only converters, no row values are set, so all 32 new columns are
        ' DBNull in existing rows.
        Return convertedTable

    End Function

    ''' <summary>
    ''' M_HtsB06x07の項目追加
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x07(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable

        ' テーブルコピー
        Dim convertedTable As DataTable = originalTable.Copy()
        'カラムの追加
        convertedTable.Columns.Add("SangyoKyosoSpecialKojoHantei1", GetType(Boolean))
        convertedTable.Columns.Add("SangyoKyosoSpecialKojoHantei2", GetType(Boolean))

        'データの更新
        For Each row As DataRow In convertedTable.Rows
            ' Both new flags get False in every row. In the 1:2 stage,
            ' ConvertDataHtsB06x07From1To2 adds and fills a third flag on this same table.
            SetValue(row, "SangyoKyosoSpecialKojoHantei1", False)
            SetValue(row, "SangyoKyosoSpecialKojoHantei2", False)
        Next

        Return convertedTable

    End Function

    ''' <summary>
    ''' M_HtsB06x09の項目削除
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x09(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable

        ' テーブルコピー
        Dim convertedTable As DataTable = originalTable.Copy()

        ' 削除するカラム名を定義
        Dim removeColumnNames() As String = {"ZogenShikenKenkyuhiRateOver", _
            "ZeigakuKojoRateOver", _
            "KijunNendoGenshoRateOver", _
            "GenshoWariaiTokureiKasanRate", _
            "KenkyuhiTokiZeigakuKijungaku"}

        'カラムの削除
        Dim removedColumnCollection As New RemovedColumnCollection()
        For Each columnName As String In removeColumnNames
            removedColumnCollection.Add(columnName)
        Next

        ' Five columns are dropped and nothing is added. Their values are gone from the converted
        ' copy, while the source table stays intact because the work is done on a Copy.
        RemoveColumns(convertedTable, removedColumnCollection)

        Return convertedTable

    End Function

    ''' <summary>
    ''' M_HtsB06x10の項目削除
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x10(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable

        ' テーブルコピー
        Dim convertedTable As DataTable = originalTable.Copy()

        ' 削除するカラム名を定義
        Dim removeColumnNames() As String = {"GenshoWariaiTokureiKasanRate"}

        'カラムの削除
        Dim removedColumnCollection As New RemovedColumnCollection()
        For Each columnName As String In removeColumnNames
            removedColumnCollection.Add(columnName)
        Next

        ' Only one column is dropped here. The same column name is also among those removed from
        ' the B06x09 table.
        RemoveColumns(convertedTable, removedColumnCollection)

        Return convertedTable

    End Function

    ''' <summary>
    ''' M_HtsB06x24の項目追加
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x24(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable

        ' テーブルコピー
        Dim convertedTable As DataTable = originalTable.Copy()

        ' 追加項目
        convertedTable.Columns.Add("TokiZeigakuKojoGaku", GetType(Decimal))

        ' TokiZeigakuKojoGaku is added without a value. Once the table carries its 2024 name, the
        ' 1:2 stage adds further columns to it through m_addCoumunListB06x24.
        Return convertedTable

    End Function

    ''' <summary>
    ''' M_HtsB11x01x02xの項目削除
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB11x01x02(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable

        ' テーブルコピー
        Dim convertedTable As DataTable = originalTable.Copy()

        ' 削除するカラム名を定義
        Dim removeColumnNames() As String = {"KoekiKuriireLimitGaku", _
            "KoekiKuriireLimitGakuKbn", _
            "KoekiKuriireLimitGakuBunshi"}

        'カラムの削除
        Dim removedColumnCollection As New RemovedColumnCollection()
        For Each columnName As String In removeColumnNames
            removedColumnCollection.Add(columnName)
        Next

        ' Three columns are dropped and nothing is added; the row count and the other values are
        ' kept.
        RemoveColumns(convertedTable, removedColumnCollection)

        Return convertedTable

    End Function
    ''' <summary>
    ''' M_HtsB15xの項目削除
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB15(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable

        ' テーブルコピー
        Dim convertedTable As DataTable = originalTable.Copy()

        ' 削除するカラム名を定義
        Dim removeColumnNames() As String = {"SonkinSannyuLimitRoundKbn"}

        'カラムの削除
        Dim removedColumnCollection As New RemovedColumnCollection()
        For Each columnName As String In removeColumnNames
            removedColumnCollection.Add(columnName)
        Next

        '損金算入限度計算の端数処理(共通) 対応に伴う項目削除
        RemoveColumns(convertedTable, removedColumnCollection)

        Return convertedTable

    End Function
    ''' <summary>
    ''' M_HtsC06x05xの一般被用者及び個人事業者の法人税額の計算書 修正に伴う 項目追加
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06x05(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable

        ' テーブルコピー
        Dim convertedTable As DataTable = originalTable.Copy()

        ' 追加項目
        convertedTable.Columns.Add("IryoHojinShotokuKeisanSakuseiKbn", GetType(Boolean))
        convertedTable.Columns.Add("HikazeiIryoShotokuGakuKbn", GetType(Boolean))

        'データの更新
        For Each row As DataRow In convertedTable.Rows
            ' IryoHojinShotokuKeisanSakuseiKbn always starts False. HikazeiIryoShotokuGakuKbn is
            ' derived from the amount already stored, so the new toggle matches existing data. An
            ' amount of 0 gives False; 150000, or any other non-zero value including a negative
            ' one, gives True.
            SetValue(row, "IryoHojinShotokuKeisanSakuseiKbn", False)

            '「非課税の医療所得の金額」が0かどうかで区分を設定する
            If NDec(row("HikazeiIryoShotokuGaku")) = 0 Then
                SetValue(row, "HikazeiIryoShotokuGakuKbn", False)
            Else
                SetValue(row, "HikazeiIryoShotokuGakuKbn", True)
            End If
        Next

        Return convertedTable

    End Function

    ''' <summary>
    ''' M_HtsIryoHojinKeisanshoの事業年度に応じた行の追加
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsIryoHojinKeisansho(ByVal userContext As UserContextData) As DataTable

        'テーブル定義を作成
        Dim convertedTable As DataTable = AddHtsIryoHojinKeisansho()

        '事業年度に応じた行の追加
        Dim targetRow As DataRow
        ' One row is created per JigyoYoshikiKbn value, so the new table starts with exactly two
        ' rows carrying the office and internal IDs from userContext plus the code "0" or "1".
        ' Only the two Kbn flags get False; every amount and name column stays DBNull.
        Dim jigyoKbnList() As String = New String() {"0", "1"}
        For Each jigyoKbn As String In jigyoKbnList
            targetRow = convertedTable.NewRow()
            SetValue(targetRow, "JimushoID", userContext.JimushoID)
            SetValue(targetRow, "NaibuID", userContext.Komonsaki.NaibuID)
            SetValue(targetRow, "JigyoYoshikiKbn", jigyoKbn)
            SetValue(targetRow, "ShakaihokenShotokuKingakuKbn", False)
            SetValue(targetRow, "KurikoshikessonTokiKojogakuKbn", False)
            'ユーザーID
            SetValue(targetRow, "LastUpdateUserID", userContext.User.UserID)
            'システム日時
            SetValue(targetRow, "LastUpdateTime", Now())
            ' Now() gives local system time. The same user and timestamp audit pattern is used for
            ' every row this class seeds.
            convertedTable.Rows.Add(targetRow)
        Next

        Return convertedTable

    End Function

    ''' <summary>
    ''' M_HtsWordProcessorOutputInfoの削除したテーブルに対応する帳票クラス名を追加
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="originalTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsWordProcessorOutputInfo(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        ' テーブルコピー
        Dim convertedTable As DataTable = originalTable.Copy()
        '置換する帳票クラス名
        Dim addReportCollection As New Dictionary(Of String, String)
        ' Keys are report class names to find and values are their replacements. This pair follows
        ' the rename of M_HtsWB06x24x2023 to M_HtsWB06x22x2024 in the rename map.
        addReportCollection.Add("HtsWB06x24Edit", "HtsWB06x22Edit")
        Dim targetRow As DataRow

        ' For each pair, only the first row whose ReportClassName equals the key is rewritten,
        ' because FirstOrDefault is used. Further matching rows keep the old name, and a key with
        ' no match is skipped.
        For Each keyPair As KeyValuePair(Of String, String) In addReportCollection
            'ReportClassNameの置換対象を取得
            targetRow = (From row As DataRow In convertedTable
                         Where NStr(row("ReportClassName")).Equals(keyPair.Key)).FirstOrDefault
            'ReportClassNameを置換
            If targetRow IsNot Nothing Then
                SetValue(targetRow, "ReportClassName", keyPair.Value)
            End If
        Next

        '追加したテーブルに対応する帳票クラス名を追加
        targetRow = convertedTable.NewRow()
        ' The HtsWB12x13Edit row is appended on every call, with OutputKbn "0" and no check for an
        ' existing row of that class. The only caller is ConvertTables.
        SetValue(targetRow, "JimushoID", userContext.JimushoID)
        SetValue(targetRow, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(targetRow, "ReportClassName", "HtsWB12x13Edit")
        SetValue(targetRow, "OutputKbn", "0")
        'ユーザーID
        SetValue(targetRow, "LastUpdateUserID", userContext.User.UserID)
        'システム日時
        SetValue(targetRow, "LastUpdateTime", Now())

        convertedTable.Rows.Add(targetRow)

        Return convertedTable
    End Function

    ''' <summary>
    ''' M_HtsWB12x13に新規行追加
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsWB12x13(ByVal userContext As UserContextData) As DataTable

        '新設テーブルにデータを追加するため、一旦テーブル定義のみ作成
        Dim convertedTable As DataTable = AddHtsWB12x13()

        '行の追加
        Dim targetRow As DataRow
        ' Seeds one page-1 row with only the key, page and audit columns set; every No and
        ' M-prefixed column stays DBNull.
        targetRow = convertedTable.NewRow()
        SetValue(targetRow, "JimushoID", userContext.JimushoID)
        SetValue(targetRow, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(targetRow, "PageNumber", 1)
        'ユーザーID
        SetValue(targetRow, "LastUpdateUserID", userContext.User.UserID)
        'システム日時
        SetValue(targetRow, "LastUpdateTime", Now())

        convertedTable.Rows.Add(targetRow)

        Return convertedTable

    End Function
    ''' <summary>
    ''' M_HtsWB13x05に新規行追加
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsWB13x05(ByVal userContext As UserContextData) As DataTable

        '新設テーブルにデータを追加するため、一旦テーブル定義のみ作成
        Dim convertedTable As DataTable = AddHtsWB13x05()

        '行の追加
        Dim targetRow As DataRow
        ' This is the same single page-1 seed as ConvertHtsWB12x13, built against the WB13x05
        ' definition.
        targetRow = convertedTable.NewRow()
        SetValue(targetRow, "JimushoID", userContext.JimushoID)
        SetValue(targetRow, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(targetRow, "PageNumber", 1)
        'ユーザーID
        SetValue(targetRow, "LastUpdateUserID", userContext.User.UserID)
        'システム日時
        SetValue(targetRow, "LastUpdateTime", Now())

        convertedTable.Rows.Add(targetRow)

        Return convertedTable

    End Function

    ''' <summary>
    ''' M_HtsIryoHojinKeisansho2024テーブルの新規テーブル定義の追加
    ''' </summary>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function AddHtsIryoHojinKeisansho() As DataTable

        ' テーブル定義
        Dim convertedTable As New DataTable("M_HtsIryoHojinKeisansho2024")

        ' Builds an empty table with no rows, keys or constraints; ConvertHtsIryoHojinKeisansho
        ' fills it. Every SetValue there names a column defined here, so renaming a column here
        ' means changing the seeding code too.
        convertedTable.Columns.Add("JimushoID", GetType(String))
        convertedTable.Columns.Add("NaibuID", GetType(Integer))
        convertedTable.Columns.Add("JigyoYoshikiKbn", GetType(String))
        convertedTable.Columns.Add("SoShotokuKingaku", GetType(Decimal))
        convertedTable.Columns.Add("IryohokengyoShokuKingaku", GetType(Decimal))
        convertedTable.Columns.Add("SonotaShotokuKingaku", GetType(Decimal))
        convertedTable.Columns.Add("TochiJoto", GetType(Decimal))
        convertedTable.Columns.Add("ShakaihokenIryoShunyu", GetType(Decimal))
        convertedTable.Columns.Add("IryohokengyoSoShunyu", GetType(Decimal))
        convertedTable.Columns.Add("ShakaihokenShotokuKingaku", GetType(Decimal))
        convertedTable.Columns.Add("ShakaihokenShotokuKingakuKbn", GetType(Boolean))
        convertedTable.Columns.Add("TokiShotokuKingaku", GetType(Decimal))
        convertedTable.Columns.Add("KurikoshikessonTokiKojogaku", GetType(Decimal))
        convertedTable.Columns.Add("KurikoshikessonTokiKojogakuKbn", GetType(Boolean))
        convertedTable.Columns.Add("KazeihyojunShotokukingaku", GetType(Decimal))
        convertedTable.Columns.Add("ShakaiHokenKenkoHoken", GetType(Decimal))
        convertedTable.Columns.Add("ShakaiHokenKokuminKenkoHoken", GetType(Decimal))
        convertedTable.Columns.Add("ShakaiHokenKoreishaIryoKakuho", GetType(Decimal))
        convertedTable.Columns.Add("ShakaiHokenSeninHoken", GetType(Decimal))
        convertedTable.Columns.Add("ShakaiHokenKokkaKomuinKyosaiKumiai", GetType(Decimal))
        convertedTable.Columns.Add("ShakaiHokenBoeishoShokuinKyuyo", GetType(Decimal))
        convertedTable.Columns.Add("ShakaiHokenChihoKomuinKyosaiKumiai", GetType(Decimal))
        convertedTable.Columns.Add("ShakaiHokenShigakuKyoshokuinKyosai", GetType(Decimal))
        convertedTable.Columns.Add("ShakaiHokenSenshobyoshaTokubetsu", GetType(Decimal))
        convertedTable.Columns.Add("ShakaiHokenBoshiHogo", GetType(Decimal))
        convertedTable.Columns.Add("ShakaiHokenJidoFukushi", GetType(Decimal))
        convertedTable.Columns.Add("ShakaiHokenGenbakuHibakushaEngo", GetType(Decimal))
        convertedTable.Columns.Add("ShakaiHokenSeikatsuHogo", GetType(Decimal))
        convertedTable.Columns.Add("ShakaiHokenChugokuZanryuJiritsuShien", GetType(Decimal))
        convertedTable.Columns.Add("ShakaiHokenSeishinHoken", GetType(Decimal))
        convertedTable.Columns.Add("ShakaiHokenMayakuTorishimari", GetType(Decimal))
        convertedTable.Columns.Add("ShakaiHokenKansenYobo", GetType(Decimal))
        convertedTable.Columns.Add("ShakaiHokenShinshinSoshitsu", GetType(Decimal))
        convertedTable.Columns.Add("ShakaiHokenKaigoHoken", GetType(Decimal))
        convertedTable.Columns.Add("ShakaiHokenShogaishaNichijoseikatsu", GetType(Decimal))
        convertedTable.Columns.Add("ShakaiHokenNanbyoKanja", GetType(Decimal))
        convertedTable.Columns.Add("ShakaiHokenKomokumei", GetType(String))
        convertedTable.Columns.Add("ShakaiHokenKingaku", GetType(Decimal))
        convertedTable.Columns.Add("ShakaiHokenKei", GetType(Decimal))
        convertedTable.Columns.Add("SonotaRodoshaSaigaiHoshoHoken", GetType(Decimal))
        convertedTable.Columns.Add("SonotaKaigoHoken", GetType(Decimal))
        convertedTable.Columns.Add("SonotaJihiShinryo", GetType(Decimal))
        convertedTable.Columns.Add("SonotaNyuinryoSagaku", GetType(Decimal))
        convertedTable.Columns.Add("SonotaKenkoShindanJutakuIryo", GetType(Decimal))
        convertedTable.Columns.Add("SonotaSonotaIryo", GetType(Decimal))
        convertedTable.Columns.Add("SonotaJimuToriatsukaiTesuryo", GetType(Decimal))
        convertedTable.Columns.Add("SonotaKanjaShokujidai", GetType(Decimal))
        convertedTable.Columns.Add("SonotaKenkoShindanShomei", GetType(Decimal))
        convertedTable.Columns.Add("SonotaJutakuGiko", GetType(Decimal))
        convertedTable.Columns.Add("SonotaShokutaku", GetType(Decimal))
        convertedTable.Columns.Add("SonotaRishi", GetType(Decimal))
        convertedTable.Columns.Add("SonotaDenwaShiyoryo", GetType(Decimal))
        convertedTable.Columns.Add("SonotaSeisanhinHanbai", GetType(Decimal))
        convertedTable.Columns.Add("SonotaKomokumei1", GetType(String))
        convertedTable.Columns.Add("SonotaKingaku1", GetType(Decimal))
        convertedTable.Columns.Add("SonotaKomokumei2", GetType(String))
        convertedTable.Columns.Add("SonotaKingaku2", GetType(Decimal))
        convertedTable.Columns.Add("SonotaFuzuiShunyu", GetType(Decimal))
        convertedTable.Columns.Add("SonotaKei", GetType(Decimal))
        convertedTable.Columns.Add("SonotaZigyoShohinHanbai", GetType(Decimal))
        convertedTable.Columns.Add("SonotaZigyoBuppinShisanKashitsuke", GetType(Decimal))
        convertedTable.Columns.Add("SonotaZigyoKomokumei", GetType(String))
        convertedTable.Columns.Add("SonotaZigyoKingaku", GetType(Decimal))
        convertedTable.Columns.Add("SonotaZigyoKei", GetType(Decimal))
        convertedTable.Columns.Add("SoshunyuKingaku", GetType(Decimal))
        ' RowVersion is a Byte() column, as in the other new definitions, and stays DBNull in
        ' every seeded row. The two audit columns after it are the ones the seeders fill.
        convertedTable.Columns.Add("RowVersion", GetType(Byte()))
        convertedTable.Columns.Add("LastUpdateUserID", GetType(String))
        convertedTable.Columns.Add("LastUpdateTime", GetType(DateTime))

        Return convertedTable

    End Function

    ''' <summary>
    ''' M_HtsWB12x13x2024テーブルの新規テーブル定義の追加
    ''' </summary>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function AddHtsWB12x13() As DataTable

        ' テーブル定義
        Dim convertedTable As New DataTable("M_HtsWB12x13x2024")

        ' Defines the empty WB12x13 table. Columns are grouped by name prefix (M1 to M6, Toki,
        ' Kei, M11, M22, M33), and the same No numbers repeat across groups. A column is therefore
        ' identified by prefix and number together.
        convertedTable.Columns.Add("JimushoID", GetType(String))
        convertedTable.Columns.Add("NaibuID", GetType(Integer))
        convertedTable.Columns.Add("PageNumber", GetType(Integer))
        convertedTable.Columns.Add("No01", GetType(String))
        convertedTable.Columns.Add("No02", GetType(String))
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
        convertedTable.Columns.Add("No22", GetType(Decimal))
        convertedTable.Columns.Add("M1_From", GetType(DateTime))
        convertedTable.Columns.Add("M1_To", GetType(DateTime))
        convertedTable.Columns.Add("M1_No23", GetType(Decimal))
        convertedTable.Columns.Add("M1_No24", GetType(Decimal))
        convertedTable.Columns.Add("M1_No25", GetType(Decimal))
        convertedTable.Columns.Add("M1_No26", GetType(Decimal))
        convertedTable.Columns.Add("M1_No27", GetType(Decimal))
        convertedTable.Columns.Add("M2_From", GetType(DateTime))
        convertedTable.Columns.Add("M2_To", GetType(DateTime))
        convertedTable.Columns.Add("M2_No23", GetType(Decimal))
        convertedTable.Columns.Add("M2_No24", GetType(Decimal))
        convertedTable.Columns.Add("M2_No25", GetType(Decimal))
        convertedTable.Columns.Add("M2_No26", GetType(Decimal))
        convertedTable.Columns.Add("M2_No27", GetType(Decimal))
        convertedTable.Columns.Add("M2_No28", GetType(Decimal))
        convertedTable.Columns.Add("M3_From", GetType(DateTime))
        convertedTable.Columns.Add("M3_To", GetType(DateTime))
        convertedTable.Columns.Add("M3_No23", GetType(Decimal))
        convertedTable.Columns.Add("M3_No24", GetType(Decimal))
        convertedTable.Columns.Add("M3_No25", GetType(Decimal))
        convertedTable.Columns.Add("M3_No26", GetType(Decimal))
        convertedTable.Columns.Add("M3_No27", GetType(Decimal))
        convertedTable.Columns.Add("M3_No28", GetType(Decimal))
        convertedTable.Columns.Add("M4_From", GetType(DateTime))
        convertedTable.Columns.Add("M4_To", GetType(DateTime))
        convertedTable.Columns.Add("M4_No23", GetType(Decimal))
        convertedTable.Columns.Add("M4_No24", GetType(Decimal))
        convertedTable.Columns.Add("M4_No25", GetType(Decimal))
        convertedTable.Columns.Add("M4_No26", GetType(Decimal))
        convertedTable.Columns.Add("M4_No27", GetType(Decimal))
        convertedTable.Columns.Add("M4_No28", GetType(Decimal))
        convertedTable.Columns.Add("M5_From", GetType(DateTime))
        convertedTable.Columns.Add("M5_To", GetType(DateTime))
        convertedTable.Columns.Add("M5_No23", GetType(Decimal))
        convertedTable.Columns.Add("M5_No24", GetType(Decimal))
        convertedTable.Columns.Add("M5_No25", GetType(Decimal))
        convertedTable.Columns.Add("M5_No26", GetType(Decimal))
        convertedTable.Columns.Add("M5_No27", GetType(Decimal))
        convertedTable.Columns.Add("M5_No28", GetType(Decimal))
        convertedTable.Columns.Add("M6_From", GetType(DateTime))
        convertedTable.Columns.Add("M6_To", GetType(DateTime))
        convertedTable.Columns.Add("M6_No23", GetType(Decimal))
        convertedTable.Columns.Add("M6_No24", GetType(Decimal))
        convertedTable.Columns.Add("M6_No25", GetType(Decimal))
        convertedTable.Columns.Add("M6_No26", GetType(Decimal))
        convertedTable.Columns.Add("M6_No27", GetType(Decimal))
        convertedTable.Columns.Add("M6_No28", GetType(Decimal))
        convertedTable.Columns.Add("Toki_No23", GetType(Decimal))
        convertedTable.Columns.Add("Toki_No28", GetType(Decimal))
        convertedTable.Columns.Add("Kei_No23", GetType(Decimal))
        convertedTable.Columns.Add("Kei_No24", GetType(Decimal))
        convertedTable.Columns.Add("Kei_No25", GetType(Decimal))
        convertedTable.Columns.Add("Kei_No26", GetType(Decimal))
        convertedTable.Columns.Add("Kei_No27", GetType(Decimal))
        convertedTable.Columns.Add("Kei_No28", GetType(Decimal))
        convertedTable.Columns.Add("M11_No29", GetType(String))
        convertedTable.Columns.Add("M11_No30", GetType(DateTime))
        convertedTable.Columns.Add("M11_No31", GetType(Decimal))
        convertedTable.Columns.Add("M11_No32", GetType(Decimal))
        convertedTable.Columns.Add("M11_No33", GetType(Decimal))
        convertedTable.Columns.Add("M11_No34", GetType(Decimal))
        convertedTable.Columns.Add("M11_No40", GetType(Decimal))
        convertedTable.Columns.Add("M11_No42", GetType(Decimal))
        convertedTable.Columns.Add("M11_No43", GetType(Decimal))
        convertedTable.Columns.Add("M22_No29", GetType(String))
        convertedTable.Columns.Add("M22_No30", GetType(DateTime))
        convertedTable.Columns.Add("M22_No31", GetType(Decimal))
        convertedTable.Columns.Add("M22_No32", GetType(Decimal))
        convertedTable.Columns.Add("M22_No33", GetType(Decimal))
        convertedTable.Columns.Add("M22_No34", GetType(Decimal))
        convertedTable.Columns.Add("M22_No40", GetType(Decimal))
        convertedTable.Columns.Add("M22_No42", GetType(Decimal))
        convertedTable.Columns.Add("M22_No43", GetType(Decimal))
        convertedTable.Columns.Add("M33_No29", GetType(String))
        convertedTable.Columns.Add("M33_No30", GetType(DateTime))
        convertedTable.Columns.Add("M33_No31", GetType(Decimal))
        convertedTable.Columns.Add("M33_No32", GetType(Decimal))
        convertedTable.Columns.Add("M33_No33", GetType(Decimal))
        convertedTable.Columns.Add("M33_No34", GetType(Decimal))
        convertedTable.Columns.Add("M33_No40", GetType(Decimal))
        convertedTable.Columns.Add("M33_No42", GetType(Decimal))
        convertedTable.Columns.Add("M33_No43", GetType(Decimal))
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
        convertedTable.Columns.Add("Kei_No41", GetType(Decimal))
        convertedTable.Columns.Add("Kei_No43", GetType(Decimal))
        convertedTable.Columns.Add("RowVersion", GetType(Byte()))
        convertedTable.Columns.Add("LastUpdateUserID", GetType(String))
        convertedTable.Columns.Add("LastUpdateTime", GetType(DateTime))

        Return convertedTable

    End Function

    ''' <summary>
    ''' M_HtsWB13x05x2024テーブルの新規テーブル定義の追加
    ''' </summary>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function AddHtsWB13x05() As DataTable

        ' テーブル定義
        Dim convertedTable As New DataTable("M_HtsWB13x05x2024")

        ' Defines the empty WB13x05 table. Groups M1 to M4 each repeat columns No01 to No31 with
        ' the same types, M5 holds a reduced subset with a split No03 pair, and the unprefixed
        ' No32 to No46 and Sonota columns follow. Date is the VB alias of DateTime, so these
        ' columns have the same type as the DateTime columns elsewhere.
        convertedTable.Columns.Add("JimushoID", GetType(String))
        convertedTable.Columns.Add("NaibuID", GetType(Integer))
        convertedTable.Columns.Add("PageNumber", GetType(Integer))
        convertedTable.Columns.Add("Gou", GetType(String))
        convertedTable.Columns.Add("No29_Kbn", GetType(String))
        convertedTable.Columns.Add("M1_No01", GetType(String))
        convertedTable.Columns.Add("M1_No02", GetType(String))
        convertedTable.Columns.Add("M1_No03", GetType(Date))
        convertedTable.Columns.Add("M1_No04", GetType(String))
        convertedTable.Columns.Add("M1_No05", GetType(Decimal))
        convertedTable.Columns.Add("M1_No06", GetType(Date))
        convertedTable.Columns.Add("M1_No07", GetType(Decimal))
        convertedTable.Columns.Add("M1_No08", GetType(Decimal))
        convertedTable.Columns.Add("M1_No09", GetType(Decimal))
        convertedTable.Columns.Add("M1_No10", GetType(Decimal))
        convertedTable.Columns.Add("M1_No11", GetType(Decimal))
        convertedTable.Columns.Add("M1_No12", GetType(String))
        convertedTable.Columns.Add("M1_No13", GetType(String))
        convertedTable.Columns.Add("M1_No14", GetType(String))
        convertedTable.Columns.Add("M1_No15", GetType(Date))
        convertedTable.Columns.Add("M1_No16", GetType(Decimal))
        convertedTable.Columns.Add("M1_No17", GetType(Date))
        convertedTable.Columns.Add("M1_No18", GetType(Date))
        convertedTable.Columns.Add("M1_No19", GetType(Date))
        convertedTable.Columns.Add("M1_No20", GetType(Decimal))
        convertedTable.Columns.Add("M1_No21", GetType(Decimal))
        convertedTable.Columns.Add("M1_No22", GetType(Decimal))
        convertedTable.Columns.Add("M1_No23", GetType(Decimal))
        convertedTable.Columns.Add("M1_No24", GetType(Decimal))
        convertedTable.Columns.Add("M1_No25", GetType(Decimal))
        convertedTable.Columns.Add("M1_No26", GetType(Decimal))
        convertedTable.Columns.Add("M1_No27", GetType(Decimal))
        convertedTable.Columns.Add("M1_No28", GetType(Decimal))
        convertedTable.Columns.Add("M1_No29", GetType(Decimal))
        convertedTable.Columns.Add("M1_No30", GetType(Decimal))
        convertedTable.Columns.Add("M1_No31", GetType(Decimal))
        convertedTable.Columns.Add("M2_No01", GetType(String))
        convertedTable.Columns.Add("M2_No02", GetType(String))
        convertedTable.Columns.Add("M2_No03", GetType(Date))
        convertedTable.Columns.Add("M2_No04", GetType(String))
        convertedTable.Columns.Add("M2_No05", GetType(Decimal))
        convertedTable.Columns.Add("M2_No06", GetType(Date))
        convertedTable.Columns.Add("M2_No07", GetType(Decimal))
        convertedTable.Columns.Add("M2_No08", GetType(Decimal))
        convertedTable.Columns.Add("M2_No09", GetType(Decimal))
        convertedTable.Columns.Add("M2_No10", GetType(Decimal))
        convertedTable.Columns.Add("M2_No11", GetType(Decimal))
        convertedTable.Columns.Add("M2_No12", GetType(String))
        convertedTable.Columns.Add("M2_No13", GetType(String))
        convertedTable.Columns.Add("M2_No14", GetType(String))
        convertedTable.Columns.Add("M2_No15", GetType(Date))
        convertedTable.Columns.Add("M2_No16", GetType(Decimal))
        convertedTable.Columns.Add("M2_No17", GetType(Date))
        convertedTable.Columns.Add("M2_No18", GetType(Date))
        convertedTable.Columns.Add("M2_No19", GetType(Date))
        convertedTable.Columns.Add("M2_No20", GetType(Decimal))
        convertedTable.Columns.Add("M2_No21", GetType(Decimal))
        convertedTable.Columns.Add("M2_No22", GetType(Decimal))
        convertedTable.Columns.Add("M2_No23", GetType(Decimal))
        convertedTable.Columns.Add("M2_No24", GetType(Decimal))
        convertedTable.Columns.Add("M2_No25", GetType(Decimal))
        convertedTable.Columns.Add("M2_No26", GetType(Decimal))
        convertedTable.Columns.Add("M2_No27", GetType(Decimal))
        convertedTable.Columns.Add("M2_No28", GetType(Decimal))
        convertedTable.Columns.Add("M2_No29", GetType(Decimal))
        convertedTable.Columns.Add("M2_No30", GetType(Decimal))
        convertedTable.Columns.Add("M2_No31", GetType(Decimal))
        convertedTable.Columns.Add("M3_No01", GetType(String))
        convertedTable.Columns.Add("M3_No02", GetType(String))
        convertedTable.Columns.Add("M3_No03", GetType(Date))
        convertedTable.Columns.Add("M3_No04", GetType(String))
        convertedTable.Columns.Add("M3_No05", GetType(Decimal))
        convertedTable.Columns.Add("M3_No06", GetType(Date))
        convertedTable.Columns.Add("M3_No07", GetType(Decimal))
        convertedTable.Columns.Add("M3_No08", GetType(Decimal))
        convertedTable.Columns.Add("M3_No09", GetType(Decimal))
        convertedTable.Columns.Add("M3_No10", GetType(Decimal))
        convertedTable.Columns.Add("M3_No11", GetType(Decimal))
        convertedTable.Columns.Add("M3_No12", GetType(String))
        convertedTable.Columns.Add("M3_No13", GetType(String))
        convertedTable.Columns.Add("M3_No14", GetType(String))
        convertedTable.Columns.Add("M3_No15", GetType(Date))
        convertedTable.Columns.Add("M3_No16", GetType(Decimal))
        convertedTable.Columns.Add("M3_No17", GetType(Date))
        convertedTable.Columns.Add("M3_No18", GetType(Date))
        convertedTable.Columns.Add("M3_No19", GetType(Date))
        convertedTable.Columns.Add("M3_No20", GetType(Decimal))
        convertedTable.Columns.Add("M3_No21", GetType(Decimal))
        convertedTable.Columns.Add("M3_No22", GetType(Decimal))
        convertedTable.Columns.Add("M3_No23", GetType(Decimal))
        convertedTable.Columns.Add("M3_No24", GetType(Decimal))
        convertedTable.Columns.Add("M3_No25", GetType(Decimal))
        convertedTable.Columns.Add("M3_No26", GetType(Decimal))
        convertedTable.Columns.Add("M3_No27", GetType(Decimal))
        convertedTable.Columns.Add("M3_No28", GetType(Decimal))
        convertedTable.Columns.Add("M3_No29", GetType(Decimal))
        convertedTable.Columns.Add("M3_No30", GetType(Decimal))
        convertedTable.Columns.Add("M3_No31", GetType(Decimal))
        convertedTable.Columns.Add("M4_No01", GetType(String))
        convertedTable.Columns.Add("M4_No02", GetType(String))
        convertedTable.Columns.Add("M4_No03", GetType(Date))
        convertedTable.Columns.Add("M4_No04", GetType(String))
        convertedTable.Columns.Add("M4_No05", GetType(Decimal))
        convertedTable.Columns.Add("M4_No06", GetType(Date))
        convertedTable.Columns.Add("M4_No07", GetType(Decimal))
        convertedTable.Columns.Add("M4_No08", GetType(Decimal))
        convertedTable.Columns.Add("M4_No09", GetType(Decimal))
        convertedTable.Columns.Add("M4_No10", GetType(Decimal))
        convertedTable.Columns.Add("M4_No11", GetType(Decimal))
        convertedTable.Columns.Add("M4_No12", GetType(String))
        convertedTable.Columns.Add("M4_No13", GetType(String))
        convertedTable.Columns.Add("M4_No14", GetType(String))
        convertedTable.Columns.Add("M4_No15", GetType(Date))
        convertedTable.Columns.Add("M4_No16", GetType(Decimal))
        convertedTable.Columns.Add("M4_No17", GetType(Date))
        convertedTable.Columns.Add("M4_No18", GetType(Date))
        convertedTable.Columns.Add("M4_No19", GetType(Date))
        convertedTable.Columns.Add("M4_No20", GetType(Decimal))
        convertedTable.Columns.Add("M4_No21", GetType(Decimal))
        convertedTable.Columns.Add("M4_No22", GetType(Decimal))
        convertedTable.Columns.Add("M4_No23", GetType(Decimal))
        convertedTable.Columns.Add("M4_No24", GetType(Decimal))
        convertedTable.Columns.Add("M4_No25", GetType(Decimal))
        convertedTable.Columns.Add("M4_No26", GetType(Decimal))
        convertedTable.Columns.Add("M4_No27", GetType(Decimal))
        convertedTable.Columns.Add("M4_No28", GetType(Decimal))
        convertedTable.Columns.Add("M4_No29", GetType(Decimal))
        convertedTable.Columns.Add("M4_No30", GetType(Decimal))
        convertedTable.Columns.Add("M4_No31", GetType(Decimal))
        convertedTable.Columns.Add("M5_No03_Over", GetType(Date))
        convertedTable.Columns.Add("M5_No03_Under", GetType(Date))
        convertedTable.Columns.Add("M5_No05", GetType(Decimal))
        convertedTable.Columns.Add("M5_No07", GetType(Decimal))
        convertedTable.Columns.Add("M5_No08", GetType(Decimal))
        convertedTable.Columns.Add("M5_No09", GetType(Decimal))
        convertedTable.Columns.Add("M5_No10", GetType(Decimal))
        convertedTable.Columns.Add("M5_No16", GetType(Decimal))
        convertedTable.Columns.Add("M5_No20", GetType(Decimal))
        convertedTable.Columns.Add("M5_No21", GetType(Decimal))
        convertedTable.Columns.Add("M5_No22", GetType(Decimal))
        convertedTable.Columns.Add("M5_No23", GetType(Decimal))
        convertedTable.Columns.Add("M5_No24", GetType(Decimal))
        convertedTable.Columns.Add("M5_No25", GetType(Decimal))
        convertedTable.Columns.Add("M5_No26", GetType(Decimal))
        convertedTable.Columns.Add("M5_No27", GetType(Decimal))
        convertedTable.Columns.Add("M5_No28", GetType(Decimal))
        convertedTable.Columns.Add("M5_No29", GetType(Decimal))
        convertedTable.Columns.Add("M5_No30", GetType(Decimal))
        convertedTable.Columns.Add("M5_No31", GetType(Decimal))
        convertedTable.Columns.Add("No32", GetType(Decimal))
        convertedTable.Columns.Add("No33", GetType(Decimal))
        convertedTable.Columns.Add("No34", GetType(Decimal))
        convertedTable.Columns.Add("No35_Kbn", GetType(String))
        convertedTable.Columns.Add("No35", GetType(Decimal))
        convertedTable.Columns.Add("No36", GetType(Decimal))
        convertedTable.Columns.Add("No37", GetType(Decimal))
        convertedTable.Columns.Add("No38", GetType(Decimal))
        convertedTable.Columns.Add("No39", GetType(Decimal))
        convertedTable.Columns.Add("No40", GetType(Decimal))
        convertedTable.Columns.Add("No41_Kbn", GetType(String))
        convertedTable.Columns.Add("No41", GetType(Decimal))
        convertedTable.Columns.Add("No42", GetType(Decimal))
        convertedTable.Columns.Add("No43", GetType(Decimal))
        convertedTable.Columns.Add("No44", GetType(Decimal))
        convertedTable.Columns.Add("No45", GetType(Decimal))
        convertedTable.Columns.Add("No46", GetType(Decimal))
        convertedTable.Columns.Add("Sonota", GetType(String))
        convertedTable.Columns.Add("RowVersion", GetType(Byte()))
        convertedTable.Columns.Add("LastUpdateUserID", GetType(String))
        convertedTable.Columns.Add("LastUpdateTime", GetType(DateTime))

        Return convertedTable

    End Function

    ''' <summary>
    ''' テーブルのリネーム処理
    ''' </summary>
    ''' <param name="convertedTable">変換されたDataTable</param>
    ''' <returns>リネームされたDataTable</returns>
    ''' <remarks></remarks>
    Private Function RenameTableName(ByVal convertedTable As DataTable) As DataTable

        ' Three cases are checked in this order. A retired table keeps its 2023 name for
        ' RemoveTables to find, a mapped table takes its name from m_renameTableList20240601, and
        ' everything else goes through ReplaceVersion. The delete list is checked first, so a name
        ' in both lists would not be renamed. For example, M_HtsB06x14x2023 becomes
        ' M_HtsB06x12x2024 from the map, whatever ReplaceVersion would make of it.
        Dim tableName As String = convertedTable.TableName
        If m_deleteTableNameList20240601.Contains(tableName) Then
            '削除するテーブルの場合は何もしない

        ElseIf m_renameTableList20240601.Keys.Contains(tableName) Then
            'リネームするテーブルの場合リネームする
            convertedTable.TableName = m_renameTableList20240601(tableName)
        Else
            'それ以外のテーブル: テーブル名のバージョンを置換
            convertedTable.TableName = ReplaceVersion(convertedTable.TableName)
        End If

        ' The same DataTable instance is returned, with only its TableName changed.
        Return convertedTable

    End Function

#End Region

#Region "テーブルのカラム変更情報"

    ''' <summary>変更があったテーブル名 Key:変更前のテーブル名,Value:変更後のテーブル名</summary>
    Private ReadOnly m_renameTableList20240601 As Dictionary(Of String, String)

    ''' <summary>削除になったテーブル名のリスト</summary>
    Private ReadOnly m_deleteTableNameList20240601 As String() = _
        {"M_HtsB06x12x2023", _
         "M_HtsB12x13x2023", _
         "M_HtsB12x13Meisai2023", _
         "M_HtsWB13x05x2023"}


    #Region "M_HtsTokubetsuKojoMeisai2024"
    ''' <summary>
    ''' Each m_addCoumunList map pairs a column name with a type name that AddColumn resolves
    ''' through System.Type.GetType. Values must therefore resolve without an assembly qualifier, as
    ''' core names such as System.Decimal do. New fills the maps, and GetAddColumnInfo picks one by
    ''' 2024 table name.
    ''' </summary>
    Private m_addCoumunListTokubetsuKojoMeisai As Dictionary(Of String, String)
    #End Region

    #Region "M_HtsChokaKoseigakuMeisai2024"
    Private m_addCoumunListChokaKoseigakuMeisai As Dictionary(Of String, String)

    #End Region

    #Region "M_HtsB06x07x2024"
    Private m_addCoumunListB06x07 As Dictionary(Of String, String)
    #End Region

    #Region "M_HtsB06x24x2024"
    Private m_addCoumunListB06x24 As Dictionary(Of String, String)
    #End Region

    #Region "M_HtsB06x24f1x2024"
    Private m_addCoumunListB06x24f1 As Dictionary(Of String, String)
    #End Region

    #Region "M_HtsC06x02x05x2024"
    Private m_addCoumunListC06x02x05 As Dictionary(Of String, String)
    #End Region

    #Region "M_HtsC06x06x2024"
    Private m_addCoumunListC06x06 As Dictionary(Of String, String)
    #End Region
    #Region "M_HtsC06x05x2024"
    ''' <summary>
    ''' This is the only column-removal map of the 1:2 stage, used by GetDeleteColumnInfo for
    ''' M_HtsC06x05x2024. Unlike the add maps that New fills, it is initialised inline.
    ''' </summary>
    Private m_deleteCoumunListC06x05 As String() = _
        {"KasanKasaiSonshitsuKessonGaku"}
    #End Region

#End Region

    ''' <summary>
    ''' Fills the rename map and the 1:2 add-column maps. Dictionary.Add throws ArgumentException on
    ''' a repeated key, so each table or column name may appear only once per map.
    ''' </summary>
    Public Sub New()
        m_renameTableList20240601 = New Dictionary(Of String, String)
        'Key:変更前のテーブル名,Value:変更後のテーブル名
        m_renameTableList20240601.Add("M_HtsB06x14x2023", "M_HtsB06x12x2024")
        ' Mapped values are final 2024 names and do not pass through ReplaceVersion. Several B06
        ' tables move two numbers down here: 14 to 12, 17 to 15, 25 to 23 and 26 to 24.
        m_renameTableList20240601.Add("M_HtsB06x14Meisai2x2023", "M_HtsB06x12Meisai2x2024")
        m_renameTableList20240601.Add("M_HtsB06x17x2023", "M_HtsB06x15x2024")
        m_renameTableList20240601.Add("M_HtsB06x17Meisai2023", "M_HtsB06x15Meisai2024")
        m_renameTableList20240601.Add("M_HtsB06x25x2023", "M_HtsB06x23x2024")
        m_renameTableList20240601.Add("M_HtsB06x25Meisai2023", "M_HtsB06x23Meisai2024")
        ' This entry must stay in step with the ConvertTables case that hands M_HtsB06x26x2023 to
        ' ConvertHtsB06x24, and with the M_HtsB06x24x2024 entry in GetAddColumnInfo.
        m_renameTableList20240601.Add("M_HtsB06x26x2023", "M_HtsB06x24x2024")
        m_renameTableList20240601.Add("M_HtsB06x26f1x2023", "M_HtsB06x24f1x2024")
        ' The report-name swap in ConvertHtsWordProcessorOutputInfo pairs with this rename.
        m_renameTableList20240601.Add("M_HtsWB06x24x2023", "M_HtsWB06x22x2024")

        '■カラム追加
        #Region "M_HtsTokubetsuKojoMeisai"
        m_addCoumunListTokubetsuKojoMeisai = New Dictionary(Of String, String)

        m_addCoumunListTokubetsuKojoMeisai.Add("KyuyoUpKojoKanogakuZenkiKei", "System.Decimal")
        m_addCoumunListTokubetsuKojoMeisai.Add("KyuyoChokaKoseigakuZenkiKei", "System.Decimal")
        m_addCoumunListTokubetsuKojoMeisai.Add("KyuyoSpecialKojogakuZenkiKei", "System.Decimal")
        #End Region

        #Region "M_HtsChokaKoseigakuMeisai2024"
        ' Holds ten numbered slots plus two totals. ReDefineTableFrom1To2 adds them on top of the
        ' Sangyo columns that ConvertHtsChokaKoseigakuMeisai added in the structural stage.
        m_addCoumunListChokaKoseigakuMeisai = New Dictionary(Of String, String)

        '1
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoUpKojoJigyonendoFrom1", "System.DateTime")
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoUpKojoJigyonendoTo1", "System.DateTime")
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoUpKojoKanogaku1", "System.Decimal")
        '2
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoUpKojoJigyonendoFrom2", "System.DateTime")
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoUpKojoJigyonendoTo2", "System.DateTime")
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoUpKojoKanogaku2", "System.Decimal")
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoUpKojoChokaKoseigaku2", "System.Decimal")
        '3
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoUpKojoJigyonendoFrom3", "System.DateTime")
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoUpKojoJigyonendoTo3", "System.DateTime")
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoUpKojoKanogaku3", "System.Decimal")
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoUpKojoChokaKoseigaku3", "System.Decimal")
        '4
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoUpKojoJigyonendoFrom4", "System.DateTime")
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoUpKojoJigyonendoTo4", "System.DateTime")
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoUpKojoKanogaku4", "System.Decimal")
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoUpKojoChokaKoseigaku4", "System.Decimal")
        '5
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoUpKojoJigyonendoFrom5", "System.DateTime")
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoUpKojoJigyonendoTo5", "System.DateTime")
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoUpKojoKanogaku5", "System.Decimal")
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoUpKojoChokaKoseigaku5", "System.Decimal")
        '6
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoUpKojoJigyonendoFrom6", "System.DateTime")
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoUpKojoJigyonendoTo6", "System.DateTime")
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoUpKojoKanogaku6", "System.Decimal")
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoUpKojoChokaKoseigaku6", "System.Decimal")
        '7
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoUpKojoJigyonendoFrom7", "System.DateTime")
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoUpKojoJigyonendoTo7", "System.DateTime")
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoUpKojoKanogaku7", "System.Decimal")
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoUpKojoChokaKoseigaku7", "System.Decimal")
        '8
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoUpKojoJigyonendoFrom8", "System.DateTime")
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoUpKojoJigyonendoTo8", "System.DateTime")
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoUpKojoKanogaku8", "System.Decimal")
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoUpKojoChokaKoseigaku8", "System.Decimal")
        '9
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoUpKojoJigyonendoFrom9", "System.DateTime")
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoUpKojoJigyonendoTo9", "System.DateTime")
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoUpKojoKanogaku9", "System.Decimal")
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoUpKojoChokaKoseigaku9", "System.Decimal")
        '10
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoUpKojoJigyonendoFrom10", "System.DateTime")
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoUpKojoJigyonendoTo10", "System.DateTime")
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoUpKojoKanogaku10", "System.Decimal")
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoUpKojoChokaKoseigaku10", "System.Decimal")
        '計
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoUpKojoKanogakuZenkiKei", "System.Decimal")
        m_addCoumunListChokaKoseigakuMeisai.Add("KyuyoChokaKoseigakuZenkiKei", "System.Decimal")
        #End Region

        #Region "M_HtsB06x07x2024"
        m_addCoumunListB06x07 = New Dictionary(Of String, String)

        m_addCoumunListB06x07.Add("TokuteizeigakuKojoKiteiTekiyoHantei", "System.Boolean")
        #End Region

        #Region "M_HtsB06x24x2024"
        ' The data step fills five of these columns: KoyoshaKyuyoHiKyoikuKunrenhiRateKbn,
        ' TekiyoKbn2 and the three KuruminEruboshiRateGaitoKbn flags. The remaining columns stay
        ' DBNull.
        m_addCoumunListB06x24 = New Dictionary(Of String, String)

        m_addCoumunListB06x24.Add("KoyoshaKyuyoHiKyoikuKunrenhiRate", "System.Decimal")
        m_addCoumunListB06x24.Add("KoyoshaKyuyoHiKyoikuKunrenhiRateKbn", "System.Boolean")

        m_addCoumunListB06x24.Add("TekiyoKbn2", "System.String")

        m_addCoumunListB06x24.Add("Dai1TekiyoKeizokuKyuyoZokaRateOver2", "System.Decimal")
        m_addCoumunListB06x24.Add("Dai1TekiyoKyoikuKunrenhiZokaRateOver2", "System.Decimal")
        m_addCoumunListB06x24.Add("Dai1KuruminEruboshiRateGaitoKbn", "System.Boolean")
        m_addCoumunListB06x24.Add("Dai1KuruminEruboshiRate", "System.Decimal")
        m_addCoumunListB06x24.Add("Dai1TekiyoZeigakuKojoGendoGaku2", "System.Decimal")

        m_addCoumunListB06x24.Add("Dai2TekiyoKeizokuKyuyoZokaRateOver2", "System.Decimal")
        m_addCoumunListB06x24.Add("Dai2TekiyoKyoikuKunrenhiZokaRateOver2", "System.Decimal")
        m_addCoumunListB06x24.Add("Dai2KuruminEruboshiRateGaitoKbn", "System.Boolean")
        m_addCoumunListB06x24.Add("Dai2KuruminEruboshiRate", "System.Decimal")
        m_addCoumunListB06x24.Add("Dai2TekiyoZeigakuKojoGendoGaku2", "System.Decimal")

        m_addCoumunListB06x24.Add("Dai3TekiyoKeizokuKyuyoZokaRateOver2", "System.Decimal")
        m_addCoumunListB06x24.Add("Dai3TekiyoKyoikuKunrenhiZokaRateOver2", "System.Decimal")
        m_addCoumunListB06x24.Add("Dai3KuruminEruboshiRateGaitoKbn", "System.Boolean")
        m_addCoumunListB06x24.Add("Dai3KuruminEruboshiRate", "System.Decimal")
        m_addCoumunListB06x24.Add("Dai3TekiyoZeigakuKojoGendoGaku2", "System.Decimal")

        m_addCoumunListB06x24.Add("ZenkiSashihikiTokiZeigakuKijyunZangaku", "System.Decimal")
        m_addCoumunListB06x24.Add("ZenkiKurikoshiZeigakuKojoGendoChokaGaku", "System.Decimal")
        m_addCoumunListB06x24.Add("ZenkiKurikoshiZeigakukojoKanoGaku", "System.Decimal")
        m_addCoumunListB06x24.Add("ZenkiChoseimaeHojinZeigakuChokaKoseiGaku", "System.Decimal")
        m_addCoumunListB06x24.Add("ZenkiTokiKurikoshiZeigakuKojoGaku", "System.Decimal")
        #End Region

        #Region "M_HtsB06x24f1x2024"
        ' These are summary columns on the B06x24f1 table; row-level detail goes into the separate
        ' M_HtsB06x24f1Meisai2024 table from AddTableHtsB06x24f1Meisai.
        m_addCoumunListB06x24f1 = New Dictionary(Of String, String)

        m_addCoumunListB06x24f1.Add("SubtotalZenkiKurikoshiGaku", "System.Decimal")
        m_addCoumunListB06x24f1.Add("SubtotalTokiKojoKanoGaku", "System.Decimal")
        m_addCoumunListB06x24f1.Add("SubtotalYokukiKurikoshiGaku", "System.Decimal")

        m_addCoumunListB06x24f1.Add("TokiZenkiKurikoshiGaku", "System.Decimal")
        m_addCoumunListB06x24f1.Add("TokiTokiKojoKanoGaku", "System.Decimal")
        m_addCoumunListB06x24f1.Add("TokiYokukiKurikoshiGakuSoto", "System.Decimal")
        m_addCoumunListB06x24f1.Add("TokiYokukiKurikoshiGaku", "System.Decimal")

        m_addCoumunListB06x24f1.Add("TotalYokukiKurikoshiGaku", "System.Decimal")
        #End Region

        #Region "M_HtsC06x02x05x2024"
        m_addCoumunListC06x02x05 = New Dictionary(Of String, String)

        m_addCoumunListC06x02x05.Add("SubTotalKojoKampuHojinZei", "System.Decimal")
        m_addCoumunListC06x02x05.Add("SubTotalKiKojoGaku", "System.Decimal")
        m_addCoumunListC06x02x05.Add("SubTotalKojoMisaiGaku", "System.Decimal")
        m_addCoumunListC06x02x05.Add("SubTotalTokiKojoGaku", "System.Decimal")
        m_addCoumunListC06x02x05.Add("SubTotalYokukiKurikoshiGaku", "System.Decimal")
        m_addCoumunListC06x02x05.Add("TokiKojoGaku", "System.Decimal")

        m_addCoumunListC06x02x05.Add("TotalKojoKampuHojinZeiDojo", "System.Decimal")
        m_addCoumunListC06x02x05.Add("TotalKojoMisaiGakuDojo", "System.Decimal")
        m_addCoumunListC06x02x05.Add("TotalTokiKojoGakuDojo", "System.Decimal")
        m_addCoumunListC06x02x05.Add("TotalYokukiKurikoshiGakuDojo", "System.Decimal")

        m_addCoumunListC06x02x05.Add("TotalKojoKampuHojinZeiDojoSoto", "System.Decimal")
        m_addCoumunListC06x02x05.Add("TotalKojoMisaiGakuDojoSoto", "System.Decimal")
        m_addCoumunListC06x02x05.Add("TotalYokukiKurikoshiGakuDojoSoto", "System.Decimal")
        #End Region

        #Region "M_HtsC06x06x2024"
        m_addCoumunListC06x06 = New Dictionary(Of String, String)

        m_addCoumunListC06x06.Add("Fusoku9Jo8KoKojogakuShunyuKingakuOnly", "System.Decimal")
        m_addCoumunListC06x06.Add("Fusoku9Jo24KoKojogaku", "System.Decimal")

        #End Region
    End Sub


#Region "プライベートメソッド"

    ''' <summary>
    ''' Returns the add-column map for a 2024 table name, or Nothing for tables that gain no columns
    ''' in the 1:2 stage. Matching is on the exact name, so it only works on data whose tables
    ''' already carry their 2024 names.
    ''' </summary>
    Private Function GetAddColumnInfo(ByVal tableName As String) As Dictionary(Of String, String)

        Select Case tableName
            Case "M_HtsTokubetsuKojoMeisai2024"
                Return m_addCoumunListTokubetsuKojoMeisai
            Case "M_HtsChokaKoseigakuMeisai2024"
                Return m_addCoumunListChokaKoseigakuMeisai
            Case "M_HtsB06x07x2024"
                Return m_addCoumunListB06x07
            Case "M_HtsB06x24x2024"
                Return m_addCoumunListB06x24
            Case "M_HtsB06x24f1x2024"
                Return m_addCoumunListB06x24f1
            Case "M_HtsC06x02x05x2024"
                Return m_addCoumunListC06x02x05
            Case "M_HtsC06x06x2024"
                Return m_addCoumunListC06x06

            Case Else
                Return Nothing

        End Select

    End Function

    ''' <summary>
    ''' Returns the columns to drop for a table, or Nothing. Only M_HtsC06x05x2024 has any.
    ''' </summary>
    Private Function GetDeleteColumnInfo(ByVal tableName As String) As String()

        Select Case tableName
            Case "M_HtsC06x05x2024"
                Return m_deleteCoumunListC06x05

            Case Else
                Return Nothing

        End Select

    End Function

    ''' <summary>
    ''' 変換前のテーブルを変換後テーブル定義に合わせるために直す
    ''' </summary>
    ''' <param name="originalData">変換前データ</param>
    ''' <returns></returns>
    Private Function ReDefineTableFrom1To2(ByVal originalData As DataSet) As DataSet
        ' Builds a new DataSet from copies, leaving the source DataSet and its tables untouched. A
        ' table that already belongs to originalData could not be added here anyway. Each copy may
        ' gain columns and then lose columns, in that order, before it is added.
        Dim convertedData As New DataSet
        Dim convertedTable As DataTable = Nothing
        Dim addColumnInfo As Dictionary(Of String, String) = Nothing
        Dim deleteColumnInfo As String() = Nothing
        For Each table As DataTable In originalData.Tables
            convertedTable = table.Copy()
            'カラム追加が必要なテーブルの場合、追加カラム情報を取得
            addColumnInfo = GetAddColumnInfo(convertedTable.TableName)
            If addColumnInfo IsNot Nothing Then
                'カラムの追加
                convertedTable = AddColumn(convertedTable, addColumnInfo)
                addColumnInfo = Nothing

            End If

            'カラム削除が必要なテーブルの場合、削除カラム情報を取得
            deleteColumnInfo = GetDeleteColumnInfo(convertedTable.TableName)
            If deleteColumnInfo IsNot Nothing Then
                convertedTable = DeleteColumn(convertedTable, deleteColumnInfo)
                deleteColumnInfo = Nothing
            End If

            convertedData.Tables.Add(convertedTable)

            convertedTable = Nothing

        Next

        'テーブル定義が必要な場合追加
        AddTablesFrom1To2(convertedData)

        ' AddTablesFrom1To2 has already added M_HtsB06x24f1Meisai2024 as an empty table. The
        ' copied set must not contain that name beforehand, or Tables.Add throws.
        Return convertedData

    End Function

    ''' <summary>
    ''' Both MenuConvertController and Convert2 use this entry point. It only forwards to
    ''' ConvertDataFrom1To2, so both paths run the same data steps.
    ''' </summary>
    Private Function ConvertFrom1To2(ByVal userContext As UserContextData, ByVal originalData As DataSet) As DataSet
        '項目追加
        Dim convertedData As DataSet = ConvertDataFrom1To2(userContext, originalData)

        Return convertedData
    End Function
    ''' <summary>
    ''' 1:2変換 テーブルのデータを変換
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="originalData">変換前のデータ(内部系正式セット)</param>
    ''' <returns>変換後のデータ</returns>
    ''' <remarks></remarks>
    Private Function ConvertDataFrom1To2(ByVal userContext As UserContextData _
                                    , ByVal originalData As DataSet) As DataSet

        Dim convertedData As New DataSet
        ' B06x07 is taken from the source set before the loop, so the B06x24 step can read the
        ' employee count whichever table comes first. It is the unconverted source table and is
        ' looked up by name, so it is Nothing when that table is absent.
        Dim b06x07Table As DataTable = originalData.Tables("M_HtsB06x07x2024")
        Dim newTable As DataTable = Nothing
        Dim addColumnInfo As Dictionary(Of String, String) = Nothing

        For Each table As DataTable In originalData.Tables
            ' Every table is copied into the new DataSet; four names get row-level changes and the
            ' rest pass through as plain copies.
            newTable = table.Copy()

            'テーブル別データ変換処理
            Select Case table.TableName
                Case "M_HtsBasicInfo2024"
                    newTable = ConvertDataHtsBasicInfoFrom1To2(userContext, newTable)
                Case "M_HtsB06x07x2024"
                    newTable = ConvertDataHtsB06x07From1To2(userContext, newTable)
                Case "M_HtsB06x24x2024"
                    newTable = ConvertDataHtsB06x24From1To2(userContext, newTable, b06x07Table)

                Case "M_HtsB06x24f1Meisai2024"
                    newTable = ConvertDataHtsB06x24f1MeisaiFrom1To2(userContext, newTable)

            End Select
            '変更を確定しておく
            newTable.AcceptChanges()

            ' The AcceptChanges call just before applies to every table, copied or converted. In
            ' the returned set, the seeded Meisai rows and the values set above therefore have
            ' RowState Unchanged and report no pending changes.
            convertedData.Tables.Add(newTable)

            newTable = Nothing

        Next

        Return convertedData
    End Function

    ''' <summary>
    ''' Adds the empty M_HtsB06x24f1Meisai2024 definition. Its ten starter rows come later from
    ''' ConvertDataHtsB06x24f1MeisaiFrom1To2.
    ''' </summary>
    Private Sub AddTablesFrom1To2(ByVal convertedData As DataSet)

        Dim convertedTable As DataTable

        convertedTable = AddTableHtsB06x24f1Meisai()
        convertedData.Tables.Add(convertedTable)

        convertedTable = Nothing


    End Sub
    Private Function AddTableHtsB06x24f1Meisai() As DataTable

        ' テーブル定義
        Dim convertedTable As New DataTable("M_HtsB06x24f1Meisai2024")

        ' 追加項目
        convertedTable.Columns.Add("JimushoID", GetType(String))
        ' Each row carries a MeisaiID, a From/To DateTime pair, Decimal amounts, a KojoKanoGakuKbn
        ' flag and audit columns. No primary key or constraint is declared here.
        convertedTable.Columns.Add("NaibuID", GetType(Integer))
        convertedTable.Columns.Add("MeisaiID", GetType(Integer))
        convertedTable.Columns.Add("JigyoNendoFrom", GetType(DateTime))
        convertedTable.Columns.Add("JigyoNendoTo", GetType(DateTime))
        convertedTable.Columns.Add("ZenkiKurikoshiGaku", GetType(Decimal))
        convertedTable.Columns.Add("KojoKanoGakuKbn", GetType(Boolean))
        convertedTable.Columns.Add("KojoKanoGaku", GetType(Decimal))
        convertedTable.Columns.Add("YokukiKurikoshiGakuSoto", GetType(Decimal))
        convertedTable.Columns.Add("YokukiKurikoshiGaku", GetType(Decimal))
        convertedTable.Columns.Add("RowVersion", GetType(Byte()))
        convertedTable.Columns.Add("LastUpdateUserID", GetType(String))
        convertedTable.Columns.Add("LastUpdateTime", GetType(DateTime))
        Return convertedTable

    End Function

    ''' <summary>
    ''' M_HtsBasicInfoの変換 1:2
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="targetTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertDataHtsBasicInfoFrom1To2(ByVal userContext As UserContextData _
                                        , ByVal targetTable As DataTable) As DataTable


        '変換バージョン
        For Each row As DataRow In targetTable.Rows
            ' Writes ConvertedVersion into every row. After this, RequireConvert on the stored
            ' value returns False, which keeps MenuConvertController from running the 1:2 step on
            ' this data again.
            SetValue(row, "UpdateVersion", ConvertedVersion)
        Next

        Return targetTable

    End Function

    ''' <summary>
    ''' M_HtsB06x07の変換 1:2
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="targetTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertDataHtsB06x07From1To2(ByVal userContext As UserContextData _
                                        , ByVal targetTable As DataTable) As DataTable


        ' The flag added by ReDefineTableFrom1To2 gets False in every row; otherwise existing rows
        ' would hold DBNull.
        For Each row As DataRow In targetTable.Rows
            '初期値設定
            SetValue(row, "TokuteizeigakuKojoKiteiTekiyoHantei", False)

        Next

        Return targetTable

    End Function

    ''' <summary>
    ''' M_HtsB06x24の変換 1:2
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="targetTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertDataHtsB06x24From1To2(ByVal userContext As UserContextData _
                                        , ByVal targetTable As DataTable _
                                        , ByVal b06x07Table As DataTable) As DataTable


        ' In every row, the Kbn flag and the three GaitoKbn flags are set to False. TekiyoKbn2 is
        ' derived only when userContext.Komonsaki.FromJigyoNendo is on or after the cutoff that
        ' DateValue parses; otherwise it is left as it is.
        For Each row As DataRow In targetTable.Rows
            '初期値設定
            SetValue(row, "KoyoshaKyuyoHiKyoikuKunrenhiRateKbn", False)

            '判定欄の変更
            If DateValue("2024/4/1") <= userContext.Komonsaki.FromJigyoNendo Then
                If NStr(row("TekiyoKbn")).Equals("0") Then
                    ' Only the first B06x07 row is consulted, so B06x07 must hold at least one row
                    ' when this branch is reached. The test is strictly greater than 2000: a
                    ' KimatsujugyoinSu of 2001 or 2500 gives "0", and exactly 2000 or 150 gives
                    ' "1".
                    If 2000 < NInt(b06x07Table.Rows(0)("KimatsujugyoinSu")) Then
                        '雇用者の数2001人以上
                        SetValue(row, "TekiyoKbn2", "0")
                    Else
                        '雇用者の数2000人以下
                        SetValue(row, "TekiyoKbn2", "1")
                    End If
                Else
                    ' Any TekiyoKbn other than "0" maps to "2" without the employee count being
                    ' read.
                    SetValue(row, "TekiyoKbn2", "2")
                End If
            End If

            '初期値設定
            SetValue(row, "Dai1KuruminEruboshiRateGaitoKbn", False)
            SetValue(row, "Dai2KuruminEruboshiRateGaitoKbn", False)
            SetValue(row, "Dai3KuruminEruboshiRateGaitoKbn", False)

        Next

        Return targetTable

    End Function

    ''' <summary>
    ''' M_HtsB06x24f1Meisaiの変換 1:2
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="targetTable">変換前のテーブル</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertDataHtsB06x24f1MeisaiFrom1To2(ByVal userContext As UserContextData _
                                         , ByVal targetTable As DataTable) As DataTable

        Dim tergetRow As DataRow
        Dim i As Integer = 0

        ' i runs from 0 to 9 inclusive, so ten rows with MeisaiID 0 to 9 are appended to whatever
        ' the table already holds. On Convert2's redefine path the table is the empty definition
        ' from AddTableHtsB06x24f1Meisai, which gives exactly these ten rows. Only the key, the
        ' KojoKanoGakuKbn flag and the audit columns are set.
        For i = 0 To 9
            tergetRow = targetTable.NewRow()
            SetValue(tergetRow, "JimushoID", userContext.JimushoID)
            SetValue(tergetRow, "NaibuID", userContext.Komonsaki.NaibuID)
            SetValue(tergetRow, "MeisaiID", i)
            SetValue(tergetRow, "KojoKanoGakuKbn", False)

            'ユーザーID
            SetValue(tergetRow, "LastUpdateUserID", userContext.User.UserID)
            'システム日時
            SetValue(tergetRow, "LastUpdateTime", Now())

            targetTable.Rows.Add(tergetRow)
        Next

        Return targetTable

    End Function

    ''' <summary>
    ''' Appends each listed column in place and returns the same table. Type.GetType returns Nothing
    ''' for a name it cannot resolve, so each map value must be a resolvable type name. Adding a
    ''' column whose name already exists throws DuplicateNameException; Convert2's already-converted
    ''' branch avoids that case.
    ''' </summary>
    Private Function AddColumn(ByVal targetTable As DataTable, ByVal addColumnInfo As Dictionary(Of String, String)) As DataTable

        For Each column As KeyValuePair(Of String, String) In addColumnInfo
            targetTable.Columns.Add(column.Key, System.Type.GetType(column.Value))
        Next

        Return targetTable

    End Function

    ''' <summary>
    ''' Uses the same RemoveColumns pattern as the structural converters, driven by a name array
    ''' instead of a literal list. The table is changed in place and returned.
    ''' </summary>
    Private Function DeleteColumn(ByVal targetTable As DataTable, ByVal deleteColumnInfo As String()) As DataTable

        Dim removedColumnCollection As New RemovedColumnCollection()

        For Each column As String In deleteColumnInfo
            removedColumnCollection.Add(column)
        Next

        RemoveColumns(targetTable, removedColumnCollection)

        Return targetTable

    End Function

    ''' <summary>
    ''' 変換フラグを更新する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="convertKbn">定期変換かどうか</param>
    ''' <param name="convertedData">変換後の内部系正式セット</param>
    ''' <remarks></remarks>
    Private Sub UpdateConvertFlg(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, ByVal convertedData As DataSet)

        '変換完了フラグを更新
        For Each row As DataRow In convertedData.Tables("M_HtsBasicInfo2024").Rows
            ' Sets ConvertFlg to True on every row of the basic-info table in the converted set.
            ' The table is looked up by its 2024 name, so the converted set must carry it.
            SetValue(row, "ConvertFlg", True)
        Next

    End Sub

#End Region

End Class

' Upgrades a client's 2022-format tax data set to the 2023 layout in two stages and stamps each
' stage into UpdateVersion. In the first stage, ConvertTables copies every table, reshapes the
' ones it knows and renames each copy through RenameTableName. In that stage, data not stamped
' 20220901 is first passed through HtsConvert2022Logic; the stage ends with the intermediate stamp
' 20230601. AddTables then builds M_HtsB08x01x2023 from two 2022 tables that RemoveTables later
' drops, so AddTables has to run before RemoveTables. Because 20230601 differs from
' ConvertedVersion, RequireConvert still returns True, and MenuConvertController or Convert2 runs
' the second stage, ConvertFrom1To2. That stage restamps 20230901 and defaults ShunyuShihonkinKbn.
Imports Jalnorex.Pap05.Framework.Data
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Library

''' <summary>
''' 2023(R05)変換クラス
''' </summary>
''' <remarks></remarks>
Public Class HtsConvert2023Logic
    Inherits HtsConvertBase

    'バージョン設定
    Private Const ConvertedVersion As String = "20230901"
    ''' <summary>
    ''' Passed to IsRevisionCheck in MenuConvertController; when that check does not pass, the data
    ''' is handed back as is and no conversion or flag update happens.
    ''' </summary>
    Private Const Revision As String = "35.1.0"

    ''' <summary>
    ''' Seven 2022 tables with no 2023 counterpart. RenameTableName leaves these names unchanged so
    ''' that RemoveTables can find them by their 2022 names, and ConvertHtsB08x01 still reads
    ''' M_HtsB08x01x2022 and M_HtsB08x01f01x2022 before they are removed. M_HtsB06x26x2022 is
    ''' dropped here while a different table, M_HtsB06x31x2022, takes the name M_HtsB06x26x2023
    ''' through the rename list below, so the two must not be confused when editing either list.
    ''' </summary>
    Private ReadOnly m_deleteTableNameList20230601 As String() = New String() _
            {"M_HtsB06x26x2022", "M_HtsB06x28x2022", "M_HtsB06x29x2022", "M_HtsB08x01x2022", "M_HtsB08x01f01x2022", "M_HtsC06x05x06x2022", "M_HtsWB13x08x2022"}
    'RENAMEするテーブル一覧
    Private ReadOnly m_renameTableList20230601 As New Dictionary(Of String, String) From {
                                                                        {"M_HtsB06x18x2022", "M_HtsB06x17x2023"},
                                                                        {"M_HtsB06x18Meisai2022", "M_HtsB06x17Meisai2023"},
                                                                        {"M_HtsB06x27x2022", "M_HtsB06x25x2023"},
                                                                        {"M_HtsB06x27Meisai2022", "M_HtsB06x25Meisai2023"},
                                                                        {"M_HtsB06x31x2022", "M_HtsB06x26x2023"},
                                                                        {"M_HtsB06x31f1x2022", "M_HtsB06x26f1x2023"},
                                                                        {"M_HtsWB06x25x2022", "M_HtsWB06x24x2023"}
                                                                        }
    ''' <summary>
    ''' Extra columns for M_HtsC06x05x02x03x2023, keyed by column name, with the type held as a type
    ''' name string. AddColumn resolves the string with Type.GetType, so a core type name such as
    ''' System.Boolean works, while a type from another assembly would need an assembly-qualified
    ''' name. GetAddColumnInfo hands this instance out directly, not a copy.
    ''' </summary>
    Private m_addCoumunListC06x05x02x03 As New Dictionary(Of String, String) From {
                                                                        {"ShunyuShihonkinKbn", "System.Boolean"}
                                                                        }

#Region "COMMON"
    ''' <summary>
    ''' Convert対象バージョン
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Overrides ReadOnly Property CurrentVersion() As Integer
        Get
            ' Version of the data this class accepts. ConvertTables also passes it to
            ' HtsConvert2022Logic.Convert as the target when the 2022 data carries a stamp other
            ' than 20220901.
            Return 2022
        End Get
    End Property

    ''' <summary>
    ''' Convert後のバージョン
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Overrides ReadOnly Property NextVersion() As Integer
        Get
            ' Version the converted data belongs to, used alongside CurrentVersion by the base
            ' conversion flow.
            Return 2023
        End Get
    End Property

    ''' <summary>
    ''' Convertコントローラー
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="convertKbn">帳簿の区分</param>
    ''' <param name="originalData">元のデータ</param>
    ''' <param name="updateVersion">更新バージョン</param>
    ''' <param name="connection">コネクション</param>
    ''' <param name="transaction">トランザクション</param>
    ''' <returns>変換後データセット、必要なし場合はNothing</returns>
    ''' <remarks></remarks>
    Public Function MenuConvertController(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, ByVal originalData As DataSet, ByVal updateVersion As String, ByVal connection As SqlConnection, ByVal transaction As SqlTransaction) As DataSet
        ' Set only when the second stage actually runs; it gates the ConvertFlg update below.
        Dim convertFlg As Boolean = False
        Dim convertedData As DataSet = Nothing

        ' First gate: IsRevisionCheck with this class's Revision. When it returns False,
        ' originalData is returned as the same instance, not as a copy.
        If (Me.IsRevisionCheck(userContext, Revision)) Then
            ' Second gate on the archive's version string. For example, 20230601, the stamp
            ' ConvertHtsBasicInfo leaves, makes RequireConvert return True and runs
            ' ConvertFrom1To2, which builds a new DataSet from copies and leaves originalData
            ' unchanged. A stamp of 20230901 returns False, and originalData comes back untouched.
            If Me.RequireConvert(updateVersion) Then
                'バージョンアップによるデータのコンバート
                convertedData = Me.ConvertFrom1To2(userContext, originalData)
                convertFlg = True
            Else
                'バージョンアップ不要（変換なし　＞　コンバート済）
                'バージョン1→2への変換が不要な場合
                convertedData = originalData
            End If
        Else
            'バージョンアップ不要（改訂なし　＞　コンバートなし）改訂前の変更なし年度　データ確認用
            convertedData = originalData
        End If

        ' The flag update runs only on a freshly converted set, never on an originalData that was
        ' passed straight through.
        If convertFlg = True Then
            ' UpdateConvertFlg looks for M_HtsBasicInfo2023 in the converted set, so the data
            ' reaching this path must already carry the 2023 table names.
            Me.UpdateConvertFlg(userContext, convertKbn, convertedData)
        End If

        ' The result is either a new converted DataSet or the very instance passed in, so a caller
        ' that modifies it may be modifying its own input.
        Return convertedData
    End Function

    ''' <summary>
    ''' 変換が必要かどうか
    ''' </summary>
    ''' <param name="updateVersion">書庫のバージョン</param>
    ''' <returns>変換必要なし場合trueをかえす。</returns>
    ''' <remarks></remarks>
    Public Function RequireConvert(ByVal updateVersion As String) As Boolean
        ' Returns True whenever the stored version differs from ConvertedVersion (20230901),
        ' meaning the second stage still has to run. Any other value, including the intermediate
        ' 20230601, counts as needing conversion. The comparison is an exact ordinal string match,
        ' and updateVersion must not be Nothing, since Equals is called on it.
        Return Not updateVersion.Equals(ConvertedVersion)
    End Function

    ''' <summary>
    ''' テーブルの内容を変換する
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="convertKbn">帳簿の区分</param>
    ''' <param name="convertedData">変換後テーブル内容</param>
    ''' <param name="originalData">変換前データ</param>
    ''' <param name="connection">コネクション</param>
    ''' <param name="transaction">トランザクション</param>
    ''' <remarks></remarks>
    Protected Overrides Sub ConvertTables(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, ByVal convertedData As DataSet, ByVal originalData As DataSet, ByVal connection As SqlClient.SqlConnection, ByVal transaction As SqlClient.SqlTransaction)
        ' Reads UpdateVersion from the first row of M_HtsBasicInfo2022, so that table must exist
        ' with at least one row. A set stamped 20220901 skips this step. Any other stamp, for
        ' example 20220601, is first passed through HtsConvert2022Logic.Convert with
        ' CurrentVersion, and the returned set replaces originalData for the loop below.
        If (Not NStr(originalData.Tables.Item("M_HtsBasicInfo2022").Rows(0).Item("UpdateVersion")).Equals("20220901")) Then
            Dim hts2022Convert As New HtsConvert2022Logic
            originalData = hts2022Convert.Convert(userContext, originalData, convertKbn, connection, transaction, Me.CurrentVersion)
        End If

        Dim transData As DataTable = Nothing

        ' Each table is handled on its own. A per-table converter or a plain Copy produces a
        ' detached table, which is then renamed and added to convertedData. The copy matters
        ' because a DataTable can belong to only one DataSet, so adding an original table from
        ' originalData would throw. Tables are added in the order they appear in originalData.
        For Each orgTbl As DataTable In originalData.Tables
            ' Cleared each pass so that a table never reuses the previous iteration's result.
            transData = Nothing
            Select Case orgTbl.TableName()
                Case "M_HtsBasicInfo2022" : transData = Me.ConvertHtsBasicInfo(userContext, orgTbl)
                Case "M_HtsC06Sono2x2022" : transData = Me.ConvertHtsC06Sono2(userContext, orgTbl)
                Case "M_HtsC06x05x02x2022" : transData = Me.ConvertHtsC06x05x02(userContext, orgTbl)
                Case "M_HtsC06x05x02x02x2022" : transData = Me.ConvertHtsC06x05x02x02(userContext, orgTbl)
                Case "M_HtsC06x05x03x2022" : transData = Me.ConvertHtsC06x05x03(userContext, orgTbl)
                Case "M_HtsC06x05x03Meisai2022" : transData = Me.ConvertHtsC06x05x03Meisai(userContext, orgTbl)
                Case "M_HtsC06x05x03x02x2022" : transData = Me.ConvertHtsC06x05x03x02(userContext, orgTbl)
                Case "M_HtsC06x05x03x02HihakenMeisai2022" : transData = Me.ConvertHtsC06x05x03x02HihakenMeisai(userContext, orgTbl)
                Case "M_HtsC06x05x03x02HakenMeisai2022" : transData = Me.ConvertHtsC06x05x03x02HakenMeisai(userContext, orgTbl)
                Case "M_HtsC06x05x04x2022" : transData = Me.ConvertHtsC06x05x04(userContext, orgTbl)
                Case "M_HtsC06x05x04ShiharaiMeisai2022" : transData = Me.ConvertHtsC06x05x04ShiharaiMeisai(userContext, orgTbl)
                Case "M_HtsC06x05x04UketoriMeisai2022" : transData = Me.ConvertHtsC06x05x04UketoriMeisai(userContext, orgTbl)
                Case "M_HtsC06x05x05x2022" : transData = Me.ConvertHtsC06x05x05(userContext, orgTbl)
                Case "M_HtsC06x05x05xUketoriMeisai2022" : transData = Me.ConvertHtsC06x05x05xUketoriMeisai(userContext, orgTbl)
                Case "M_HtsC06x05x05ShiharaiMeisai2022" : transData = Me.ConvertHtsC06x05x05ShiharaiMeisai(userContext, orgTbl)
                Case "M_HtsC06x05x06x03x2022" : transData = Me.ConvertHtsC06x05x06x03(userContext, orgTbl)
                Case "M_HtsC06x14x2022" : transData = Me.ConvertHtsC06x14(userContext, orgTbl)
                Case "M_HtsB010Common2022" : transData = Me.ConvertHtsB010Common(userContext, orgTbl)
                Case "M_HtsB01x2022" : transData = Me.ConvertHtsB01(userContext, orgTbl)
                Case "M_HtsB04x2022" : transData = Me.ConvertHtsB04(userContext, orgTbl)
                Case "M_HtsB06x02x2022" : transData = Me.ConvertHtsB06x02(userContext, orgTbl)
                Case "M_HtsTokubetsuKojoMeisai2022" : transData = Me.ConvertHtsTokubetsuKojoMeisai(userContext, orgTbl)
                Case "M_HtsChokaKoseigakuMeisai2022" : transData = Me.ConvertHtsChokaKoseigakuMeisai(userContext, orgTbl)
                Case "M_HtsB06x07x2022" : transData = Me.ConvertHtsB06x07(userContext, orgTbl)
                Case "M_HtsB06x09x2022" : transData = Me.ConvertHtsB06x09(userContext, orgTbl)
                ' The case matches the 2022 source name. The converted copy is then renamed to
                ' M_HtsB06x17Meisai2023 by m_renameTableList20230601, not by ReplaceVersion.
                Case "M_HtsB06x18Meisai2022" : transData = Me.ConvertHtsB06x17Meisai(userContext, orgTbl)
                Case "M_HtsB11x01x02x2022" : transData = Me.ConvertHtsB11x01x02(userContext, orgTbl)
                Case "M_HtsKampuSeikyusho2022" : transData = Me.ConvertHtsKampuSeikyusho(userContext, orgTbl)
                Case "M_HtsSaigaiKampuSeikyuCommon2022" : transData = Me.ConvertHtsSaigaiKampuSeikyuCommon(userContext, orgTbl)
                Case "M_HtsWordProcessorOutputInfo2022" : transData = Me.ConvertHtsWordProcessorOutputInfo(userContext, orgTbl)
                Case "M_HtsWB13x05x2022" : transData = Me.ConvertHtsWB13x05(userContext, orgTbl)
                ' Tables without structural changes are copied as they are. Tables on the delete
                ' list also take this path and keep their 2022 names until RemoveTables drops
                ' them.
                Case Else : transData = orgTbl.Copy()
            End Select

            '削除したテーブルをコンバート後テーブルに追加
            Dim renamedTransData As DataTable = Me.RenameTableName(transData)
            ' RenameTableName changes TableName on the same instance and returns it. The table
            ' therefore lands in convertedData under its 2023 name, or under its unchanged 2022
            ' name when it is on the delete list. Two tables ending with the same name would make
            ' Tables.Add throw.
            convertedData.Tables.Add(renamedTransData)
        Next
    End Sub

    ''' <summary>
    ''' テーブルの追加
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="convertKbn">帳簿の区分</param>
    ''' <param name="convertedData">コンバート後のデータ</param>
    ''' <param name="connection">コネクション</param>
    ''' <param name="transaction">トランザクション</param>
    ''' <remarks></remarks>
    Protected Overrides Sub AddTables(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, ByVal convertedData As DataSet, ByVal connection As SqlClient.SqlConnection, ByVal transaction As SqlClient.SqlTransaction)
        ' Builds M_HtsB08x01x2023 from the first rows of M_HtsB08x01x2022 and M_HtsB08x01f01x2022
        ' in convertedData. Both are on the delete list, so this must run while they are still
        ' present. The new table is created under its 2023 name and bypasses RenameTableName.
        convertedData.Tables.Add(Me.ConvertHtsB08x01(userContext, convertedData))
    End Sub

    ''' <summary>
    ''' テーブルの削除
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="convertKbn">帳簿の区分</param>
    ''' <param name="convertedData">コンバート後のデータ</param>
    ''' <param name="connection">コネクション</param>
    ''' <param name="transaction">トランザクション</param>
    ''' <remarks></remarks>
    Protected Overrides Sub RemoveTables(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, ByVal convertedData As DataSet, ByVal connection As SqlClient.SqlConnection, ByVal transaction As SqlClient.SqlTransaction)
        ' Removes tables by name from the converted set. DataTableCollection.Remove(String) throws
        ' ArgumentException when a name is absent, so every listed table has to be present. That
        ' holds when ConvertTables copied it from originalData under its 2022 name.
        For Each deleteTableName As String In Me.m_deleteTableNameList20230601
            convertedData.Tables.Remove(deleteTableName)
        Next
    End Sub

#End Region

#Region "CONVERT2"
    ''' <summary>
    ''' バージョン2への変換メイン
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="originalData">元のデータ</param>
    ''' <param name="convertKbn">帳簿の区分</param>
    ''' <param name="connection">コネクション</param>
    ''' <param name="transaction">トランザクション</param>
    ''' <param name="oldVerUpdateFlg">古いバージョンからの変更の場合:true</param>
    ''' <returns>変換後データセット</returns>
    ''' <remarks></remarks>
    Protected Overrides Function Convert2(ByVal userContext As UserContextData, ByVal originalData As DataSet, ByVal convertKbn As Boolean, ByVal connection As SqlClient.SqlConnection, ByVal transaction As SqlClient.SqlTransaction, ByVal oldVerUpdateFlg As Boolean) As DataSet
        '土台となるテーブルの設定
        Dim tmpData As DataSet = Nothing

        ' Skips redefinition when the caller reports an update from an older version and the 2023
        ' table already has ShunyuShihonkinKbn. DataColumnCollection.Add throws on a duplicate
        ' column name, so AddColumn must not add it a second time. For example, oldVerUpdateFlg
        ' True with the column present reuses originalData directly, while oldVerUpdateFlg False
        ' always goes through ReDefineTableFrom1To2, because AndAlso stops at the first operand.
        ' The check requires M_HtsC06x05x02x03x2023 to be in the set.
        If (oldVerUpdateFlg) AndAlso (originalData.Tables("M_HtsC06x05x02x03x2023").Columns.Contains("ShunyuShihonkinKbn")) Then
            tmpData = originalData
        Else
            ' ReDefineTableFrom1To2 works on copies in a new DataSet, so originalData is not
            ' altered by the column addition.
            tmpData = Me.ReDefineTableFrom1To2(originalData)
        End If

        ' Second stage: restamps UpdateVersion to ConvertedVersion and sets ShunyuShihonkinKbn to
        ' False on every row of M_HtsC06x05x02x03x2023, again in a new DataSet.
        Dim convertedData As DataSet = Me.ConvertFrom1To2(userContext, tmpData)

        Return convertedData
    End Function

    ''' <summary>
    ''' Hts基本情報の変換
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="originalTable">原データテーブル</param>
    ''' <returns>変換後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsBasicInfo(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        ' Every row of the copy is updated, although ConvertTables reads the stamp only from row 0
        ' of the source table.
        Dim convertedTable As DataTable = originalTable.Copy()

        For Each convertedRow As DataRow In convertedTable.Rows
            ' The first stage stamps the intermediate 20230601 rather than ConvertedVersion.
            ' RequireConvert then still returns True, which lets ConvertFrom1To2 run afterwards
            ' and stamp 20230901.
            Me.SetValue(convertedRow, "UpdateVersion", "20230601")
            ' AutoCreateZeiritsuHenkoFlg is not added in this method; it is only cleared on each
            ' row of the copy.
            Me.SetValue(convertedRow, "AutoCreateZeiritsuHenkoFlg", False)

        Next
        Return convertedTable
    End Function

    ''' <summary>
    ''' HtsC06Sono2の変換
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="originalTable">原データテーブル</param>
    ''' <returns>変換後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06Sono2(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()
        ' A column added to a table that already has rows gives those rows DBNull until the loop
        ' below fills them.
        convertedTable.Columns.Add("ChohyoSakuseiAutoHandanKbn", GetType(String))

        For Each convertedRow As DataRow In convertedTable.Rows
            ' Each carried-over row gets 1 in the new column. The eight tax-rate flags that follow
            ' are not added in this method; they are reset to False on every row.
            Me.SetValue(convertedRow, "ChohyoSakuseiAutoHandanKbn", "1")

            Me.SetValue(convertedRow, "D1Shotokuwari400UnderZeiRitsuKbn", False)
            Me.SetValue(convertedRow, "D1Shotokuwari800UnderZeiRitsuKbn", False)
            Me.SetValue(convertedRow, "D1Shotokuwari800OverZeiRitsuKbn", False)
            Me.SetValue(convertedRow, "D1ShotokuwariKeigenZeiRitsuKbn", False)
            Me.SetValue(convertedRow, "D3ShotokuwariZeiRitsuKbn", False)
            Me.SetValue(convertedRow, "D3ShunyuZeiRitsuKbn", False)
            Me.SetValue(convertedRow, "ShotokuwariZeiritsuKbn", False)
            Me.SetValue(convertedRow, "ShunyuwariZeiritsuKbn", False)
        Next

        Return convertedTable
    End Function
    ''' <summary>
    ''' HtsC06x05x02の変換
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="originalTable">原データテーブル</param>
    ''' <returns>変換後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06x05x02(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()
        ' JigyoYoshikiKbn tags rows by origin. The loop marks every row carried over from 2022
        ' with 0, and CreateHtsC06x05x02Row then appends one new row marked 1. For example, a
        ' table with 2 rows leaves this method with 3, the last being the new 1 row.
        convertedTable.Columns.Add("JigyoYoshikiKbn", GetType(String))

        For Each convertedRow As DataRow In convertedTable.Rows
            Me.SetValue(convertedRow, "JigyoYoshikiKbn", "0")
        Next

        ' The helper appends to the same table instance and returns it, so the reassignment keeps
        ' the same object. The column added above must exist before the helper calls NewRow.
        convertedTable = Me.CreateHtsC06x05x02Row(userContext, convertedTable)
        Return convertedTable
    End Function

    ''' <summary>
    ''' HtsC06x05x02x02の変換
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="originalTable">原データテーブル</param>
    ''' <returns>変換後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06x05x02x02(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()
        ' Same pattern as ConvertHtsC06x05x02: existing rows become 0, and one new row tagged 1 is
        ' appended by CreateHtsC06x05x02x02Row.
        convertedTable.Columns.Add("JigyoYoshikiKbn", GetType(String))

        For Each convertedRow As DataRow In convertedTable.Rows
            Me.SetValue(convertedRow, "JigyoYoshikiKbn", "0")
        Next

        ' The appended row also seeds the Foreign flags and ForeignCalcMethodKbn.
        convertedTable = Me.CreateHtsC06x05x02x02Row(userContext, convertedTable)
        Return convertedTable
    End Function
    ''' <summary>
    ''' HtsC06x05x03の変換
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="originalTable">原データテーブル</param>
    ''' <returns>変換後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06x05x03(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()
        ' Existing rows are tagged 0; CreateHtsC06x05x03Row appends a single row tagged 1 carrying
        ' only the keys.
        convertedTable.Columns.Add("JigyoYoshikiKbn", GetType(String))

        For Each convertedRow As DataRow In convertedTable.Rows
            Me.SetValue(convertedRow, "JigyoYoshikiKbn", "0")
        Next

        convertedTable = Me.CreateHtsC06x05x03Row(userContext, convertedTable)
        Return convertedTable
    End Function
    ''' <summary>
    ''' HtsC06x05x03Meisaiの変換
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="originalTable">原データテーブル</param>
    ''' <returns>変換後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06x05x03Meisai(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()
        ' Existing detail rows are tagged 0 like the other C06x05 tables, but no rows are appended
        ' in this method, so this table holds only 0-tagged rows afterwards.
        convertedTable.Columns.Add("JigyoYoshikiKbn", GetType(String))

        For Each convertedRow As DataRow In convertedTable.Rows
            Me.SetValue(convertedRow, "JigyoYoshikiKbn", "0")
        Next

        '明細
        Return convertedTable
    End Function

    ''' <summary>
    ''' HtsC06x05x03x02の変換
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="originalTable">原データテーブル</param>
    ''' <returns>変換後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06x05x03x02(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()
        ' Existing rows become 0, and one keyed row tagged 1 is appended.
        convertedTable.Columns.Add("JigyoYoshikiKbn", GetType(String))

        For Each convertedRow As DataRow In convertedTable.Rows
            Me.SetValue(convertedRow, "JigyoYoshikiKbn", "0")
        Next

        convertedTable = Me.CreateHtsC06x05x03x02Row(userContext, convertedTable)
        Return convertedTable
    End Function
    ''' <summary>
    ''' Tags existing detail rows with 0. CreateHtsC06x05x03x02HihakenMeisaiRow then appends one 1
    ''' row per existing row, so the row count doubles; an empty table stays empty.
    ''' </summary>
    Private Function ConvertHtsC06x05x03x02HihakenMeisai(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()
        convertedTable.Columns.Add("JigyoYoshikiKbn", GetType(String))

        For Each convertedRow As DataRow In convertedTable.Rows
            Me.SetValue(convertedRow, "JigyoYoshikiKbn", "0")
        Next

        convertedTable = Me.CreateHtsC06x05x03x02HihakenMeisaiRow(userContext, convertedTable)

        Return convertedTable
    End Function

    ''' <summary>
    ''' HtsC06x05x03x02HakenMeisaiの変換
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="originalTable">原データテーブル</param>
    ''' <returns>変換後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06x05x03x02HakenMeisai(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()
        ' Same doubling as the Hihaken detail table. N carried-over rows tagged 0 are followed by
        ' N new rows tagged 1, with MeisaiID 0 to N-1.
        convertedTable.Columns.Add("JigyoYoshikiKbn", GetType(String))

        For Each convertedRow As DataRow In convertedTable.Rows
            Me.SetValue(convertedRow, "JigyoYoshikiKbn", "0")
        Next

        convertedTable = Me.CreateHtsC06x05x03x02HakenMeisaiRow(userContext, convertedTable)
        '明細
        Return convertedTable
    End Function

    ''' <summary>
    ''' HtsC06x05x04の変換
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="originalTable">原データテーブル</param>
    ''' <returns>変換後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06x05x04(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()
        ' Single-row pattern: carried-over rows become 0, and one keyed row tagged 1 is appended.
        convertedTable.Columns.Add("JigyoYoshikiKbn", GetType(String))

        For Each convertedRow As DataRow In convertedTable.Rows
            Me.SetValue(convertedRow, "JigyoYoshikiKbn", "0")
        Next

        convertedTable = Me.CreateHtsC06x05x04Row(userContext, convertedTable)

        Return convertedTable
    End Function
    ''' <summary>
    ''' HtsC06x05x04ShiharaiMeisaiの変換
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="originalTable">原データテーブル</param>
    ''' <returns>変換後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06x05x04ShiharaiMeisai(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()
        ' Detail pattern: the table gains one 1 row per carried-over row.
        convertedTable.Columns.Add("JigyoYoshikiKbn", GetType(String))

        For Each convertedRow As DataRow In convertedTable.Rows
            Me.SetValue(convertedRow, "JigyoYoshikiKbn", "0")
        Next

        convertedTable = Me.CreateHtsC06x05x04ShiharaiMeisaiRow(userContext, convertedTable)

        Return convertedTable
    End Function
    ''' <summary>
    ''' HtsC06x05x04UketoriMeisaiの変換
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="originalTable">原データテーブル</param>
    ''' <returns>変換後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06x05x04UketoriMeisai(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()
        ' Detail pattern as in the Shiharai table; an empty source table gains the column but no
        ' rows.
        convertedTable.Columns.Add("JigyoYoshikiKbn", GetType(String))

        For Each convertedRow As DataRow In convertedTable.Rows
            Me.SetValue(convertedRow, "JigyoYoshikiKbn", "0")
        Next

        convertedTable = Me.CreateHtsC06x05x04UketoriMeisaiRow(userContext, convertedTable)
        Return convertedTable
    End Function

    ''' <summary>
    ''' HtsC06x05x05の変換
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="originalTable">原データテーブル</param>
    ''' <returns>変換後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06x05x05(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()
        ' Single-row pattern: one keyed row tagged 1 is appended after the carried-over 0 rows.
        convertedTable.Columns.Add("JigyoYoshikiKbn", GetType(String))

        For Each convertedRow As DataRow In convertedTable.Rows
            Me.SetValue(convertedRow, "JigyoYoshikiKbn", "0")
        Next

        convertedTable = Me.CreateHtsC06x05x05Row(userContext, convertedTable)

        Return convertedTable
    End Function
    ''' <summary>
    ''' HtsC06x05x05UketoriMeisaiの変換
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="originalTable">原データテーブル</param>
    ''' <returns>変換後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06x05x05xUketoriMeisai(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()
        ' Detail pattern: row count doubles, and new rows are numbered by MeisaiID from 0.
        convertedTable.Columns.Add("JigyoYoshikiKbn", GetType(String))

        For Each convertedRow As DataRow In convertedTable.Rows
            Me.SetValue(convertedRow, "JigyoYoshikiKbn", "0")
        Next

        convertedTable = Me.CreateHtsC06x05x05xUketoriMeisaiRow(userContext, convertedTable)
        Return convertedTable
    End Function
    ''' <summary>
    ''' HtsC06x05x05ShiharaiMeisaiの変換
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="originalTable">原データテーブル</param>
    ''' <returns>変換後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06x05x05ShiharaiMeisai(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()
        ' Detail pattern: row count doubles, and new rows are numbered by MeisaiID from 0.
        convertedTable.Columns.Add("JigyoYoshikiKbn", GetType(String))

        For Each convertedRow As DataRow In convertedTable.Rows
            Me.SetValue(convertedRow, "JigyoYoshikiKbn", "0")
        Next

        convertedTable = Me.CreateHtsC06x05x05ShiharaiMeisaiRow(userContext, convertedTable)
        Return convertedTable
    End Function
    ''' <summary>
    ''' HtsC06x05x06x03の変換
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="originalTable">原データテーブル</param>
    ''' <returns>変換後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06x05x06x03(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()
        ' Carried-over rows become 0, and CreateHtsC06x05x06x03Row appends one row tagged 1 with
        ' its seven flags cleared.
        convertedTable.Columns.Add("JigyoYoshikiKbn", GetType(String))

        For Each convertedRow As DataRow In convertedTable.Rows
            Me.SetValue(convertedRow, "JigyoYoshikiKbn", "0")
        Next

        convertedTable = Me.CreateHtsC06x05x06x03Row(userContext, convertedTable)
        Return convertedTable
    End Function

    ''' <summary>
    ''' HtsC06x14の変換
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="originalTable">原データテーブル</param>
    ''' <returns>変換後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06x14(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()
        ' Boolean flag added and set False on every existing row; an empty table just gains the
        ' column.
        convertedTable.Columns.Add("JigyoShunyugakuZeiritsuKbn", GetType(Boolean))

        For Each convertedRow As DataRow In convertedTable.Rows
            Me.SetValue(convertedRow, "JigyoShunyugakuZeiritsuKbn", False)
        Next
        Return convertedTable
    End Function

    ''' <summary>
    ''' HtsB010Common項目追加
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="originalTable">原データテーブル</param>
    ''' <returns>変換後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB010Common(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()
        ' EtaxKampukinTuchiKbn is added the same way to this table, M_HtsKampuSeikyusho2022 and
        ' M_HtsSaigaiKampuSeikyuCommon2022, always starting False.
        convertedTable.Columns.Add("EtaxKampukinTuchiKbn", GetType(Boolean))

        For Each convertedRow As DataRow In convertedTable.Rows
            Me.SetValue(convertedRow, "EtaxKampukinTuchiKbn", False)
        Next
        Return convertedTable
    End Function

    ''' <summary>
    ''' 法人税の変換
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="originalTable">原データテーブル</param>
    ''' <returns>変換後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB01(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()

        ' Twelve columns are dropped from the copy through RemoveColumns. Their values are not
        ' carried into any other column by this class.
        Dim removeColumns As RemovedColumnCollection = New RemovedColumnCollection From
            {
            "ShuseiShotokuGakuTenki",
            "ChihoShuseiHojinZeiTenki",
            "ChihoShuseiRyuhoHojinZeiTenki",
            "ChihoShuseiKazeiHojinZeiTenki",
            "ShuseiShotokuGaku",
            "ShuseiKazeiTochiRieki",
            "ShuseiKazeiRyuhoGaku",
            "MaeKessonTokiKojoGaku",
            "MaeYokukiKurikoshiKesson",
            "ChihoShuseiHojinZeiJiyo",
            "ChihoShuseiRyuhoHojinZeiJiyo",
            "ChihoShuseiKazeiHojinZeiJiyo"
            }

        'カラム削除
        Me.RemoveColumns(convertedTable, removeColumns)

        Return convertedTable
    End Function

    ''' <summary>
    ''' HtsB04の変換
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="originalTable">原データテーブル</param>
    ''' <returns>変換後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB04(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()
        ' Added without a value: carried-over rows hold DBNull in the new Decimal column.
        convertedTable.Columns.Add("SpecialKanjokuriireSonkinSannyugakuRyuho", GetType(Decimal))
        Return convertedTable
    End Function

    ''' <summary>
    ''' HtsB06x02の変換
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="originalTable">原データテーブル</param>
    ''' <returns>変換後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x02(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()

        ' One column is dropped; the remaining columns and all rows are kept as they are.
        Dim removeColumns As RemovedColumnCollection = New RemovedColumnCollection From
            {
            "HiGappeiKessonKinSonkinSannyugaku"
            }
        Me.RemoveColumns(convertedTable, removeColumns)

        Return convertedTable
    End Function


    ''' <summary>
    ''' HtsB06x03tokubetsuKojoMeisai変換
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="originalTable">原データテーブル</param>
    ''' <returns>変換後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsTokubetsuKojoMeisai(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()

        ' Twelve columns are dropped, three for each of four deduction groups. The rows themselves
        ' are kept.
        Dim removeColumns As RemovedColumnCollection = New RemovedColumnCollection From
            {
                "KodoShoEnergySetsubiKojoKanogakuToki",
                "KodoShoEnergySetsubiChokaKoseigakuToki",
                "KodoShoEnergySetsubiSpecialKojogakuToki",
                "TokuteiChushoKeieiKaizenKojoKanogakuZenkiKei",
                "TokuteiChushoKeieiKaizenChokaKoseigakuZenkiKei",
                "TokuteiChushoKeieiKaizenSpecialKojogakuZenkiKei",
                "KyuyoShikyugakuUpKojoKanogakuToki",
                "KyuyoShikyugakuUpChokaKoseigakuToki",
                "KyuyoShikyugakuUpSpecialKojogakuToki",
                "ChushoKyuyoShikyugakuUpKojoKanogakuToki",
                "ChushoKyuyoShikyugakuUpChokaKoseigakuToki",
                "ChushoKyuyoShikyugakuUpSpecialKojogakuToki"
            }

        'カラム削除
        Me.RemoveColumns(convertedTable, removeColumns)

        Return convertedTable
    End Function

    ''' <summary>
    ''' HtsB06x03ChokaKoseigakuMeisai変換
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="originalTable">原データテーブル</param>
    ''' <returns>変換後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsChokaKoseigakuMeisai(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()

        ' Ten columns are dropped: the two per-year blocks of four plus two prior-period totals.
        ' The rows are kept.
        Dim removeColumns As RemovedColumnCollection = New RemovedColumnCollection From
            {
                "TokuteiChushoKeieiKaizenJigyonendoFrom1",
                "TokuteiChushoKeieiKaizenJigyonendoTo1",
                "TokuteiChushoKeieiKaizenTokiKojoKanogaku1",
                "TokuteiChushoKeieiKaizenChokaKoseigaku1",
                "TokuteiChushoKeieiKaizenJigyonendoFrom2",
                "TokuteiChushoKeieiKaizenJigyonendoTo2",
                "TokuteiChushoKeieiKaizenTokiKojoKanogaku2",
                "TokuteiChushoKeieiKaizenChokaKoseigaku2",
                "TokuteiChushoKeieiKaizenKojoKanogakuZenkiKei",
                "TokuteiChushoKeieiKaizenChokaKoseigakuZenkiKei"
            }

        'カラム削除
        Me.RemoveColumns(convertedTable, removeColumns)

        Return convertedTable
    End Function

    ''' <summary>
    ''' HtsB06x07の変換
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="originalTable">原データテーブル</param>
    ''' <returns>変換後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x07(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()
        ' One column is dropped; the rows are kept.
        Dim removeColumns As RemovedColumnCollection = New RemovedColumnCollection From
            {
                "KeizokuKoyoTekiyoYoken"
            }

        'カラム削除
        Me.RemoveColumns(convertedTable, removeColumns)
        Return convertedTable
    End Function

    ''' <summary>
    ''' HtsB06x09の変換
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="originalTable">原データテーブル</param>
    ''' <returns>変換後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x09(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()

        ' Six Decimal columns are added with no values, so carried-over rows hold DBNull in all of
        ' them.
        convertedTable.Columns.Add("ZogenShikenKenkyuhiRateOver2", GetType(Decimal))
        convertedTable.Columns.Add("ZogenShikenKenkyuhiRateOver3", GetType(Decimal))
        convertedTable.Columns.Add("ZeigakuKojoRate", GetType(Decimal))
        convertedTable.Columns.Add("ZogenShikenKenkyuhiRateOver4", GetType(Decimal))
        convertedTable.Columns.Add("ZogenShikenKenkyuhiRateOver5", GetType(Decimal))
        convertedTable.Columns.Add("KenkyuhiTokiZeigakuKijungaku2", GetType(Decimal))

        Return convertedTable
    End Function

    ''' <summary>
    ''' HtsB06x17Meisaiの変換
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="originalTable">原データテーブル</param>
    ''' <returns>変換後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x17Meisai(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()
        ' Saimoku is added empty while GaitoGo is dropped below. No value is copied from one to
        ' the other, so every carried-over row ends with DBNull in Saimoku.
        convertedTable.Columns.Add("Saimoku", GetType(String))

        Dim removeColumns As RemovedColumnCollection = New RemovedColumnCollection From
            {
                 "GaitoGo"
            }

        'カラム削除
        Me.RemoveColumns(convertedTable, removeColumns)

        Return convertedTable
    End Function

    ''' <summary>
    ''' HtsB08x01の変換
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="convertedData">変換対象データテーブル</param>
    ''' <returns>変換後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB08x01(ByVal userContext As UserContextData, ByVal convertedData As DataSet) As DataTable
        ' The schema comes from AddHtsB08x01, and exactly one row is produced, however many rows
        ' the source tables hold.
        Dim convertedTable As DataTable = Me.AddHtsB08x01()

        Dim convertedRow As DataRow = convertedTable.NewRow
        ' Only the first row of each 2022 table is read, so each must hold at least one row;
        ' Rows(0) on an empty table throws IndexOutOfRangeException.
        Dim oldTableRow As DataRow = convertedData.Tables("M_HtsB08x01x2022").Rows(0)
        Dim oldTableF01Row As DataRow = convertedData.Tables("M_HtsB08x01f01x2022").Rows(0)

        ' Keys come from the logged-in user context, not from the old rows.
        Me.SetValue(convertedRow, "JimushoID", userContext.JimushoID)
        Me.SetValue(convertedRow, "NaibuID", userContext.Komonsaki.NaibuID)

        'EkikinFusannyuGakuKbn
        'EkikinFusannyuGaku
        Select Case NStr(oldTableRow("EkiFusannyuSelectKbn"))
            ' EkiFusannyuSelectKbn chooses the source of EkikinFusannyuGaku. For 0, the larger
            ' amount wins provided its own flag is set, and a tie goes to Kijun. For example,
            ' Kijun 100 and Tonen 150 with TonenHaitoEkiFusannyuGakuKbn True gives 150 with the
            ' flag True. The same amounts with that flag False fall to Else and give False, even
            ' when the Kijun flag is set.
            Case "0"
                If (NDec(oldTableRow("KijunHaitoEkiFusannyuGaku")) < NDec(oldTableRow("TonenHaitoEkiFusannyuGaku"))) AndAlso
                   (NBool(oldTableRow("TonenHaitoEkiFusannyuGakuKbn"))) Then
                    Me.SetValue(convertedRow, "EkikinFusannyuGakuKbn", True)
                    ' The raw column value is copied, not the NDec result used in the comparison.
                    Me.SetValue(convertedRow, "EkikinFusannyuGaku", oldTableRow("TonenHaitoEkiFusannyuGaku"))
                ElseIf (NDec(oldTableRow("TonenHaitoEkiFusannyuGaku")) <= NDec(oldTableRow("KijunHaitoEkiFusannyuGaku"))) AndAlso
                       (NBool(oldTableRow("KijunHaitoEkiFusannyuGakuKbn"))) Then
                    Me.SetValue(convertedRow, "EkikinFusannyuGakuKbn", True)
                    ' Reached when Tonen is not larger, so equal amounts take the Kijun value.
                    Me.SetValue(convertedRow, "EkikinFusannyuGaku", oldTableRow("KijunHaitoEkiFusannyuGaku"))
                Else
                    ' When the flag ends up False, EkikinFusannyuGaku is left unset on the new
                    ' row.
                    Me.SetValue(convertedRow, "EkikinFusannyuGakuKbn", False)
                End If
            ' For 1, TonenHaitoEkiFusannyuGaku is taken only when its own flag is set, whatever
            ' KijunHaitoEkiFusannyuGaku holds.
            Case "1"
                If NBool(oldTableRow("TonenHaitoEkiFusannyuGakuKbn")) Then
                    Me.SetValue(convertedRow, "EkikinFusannyuGakuKbn", True)
                    Me.SetValue(convertedRow, "EkikinFusannyuGaku", oldTableRow("TonenHaitoEkiFusannyuGaku"))
                Else
                    Me.SetValue(convertedRow, "EkikinFusannyuGakuKbn", False)
                End If
            ' For 2, KijunHaitoEkiFusannyuGaku is taken under the same rule as 1. Any value other
            ' than 0, 1 or 2 matches no case, so neither EkikinFusannyuGakuKbn nor
            ' EkikinFusannyuGaku is set.
            Case "2"
                If NBool(oldTableRow("KijunHaitoEkiFusannyuGakuKbn")) Then
                    Me.SetValue(convertedRow, "EkikinFusannyuGakuKbn", True)
                    Me.SetValue(convertedRow, "EkikinFusannyuGaku", oldTableRow("KijunHaitoEkiFusannyuGaku"))
                Else
                    Me.SetValue(convertedRow, "EkikinFusannyuGakuKbn", False)
                End If
        End Select

        ' The interest-calculation flag starts False. The three interest amounts come from the f01
        ' table's first row, while the totals, such as ShiharaiRishiTotal and the dividend totals,
        ' are left unset.
        Me.SetValue(convertedRow, "RishiKojoGakuCalcKbn", False)

        Me.SetValue(convertedRow, "TokiShiharaiRishiGaku", oldTableF01Row("TokiShiharaiRishiGaku"))
        Me.SetValue(convertedRow, "FusaiSonkinSannyuGaku", oldTableF01Row("FusaiSonkinSannyuGaku"))
        Me.SetValue(convertedRow, "ChokaSonkinSannyuGaku", oldTableF01Row("ChokaSonkinSannyuGaku"))

        ' The row is added only after all its values are set; JimushoID and NaibuID are the only
        ' key columns written.
        convertedTable.Rows.Add(convertedRow)
        Return convertedTable
    End Function
    ''' <summary>
    ''' HtsB11x01x02の変換
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="originalTable">原データテーブル</param>
    ''' <returns>変換後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB11x01x02(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()

        ' One column is dropped; the rows are kept.
        Dim removeColumns As RemovedColumnCollection = New RemovedColumnCollection From
            {
                 "Before3YearsKashidaoreSonshitsuHa"
            }

        'カラム削除
        Me.RemoveColumns(convertedTable, removeColumns)

        Return convertedTable
    End Function

    ''' <summary>
    ''' HtsKampuSeikyushoの変換
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="originalTable">原データテーブル</param>
    ''' <returns>変換後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsKampuSeikyusho(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()
        ' Same EtaxKampukinTuchiKbn pattern as ConvertHtsB010Common.
        convertedTable.Columns.Add("EtaxKampukinTuchiKbn", GetType(Boolean))

        For Each convertedRow As DataRow In convertedTable.Rows
            Me.SetValue(convertedRow, "EtaxKampukinTuchiKbn", False)
        Next
        Return convertedTable
    End Function

    ''' <summary>
    ''' HtsSaigaiKampuSeikyuCommonの変換
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="originalTable">原データテーブル</param>
    ''' <returns>変換後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsSaigaiKampuSeikyuCommon(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()
        ' Same EtaxKampukinTuchiKbn pattern as ConvertHtsB010Common.
        convertedTable.Columns.Add("EtaxKampukinTuchiKbn", GetType(Boolean))

        For Each convertedRow As DataRow In convertedTable.Rows
            Me.SetValue(convertedRow, "EtaxKampukinTuchiKbn", False)
        Next
        Return convertedTable
    End Function

    ''' <summary>
    ''' HtsWordProcessorOutputInfoの変換
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="originalTable">原データテーブル</param>
    ''' <returns>変換後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsWordProcessorOutputInfo(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        ' Works on a copy, so row removals and renames do not touch the caller's table.
        Dim orgTbl As DataTable = originalTable.Copy()

        'HtsWB13x08Editを削除
        Dim deleteReportClassNames As String() = New String() {"HtsWB13x08Edit"}
        ' Select() returns an array, and ToList takes a snapshot of the matches before any
        ' removal, so removing rows does not disturb the enumeration. Every row whose
        ' ReportClassName is HtsWB13x08Edit is removed, matching M_HtsWB13x08x2022 being on the
        ' delete list.
        orgTbl.Select().Where(Function(r) deleteReportClassNames.Contains(NStr(r("ReportClassName")))).ToList.ForEach(Sub(r) orgTbl.Rows.Remove(r))

        '更新するReportClassNme一覧
        Dim renameReportClassNames As New Dictionary(Of String, String) From
            {
                {"HtsWB06x25Edit", "HtsWB06x24Edit"}
            }

        ' HtsWB06x25Edit becomes HtsWB06x24Edit, the same number change that
        ' m_renameTableList20230601 applies to M_HtsWB06x25x2022.
        For Each pair As KeyValuePair(Of String, String) In renameReportClassNames
            ' When no row has ReportClassName HtsWB06x25Edit the rename is skipped. Only the
            ' first match is renamed.
            Dim targetRow As DataRow = orgTbl.Select().Where(Function(r) NStr(r("ReportClassName")).Equals(pair.Key)).FirstOrDefault
            If targetRow IsNot Nothing Then
                SetValue(targetRow, "ReportClassName", pair.Value)
            End If
        Next

        Return orgTbl
    End Function

    ''' <summary>
    ''' HtsB13x05の変換
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="originalTable">原データテーブル</param>
    ''' <returns>変換後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsWB13x05(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy()

        ' On every row, the No27_Kbn, No33_Kbn and No39_Kbn codes are remapped: 1 to 80, 2 to 70,
        ' 3 to 75 and 4 to 100. Any other value, including an already remapped one, is left alone,
        ' so running this twice gives the same result. For example, No33_Kbn 3 becomes 75. All
        ' three columns must exist on the table.
        For Each convertedRow As DataRow In convertedTable.Rows
            For Each noXXName As String In New String() {"27", "33", "39"}
                ' Codes are compared as strings after NStr, and the new codes are written back as
                ' strings.
                Dim kbn As String = NStr(convertedRow($"No{noXXName}_Kbn"))
                If kbn = "1" Then
                    SetValue(convertedRow, $"No{noXXName}_Kbn", "80")
                ElseIf kbn = "2" Then
                    SetValue(convertedRow, $"No{noXXName}_Kbn", "70")
                ElseIf kbn = "3" Then
                    SetValue(convertedRow, $"No{noXXName}_Kbn", "75")
                ElseIf kbn = "4" Then
                    SetValue(convertedRow, $"No{noXXName}_Kbn", "100")
                End If
            Next
        Next

        Return convertedTable
    End Function

    ''' <summary>
    ''' HtsB08x01のテーブル内容の追加
    ''' </summary>
    ''' <returns>テーブル内容が追加された変換後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function AddHtsB08x01() As DataTable
        ' The table is created under its 2023 name, so it needs no renaming. ConvertHtsB08x01 can
        ' fill only JimushoID, NaibuID, the EkikinFusannyuGaku pair, RishiKojoGakuCalcKbn and the
        ' three interest amounts; every other column of its single row stays DBNull.
        Dim addedTable As New DataTable("M_HtsB08x01x2023")

        'テーブルへカラムの追加
        addedTable.Columns.Add("JimushoID", GetType(String))
        addedTable.Columns.Add("NaibuID", GetType(Integer))

        addedTable.Columns.Add("KogaishaHaitoGaku", GetType(Decimal))
        addedTable.Columns.Add("KanrenHojinHaitoGaku", GetType(Decimal))
        addedTable.Columns.Add("OtherHaitoGaku", GetType(Decimal))
        addedTable.Columns.Add("HishihaiHaitoGaku", GetType(Decimal))
        addedTable.Columns.Add("EkikinFusannyuGaku", GetType(Decimal))
        addedTable.Columns.Add("EkikinFusannyuGakuKbn", GetType(Boolean))
        addedTable.Columns.Add("RenketsuHaitoTotal", GetType(Decimal))
        addedTable.Columns.Add("KankeiHaitoTotal", GetType(Decimal))
        addedTable.Columns.Add("KankeiEkiSannyuTotal", GetType(Decimal))
        addedTable.Columns.Add("KankeiEkiFusannyuTotal", GetType(Decimal))
        addedTable.Columns.Add("KankeiEkiFusannyuGakuHigaitoRateTotal", GetType(Decimal))
        addedTable.Columns.Add("KankeiEkiFusannyuGakuRateTotal", GetType(Decimal))
        addedTable.Columns.Add("KankeiRishiSotoGakuTotal", GetType(Decimal))
        addedTable.Columns.Add("KankeiRishiKojoHaitoGakuTotal", GetType(Decimal))
        addedTable.Columns.Add("OtherHaitoTotal", GetType(Decimal))
        addedTable.Columns.Add("OtherEkiSannyuTotal", GetType(Decimal))
        addedTable.Columns.Add("OtherEkiFusannyuTotal", GetType(Decimal))
        addedTable.Columns.Add("HishihaiHaitoTotal", GetType(Decimal))
        addedTable.Columns.Add("HishihaiEkiSannyuTotal", GetType(Decimal))
        addedTable.Columns.Add("HishihaiEkiFusannyuTotal", GetType(Decimal))
        addedTable.Columns.Add("RishiKojoGakuCalcKbn", GetType(Boolean))
        addedTable.Columns.Add("TokiShiharaiRishiGaku", GetType(Decimal))
        addedTable.Columns.Add("FusaiSonkinSannyuGaku", GetType(Decimal))
        addedTable.Columns.Add("ChokaSonkinSannyuGaku", GetType(Decimal))
        addedTable.Columns.Add("ShiharaiRishiTotal", GetType(Decimal))
        ' RowVersion, LastUpdateUserID and LastUpdateTime are declared here but not set by
        ' ConvertHtsB08x01.
        addedTable.Columns.Add("RowVersion", GetType(Byte()))
        addedTable.Columns.Add("LastUpdateUserID", GetType(String))
        addedTable.Columns.Add("LastUpdateTime", GetType(Date))

        Return addedTable
    End Function

    ''' <summary>
    ''' テーブル名から"2022→2023"に変更する。
    ''' </summary>
    ''' <param name="convertedTable">コンバート後テーブル</param>
    ''' <returns>コンバート後テーブル</returns>
    ''' <remarks></remarks>
    Private Function RenameTableName(ByVal convertedTable As DataTable) As DataTable
        ' Select Case True takes the first matching case. Names on the delete list hit the empty
        ' first case and keep their 2022 names. Names in the rename list take the mapped 2023
        ' name, and every other name goes through ReplaceVersion. For example, M_HtsB06x31x2022
        ' becomes M_HtsB06x26x2023, while M_HtsB06x26x2022 keeps its name, which is the one
        ' RemoveTables looks up.
        Select Case True
            Case m_deleteTableNameList20230601.Contains(convertedTable.TableName)
            Case m_renameTableList20230601.Keys.Contains(convertedTable.TableName)
                'リネームテーブル一覧の中にあればリネームする
                convertedTable.TableName = m_renameTableList20230601(convertedTable.TableName)
            Case Else
                convertedTable.TableName = ReplaceVersion(convertedTable.TableName)
        End Select

        ' The same instance is returned with its TableName changed in place.
        Return convertedTable
    End Function

    ''' <summary>
    ''' HtsC06x05x02テーブルの行追加
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="convertedTable">行追加するコンバート後データテーブル</param>
    ''' <returns>行追加されたコンバート後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function CreateHtsC06x05x02Row(ByVal userContext As UserContextData, ByVal convertedTable As DataTable) As DataTable
        'データの変換
        Dim convertedRow As DataRow = convertedTable.NewRow
        ' NewRow uses the table's current schema, so the JigyoYoshikiKbn column added by the
        ' caller must exist before this is called. Keys come from the user context, the three Kbn
        ' flags start False, and every other column stays at its default.
        Me.SetValue(convertedRow, "JimushoID", userContext.JimushoID)
        Me.SetValue(convertedRow, "NaibuID", userContext.Komonsaki.NaibuID)
        '        JigyoYoshikiKbn()    ソース：1
        Me.SetValue(convertedRow, "JigyoYoshikiKbn", "1")
        '        TannendoSonekiGakuKbn()   ソース：False
        Me.SetValue(convertedRow, "TannendoSonekiGakuKbn", False)
        '        ShihonGenshoTotalKbn()   ソース：False
        Me.SetValue(convertedRow, "ShihonGenshoTotalKbn", False)
        '        ShihonZokaTotalKbn()   ソース：False
        Me.SetValue(convertedRow, "ShihonZokaTotalKbn", False)

        ' The new row is appended after all carried-over 0 rows, so it is the last row of the
        ' returned table.
        convertedTable.Rows.Add(convertedRow)
        Return convertedTable
    End Function

    ''' <summary>
    ''' HtsC06x05x02x02テーブルの行追加
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="convertedTable">行追加するコンバート後データテーブル</param>
    ''' <returns>行追加されたコンバート後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function CreateHtsC06x05x02x02Row(ByVal userContext As UserContextData, ByVal convertedTable As DataTable) As DataTable
        'データの変換
        Dim convertedRow As DataRow = convertedTable.NewRow
        ' Single keyed row as in CreateHtsC06x05x02Row, with a different set of flags.
        Me.SetValue(convertedRow, "JimushoID", userContext.JimushoID)
        Me.SetValue(convertedRow, "NaibuID", userContext.Komonsaki.NaibuID)

        '        JigyoYoshikiKbn()    ソース：1
        Me.SetValue(convertedRow, "JigyoYoshikiKbn", "1")
        '        ForeignHoshuKyuyoGakuKbn()   ソース：False
        Me.SetValue(convertedRow, "ForeignHoshuKyuyoGakuKbn", False)
        '        ForeignJunShiharaiRishiGakuKbn()   ソース：False
        Me.SetValue(convertedRow, "ForeignJunShiharaiRishiGakuKbn", False)
        '        ForeignJunShiharaiChinshakuGakuKbn()   ソース：False
        Me.SetValue(convertedRow, "ForeignJunShiharaiChinshakuGakuKbn", False)
        '        ForeignCalcMethodKbn()   ソース：0
        Me.SetValue(convertedRow, "ForeignCalcMethodKbn", "0")
        ' ForeignCalcMethodKbn is stored as the string 0, while the three Foreign flags before it
        ' are Booleans.
        convertedTable.Rows.Add(convertedRow)
        Return convertedTable
    End Function

    ''' <summary>
    ''' HtsC06x05x03テーブルの行追加
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="convertedTable">行追加するコンバート後データテーブル</param>
    ''' <returns>行追加されたコンバート後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function CreateHtsC06x05x03Row(ByVal userContext As UserContextData, ByVal convertedTable As DataTable) As DataTable
        'データの変換
        Dim convertedRow As DataRow = convertedTable.NewRow
        ' Only the keys and the tag 1 are set; every other column of the new row stays at its
        ' default.
        Me.SetValue(convertedRow, "JimushoID", userContext.JimushoID)
        Me.SetValue(convertedRow, "NaibuID", userContext.Komonsaki.NaibuID)
        '        JigyoYoshikiKbn()   ソース：1
        Me.SetValue(convertedRow, "JigyoYoshikiKbn", "1")
        convertedTable.Rows.Add(convertedRow)
        Return convertedTable
    End Function

    ''' <summary>
    ''' HtsC06x05x03x02テーブルの行追加
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="convertedTable">行追加するコンバート後データテーブル</param>
    ''' <returns>行追加されたコンバート後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function CreateHtsC06x05x03x02Row(ByVal userContext As UserContextData, ByVal convertedTable As DataTable) As DataTable
        'データの変換
        Dim convertedRow As DataRow = convertedTable.NewRow
        ' Only the keys and the tag 1 are set; every other column of the new row stays at its
        ' default.
        Me.SetValue(convertedRow, "JimushoID", userContext.JimushoID)
        Me.SetValue(convertedRow, "NaibuID", userContext.Komonsaki.NaibuID)
        '        JigyoYoshikiKbn()   ソース：1
        Me.SetValue(convertedRow, "JigyoYoshikiKbn", "1")
        convertedTable.Rows.Add(convertedRow)
        Return convertedTable
    End Function

    ''' <summary>
    ''' HtsC06x05x03x02HihakenMeisaiテーブルの行追加
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="convertedTable">行追加するコンバート後データテーブル</param>
    ''' <returns>行追加されたコンバート後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function CreateHtsC06x05x03x02HihakenMeisaiRow(ByVal userContext As UserContextData, ByVal convertedTable As DataTable) As DataTable

        ' In Visual Basic the upper bound is evaluated once before the loop, so rows appended
        ' inside do not extend it. N existing rows yield N new rows with MeisaiID 0 to N-1. For
        ' example, 3 rows in gives 6 rows out, with the new ones numbered 0, 1 and 2. With no rows
        ' the range is 0 To -1 and nothing is added.
        For meisaiId As Integer = 0 To convertedTable.Rows.Count - 1
            'データの変換
            Dim convertedRow As DataRow = convertedTable.NewRow
            Me.SetValue(convertedRow, "JimushoID", userContext.JimushoID)
            Me.SetValue(convertedRow, "NaibuID", userContext.Komonsaki.NaibuID)
            '        JigyoYoshikiKbn()   ソース:  1
            Me.SetValue(convertedRow, "JigyoYoshikiKbn", "1")
            ' MeisaiID is the loop index, not a value read from the carried-over row at that
            ' position; nothing else is copied from existing rows.
            Me.SetValue(convertedRow, "MeisaiID", meisaiId)

            convertedTable.Rows.Add(convertedRow)
        Next

        Return convertedTable
    End Function

    ''' <summary>
    ''' HtsC06x05x03x02HakenMeisaiテーブルの行追加
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="convertedTable">行追加するコンバート後データテーブル</param>
    ''' <returns>行追加されたコンバート後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function CreateHtsC06x05x03x02HakenMeisaiRow(ByVal userContext As UserContextData, ByVal convertedTable As DataTable) As DataTable

        ' Same counting as the Hihaken detail helper: the bound is fixed at the starting row
        ' count, so the table doubles.
        For meisaiId As Integer = 0 To convertedTable.Rows.Count - 1
            'データの変換
            Dim convertedRow As DataRow = convertedTable.NewRow
            Me.SetValue(convertedRow, "JimushoID", userContext.JimushoID)
            Me.SetValue(convertedRow, "NaibuID", userContext.Komonsaki.NaibuID)
            '        JigyoYoshikiKbn()   ソース:  1
            Me.SetValue(convertedRow, "JigyoYoshikiKbn", "1")
            ' New detail rows are numbered from 0 regardless of the MeisaiID values already
            ' present.
            Me.SetValue(convertedRow, "MeisaiID", meisaiId)

            convertedTable.Rows.Add(convertedRow)
        Next

        Return convertedTable
    End Function

    ''' <summary>
    ''' HtsC06x05x04テーブルの行追加
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="convertedTable">行追加するコンバート後データテーブル</param>
    ''' <returns>行追加されたコンバート後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function CreateHtsC06x05x04Row(ByVal userContext As UserContextData, ByVal convertedTable As DataTable) As DataTable
        'データの変換
        Dim convertedRow As DataRow = convertedTable.NewRow
        ' Only the keys and the tag 1 are set on the single appended row.
        Me.SetValue(convertedRow, "JimushoID", userContext.JimushoID)
        Me.SetValue(convertedRow, "NaibuID", userContext.Komonsaki.NaibuID)
        '        JigyoYoshikiKbn()   ソース：1
        Me.SetValue(convertedRow, "JigyoYoshikiKbn", "1")
        convertedTable.Rows.Add(convertedRow)
        Return convertedTable
    End Function

    ''' <summary>
    ''' HtsC06x05x04ShiharaiMeisaiテーブルの行追加
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="convertedTable">行追加するコンバート後データテーブル</param>
    ''' <returns>行追加されたコンバート後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function CreateHtsC06x05x04ShiharaiMeisaiRow(ByVal userContext As UserContextData, ByVal convertedTable As DataTable) As DataTable
        ' The bound is fixed at the starting row count, so each carried-over row gets one new
        ' counterpart tagged 1.
        For meisaiId As Integer = 0 To convertedTable.Rows.Count - 1
            'データの変換
            Dim convertedRow As DataRow = convertedTable.NewRow
            Me.SetValue(convertedRow, "JimushoID", userContext.JimushoID)
            Me.SetValue(convertedRow, "NaibuID", userContext.Komonsaki.NaibuID)
            '        JigyoYoshikiKbn()   ソース:  1
            Me.SetValue(convertedRow, "JigyoYoshikiKbn", "1")
            Me.SetValue(convertedRow, "MeisaiID", meisaiId)

            convertedTable.Rows.Add(convertedRow)
        Next

        Return convertedTable
    End Function

    ''' <summary>
    ''' HtsC06x05x04UketoriMeisaiテーブルの行追加
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="convertedTable">行追加するコンバート後データテーブル</param>
    ''' <returns>行追加されたコンバート後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function CreateHtsC06x05x04UketoriMeisaiRow(ByVal userContext As UserContextData, ByVal convertedTable As DataTable) As DataTable
        ' Same doubling loop; an empty table gets no new rows.
        For meisaiId As Integer = 0 To convertedTable.Rows.Count - 1
            'データの変換
            Dim convertedRow As DataRow = convertedTable.NewRow
            Me.SetValue(convertedRow, "JimushoID", userContext.JimushoID)
            Me.SetValue(convertedRow, "NaibuID", userContext.Komonsaki.NaibuID)
            '        JigyoYoshikiKbn()   ソース:  1
            Me.SetValue(convertedRow, "JigyoYoshikiKbn", "1")
            Me.SetValue(convertedRow, "MeisaiID", meisaiId)

            convertedTable.Rows.Add(convertedRow)
        Next

        Return convertedTable
    End Function


    ''' <summary>
    ''' HtsC06x05x05テーブルの行追加
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="convertedTable">行追加するコンバート後データテーブル</param>
    ''' <returns>行追加されたコンバート後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function CreateHtsC06x05x05Row(ByVal userContext As UserContextData, ByVal convertedTable As DataTable) As DataTable
        'データの変換
        Dim convertedRow As DataRow = convertedTable.NewRow
        ' Only the keys and the tag 1 are set on the single appended row.
        Me.SetValue(convertedRow, "JimushoID", userContext.JimushoID)
        Me.SetValue(convertedRow, "NaibuID", userContext.Komonsaki.NaibuID)
        '        JigyoYoshikiKbn()    ソース：1
        Me.SetValue(convertedRow, "JigyoYoshikiKbn", "1")

        convertedTable.Rows.Add(convertedRow)
        Return convertedTable
    End Function

    ''' <summary>
    ''' HtsC06x05x05UketoriMeisaiテーブルの行追加
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="convertedTable">行追加するコンバート後データテーブル</param>
    ''' <returns>行追加されたコンバート後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function CreateHtsC06x05x05xUketoriMeisaiRow(ByVal userContext As UserContextData, ByVal convertedTable As DataTable) As DataTable
        ' The bound is fixed at the starting row count, so the new rows carry MeisaiID 0 to N-1.
        For meisaiId As Integer = 0 To convertedTable.Rows.Count - 1
            'データの変換
            Dim convertedRow As DataRow = convertedTable.NewRow
            Me.SetValue(convertedRow, "JimushoID", userContext.JimushoID)
            Me.SetValue(convertedRow, "NaibuID", userContext.Komonsaki.NaibuID)
            '        JigyoYoshikiKbn()   ソース:  1
            Me.SetValue(convertedRow, "JigyoYoshikiKbn", "1")
            Me.SetValue(convertedRow, "MeisaiID", meisaiId)
            convertedTable.Rows.Add(convertedRow)
        Next
        Return convertedTable
    End Function

    ''' <summary>
    ''' HtsC06x05x05ShiharaiMeisaiテーブルの行追加
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="convertedTable">行追加するコンバート後データテーブル</param>
    ''' <returns>行追加されたコンバート後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function CreateHtsC06x05x05ShiharaiMeisaiRow(ByVal userContext As UserContextData, ByVal convertedTable As DataTable) As DataTable
        ' Same doubling loop as the other detail helpers.
        For meisaiId As Integer = 0 To convertedTable.Rows.Count - 1
            'データの変換
            Dim convertedRow As DataRow = convertedTable.NewRow
            Me.SetValue(convertedRow, "JimushoID", userContext.JimushoID)
            Me.SetValue(convertedRow, "NaibuID", userContext.Komonsaki.NaibuID)
            '        JigyoYoshikiKbn()   ソース：1
            Me.SetValue(convertedRow, "JigyoYoshikiKbn", "1")
            Me.SetValue(convertedRow, "MeisaiID", meisaiId)

            convertedTable.Rows.Add(convertedRow)
        Next

        Return convertedTable
    End Function

    ''' <summary>
    ''' HtsC06x05x06x03テーブルの行追加
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="convertedTable">行追加するコンバート後データテーブル</param>
    ''' <returns>行追加されたコンバート後データテーブル</returns>
    ''' <remarks></remarks>
    Private Function CreateHtsC06x05x06x03Row(ByVal userContext As UserContextData, ByVal convertedTable As DataTable) As DataTable
        'データの変換
        Dim convertedRow As DataRow = convertedTable.NewRow
        Me.SetValue(convertedRow, "JimushoID", userContext.JimushoID)
        Me.SetValue(convertedRow, "NaibuID", userContext.Komonsaki.NaibuID)
        '        JigyoYoshikiKbn()   ソース：1
        Me.SetValue(convertedRow, "JigyoYoshikiKbn", "1")
        ' Seven more Boolean flags start False on the appended row; nothing is read from the
        ' carried-over rows.
        Me.SetValue(convertedRow, "TekiyoKahiKbn", False)
        Me.SetValue(convertedRow, "KeizokuKoyoshaKyuyoShikyuZokaRateKbn", False)
        Me.SetValue(convertedRow, "HikakuKoyoshaKyuyoGakuKbn", False)
        Me.SetValue(convertedRow, "KeizokuKoyoshaHikakuKyuyoGakuKbn", False)
        Me.SetValue(convertedRow, "ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn", False)
        Me.SetValue(convertedRow, "HikazeiKojogakuKbn", False)
        Me.SetValue(convertedRow, "FukakachiKojogakuKbn", False)

        convertedTable.Rows.Add(convertedRow)
        Return convertedTable
    End Function

#End Region

#Region "DATA"
    ''' <summary>
    ''' テーブル名に応じて、変換時にデータを追加するカラム名、データ型を返す
    ''' </summary>
    ''' <param name="tableName">変換後テーブル名</param>
    ''' <returns>追加するカラム名とデータ型 変更が必要ない場合Nothing</returns>
    ''' <remarks></remarks>
    Private Function GetAddColumnInfo(tableName As String) As Dictionary(Of String, String)
        ' Only M_HtsC06x05x02x03x2023 gets extra columns. Every other name returns Nothing, which
        ' ReDefineTableFrom1To2 treats as no change. The returned dictionary is the shared field
        ' instance.
        Select Case tableName
            Case "M_HtsC06x05x02x03x2023"
                '追加カラム
                Return Me.m_addCoumunListC06x05x02x03
            Case Else
                Return Nothing
        End Select
    End Function

    ''' <summary>
    ''' 旧テーブルから新テーブルへの再定義
    ''' </summary>
    ''' <param name="originalData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ReDefineTableFrom1To2(ByVal originalData As DataSet) As DataSet
        ' A fresh DataSet receives a copy of every table in its original order; originalData is
        ' only read.
        Dim convertData As DataSet = New DataSet

        '変換後DataTable
        Dim convertTable As DataTable = Nothing
        Dim addColumnInfo As Dictionary(Of String, String) = Nothing

        'テーブル定義の変換
        For Each targetTable As DataTable In originalData.Tables
            convertTable = targetTable.Copy
            addColumnInfo = Me.GetAddColumnInfo(convertTable.TableName)
            If (addColumnInfo IsNot Nothing) Then
                ' Columns are added to the copy. Adding a name the table already has would throw,
                ' and Convert2 checks for ShunyuShihonkinKbn before calling this for that reason.
                convertTable = Me.AddColumn(convertTable, addColumnInfo)
                addColumnInfo = Nothing
            End If
            ' A copied table carries no DataSet, so it can be added here.
            convertData.Tables.Add(convertTable)
            convertTable = Nothing
        Next

        Return convertData
    End Function

    ''' <summary>
    ''' データを変換する（旧バージョンから新バージョンへの変換)
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <param name="originalData">元データセット</param>
    ''' <returns>変換後データセット</returns>
    ''' <remarks></remarks>
    Private Function ConvertFrom1To2(ByVal userContext As UserContextData, ByVal originalData As DataSet) As DataSet
        '変換後DataSet
        Dim convertData As DataSet = Me.ConvertDataFrom1To2(userContext, originalData)


        ' Returns the new DataSet from ConvertDataFrom1To2 without further changes.
        Return convertData
    End Function

    ''' <summary>
    ''' データの変換（旧バージョンから新バージョンへ）
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <param name="originalData">元データセット</param>
    ''' <returns>変換後DataSet</returns>
    ''' <remarks>Convert由来しないデータへの対応は記述しない。そちらは各テーブルの編集(Modify)で対応する。</remarks>
    Private Function ConvertDataFrom1To2(ByVal userContext As UserContextData, ByVal originalData As DataSet) As DataSet
        '変換後DataSet
        Dim convertData As DataSet = New DataSet


        Dim convertTable As DataTable = Nothing
        Dim addColumnInfo As Dictionary(Of String, String) = Nothing


        'データの変換
        For Each targetTable As DataTable In originalData.Tables
            ' Every table is copied, but only M_HtsBasicInfo2023 and M_HtsC06x05x02x03x2023 get
            ' value changes; the rest pass through unchanged.
            convertTable = targetTable.Copy
            Select Case targetTable.TableName()
                Case "M_HtsBasicInfo2023"
                    convertTable = Me.ConvertDataHtsBasicInfoFrom1To2(userContext, convertTable)
                Case "M_HtsC06x05x02x03x2023"
                    convertTable = Me.ConvertDataHtsC06x05x02x03From1To2(userContext, convertTable)
            End Select
            ' AcceptChanges marks every row of the copy Unchanged, so the edits made here do not
            ' show up as pending changes to GetChanges or to a DataAdapter update.
            convertTable.AcceptChanges()
            convertData.Tables.Add(convertTable)
            convertTable = Nothing
        Next

        Return convertData
    End Function
    ''' <summary>
    ''' HtsBasicInfoの変換
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <param name="targetTable">対象テーブル</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertDataHtsBasicInfoFrom1To2(ByVal userContext As UserContextData, ByVal targetTable As DataTable) As DataTable

        'データ行数分Forで回す
        For Each targetRow As DataRow In targetTable.Rows()
            '           UpdateVersion()    ソース:20230901
            Me.SetValue(targetRow, "UpdateVersion", ConvertedVersion)
        Next
        ' Every row is stamped with ConvertedVersion (20230901); RequireConvert then returns False
        ' for this data.
        Return targetTable

    End Function

    ''' <summary>
    ''' HtsC06x05x02x03の変換
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <param name="targetTable">対象テーブル</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertDataHtsC06x05x02x03From1To2(ByVal userContext As UserContextData, ByVal targetTable As DataTable) As DataTable

        'データ行数分Forで回す
        For Each targetRow As DataRow In targetTable.Rows()
            ' ShunyuShihonkinKbn is set False on every row. The column must exist, either added by
            ' ReDefineTableFrom1To2 or already present, as Convert2 checks.
            Me.SetValue(targetRow, "ShunyuShihonkinKbn", False)
        Next
        Return targetTable

    End Function

    ''' <summary>
    ''' カラムの型を追加する。
    ''' </summary>
    ''' <param name="targetTable">追加する対象のテーブル</param>
    ''' <param name="addColumnInfo">追加するカラム名とデータ型の辞書。</param>
    ''' <returns>追加された後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function AddColumn(ByVal targetTable As DataTable, addColumnInfo As Dictionary(Of String, String)) As DataTable
        For Each pair As KeyValuePair(Of String, String) In addColumnInfo
            ' Type.GetType returns Nothing for a name it cannot resolve, so entries must use names
            ' it can find, such as System.Boolean.
            targetTable.Columns.Add(pair.Key, Type.GetType(pair.Value))
        Next

        Return targetTable
    End Function
#End Region

#Region "Common"
    ''' <summary>
    ''' 変換済みフラグを更新する
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="convertKbn">帳簿の区分</param>
    ''' <param name="convertedData">変換後DataSet</param>
    ''' <remarks></remarks>
    Private Sub UpdateConvertFlg(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, ByVal convertedData As DataSet)
        ' Every row of M_HtsBasicInfo2023 gets ConvertFlg True; the table must be present in the
        ' converted set under that name.
        For Each row As DataRow In convertedData.Tables("M_HtsBasicInfo2023").Rows
            Me.SetValue(row, "ConvertFlg", True)
        Next
    End Sub
#End Region

End Class

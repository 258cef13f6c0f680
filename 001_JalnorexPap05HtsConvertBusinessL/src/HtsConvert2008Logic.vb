' Converts a form's DataSet from its 2007-suffixed table layout to the 2008-suffixed layout, and
' then runs a second conversion within the 2008 layout. The first stage (ConvertTables, AddTables,
' RemoveTables) copies each table, renames it, adds or drops columns, resets chosen values, and
' adds or removes whole tables. The second stage is Convert2. MatchTablesFrom1To2 moves four B06
' tables aside under Old names, widens eight tables and appends ten empty ones. ConvertFrom1To2
' then gives those tables rows, carries values over from the Old tables, writes fixed rates and
' stamps the finished version string into basic info. ConvertFrom1To2 therefore depends on the Old
' tables and M_HtsBasicInfo2008 being in its input, and MenuConvertController runs only that last
' step before marking basic info rows as converted.
Option Strict On
Option Explicit On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Framework.Library.InstanceUtil

Imports Jalnorex.Pap05.Framework.Library.Attribute

''' <summary>
''' HtsConvert2008
'''     ProcessName : 2008(H20)修正対応後のHts情報を変換するクラス
'''     CreateDate  : 2008.04.xx
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.3.1")> _
Public Class HtsConvert2008Logic
    Inherits HtsConvertBase

#Region " プロパティ "

    ''' <summary>
    ''' 変換元の帳票タイプ(INTEGER格納)を取得します。
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Friend Overrides ReadOnly Property CurrentVersion() As Integer
        Get
            ' Source layout number, matching the 2007 suffix on the table names that ConvertTables
            ' recognises.
            Return 2007
        End Get
    End Property

    ''' <summary>
    ''' 変換後の帳票タイプ(INTEGER格納)を取得します。
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Friend Overrides ReadOnly Property NextVersion() As Integer
        Get
            ' Target layout number, matching the 2008 suffix carried by every renamed or newly
            ' created table in this class.
            Return 2008
        End Get
    End Property

#End Region

#Region " コントローラーメソッド "

    ''' <summary>
    ''' メニュー帳票（HtsConvert2008）の整合性を確認します。
    ''' </summary>
    ''' <param name="userContext">ログインユーザーコンテキスト</param>
    ''' <param name="convertKbn">変換区分（True：ユーザーが押した場合、False：起動時の再計算）</param>
    ''' <param name="originalData">元データ</param>
    ''' <param name="updateVersion">最終変換バージョン</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function MenuConvertController( _
        ByVal userContext As Framework.Data.UserContextData, _
        ByVal convertKbn As Boolean, _
        ByVal originalData As DataSet, _
        ByVal updateVersion As String, _
        ByVal connection As SqlClient.SqlConnection, _
        ByVal transaction As SqlClient.SqlTransaction _
    ) As DataSet

        ' Converts only when updateVersion is exactly the source version string. Any other value
        ' skips conversion, and the method returns a new DataSet with no tables rather than
        ' originalData. updateVersion must not be Nothing, because Equals is called on it. The
        ' input goes straight to ConvertFrom1To2 without MatchTablesFrom1To2, so originalData must
        ' already hold M_HtsBasicInfo2008 and the Old B06 tables that the converters read.
        Dim convertedData As DataSet
        Dim flg As Boolean
        Dim tmpVer As String

        ' flg records whether a conversion ran. The converted flag is then written only when
        ' convertedData really holds a M_HtsBasicInfo2008 table; the empty DataSet created for the
        ' no-conversion case has none.
        flg = False
        convertedData = New DataSet()
        tmpVer = updateVersion
        ' String.Equals here is an ordinal, case-sensitive comparison: the value must match
        ' character for character, with no trimming of spaces.
        If tmpVer.Equals("20080601") Then
            ' ConvertFrom1To2 builds a fresh DataSet and has already written the finished version
            ' into every M_HtsBasicInfo2008 row of it by the time it returns.
            convertedData = ConvertFrom1To2(userContext, convertKbn, originalData, connection, transaction)
            tmpVer = "20081001"
            flg = True
        End If

        'データセットを返す
        If flg Then
            ' Must run after ConvertFrom1To2. ConvertHtsBasicInfoFrom1To2 writes ConvertFlg False
            ' into each basic info row, and this call sets it back to True, so rows returned from
            ' this method carry True.
            UpdateConvertFlg(userContext, convertKbn, convertedData, connection, transaction)
        End If
        ' When no conversion ran, this is the empty DataSet created at the top of the method, not
        ' the caller's originalData.
        Return convertedData

    End Function

    ''' <summary>
    ''' 該当変換が必要かをチェックします。
    ''' </summary>
    ''' <param name="updateVersion">最終変換バージョン</param>
    ''' <returns>変換の必要有無</returns>
    ''' <remarks></remarks>
    Public Function RequireConvert( _
        ByVal updateVersion As String _
    ) As Boolean

        ' Only an exact match with the finished version string reports that no conversion is
        ' needed; that is the value UpdateVersionFrom1To2 writes. An empty string, the source
        ' version or any other value returns True, and Nothing makes Equals throw.
        If updateVersion.Equals("20081001") Then

            Return False

        Else

            Return True

        End If

    End Function

#End Region

#Region " 変換メソッド "

#Region " 1→2変換 "
    ''' <summary>
    ''' 変換元のテーブルを参照し、新しい物を作成する。
    ''' </summary>
    ''' <param name="userContext">ログインユーザーコンテキスト</param>
    ''' <param name="convertKbn">True：ユーザーが押した場合、False：起動時の再計算</param>
    ''' <param name="convertedData">[ref]変換した帳票データ</param>
    ''' <param name="originalData">[ref]参照帳票データ</param>
    ''' <remarks></remarks>
    Protected Overrides Sub ConvertTables( _
        ByVal userContext As UserContextData, _
        ByVal convertKbn As Boolean, _
        ByVal convertedData As DataSet, _
        ByVal originalData As DataSet, _
        ByVal connection As SqlClient.SqlConnection, _
        ByVal transaction As SqlClient.SqlTransaction _
    )

        ' Each table of originalData yields exactly one table in convertedData. The ten named 2007
        ' tables go through their own converter, and every other table is copied as it is. Each
        ' result then receives its 2008 name, with five tables getting a fixed name instead, and
        ' M_HtsC06x04x03x2007 yields a second table as well. convertedData must not already hold a
        ' table under any resulting name, because DataSet.Tables.Add rejects duplicate names.
        Dim convertedTable As DataTable
        Dim originalTable As DataTable

        For Each originalTable In originalData.Tables

            convertedTable = Nothing

            Select Case originalTable.TableName

                Case "M_HtsBasicInfo2007"

                    ' Each converter starts from its own Copy of originalTable, so originalData
                    ' keeps its 2007 values and names throughout the loop.
                    convertedTable = ConvertHtsBasicInfo(originalTable)

                Case "M_HtsBeppyoAutoTenki2007"

                    convertedTable = ConvertHtsBeppyoAutoTenki(originalTable)

                Case "M_HtsC06x2007"

                    convertedTable = ConvertHtsC06(originalTable)

                Case "M_HtsC20Meisai2007"

                    convertedTable = ConvertHtsC20Meisai(originalTable)

                Case "M_HtsY07x2007"

                    convertedTable = ConvertHtsY07(originalTable)

                Case "M_HtsC20x03x2007"

                    convertedTable = ConvertHtsC20x03(originalTable)

                Case "M_HtsB010Common2007"

                    convertedTable = ConvertHtsB010Common(originalTable)

                Case "M_HtsB03x01x2007"

                    convertedTable = ConvertHtsB03x01(originalTable)

                Case "M_HtsB05x01x2007"

                    convertedTable = ConvertHtsB05x01(originalTable)

                Case "M_HtsB14x02x2007"

                    convertedTable = ConvertHtsB14x02(originalTable)

                Case Else

                    ' Copy gives a detached table with the same schema and rows. A DataTable
                    ' belongs to at most one DataSet, so a table still owned by originalData could
                    ' not be added to convertedData.
                    convertedTable = originalTable.Copy()

            End Select

            ' The name from ReplaceVersion is set for every table first. The Select below then
            ' overwrites it for the five tables whose number changes as well as their suffix.
            convertedTable.TableName = ReplaceVersion(originalTable.TableName)

            Select Case originalTable.TableName
                ' The B06x09 data moves to M_HtsB06x11x2008 here. The name M_HtsB06x09x2008 is
                ' therefore not taken by this table when MatchTablesFrom1To2 later appends a fresh
                ' table under it.
                Case "M_HtsB06x09x2007"

                    convertedTable.TableName = "M_HtsB06x11x2008"

                Case "M_HtsB06x09Meisai2007"

                    convertedTable.TableName = "M_HtsB06x11Meisai2008"

                Case "M_HtsB06x22x2007"

                    convertedTable.TableName = "M_HtsB06x21x2008"

                Case "M_HtsB06x22Meisai2007"

                    convertedTable.TableName = "M_HtsB06x21Meisai2008"

                Case "M_HtsB06x25or26x2007"

                    ' Besides the new table name, two columns shift down by one: 25 becomes 24
                    ' first, then 26 becomes 25. The order matters because column names in a
                    ' DataTable must be unique, and renaming 26 first would clash with the
                    ' existing 25.
                    convertedTable.TableName = "M_HtsB06x24or25x2008"

                    '要素名変更
                    convertedTable.Columns("HojinKojoSpecialKojo25").ColumnName = _
                        "HojinKojoSpecialKojo24"
                    convertedTable.Columns("HojinKojoSpecialKojo26").ColumnName = _
                        "HojinKojoSpecialKojo25"

            End Select

            ' Added only after renaming, so the dataset registers the table under its final 2008
            ' name.
            convertedData.Tables.Add(convertedTable)

            convertedTable = Nothing

            ' Second pass over the same original table. M_HtsC06x04x03x2007 yields, besides the
            ' renamed copy added above, a separate table built by ConvertHtsY06x04x03 under a Y
            ' name. Both come from the same originalTable, which this step only reads.
            Select Case originalTable.TableName

                Case "M_HtsC06x04x03x2007"

                    convertedTable = ConvertHtsY06x04x03(originalTable)
                    ' The name is set explicitly because the copy would otherwise keep the 2007
                    ' C06 name, already used by the table added above.
                    convertedTable.TableName = "M_HtsY06x04x03x2008"
                    convertedData.Tables.Add(convertedTable)

            End Select

        Next

    End Sub

    ''' <summary>
    ''' 追加されたテーブルがあれば生成して返す
    ''' </summary>
    ''' <param name="userContext">ログインユーザーコンテキスト</param>
    ''' <param name="convertKbn">True：ユーザーが押した場合、False：起動時の再計算</param>
    ''' <param name="convertedData">[ref]変換した帳票データ</param>
    ''' <remarks></remarks>
    Protected Overrides Sub AddTables( _
        ByVal userContext As UserContextData, _
        ByVal convertKbn As Boolean, _
        ByVal convertedData As DataSet, _
        ByVal connection As SqlClient.SqlConnection, _
        ByVal transaction As SqlClient.SqlTransaction _
    )

        ' Each call appends one new M_HtsB16x04x2008 table with a single row keyed to the user's
        ' JimushoID and NaibuID. The dataset must not contain that name yet, or Add fails on the
        ' duplicate.
        convertedData.Tables.Add(AddHtsB16x04(userContext))

    End Sub

    ''' <summary>
    ''' 削除されたテーブルがあれば削除する
    ''' </summary>
    ''' <param name="userContext">ログインユーザーコンテキスト</param>
    ''' <param name="convertKbn">True：ユーザーが押した場合、False：起動時の再計算</param>
    ''' <param name="convertedData">[ref]変換した帳票データ</param>
    ''' <remarks></remarks>
    Protected Overrides Sub RemoveTables( _
        ByVal userContext As UserContextData, _
        ByVal convertKbn As Boolean, _
        ByVal convertedData As DataSet, _
        ByVal connection As SqlClient.SqlConnection, _
        ByVal transaction As SqlClient.SqlTransaction _
    )

        ' DataTableCollection.Remove by name throws when the table is absent, so all four 2008
        ' tables must be present in convertedData when this runs.
        convertedData.Tables.Remove("M_HtsB06x19x2008")
        convertedData.Tables.Remove("M_HtsB06x19xMeisai2008")
        convertedData.Tables.Remove("M_HtsB11x04x2008")
        convertedData.Tables.Remove("M_HtsB11x04Meisai2008")

    End Sub

    ''' <summary>
    ''' 変換処理
    ''' </summary>
    ''' <param name="userContext">必須：ログインユーザーコンテキスト</param>
    ''' <param name="originalData">必須：参照データセット</param>
    ''' <param name="convertKbn">必須：True：ユーザーが押した場合、False：起動時の再計算</param>
    ''' <param name="connection">必須：コネクション</param>
    ''' <param name="transaction">必須：トランザクション</param>
    ''' <param name="oldVerUpdateFlg">必須：修正対応前の実績があるか</param>
    ''' <returns>変換後の帳票データ</returns>
    ''' <remarks></remarks>
    Protected Overrides Function Convert2( _
        ByVal userContext As Framework.Data.UserContextData, _
        ByVal originalData As DataSet, _
        ByVal convertKbn As Boolean, _
        ByVal connection As SqlClient.SqlConnection, _
        ByVal transaction As SqlClient.SqlTransaction, _
        ByVal oldVerUpdateFlg As Boolean _
    ) As DataSet

        ' Decides whether the 2008 dataset still needs MatchTablesFrom1To2. M_HtsB06x14x2008 is
        ' one of the tables that method appends, so its presence together with oldVerUpdateFlg
        ' marks originalData as already matched, and the data goes straight to ConvertFrom1To2.
        ' Matching an already matched set would try to append tables that exist and fail on
        ' duplicate names.
        Dim tmpData As DataSet        '作業用

        '直前の変換処理
        If oldVerUpdateFlg AndAlso IsNothing(originalData.Tables("M_HtsB06x14x2008")) = False Then
            '一旦抜ける場合は次のバージョン変換直前のデータセットを取得する
            tmpData = originalData
        Else
            tmpData = MatchTablesFrom1To2(userContext, convertKbn, originalData, connection, transaction)
        End If

        '直近変換
        Return ConvertFrom1To2(userContext, convertKbn, tmpData, connection, transaction)

    End Function

#End Region

#Region " HtsConvert2008Logicのヘルパメソッド(1→2変換) "
    ''' <summary>
    ''' HtsBasicInfo2007から2008への変換
    ''' </summary>
    ''' <param name="originalTable">元データ</param>
    ''' <returns>生成データ</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsBasicInfo( _
        ByVal originalTable As DataTable) As _
        DataTable

        ' Adds six flag columns, then on every row sets nine flags to True and DateIkoUmuKbn to
        ' False. COL07 to COL10 are not among the added columns, so the 2007 table is expected to
        ' carry them already, and their existing values are overwritten with True.
        Const _
            COL01 As String = "KashidaoreHikiateInyoKbn", _
            COL02 As String = "ShogakuShisanInyoKbn", _
            COL03 As String = "IkkatsuShisanInyoKbn", _
            COL04 As String = "LeaseShisanInyoKbn", _
            COL05 As String = "RyuhokinKazeiTekiyoKbn", _
            COL06 As String = "DateIkoUmuKbn", _
            COL07 As String = "TokiriekiInyoKbn", _
            COL08 As String = "HenpinInyoKbn", _
            COL09 As String = "KashidaoreInyoKbn", _
            COL10 As String = "KosaihiInyoKbn"
        Dim _
            convertedTable As DataTable, _
            originalRow As DataRow, _
            convertedRowIdx As Integer

        Dim _addedColumns As New AddedColumnCollection()

        With _addedColumns

            .Add(COL01, False)
            .Add(COL02, False)
            .Add(COL03, False)
            .Add(COL04, False)
            .Add(COL05, False)
            .Add(COL06, False)

        End With
        '**********************************************************
        'データセットのコピー
        '**********************************************************
        convertedTable = originalTable.Copy()

        '**********************************************************
        'データセット内容の編集
        '**********************************************************
        'カラムがある場合、カラムを追加する。
        AddColumns(convertedTable, _addedColumns)

        '値を設定する。
        For convertedRowIdx = 0 To convertedTable.Rows.Count - 1

            ' originalRow points at a row of the copy, not of originalTable, so the writes below
            ' change only the returned table.
            originalRow = convertedTable.Rows(convertedRowIdx)

            SetValue(originalRow, COL01, True)
            SetValue(originalRow, COL02, True)
            SetValue(originalRow, COL03, True)
            SetValue(originalRow, COL04, True)
            SetValue(originalRow, COL05, True)

            SetValue(originalRow, COL07, True)
            SetValue(originalRow, COL08, True)
            SetValue(originalRow, COL09, True)
            SetValue(originalRow, COL10, True)

            'ディフォルト設定にする
            SetValue(originalRow, COL06, False)

        Next

        Return convertedTable

    End Function

    ''' <summary>
    ''' HtsBeppyoAutoTenki2007から2008への変換
    ''' </summary>
    ''' <param name="originalTable">元データ</param>
    ''' <returns>生成データ</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsBeppyoAutoTenki( _
        ByVal originalTable As DataTable) As _
        DataTable

        ' Only rows whose MeisaiID is 8 or 9 change, with TenkiKbn set to False; every other row
        ' is copied unchanged. When neither ID is present, the array is empty and the loop runs
        ' zero times.
        Const _
            COL01 As String = "TenkiKbn"
        Dim _
            convertedTable As DataTable, _
            originalRow As DataRow, _
            convertedRowIdx As Integer, _
            searchString As String, _
            targetRows() As DataRow

        '**********************************************************
        'データセットのコピー
        '**********************************************************
        convertedTable = originalTable.Copy()

        '**********************************************************
        'データセット内容の編集
        '**********************************************************

        searchString = String.Format("MeisaiID = {0} OR MeisaiID = {1}", 8, 9)
        ' DataTable.Select runs against the copy and returns rows that belong to it, so setting
        ' values on them edits the returned table directly. After formatting, the expression reads
        ' MeisaiID = 8 OR MeisaiID = 9.
        targetRows = convertedTable.Select(searchString)

        '値を設定する。
        For convertedRowIdx = 0 To targetRows.Length - 1

            originalRow = targetRows(convertedRowIdx)
            ' The row order from Select is not relied on, since every matching row receives the
            ' same value.
            SetValue(originalRow, COL01, False)

        Next

        Return convertedTable

    End Function

    ''' <summary>
    ''' HtsC06x2007から2008への変換
    ''' </summary>
    ''' <param name="originalTable">元データ</param>
    ''' <returns>生成データ</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06( _
        ByVal originalTable As DataTable) As DataTable

        ' Adds TelKbn, KanyoZeirishiTel and KanyoZeirishiTelKbn. On every row, both flags are then
        ' set to False and the phone column is cleared, so whatever these columns held before is
        ' replaced.
        Const _
            COL01 As String = "TelKbn", _
            COL02 As String = "KanyoZeirishiTel", _
            COL03 As String = "KanyoZeirishiTelKbn"

        Dim _
            convertedTable As DataTable, _
            originalRow As DataRow, _
            convertedRowIdx As Integer

        Dim _addedColumns As New AddedColumnCollection()

        With _addedColumns
            .Add(COL01, False)
            .Add(COL02, DBNull.Value)
            .Add(COL03, False)
        End With

        '**********************************************************
        'データセットのコピー
        '**********************************************************
        convertedTable = originalTable.Copy()

        '**********************************************************
        'データセット内容の編集
        '**********************************************************
        'カラムがある場合、カラムを追加する。
        AddColumns(convertedTable, _addedColumns)

        '値を設定する。
        For convertedRowIdx = 0 To convertedTable.Rows.Count - 1

            originalRow = convertedTable.Rows(convertedRowIdx)

            SetValue(originalRow, COL01, False)
            SetValue(originalRow, COL02, DBNull.Value)
            SetValue(originalRow, COL03, False)

        Next

        Return convertedTable

    End Function

    ''' <summary>
    ''' HtsC20Meisai2007から2008への変換
    ''' </summary>
    ''' <param name="originalTable">元データ</param>
    ''' <returns>生成データ</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC20Meisai( _
        ByVal originalTable As DataTable) As DataTable

        ' The same three-column reset as ConvertHtsC06, except that the first flag is
        ' NozeichiTelKbn instead of TelKbn. ConvertHtsY07 and ConvertHtsC20x03 repeat it with
        ' identical columns, so a change here has a twin in each of them.
        Const _
            COL01 As String = "NozeichiTelKbn", _
            COL02 As String = "KanyoZeirishiTel", _
            COL03 As String = "KanyoZeirishiTelKbn"

        Dim _
            convertedTable As DataTable, _
            originalRow As DataRow, _
            convertedRowIdx As Integer

        Dim _addedColumns As New AddedColumnCollection()

        With _addedColumns
            .Add(COL01, False)
            .Add(COL02, DBNull.Value)
            .Add(COL03, False)
        End With

        '**********************************************************
        'データセットのコピー
        '**********************************************************
        convertedTable = originalTable.Copy()

        '**********************************************************
        'データセット内容の編集
        '**********************************************************
        'カラムがある場合、カラムを追加する。
        AddColumns(convertedTable, _addedColumns)

        '値を設定する。
        For convertedRowIdx = 0 To convertedTable.Rows.Count - 1

            originalRow = convertedTable.Rows(convertedRowIdx)

            SetValue(originalRow, COL01, False)
            SetValue(originalRow, COL02, DBNull.Value)
            SetValue(originalRow, COL03, False)

        Next

        Return convertedTable

    End Function

    ''' <summary>
    ''' HtsY072007から2008への変換
    ''' </summary>
    ''' <param name="originalTable">元データ</param>
    ''' <returns>生成データ</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsY07( _
        ByVal originalTable As DataTable) As DataTable

        ' Identical column set and reset to ConvertHtsC20Meisai, applied to the Y07 table: two
        ' flags become False and KanyoZeirishiTel becomes DBNull on every row.
        Const _
            COL01 As String = "NozeichiTelKbn", _
            COL02 As String = "KanyoZeirishiTel", _
            COL03 As String = "KanyoZeirishiTelKbn"

        Dim _
            convertedTable As DataTable, _
            originalRow As DataRow, _
            convertedRowIdx As Integer

        Dim _addedColumns As New AddedColumnCollection()

        With _addedColumns
            .Add(COL01, False)
            .Add(COL02, DBNull.Value)
            .Add(COL03, False)
        End With

        '**********************************************************
        'データセットのコピー
        '**********************************************************
        convertedTable = originalTable.Copy()

        '**********************************************************
        'データセット内容の編集
        '**********************************************************
        'カラムがある場合、カラムを追加する。
        AddColumns(convertedTable, _addedColumns)

        '値を設定する。
        For convertedRowIdx = 0 To convertedTable.Rows.Count - 1

            originalRow = convertedTable.Rows(convertedRowIdx)

            SetValue(originalRow, COL01, False)
            SetValue(originalRow, COL02, DBNull.Value)
            SetValue(originalRow, COL03, False)

        Next

        Return convertedTable

    End Function

    ''' <summary>
    ''' HtsC20x032007から2008への変換
    ''' </summary>
    ''' <param name="originalTable">元データ</param>
    ''' <returns>生成データ</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC20x03( _
        ByVal originalTable As DataTable) As DataTable

        ' Identical to ConvertHtsY07 for the C20x03 table. Three columns are added, then
        ' NozeichiTelKbn and KanyoZeirishiTelKbn are set to False and KanyoZeirishiTel is cleared
        ' on every row.
        Const _
            COL01 As String = "NozeichiTelKbn", _
            COL02 As String = "KanyoZeirishiTel", _
            COL03 As String = "KanyoZeirishiTelKbn"

        Dim _
            convertedTable As DataTable, _
            originalRow As DataRow, _
            convertedRowIdx As Integer

        Dim _addedColumns As New AddedColumnCollection()

        With _addedColumns
            .Add(COL01, False)
            .Add(COL02, DBNull.Value)
            .Add(COL03, False)
        End With

        '**********************************************************
        'データセットのコピー
        '**********************************************************
        convertedTable = originalTable.Copy()

        '**********************************************************
        'データセット内容の編集
        '**********************************************************
        'カラムがある場合、カラムを追加する。
        AddColumns(convertedTable, _addedColumns)

        '値を設定する。
        For convertedRowIdx = 0 To convertedTable.Rows.Count - 1

            originalRow = convertedTable.Rows(convertedRowIdx)

            SetValue(originalRow, COL01, False)
            SetValue(originalRow, COL02, DBNull.Value)
            SetValue(originalRow, COL03, False)

        Next

        Return convertedTable

    End Function

    ''' <summary>
    ''' HtsY06x04x03x2007から2008への変換
    ''' </summary>
    ''' <param name="originalTable">元データ</param>
    ''' <returns>生成データ</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsY06x04x03( _
        ByVal originalTable As DataTable) As DataTable

        ' Builds the extra Y table from the C06x04x03 data. Each of the 23 numbered Tsuki columns
        ' that holds a value is overwritten with 6, and null ones stay null. The ten Secchi,
        ' Haishi and Old columns are cleared. Each of the thirteen named Tsuki columns below
        ' becomes 6 when NInt of its original value is not zero, and each paired Calc column is
        ' cleared. Example: Tsuki1 = 12 becomes 6, while Tsuki2 = DBNull stays DBNull.
        Dim _
            convertedTable As DataTable, _
            originalRow As DataRow, _
            convertedRow As DataRow, _
            convertedRowIdx As Integer

        '**********************************************************
        'データセットのコピー
        '**********************************************************
        convertedTable = originalTable.Copy()

        '**********************************************************
        'データセット内容の編集
        '**********************************************************
        For convertedRowIdx = 0 To convertedTable.Rows.Count - 1

            convertedRow = convertedTable.Rows(convertedRowIdx)
            ' The test reads from originalTable at the same index. Copy keeps row order, so both
            ' rows describe the same record, and the decision rests on the source value rather
            ' than on the copy being edited.
            originalRow = originalTable.Rows(convertedRowIdx)

            If IsDBNull(originalRow("Tsuki1")) = False Then
                SetValue(convertedRow, "Tsuki1", 6)
            End If
            If IsDBNull(originalRow("Tsuki2")) = False Then
                SetValue(convertedRow, "Tsuki2", 6)
            End If
            If IsDBNull(originalRow("Tsuki3")) = False Then
                SetValue(convertedRow, "Tsuki3", 6)
            End If
            If IsDBNull(originalRow("Tsuki4")) = False Then
                SetValue(convertedRow, "Tsuki4", 6)
            End If
            If IsDBNull(originalRow("Tsuki5")) = False Then
                SetValue(convertedRow, "Tsuki5", 6)
            End If
            If IsDBNull(originalRow("Tsuki6")) = False Then
                SetValue(convertedRow, "Tsuki6", 6)
            End If
            If IsDBNull(originalRow("Tsuki7")) = False Then
                SetValue(convertedRow, "Tsuki7", 6)
            End If
            If IsDBNull(originalRow("Tsuki8")) = False Then
                SetValue(convertedRow, "Tsuki8", 6)
            End If
            If IsDBNull(originalRow("Tsuki9")) = False Then
                SetValue(convertedRow, "Tsuki9", 6)
            End If
            If IsDBNull(originalRow("Tsuki10")) = False Then
                SetValue(convertedRow, "Tsuki10", 6)
            End If
            If IsDBNull(originalRow("Tsuki11")) = False Then
                SetValue(convertedRow, "Tsuki11", 6)
            End If
            If IsDBNull(originalRow("Tsuki12")) = False Then
                SetValue(convertedRow, "Tsuki12", 6)
            End If
            If IsDBNull(originalRow("Tsuki13")) = False Then
                SetValue(convertedRow, "Tsuki13", 6)
            End If
            If IsDBNull(originalRow("Tsuki14")) = False Then
                SetValue(convertedRow, "Tsuki14", 6)
            End If
            If IsDBNull(originalRow("Tsuki15")) = False Then
                SetValue(convertedRow, "Tsuki15", 6)
            End If
            If IsDBNull(originalRow("Tsuki16")) = False Then
                SetValue(convertedRow, "Tsuki16", 6)
            End If
            If IsDBNull(originalRow("Tsuki17")) = False Then
                SetValue(convertedRow, "Tsuki17", 6)
            End If
            If IsDBNull(originalRow("Tsuki18")) = False Then
                SetValue(convertedRow, "Tsuki18", 6)
            End If
            If IsDBNull(originalRow("Tsuki19")) = False Then
                SetValue(convertedRow, "Tsuki19", 6)
            End If
            If IsDBNull(originalRow("Tsuki20")) = False Then
                SetValue(convertedRow, "Tsuki20", 6)
            End If
            If IsDBNull(originalRow("Tsuki21")) = False Then
                SetValue(convertedRow, "Tsuki21", 6)
            End If
            If IsDBNull(originalRow("Tsuki22")) = False Then
                SetValue(convertedRow, "Tsuki22", 6)
            End If
            If IsDBNull(originalRow("Tsuki23")) = False Then
                SetValue(convertedRow, "Tsuki23", 6)
            End If

            ' These ten columns are cleared on every row, whatever they held in the source.
            SetValue(convertedRow, "SecchiDate", DBNull.Value)
            SetValue(convertedRow, "SecchiName", DBNull.Value)
            SetValue(convertedRow, "SecchiAddress", DBNull.Value)
            SetValue(convertedRow, "HaishiDate", DBNull.Value)
            SetValue(convertedRow, "HaishiName", DBNull.Value)
            SetValue(convertedRow, "HaishiAddress", DBNull.Value)
            SetValue(convertedRow, "OldDate", DBNull.Value)
            SetValue(convertedRow, "OldTsuki", DBNull.Value)
            SetValue(convertedRow, "OldName", DBNull.Value)
            SetValue(convertedRow, "OldAddress", DBNull.Value)

            ' Unlike the numbered Tsuki checks, which test for DBNull, these columns are tested
            ' for a non-zero NInt value. A stored zero is therefore kept as copied instead of
            ' becoming 6.
            If NInt(originalRow("SpecialShuOverTsukiUp")) <> 0 Then
                SetValue(convertedRow, "SpecialShuOverTsukiUp", 6)
            End If
            ' Each Calc column is cleared unconditionally, whatever its paired Tsuki column held.
            SetValue(convertedRow, "SpecialShuOverCalcUp", DBNull.Value)
            If NInt(originalRow("SpecialShuOverTsukiDown")) <> 0 Then
                SetValue(convertedRow, "SpecialShuOverTsukiDown", 6)
            End If
            SetValue(convertedRow, "SpecialShuOverCalcDown", DBNull.Value)
            If NInt(originalRow("SpecialShuUnderTsukiUp")) <> 0 Then
                SetValue(convertedRow, "SpecialShuUnderTsukiUp", 6)
            End If
            SetValue(convertedRow, "SpecialShuUnderCalcUp", DBNull.Value)
            If NInt(originalRow("SpecialShuUnderTsukiDown")) <> 0 Then
                SetValue(convertedRow, "SpecialShuUnderTsukiDown", 6)
            End If
            SetValue(convertedRow, "SpecialShuUnderCalcDown", DBNull.Value)

            If NInt(originalRow("SpecialJuOverTsukiUp")) <> 0 Then
                SetValue(convertedRow, "SpecialJuOverTsukiUp", 6)
            End If
            SetValue(convertedRow, "SpecialJuOverCalcUp", DBNull.Value)
            If NInt(originalRow("SpecialJuOverTsukiDown")) <> 0 Then
                SetValue(convertedRow, "SpecialJuOverTsukiDown", 6)
            End If
            SetValue(convertedRow, "SpecialJuOverCalcDown", DBNull.Value)
            If NInt(originalRow("SpecialJuUnderTsukiUp")) <> 0 Then
                SetValue(convertedRow, "SpecialJuUnderTsukiUp", 6)
            End If
            SetValue(convertedRow, "SpecialJuUnderCalcUp", DBNull.Value)
            If NInt(originalRow("SpecialJuUnderTsukiDown")) <> 0 Then
                SetValue(convertedRow, "SpecialJuUnderTsukiDown", 6)
            End If
            SetValue(convertedRow, "SpecialJuUnderCalcDown", DBNull.Value)

            ' OtherDofukenTsuki follows the same non-zero rule, and its Calc partner is cleared
            ' like the others.
            If NInt(originalRow("OtherDofukenTsuki")) <> 0 Then
                SetValue(convertedRow, "OtherDofukenTsuki", 6)
            End If
            SetValue(convertedRow, "OtherDofukenCalc", DBNull.Value)
            If NInt(originalRow("OtherSpecialOverTsukiUp")) <> 0 Then
                SetValue(convertedRow, "OtherSpecialOverTsukiUp", 6)
            End If
            SetValue(convertedRow, "OtherSpecialOverCalcUp", DBNull.Value)
            If NInt(originalRow("OtherSpecialOverTsukiDown")) <> 0 Then
                SetValue(convertedRow, "OtherSpecialOverTsukiDown", 6)
            End If
            SetValue(convertedRow, "OtherSpecialOverCalcDown", DBNull.Value)
            If NInt(originalRow("OtherSpecialUnderTsukiUp")) <> 0 Then
                SetValue(convertedRow, "OtherSpecialUnderTsukiUp", 6)
            End If
            SetValue(convertedRow, "OtherSpecialUnderCalcUp", DBNull.Value)
            If NInt(originalRow("OtherSpecialUnderTsukiDown")) <> 0 Then
                SetValue(convertedRow, "OtherSpecialUnderTsukiDown", 6)
            End If
            SetValue(convertedRow, "OtherSpecialUnderCalcDown", DBNull.Value)

        Next

        Return convertedTable

    End Function

    ''' <summary>
    ''' HtsB010Common2007から2008への変換
    ''' </summary>
    ''' <param name="originalTable">元データ</param>
    ''' <returns>生成データ</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB010Common( _
        ByVal originalTable As DataTable) As DataTable

        ' Adds six columns and resets them on every row. The two phone number columns become
        ' DBNull and the four flag columns become False, so the 2008 table starts with these
        ' fields empty regardless of the source.
        Const _
            COL01 As String = "Tel", _
            COL02 As String = "TelKbn", _
            COL03 As String = "HiEiriHojinKbn", _
            COL04 As String = "FutsuHojinKbn", _
            COL05 As String = "NofushoTel", _
            COL06 As String = "NofushoTelKbn"

        Dim _
            convertedTable As DataTable, _
            originalRow As DataRow, _
            convertedRowIdx As Integer

        Dim _addedColumns As New AddedColumnCollection()

        With _addedColumns

            .Add(COL01, DBNull.Value)
            .Add(COL02, False)
            .Add(COL03, False)
            .Add(COL04, False)
            .Add(COL05, DBNull.Value)
            .Add(COL06, False)

        End With

        '**********************************************************
        'データセットのコピー
        '**********************************************************
        convertedTable = originalTable.Copy()

        '**********************************************************
        'データセット内容の編集
        '**********************************************************
        'カラムがある場合、カラムを追加する。
        AddColumns(convertedTable, _addedColumns)

        '値を設定する。
        For convertedRowIdx = 0 To convertedTable.Rows.Count - 1

            originalRow = convertedTable.Rows(convertedRowIdx)

            SetValue(originalRow, COL01, DBNull.Value)
            SetValue(originalRow, COL02, False)
            SetValue(originalRow, COL03, False)
            SetValue(originalRow, COL04, False)
            SetValue(originalRow, COL05, DBNull.Value)
            SetValue(originalRow, COL06, False)

        Next

        Return convertedTable

    End Function

    ''' <summary>
    ''' HtsB03
    ''' </summary>
    ''' <param name="originalTable">元データ</param>
    ''' <returns>生成データ</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB03x01( _
        ByVal originalTable As DataTable) As _
        DataTable

        ' Drops four columns from the copy, then writes 40 into ShotokuKijunGakuRate on every row.
        ' The rate column is not added here, so the 2007 table must already contain it.
        Dim _
            convertedTable As DataTable, _
            originalRow As DataRow, _
            convertedRowIdx As Integer

        Dim _removedColumns As New RemovedColumnCollection()

        With _removedColumns

            .Add("ShotokuJotoSonkinSannyuGaku")
            .Add("ZenkiSoshisan")
            .Add("ZenkiJikoShihonGaku")
            .Add("JikoShihonGaku")

        End With
        '**********************************************************
        'データセットのコピー
        '**********************************************************
        convertedTable = originalTable.Copy()

        '**********************************************************
        'カラムがある場合、カラムを削除する。
        '**********************************************************
        RemoveColumns(convertedTable, _removedColumns)

        '値を設定する。
        For convertedRowIdx = 0 To convertedTable.Rows.Count - 1

            originalRow = convertedTable.Rows(convertedRowIdx)

            ' 40D is a Decimal literal, so every row receives the same Decimal value whatever the
            ' column held before.
            SetValue(originalRow, "ShotokuKijunGakuRate", 40D)

        Next

        'データセットを返す
        Return convertedTable

    End Function

    ''' <summary>
    ''' HtsB05
    ''' </summary>
    ''' <param name="originalTable">元データ</param>
    ''' <returns>生成データ</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB05x01( _
        ByVal originalTable As DataTable) As _
        DataTable

        ' Adds KurikoshiKichuZokaUchi and clears it on every row; no other column of the copy is
        ' touched.
        Const _
            COL01 As String = "KurikoshiKichuZokaUchi"
        Dim _
            convertedTable As DataTable, _
            originalRow As DataRow, _
            convertedRowIdx As Integer

        Dim _addedColumns As New AddedColumnCollection()

        With _addedColumns

            .Add(COL01, DBNull.Value)

        End With

        '**********************************************************
        'データセットのコピー
        '**********************************************************
        convertedTable = originalTable.Copy()

        '**********************************************************
        'データセット内容の編集
        '**********************************************************
        'カラムがある場合、カラムを追加する。
        AddColumns(convertedTable, _addedColumns)

        '値を設定する。
        For convertedRowIdx = 0 To convertedTable.Rows.Count - 1

            originalRow = convertedTable.Rows(convertedRowIdx)

            SetValue(originalRow, COL01, DBNull.Value)

        Next

        Return convertedTable

    End Function

    ''' <summary>
    ''' HtsB14x02
    ''' </summary>
    ''' <param name="originalTable">元データ</param>
    ''' <returns>生成データ</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB14x02( _
        ByVal originalTable As DataTable) As _
        DataTable

        ' Adds nine columns and removes two. The additions run before the removals, and the loop
        ' runs after both, so every write goes to a column that exists at that point. The amount
        ' columns COL01 to COL03 and COL08 are cleared, and the five flag columns are set to
        ' False.
        Const _
            COL01 As String = "OtherShishutsumaeShotokuGakuSub", _
            COL02 As String = "OtherShihonTsukiAmbunGakuSub1", _
            COL03 As String = "OtherSpecialSonkinSannyuGaku", _
            COL04 As String = "OtherSonkinSannyuGakuDelLineKbn1", _
            COL05 As String = "OtherSonkinSannyuGakuDelLineKbn2", _
            COL06 As String = "OtherSonkinFusannyuGakuKbn", _
            COL07 As String = "KoekiShishutsumaeShotokuPercentGakuKbn", _
            COL08 As String = "KoekiSpecialGendoGaku", _
            COL09 As String = "KoekiSonkinSannyuLimitGakuKbn"

        Dim _
            convertedTable As DataTable, _
            originalRow As DataRow, _
            convertedRowIdx As Integer

        Dim _addedColumns As New AddedColumnCollection()

        With _addedColumns

            .Add(COL01, DBNull.Value)
            .Add(COL02, DBNull.Value)
            .Add(COL03, DBNull.Value)
            .Add(COL04, False)
            .Add(COL05, False)
            .Add(COL06, False)
            .Add(COL07, False)
            .Add(COL08, DBNull.Value)
            .Add(COL09, False)

        End With

        '削除するカラムを指定する
        Dim _removedColumns As New RemovedColumnCollection()

        ' The two Koeki yield columns are dropped from the copy, so their values are not carried
        ' into the 2008 table.
        With _removedColumns

            .Add("KoekiYushiGakuRate")
            .Add("KoekiYushiGakuPercentGaku")

        End With

        '**********************************************************
        'データセットのコピー
        '**********************************************************
        convertedTable = originalTable.Copy()

        '**********************************************************
        'データセット内容の編集
        '**********************************************************

        'カラムがある場合、カラムを追加する。
        AddColumns(convertedTable, _addedColumns)

        'カラムがある場合、カラムを削除する。
        RemoveColumns(convertedTable, _removedColumns)

        '値を設定する。
        For convertedRowIdx = 0 To convertedTable.Rows.Count - 1

            originalRow = convertedTable.Rows(convertedRowIdx)

            SetValue(originalRow, COL01, DBNull.Value)
            SetValue(originalRow, COL02, DBNull.Value)
            SetValue(originalRow, COL03, DBNull.Value)
            SetValue(originalRow, COL04, False)
            SetValue(originalRow, COL05, False)
            SetValue(originalRow, COL06, False)
            SetValue(originalRow, COL07, False)
            SetValue(originalRow, COL08, DBNull.Value)
            SetValue(originalRow, COL09, False)

        Next

        Return convertedTable

    End Function

    ''' <summary>
    ''' 変換後新しく追加されるデータのテーブルを返す
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>生成データ</returns>
    ''' <remarks></remarks>
    Private Function AddHtsB16x04( _
        ByVal userContext As UserContextData) As DataTable

        ' Builds M_HtsB16x04x2008 from nothing: a 46-column schema and exactly one row. JimushoID
        ' and NaibuID come from the user context, and the other 44 columns, including RowVersion
        ' and the last-update pair, are DBNull.
        Const _
            COL01 As String = "JimushoID", _
            COL02 As String = "NaibuID", _
            COL03 As String = "KyuKokugaiLeaseShutokuGakuSoto", _
            COL04 As String = "KyuKokugaiLeaseShutokuGaku", _
            COL05 As String = "KyuKokugaiLeaseAsshukuTsumitateGaku", _
            COL06 As String = "KyuKokugaiLeaseSashihikiShutokuGaku", _
            COL07 As String = "KyuKokugaiLeaseMitumoriZanzonGaku", _
            COL08 As String = "KyuKokugaiLeaseCalcBaseGaku", _
            COL09 As String = "KyuLeaseShutokuGakuSoto", _
            COL10 As String = "KyuLeaseShutokuGaku", _
            COL11 As String = "KyuLeaseJigyoNendoSonkinGaku", _
            COL12 As String = "KyuLeaseSashihikiShutokuGaku", _
            COL13 As String = "KyuLeaseZankaHoshoGaku", _
            COL14 As String = "KyuLeaseCalcBaseGaku", _
            COL15 As String = "LeaseShutokuGakuSoto", _
            COL16 As String = "LeaseShutokuGaku", _
            COL17 As String = "LeaseZankaHoshoGaku", _
            COL18 As String = "LeaseCalcBaseGaku", _
            COL19 As String = "ChoboKimatsuChobo", _
            COL20 As String = "ChoboKimatsuTsumitate", _
            COL21 As String = "ChoboTsumitateTorikuzushi", _
            COL22 As String = "ChoboSashihikiChoboSoto", _
            COL23 As String = "ChoboSashihikiChobo", _
            COL24 As String = "TokiNormalShokyakuLimit", _
            COL25 As String = "SpecialShokyakuLimitSoto", _
            COL26 As String = "SpecialShokyakuLimit", _
            COL27 As String = "ZenkiFusokuGaku", _
            COL28 As String = "TokiAllShokyakuLimitTotal", _
            COL29 As String = "TokiShokyakuGaku", _
            COL30 As String = "SashihikiShokyakuGakuFusoku", _
            COL31 As String = "SashihikiShokyakuGakuChoka", _
            COL32 As String = "ChokaZenkiKurikoshiGakuSoto", _
            COL33 As String = "ChokaZenkiKurikoshiGaku", _
            COL34 As String = "ChokaTokiNinyoFusokuGaku", _
            COL35 As String = "ChokaTokiNinyoTsumitateGaku", _
            COL36 As String = "ChokaYokukiKurikoshiGaku", _
            COL37 As String = "FusokuYokukiKurikoshiFusokuGaku", _
            COL38 As String = "FusokuTokiRoundGaku", _
            COL39 As String = "FusokuYokukiKurikoshiGaku", _
            COL40 As String = "FusokuYokukiKurikoshiZenkiGaku", _
            COL41 As String = "FusokuYokukiKurikoshiTokiGaku", _
            COL42 As String = "MergerSpecialShokyakuFusokuGaku", _
            COL43 As String = "Tekiyo", _
            COL44 As String = "RowVersion", _
            COL45 As String = "LastUpdateUserID", _
            COL46 As String = "LastUpdateTime"

        Dim _
            convertedTable As DataTable, _
            convertedRow As DataRow

        Dim _addedColumns As New AddedColumnCollection()

        With _addedColumns

            .Add(COL01, DBNull.Value)
            .Add(COL02, DBNull.Value)
            .Add(COL03, DBNull.Value)
            .Add(COL04, DBNull.Value)
            .Add(COL05, DBNull.Value)
            .Add(COL06, DBNull.Value)
            .Add(COL07, DBNull.Value)
            .Add(COL08, DBNull.Value)
            .Add(COL09, DBNull.Value)
            .Add(COL10, DBNull.Value)
            .Add(COL11, DBNull.Value)
            .Add(COL12, DBNull.Value)
            .Add(COL13, DBNull.Value)
            .Add(COL14, DBNull.Value)
            .Add(COL15, DBNull.Value)
            .Add(COL16, DBNull.Value)
            .Add(COL17, DBNull.Value)
            .Add(COL18, DBNull.Value)
            .Add(COL19, DBNull.Value)
            .Add(COL20, DBNull.Value)
            .Add(COL21, DBNull.Value)
            .Add(COL22, DBNull.Value)
            .Add(COL23, DBNull.Value)
            .Add(COL24, DBNull.Value)
            .Add(COL25, DBNull.Value)
            .Add(COL26, DBNull.Value)
            .Add(COL27, DBNull.Value)
            .Add(COL28, DBNull.Value)
            .Add(COL29, DBNull.Value)
            .Add(COL30, DBNull.Value)
            .Add(COL31, DBNull.Value)
            .Add(COL32, DBNull.Value)
            .Add(COL33, DBNull.Value)
            .Add(COL34, DBNull.Value)
            .Add(COL35, DBNull.Value)
            .Add(COL36, DBNull.Value)
            .Add(COL37, DBNull.Value)
            .Add(COL38, DBNull.Value)
            .Add(COL39, DBNull.Value)
            .Add(COL40, DBNull.Value)
            .Add(COL41, DBNull.Value)
            .Add(COL42, DBNull.Value)
            .Add(COL43, DBNull.Value)
            .Add(COL44, DBNull.Value)
            .Add(COL45, DBNull.Value)
            .Add(COL46, DBNull.Value)

        End With

        'データセットの作成
        convertedTable = New DataTable("M_HtsB16x04x2008")

        '**********************************************************
        'データセット内容の編集
        '**********************************************************
        'カラムがある場合、カラムを追加する。
        AddColumns(convertedTable, _addedColumns)

        '行数１.
        convertedRow = convertedTable.NewRow()

        ' NewRow gives a row with the table's schema that is not yet part of Rows. It joins the
        ' table only at Rows.Add below, after all values are set.
        SetValue(convertedRow, COL01, userContext.JimushoID)
        ' Komonsaki must not be Nothing, since NaibuID is read through it. The same holds in every
        ' AddRows helper further down.
        SetValue(convertedRow, COL02, userContext.Komonsaki.NaibuID)
        SetValue(convertedRow, COL03, DBNull.Value)
        SetValue(convertedRow, COL04, DBNull.Value)
        SetValue(convertedRow, COL05, DBNull.Value)
        SetValue(convertedRow, COL06, DBNull.Value)
        SetValue(convertedRow, COL07, DBNull.Value)
        SetValue(convertedRow, COL08, DBNull.Value)
        SetValue(convertedRow, COL09, DBNull.Value)
        SetValue(convertedRow, COL10, DBNull.Value)
        SetValue(convertedRow, COL11, DBNull.Value)
        SetValue(convertedRow, COL12, DBNull.Value)
        SetValue(convertedRow, COL13, DBNull.Value)
        SetValue(convertedRow, COL14, DBNull.Value)
        SetValue(convertedRow, COL15, DBNull.Value)
        SetValue(convertedRow, COL16, DBNull.Value)
        SetValue(convertedRow, COL17, DBNull.Value)
        SetValue(convertedRow, COL18, DBNull.Value)
        SetValue(convertedRow, COL19, DBNull.Value)
        SetValue(convertedRow, COL20, DBNull.Value)
        SetValue(convertedRow, COL21, DBNull.Value)
        SetValue(convertedRow, COL22, DBNull.Value)
        SetValue(convertedRow, COL23, DBNull.Value)
        SetValue(convertedRow, COL24, DBNull.Value)
        SetValue(convertedRow, COL25, DBNull.Value)
        SetValue(convertedRow, COL26, DBNull.Value)
        SetValue(convertedRow, COL27, DBNull.Value)
        SetValue(convertedRow, COL28, DBNull.Value)
        SetValue(convertedRow, COL29, DBNull.Value)
        SetValue(convertedRow, COL30, DBNull.Value)
        SetValue(convertedRow, COL31, DBNull.Value)
        SetValue(convertedRow, COL32, DBNull.Value)
        SetValue(convertedRow, COL33, DBNull.Value)
        SetValue(convertedRow, COL34, DBNull.Value)
        SetValue(convertedRow, COL35, DBNull.Value)
        SetValue(convertedRow, COL36, DBNull.Value)
        SetValue(convertedRow, COL37, DBNull.Value)
        SetValue(convertedRow, COL38, DBNull.Value)
        SetValue(convertedRow, COL39, DBNull.Value)
        SetValue(convertedRow, COL40, DBNull.Value)
        SetValue(convertedRow, COL41, DBNull.Value)
        SetValue(convertedRow, COL42, DBNull.Value)
        SetValue(convertedRow, COL43, DBNull.Value)
        SetValue(convertedRow, COL44, DBNull.Value)
        SetValue(convertedRow, COL45, DBNull.Value)
        SetValue(convertedRow, COL46, DBNull.Value)

        '行をテーブルに追加.
        convertedTable.Rows.Add(convertedRow)
        'データセットを返す
        Return convertedTable

    End Function

#End Region

    ''' <summary>
    ''' 変換元のテーブルを参照し、新しく利用する情報をマッチングする
    ''' </summary>
    ''' <param name="userContext">ログインユーザーコンテキスト</param>
    ''' <param name="convertKbn">True：ユーザーが押した場合、False：起動時の再計算</param>
    ''' <param name="originalData">参照帳票データ</param>
    ''' <returns>マッチング後データ</returns>
    ''' <remarks></remarks>
    Private Function MatchTablesFrom1To2( _
        ByVal userContext As UserContextData, _
        ByVal convertKbn As Boolean, _
        ByVal originalData As DataSet, _
        ByVal connection As SqlClient.SqlConnection, _
        ByVal transaction As SqlClient.SqlTransaction _
    ) As DataSet
        ' Prepares a 2008 dataset for ConvertFrom1To2. Each table is copied. Four B06 tables are
        ' renamed to Old names so that their data survives while fresh empty tables take the
        ' original names, and eight tables receive extra columns. Ten empty tables are then
        ' appended, and their rows are supplied later by the AddRows helpers.
        Dim _
            matchedData As New DataSet(), _
            convertedTable As DataTable, _
            originalTable As DataTable

        '最新と現在を入れ替えて新しい情報でマッチングする
        For Each originalTable In originalData.Tables

            convertedTable = Nothing
            ' Copy detaches the table from originalData, which still owns the original. Only a
            ' detached table can be added to matchedData.
            convertedTable = originalTable.Copy()

            'テーブル名の最新と現在を入れ替える
            Select Case convertedTable.TableName
                ' Renaming on the copy leaves originalData untouched. The Old names given here are
                ' exactly the ones ConvertHtsBasicInfoFrom1To2 and the B06 converters look up for
                ' the before values, so the two sides must be changed together.
                Case "M_HtsB06x06x2008"
                    ' 事業区分の旧最新データをバックアップする
                    convertedTable.TableName = "M_HtsB06x06xOld2008"
                Case "M_HtsB06x06xMeisai2008"
                    ' 事業区分の旧明細最新データをバックアップする
                    convertedTable.TableName = "M_HtsB06x06xMeisaiOld2008"
                Case "M_HtsB06x07x2008"
                    ' 事業区分の旧最新データをバックアップする
                    convertedTable.TableName = "M_HtsB06x07xOld2008"
                Case "M_HtsB06x07xMeisai2008"
                    ' 事業区分の旧明細最新データをバックアップする
                    convertedTable.TableName = "M_HtsB06x07xMeisaiOld2008"
            End Select

            ' Tested on the possibly renamed name, so the four Old tables fall through and get no
            ' extra columns. Each AddCols helper returns another copy, which replaces
            ' convertedTable.
            Select Case convertedTable.TableName
                Case "M_HtsBasicInfo2008"
                    convertedTable = AddColsHtsBasicInfo(convertedTable)
                Case "M_HtsB010Common2008"
                    convertedTable = AddColsHtsB010Common(convertedTable)
                Case "M_HtsChihoBasicInfo2008"
                    convertedTable = AddColsHtsChihoBasicInfo(convertedTable)
                Case "M_HtsC06x2008"
                    convertedTable = AddColsHtsC06(convertedTable)
                Case "M_HtsC20Meisai2008"
                    convertedTable = AddColsHtsC20Meisai(convertedTable)
                Case "M_HtsY07x2008"
                    convertedTable = AddColsHtsY07(convertedTable)
                Case "M_HtsC20x03x2008"
                    convertedTable = AddColsHtsC20x03(convertedTable)
                Case "M_HtsJigyoListMeisai2008"
                    convertedTable = AddColsHtsJigyoListMeisai(convertedTable)
            End Select

            ' Every input table, renamed or not, lands in matchedData exactly once.
            matchedData.Tables.Add(convertedTable)

        Next

        '**********************************************************
        '追加テーブル生成
        '**********************************************************
        matchedData.Tables.Add(AddHtsB06x06(userContext))
        ' These names must be free in matchedData. The B06x06 table added just above and this
        ' B06x07 one are free because the originals were renamed to Old. The rest, and
        ' M_HtsC06x14x2008 below, must not be present in originalData, otherwise Add throws a
        ' duplicate-name exception.
        matchedData.Tables.Add(AddHtsB06x07(userContext))
        matchedData.Tables.Add(AddHtsB06x08(userContext))
        matchedData.Tables.Add(AddHtsB06x09(userContext))
        matchedData.Tables.Add(AddHtsB06x09xUriageMeisai(userContext))
        matchedData.Tables.Add(AddHtsB06x09xShikenMeisai(userContext))
        matchedData.Tables.Add(AddHtsB06x14(userContext))
        matchedData.Tables.Add(AddHtsB06x14xMeisai(userContext))
        ' Every appended table has columns but no rows. ConvertTablesFrom1To2 later appends their
        ' rows through the AddRows helpers, except for M_HtsB06x14xMeisai2008, which stays empty.
        matchedData.Tables.Add(AddHtsB14x06(userContext))

        '****************************************************
        '2008Hts-C06x14.xml項目追加
        '****************************************************
        matchedData.Tables.Add(AddHtsC06x14(userContext))

        Return matchedData

    End Function

    ''' <summary>
    ''' 最新のフォーマットに直して帳票データセットを返します。
    ''' </summary>
    ''' <param name="userContext">必須：ログインユーザーコンテキスト</param>
    ''' <param name="convertKbn">必須：変換区分(True：ユーザーが押した場合、False：起動時の再計算)</param>
    ''' <param name="originalData">必須：参照データセット</param>
    ''' <param name="connection">必須：コネクション</param>
    ''' <param name="transaction">必須：トランザクション</param>
    ''' <returns>変換後の帳票データセット</returns>
    ''' <remarks></remarks>
    Private Function ConvertFrom1To2( _
        ByVal userContext As UserContextData, _
        ByVal convertKbn As Boolean, _
        ByVal originalData As DataSet, _
        ByVal connection As SqlClient.SqlConnection, _
        ByVal transaction As SqlClient.SqlTransaction _
    ) As DataSet

        ' Runs four steps in a fixed order on a fresh DataSet: convert every table into it, add
        ' tables, remove tables, then stamp the version. The stamping step comes last and needs
        ' M_HtsBasicInfo2008 in the result, which the first step provides only when originalData
        ' holds that table.
        Dim _
            convertedData As New DataSet()

        'テーブル変換（帳票にテーブルが存在しない場合、何もせずに戻る。）
        ConvertTablesFrom1To2(userContext, convertKbn, convertedData, originalData, connection, transaction)

        'テーブル追加（追加テーブルが存在しない場合、何もしない。）
        AddTablesFrom1To2(userContext, convertKbn, convertedData, connection, transaction)

        'テーブル削除（帳票にテーブルが存在しない場合、何もしない。）
        RemoveTablesFrom1To2(userContext, convertKbn, convertedData, connection, transaction)

        'テーブルバージョンアップ(全てのテーブルバージョンアップ)
        UpdateVersionFrom1To2(userContext, convertKbn, convertedData, connection, transaction)

        ' The returned DataSet is new; originalData and its tables are not modified by this chain.
        Return convertedData

    End Function


    ''' <summary>
    ''' 2007（H19）書式でデータが全て保存されていればテーブルを行単位で整える
    ''' </summary>
    ''' <param name="userContext">必須：ログインユーザーコンテキスト</param>
    ''' <param name="convertKbn">必須：変換区分(True：ユーザーが押した場合、False：起動時の再計算)</param>
    ''' <param name="convertedData">必須：[ref]変換後の帳票データ</param>
    ''' <param name="originalData">必須：[ref]参照データセット</param>
    ''' <param name="connection">必須：コネクション</param>
    ''' <param name="transaction">必須：トランザクション</param>
    ''' <remarks></remarks>
    Private Sub ConvertTablesFrom1To2( _
        ByVal userContext As UserContextData, _
        ByVal convertKbn As Boolean, _
        ByVal convertedData As DataSet, _
        ByVal originalData As DataSet, _
        ByVal connection As SqlClient.SqlConnection, _
        ByVal transaction As SqlClient.SqlTransaction _
    )

        ' Every table of originalData yields exactly one table in convertedData under the same
        ' name. Tables that gain rows go through an AddRows helper first, and six of them then
        ' pass through a converter that fills the new rows. The Old tables and all unlisted tables
        ' are copied unchanged, so they remain in the result.
        Dim _
            originalTable As DataTable, _
            convertedTable As DataTable

        For Each originalTable In originalData.Tables

            convertedTable = Nothing

            Select Case originalTable.TableName
                ' Converters receive the whole originalData because they read sibling tables:
                ' basic info, the Old B06 tables or M_HtsC06x2008. Those siblings are read from
                ' originalData, not from the partly built convertedData.
                Case "M_HtsBasicInfo2008"
                    convertedTable = ConvertHtsBasicInfoFrom1To2(originalTable, userContext, originalData)
                ' The C06 converter also takes the connection and transaction, because it looks up
                ' the client's capital in the database.
                Case "M_HtsC06x2008"
                    convertedTable = ConvertHtsC06From1To2(originalTable, userContext, originalData, connection, transaction)
                Case "M_HtsC06x14x2008"
                    '行追加処理を行う
                    convertedTable = AddRowsHtsC06x14(originalTable, userContext, originalData)
                    ' The rate converter takes the widened table as its source, so its row indexes
                    ' line up with the rows AddRowsHtsC06x14 just appended.
                    convertedTable = ConvertHtsC06x14From1To2(convertedTable, userContext, originalData, connection, transaction)
                Case "M_HtsY07x2008"
                    convertedTable = ConvertHtsY07From1To2(originalTable, userContext, originalData, connection, transaction)
                Case "M_HtsB010Common2008"
                    ' Needs only the table itself: two fixed codes are written into every row.
                    convertedTable = ConvertHtsB010CommonFrom1To2(originalTable)
                Case "M_HtsB06x06x2008"
                    convertedTable = AddRowsHtsB06x06(originalTable, userContext)
                    ' Runs on the table that now has its seed row, pairing it by index with the
                    ' Old B06x06 row.
                    convertedTable = ConvertHtsB06x06From1To2(convertedTable, userContext, originalData)
                Case "M_HtsB06x07x2008"
                    convertedTable = AddRowsHtsB06x07(originalTable, userContext)
                    convertedTable = ConvertHtsB06x07From1To2(convertedTable, userContext, originalData)
                Case "M_HtsB06x08x2008"
                    ' B06x08 gets only its seed row; no converter fills it further.
                    convertedTable = AddRowsHtsB06x08(originalTable, userContext)
                Case "M_HtsB06x09x2008"
                    convertedTable = AddRowsHtsB06x09(originalTable, userContext)
                    convertedTable = ConvertHtsB06x09From1To2(convertedTable, userContext, originalData)
                Case "M_HtsB06x09xUriageMeisai2008"
                    convertedTable = AddRowsHtsB06x09xUriageMeisai(originalTable, userContext)
                    convertedTable = ConvertHtsB06x09xUriageMeisaiFrom1To2(convertedTable, userContext, originalData)
                Case "M_HtsB06x09xShikenMeisai2008"
                    convertedTable = AddRowsHtsB06x09xShikenMeisai(originalTable, userContext)
                    convertedTable = ConvertHtsB06x09xShikenMeisaiFrom1To2(convertedTable, userContext, originalData)
                ' B06x14 likewise gets only its seed row.
                Case "M_HtsB06x14x2008"
                    convertedTable = AddRowsHtsB06x14(originalTable, userContext)
                Case "M_HtsB14x06x2008"
                    convertedTable = AddRowsHtsB14x06(originalTable, userContext)
                Case "M_HtsNoufuListMeisai2008"
                    ' M_HtsNoufuListMeisai2008 is not created by MatchTablesFrom1To2, so this
                    ' branch runs only when the input already carries that table.
                    convertedTable = AddRowsHtsNoufuListMeisai(originalTable, userContext)
                Case Else
                    ' Copy is required because originalTable still belongs to originalData.
                    convertedTable = originalTable.Copy()

            End Select

            ' Added under the unchanged name, so later steps find each table by the same name it
            ' had in originalData.
            convertedData.Tables.Add(convertedTable)

        Next
    End Sub

    ''' <summary>
    ''' テーブルの追加(項目は追加されてしまう)
    ''' </summary>
    ''' <param name="userContext">必須：ログインユーザーコンテキスト</param>
    ''' <param name="convertKbn">必須：変換区分(True：ユーザーが押した場合、False：起動時の再計算)</param>
    ''' <param name="convertedData">必須：[ref]変換後の帳票データ</param>
    ''' <param name="connection">必須：コネクション</param>
    ''' <param name="transaction">必須：トランザクション</param>
    ''' <remarks></remarks>
    Private Sub AddTablesFrom1To2( _
        ByVal userContext As UserContextData, _
        ByVal convertKbn As Boolean, _
        ByVal convertedData As DataSet, _
        ByVal connection As SqlClient.SqlConnection, _
        ByVal transaction As SqlClient.SqlTransaction _
    )
    End Sub


    ''' <summary>
    ''' テーブルの削除
    ''' </summary>
    ''' <param name="userContext">必須：ログインユーザーコンテキスト</param>
    ''' <param name="convertKbn">必須：変換区分(True：ユーザーが押した場合、False：起動時の再計算)</param>
    ''' <param name="convertedData">必須：[ref]変換後の帳票データ</param>
    ''' <param name="connection">必須：コネクション</param>
    ''' <param name="transaction">必須：トランザクション</param>
    ''' <remarks></remarks>
    Private Sub RemoveTablesFrom1To2( _
        ByVal userContext As UserContextData, _
        ByVal convertKbn As Boolean, _
        ByVal convertedData As DataSet, _
        ByVal connection As SqlClient.SqlConnection, _
        ByVal transaction As SqlClient.SqlTransaction _
    )
    End Sub

    ''' <summary>
    ''' バージョンアップ
    ''' </summary>
    ''' <param name="userContext">必須：ログインユーザーコンテキスト</param>
    ''' <param name="convertKbn">必須：変換区分(True：ユーザーが押した場合、False：起動時の再計算)</param>
    ''' <param name="convertedData">必須：[ref]変換後の帳票データ</param>
    ''' <param name="connection">必須：コネクション</param>
    ''' <param name="transaction">必須：トランザクション</param>
    ''' <remarks></remarks>
    Private Sub UpdateVersionFrom1To2( _
        ByVal userContext As UserContextData, _
        ByVal convertKbn As Boolean, _
        ByVal convertedData As DataSet, _
        ByVal connection As SqlClient.SqlConnection, _
        ByVal transaction As SqlClient.SqlTransaction _
    )

        ' Writes the finished version string, the one RequireConvert checks, into every
        ' M_HtsBasicInfo2008 row. The Tables indexer returns Nothing when that table is missing,
        ' and For Each over its Rows would then throw.
        Dim _
            convertedRow As DataRow
        'バージョンアップ
        For Each convertedRow In convertedData.Tables("M_HtsBasicInfo2008").Rows

            ' Every row receives the same value, so a table with several basic info rows ends up
            ' uniformly stamped.
            SetValue(convertedRow, "UpdateVersion", "20081001")

        Next

    End Sub

    ''' <summary>
    ''' 変換フラグを変換して保存する
    ''' </summary>
    ''' <param name="userContext">必須：ログインユーザーコンテキスト</param>
    ''' <param name="convertKbn">必須：変換区分(True：ユーザーが押した場合、False：起動時の再計算)</param>
    ''' <param name="convertedData">必須：[ref]変換後の帳票データ</param>
    ''' <param name="connection">必須：コネクション</param>
    ''' <param name="transaction">必須：トランザクション</param>
    ''' <remarks></remarks>
    Private Sub UpdateConvertFlg( _
        ByVal userContext As UserContextData, _
        ByVal convertKbn As Boolean, _
        ByVal convertedData As DataSet, _
        ByVal connection As SqlClient.SqlConnection, _
        ByVal transaction As SqlClient.SqlTransaction _
    )

        ' Sets ConvertFlg True on every basic info row. MenuConvertController calls this only
        ' after a conversion; when no conversion ran, the dataset has no tables at all.
        Dim _
            convertedRow As DataRow
        '変換済フラグ設定
        For Each convertedRow In convertedData.Tables("M_HtsBasicInfo2008").Rows

            SetValue(convertedRow, "ConvertFlg", True)

        Next

    End Sub

#Region " HtsConvert2008Logicのヘルパメソッド(1→2変換) "

#Region " ConvertTablesFrom1Toxxxx "

    ''' <summary>
    ''' メニュー情報のconvert
    ''' </summary>
    ''' <param name="originalTable">変換元テーブル</param>
    ''' <param name="userContext">必須：ログインユーザーコンテキスト</param>
    ''' <param name="originalData">必須：[ref]参照データセット</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsBasicInfoFrom1To2( _
        ByVal originalTable As DataTable, _
        ByVal userContext As UserContextData, _
        ByVal originalData As DataSet _
    ) As _
        DataTable

        ' Each basic info row is paired by index with the rows at the same index in
        ' M_HtsB06x06xOld2008 and M_HtsB06x07xOld2008, so both Old tables need at least as many
        ' rows as basic info. ShikenKenkyuhiChohyoKbn picks the source: "1" reads the B06x06 Old
        ' row, "2" reads the B06x07 Old row, and any other value copies nothing from them.
        Dim _
            convertedTable As DataTable, _
            convertedRow As DataRow, _
            b0608Row As DataRow, _
            b0609Row As DataRow, _
            originalRow As DataRow, _
            b0608Table As DataTable, _
            b0609Table As DataTable

        convertedTable = originalTable.Copy()

        '変更前のテーブルデータを取得する
        b0608Table = originalData.Tables("M_HtsB06x06xOld2008").Copy()
        '変更前のテーブルデータを取得する
        b0609Table = originalData.Tables("M_HtsB06x07xOld2008").Copy()

        For updIndex As Integer = 0 To convertedTable.Rows.Count - 1

            convertedRow = convertedTable.Rows(updIndex)

            ' Both Old rows are fetched before the kbn is examined, so a missing row in either Old
            ' table fails even when only the other one would be read.
            originalRow = originalTable.Rows(updIndex)
            b0608Row = b0608Table.Rows(updIndex)
            b0609Row = b0609Table.Rows(updIndex)

            ' '0'c is a Char literal. These three writes happen on every row regardless of kbn or
            ' fiscal year, and ConvertFlg is set True again by UpdateConvertFlg when
            ' MenuConvertController drives the run.
            SetValue(convertedRow, "B06x08Kbn", "0"c)
            SetValue(convertedRow, "ConvertFlg", False)
            'H20税率変更対応項目クリア
            SetValue(convertedRow, "JigyoZeiritsuHenkoFlg", False)

            ' JigyoNendoTsukiRoundUp is filled whatever the fiscal year; the four research-cost
            ' fields below are filled only for years from the cutoff on. Example: kbn "2" copies
            ' ZenzigyonedoTsukisu67 from the B06x07 Old row.
            Select Case NStr(originalRow.Item("ShikenKenkyuhiChohyoKbn"))
                Case "1"

                    SetValue(convertedRow, "JigyoNendoTsukiRoundUp", b0608Row.Item("ZenJigyonedoTsukisu66"))

                Case "2"

                    SetValue(convertedRow, "JigyoNendoTsukiRoundUp", b0609Row.Item("ZenzigyonedoTsukisu67"))

            End Select

            ' The comparison is inclusive. A fiscal year starting exactly on the cutoff qualifies,
            ' and one starting a day earlier does not, in which case the four fields keep their
            ' copied values.
            If DateValue("2008/4/1") <= userContext.Komonsaki.FromJigyoNendo Then     '2008/4/1以降の場合

                Select Case NStr(originalRow.Item("ShikenKenkyuhiChohyoKbn"))
                    Case "1"

                        ' For kbn "1", the B06x06 Old columns ending in 66 feed the plain-named
                        ' basic info fields.
                        SetValue(convertedRow, "ShikenKenkyuhi", b0608Row.Item("ShikenKenkyuhi"))
                        SetValue(convertedRow, "ShikenKenkyuhiTonen", b0608Row.Item("ShikenKenkyuhiTonen66"))
                        SetValue(convertedRow, "ShikenKenkyuhiZennen", b0608Row.Item("ShikenKenkyuhiZennen66"))
                        SetValue(convertedRow, "ZenJigyonedoTsukisu", b0608Row.Item("ZenJigyonedoTsukisu66"))

                    Case "2"

                        ' For kbn "2", the B06x07 Old columns ending in 67 feed the same four
                        ' fields. The month count column has a different spelling here,
                        ' ZenzigyonedoTsukisu67.
                        SetValue(convertedRow, "ShikenKenkyuhi", b0609Row.Item("ShikenKenkyuhi"))
                        SetValue(convertedRow, "ShikenKenkyuhiTonen", b0609Row.Item("ShikenKenkyuhiTonen67"))
                        SetValue(convertedRow, "ShikenKenkyuhiZennen", b0609Row.Item("ShikenKenkyuhiZennen67"))
                        SetValue(convertedRow, "ZenJigyonedoTsukisu", b0609Row.Item("ZenzigyonedoTsukisu67"))

                End Select

            End If

        Next

        Return convertedTable

    End Function

    ''' <summary>
    ''' Hts会社基準表c06の変換メソッド
    ''' </summary>
    ''' <param name="originalTable">必須：変換元データセット</param>
    ''' <param name="userContext">必須：ログインユーザーコンテキスト</param>
    ''' <param name="originalData">必須：[ref]参照データセット</param>
    ''' <param name="connection">必須：コネクション</param>
    ''' <param name="transaction">必須：トランザクション</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06From1To2( _
        ByVal originalTable As DataTable, _
        ByVal userContext As UserContextData, _
        ByVal originalData As DataSet, _
        ByVal connection As SqlClient.SqlConnection, _
        ByVal transaction As SqlClient.SqlTransaction _
    ) As DataTable

        ' Resets four flags on every C06 row, recomputes KakuteiToukiJigyoZeiGakuKbn for HojinKbn
        ' "0" and "4", and writes ShotokuwariZeiritsu. HojinKbn and ShinkokuKbn come from the
        ' first basic info row only, so every C06 row takes the same branch. The capital is
        ' fetched from the database once, before the loop.
        Dim _
            convertedTable As DataTable, _
            convertedRow As DataRow, _
            originalRow As DataRow, _
            basicInfoTable As DataTable, _
            KomonsakiInfoShihonkin As Decimal
        'ベースとなるテーブルをコピーする
        convertedTable = originalTable.Copy()

        '基本情報を取得
        basicInfoTable = originalData.Tables("M_HtsBasicInfo2008").Copy()

        '資本金を取得
        KomonsakiInfoShihonkin = GetCmmKomonsakiInfoShihonkin(userContext, connection, transaction)

        For updIndex As Integer = 0 To convertedTable.Rows.Count - 1

            convertedRow = convertedTable.Rows(updIndex)
            ' originalRow holds the pre-conversion amounts that drive the flag decision below.
            originalRow = originalTable.Rows(updIndex)


            ' These four flags become False on every row, whatever the branch taken below.
            SetValue(convertedRow, "ChohyoSakuseiKbn", False)
            SetValue(convertedRow, "NofuJigyoZeiShotokuwariGakuKbn", False)
            SetValue(convertedRow, "NofuJigyoZeiFukakachiGakuKbn", False)
            SetValue(convertedRow, "NofuJigyoZeiShihonGakuKbn", False)

            Dim _
                shinkokuKbn As String, _
                hojinKbn As String

            '法人区分、申告区分の値を取得
            hojinKbn = NStr(basicInfoTable.Rows(0).Item("HojinKbn"))

            ' Only HojinKbn "0" or "4" touches KakuteiToukiJigyoZeiGakuKbn; for other values the
            ' flag keeps its copied value. ShinkokuKbn "0" or "2" tests KakuteiToukiJigyoZeiGaku,
            ' "1" tests KakuteiToukiJigyoZeiChukanGaku, and any other ShinkokuKbn leaves the flag
            ' alone. Example: ShinkokuKbn "1" with a Chukan amount of 500 sets True, and an amount
            ' of 0 sets False.
            If hojinKbn = "0" OrElse hojinKbn = "4" Then

                shinkokuKbn = NStr(basicInfoTable.Rows(0).Item("ShinkokuKbn"))
                If shinkokuKbn = "0" OrElse _
                   shinkokuKbn = "2" Then

                    ' Only a value strictly greater than zero sets the flag; zero or a negative
                    ' amount clears it.
                    If NDec(originalRow.Item("KakuteiToukiJigyoZeiGaku")) > 0D Then
                        SetValue(convertedRow, "KakuteiToukiJigyoZeiGakuKbn", True)
                    Else
                        SetValue(convertedRow, "KakuteiToukiJigyoZeiGakuKbn", False)
                    End If
                ElseIf shinkokuKbn = "1" Then

                    If NDec(originalRow.Item("KakuteiToukiJigyoZeiChukanGaku")) > 0D Then
                        SetValue(convertedRow, "KakuteiToukiJigyoZeiGakuKbn", True)
                    Else
                        SetValue(convertedRow, "KakuteiToukiJigyoZeiGakuKbn", False)
                    End If

                End If

            End If

            '税率設定
            Select Case NStr(basicInfoTable.Rows(0).Item("HojinKbn"))
                ' HojinKbn "0" compares the capital with 100,000,000: a capital of 100,000,000
                ' gives 81, and 100,000,001 gives 148. When the lookup found no row the capital is
                ' 0, and 81 is written. HojinKbn "1" to "4" always get 81, and any other value
                ' leaves ShotokuwariZeiritsu as copied.
                Case "0"

                    If KomonsakiInfoShihonkin <= 100000000D Then
                        SetValue(convertedRow, "ShotokuwariZeiritsu", 81D)
                    Else
                        SetValue(convertedRow, "ShotokuwariZeiritsu", 148D)
                    End If

                Case "1", "2", "3", "4"

                    SetValue(convertedRow, "ShotokuwariZeiritsu", 81D)

            End Select

        Next

        'データセットを返す
        Return convertedTable

    End Function

    ''' <summary>
    ''' Hts会社基準表c06x14の変換メソッド
    ''' </summary>
    ''' <param name="originalTable">必須：変換元データセット</param>
    ''' <param name="userContext">必須：ログインユーザーコンテキスト</param>
    ''' <param name="originalData">必須：[ref]参照データセット</param>
    ''' <param name="connection">必須：コネクション</param>
    ''' <param name="transaction">必須：トランザクション</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06x14From1To2( _
        ByVal originalTable As DataTable, _
        ByVal userContext As UserContextData, _
        ByVal originalData As DataSet, _
        ByVal connection As SqlClient.SqlConnection, _
        ByVal transaction As SqlClient.SqlTransaction _
    ) As DataTable

        ' Writes four rate columns on every C06x14 row, including the rows AddRowsHtsC06x14 just
        ' appended. The branch depends only on HojinKbn of the first basic info row and, for "0",
        ' on the capital fetched before the loop.
        Dim _
            convertedTable As DataTable, _
            convertedRow As DataRow, _
            originalRow As DataRow, _
            basicInfoTable As DataTable, _
            KomonsakiInfoShihonkin As Decimal
        'ベースとなるテーブルをコピーする
        convertedTable = originalTable.Copy()

        '基本情報を取得
        basicInfoTable = originalData.Tables("M_HtsBasicInfo2008").Copy()

        '資本金を取得
        KomonsakiInfoShihonkin = GetCmmKomonsakiInfoShihonkin(userContext, connection, transaction)

        For updIndex As Integer = 0 To convertedTable.Rows.Count - 1

            convertedRow = convertedTable.Rows(updIndex)
            originalRow = originalTable.Rows(updIndex)

            '法人区分による税率設定
            Select Case NStr(basicInfoTable.Rows(0).Item("HojinKbn"))
                ' HojinKbn "0" with a capital up to 100,000,000 gives 2.7, 4, 5.3 and 5.3; above
                ' that it gives 1.5, 2.2, 2.9 and 2.9, in the order Nen400ika, Nen800ika,
                ' Nen800Cho, Keigen. Example: a capital of 300,000,000 selects the second set.
                Case "0"

                    If KomonsakiInfoShihonkin <= 100000000D Then
                        SetValue(convertedRow, "Nen400ikaZeiritsu", 2.7D)
                        SetValue(convertedRow, "Nen800ikaZeiritsu", 4D)
                        SetValue(convertedRow, "Nen800ChoZeiritsu", 5.3D)
                        SetValue(convertedRow, "KeigenZeiritsu", 5.3D)
                    Else
                        SetValue(convertedRow, "Nen400ikaZeiritsu", 1.5D)
                        SetValue(convertedRow, "Nen800ikaZeiritsu", 2.2D)
                        SetValue(convertedRow, "Nen800ChoZeiritsu", 2.9D)
                        SetValue(convertedRow, "KeigenZeiritsu", 2.9D)
                    End If

                Case "1"

                    ' HojinKbn "1" gets the same four values as the low-capital case of "0",
                    ' without any capital check.
                    SetValue(convertedRow, "Nen400ikaZeiritsu", 2.7D)
                    SetValue(convertedRow, "Nen800ikaZeiritsu", 4D)
                    SetValue(convertedRow, "Nen800ChoZeiritsu", 5.3D)
                    SetValue(convertedRow, "KeigenZeiritsu", 5.3D)

                ' "2", "3" and "4" share a set with no Nen800Cho rate: that column is cleared, and
                ' Keigen takes the Nen800ika value 3.6. A HojinKbn outside "0" to "4" leaves all
                ' four columns as they were, which for appended rows is DBNull.
                Case "2", "3", "4"

                    SetValue(convertedRow, "Nen400ikaZeiritsu", 2.7D)
                    SetValue(convertedRow, "Nen800ikaZeiritsu", 3.6D)
                    SetValue(convertedRow, "Nen800ChoZeiritsu", DBNull.Value)
                    SetValue(convertedRow, "KeigenZeiritsu", 3.6D)

            End Select

        Next

        'データセットを返す
        Return convertedTable

    End Function

    ''' <summary>
    ''' HtsY07x2008から2008の変換メソッド
    ''' </summary>
    ''' <param name="originalTable">必須：変換元データセット</param>
    ''' <param name="userContext">必須：ログインユーザーコンテキスト</param>
    ''' <param name="originalData">必須：[ref]参照データセット</param>
    ''' <param name="connection">必須：コネクション</param>
    ''' <param name="transaction">必須：トランザクション</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsY07From1To2( _
        ByVal originalTable As DataTable, _
        ByVal userContext As UserContextData, _
        ByVal originalData As DataSet, _
        ByVal connection As SqlClient.SqlConnection, _
        ByVal transaction As SqlClient.SqlTransaction _
     ) As DataTable

        ' Applies the same ShotokuwariZeiritsu rule as ConvertHtsC06From1To2 to every Y07 row.
        ' HojinKbn "0" writes 81 up to a capital of 100,000,000 and 148 above it, "1" to "4" write
        ' 81, and other values leave the column unchanged. It performs its own capital lookup
        ' instead of reusing the C06 one.
        Dim _
            convertedTable As DataTable, _
            convertedRow As DataRow, _
            originalRow As DataRow, _
            basicInfoTable As DataTable, _
            KomonsakiInfoShihonkin As Decimal
        'ベースとなるテーブルをコピーする
        convertedTable = originalTable.Copy()

        '基本情報を取得
        basicInfoTable = originalData.Tables("M_HtsBasicInfo2008").Copy()

        '資本金を取得
        KomonsakiInfoShihonkin = GetCmmKomonsakiInfoShihonkin(userContext, connection, transaction)


        ' The rate depends only on basic info and capital, so every Y07 row receives the same
        ' value.
        For updIndex As Integer = 0 To convertedTable.Rows.Count - 1

            convertedRow = convertedTable.Rows(updIndex)
            originalRow = originalTable.Rows(updIndex)

            '法人区分による税率設定
            Select Case NStr(basicInfoTable.Rows(0).Item("HojinKbn"))
                Case "0"

                    If KomonsakiInfoShihonkin <= 100000000D Then
                        SetValue(convertedRow, "ShotokuwariZeiritsu", 81D)
                    Else
                        SetValue(convertedRow, "ShotokuwariZeiritsu", 148D)
                    End If

                Case "1", "2", "3", "4"

                    SetValue(convertedRow, "ShotokuwariZeiritsu", 81D)

            End Select

        Next

        'データセットを返す
        Return convertedTable

    End Function

    ''' <summary>
    ''' Hts会社基準表から資本金情報を取得する
    ''' </summary>
    ''' <param name="userContext">必須：ログインユーザーコンテキスト</param>
    ''' <param name="connection">必須：コネクション</param>
    ''' <param name="transaction">必須：トランザクション</param>
    ''' <returns>取得した資本金情報</returns>
    ''' <remarks></remarks>
    Private Function GetCmmKomonsakiInfoShihonkin( _
        ByVal userContext As UserContextData, _
        ByVal connection As SqlClient.SqlConnection, _
        ByVal transaction As SqlClient.SqlTransaction _
    ) As Decimal
        ' Looks up the current client's capital through a data-access class created at run time
        ' from an assembly file name and a class name. It then calls that class's GetKomonsakiInfo
        ' method by name, inside the caller's connection and transaction. Up to three conversions
        ' in one run each call this once.
        Const _
            COL_SHIHONKIN As String = "Shihonkin"
        Dim _
            ComMng As Object, _
            args() As Object, _
            retdt As DataSet

        ' The third argument passes Nothing, and the instance is typed as Object, so the method
        ' below is reached only through ExcuteInstanceMethod.
        ComMng = Framework.Library.InstanceUtil.CreateInstance("Common.DataAccess.dll", "CmmKomonsakiInfoDac", Nothing)

        ' The argument order JimushoID, NaibuID, connection, transaction must match the parameters
        ' of GetKomonsakiInfo, because the call is made by name with a positional array.
        args = New Object() {userContext.JimushoID, userContext.Komonsaki.NaibuID, _
                             connection, transaction}

        ' The result is cast to DataSet under Option Strict. Only Shihonkin of the first row of
        ' the first table is used.
        retdt = CType(ExcuteInstanceMethod(ComMng, "GetKomonsakiInfo", args), DataSet)
        ' An empty first table yields 0, which the rate rules treat as a capital at or below
        ' 100,000,000.
        If 0 < retdt.Tables(0).Rows.Count Then
            Return NDec(retdt.Tables(0).Rows(0).Item(COL_SHIHONKIN))
        End If

        Return 0D

    End Function

    ''' <summary>
    ''' 提出データの変換
    ''' </summary>
    ''' <param name="originalTable">必須：変換元データセット</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB010CommonFrom1To2( _
        ByVal originalTable As DataTable _
    ) As _
        DataTable

        ' Writes the two kind codes into every row as strings, replacing any earlier value. The
        ' columns come from AddColsHtsB010Common.
        Dim _
            convertedTable As DataTable, _
            convertedRow As DataRow
        'ベースとなるテーブルをコピーする
        convertedTable = originalTable.Copy()

        For updIndex As Integer = 0 To convertedTable.Rows.Count - 1

            convertedRow = convertedTable.Rows(updIndex)

            SetValue(convertedRow, "KampuKinyuBankKbn", "1")        '1:銀行
            SetValue(convertedRow, "KampuKinyuShitenKbn", "2")      '2：支店

        Next

        Return convertedTable

    End Function

    ''' <summary>
    ''' 事業区分Hts会社基準06x06の変換メソッド
    ''' </summary>
    ''' <param name="originalTable">必須：変換元データセット</param>
    ''' <param name="userContext">必須：ログインユーザーコンテキスト</param>
    ''' <param name="originalData">必須：[ref]参照データセット</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x06From1To2( _
        ByVal originalTable As DataTable, _
        ByVal userContext As UserContextData, _
        ByVal originalData As DataSet _
    ) As DataTable

        ' Copies seventeen fields from the Old B06x06 row at the same index when the client's
        ' fiscal year starts on or after the cutoff; otherwise the rows keep the values from
        ' AddRowsHtsB06x06. The Old table needs at least as many rows as this one, which is one
        ' after AddRowsHtsB06x06 on a fresh table.
        Dim _
            convertedTable As DataTable, _
            convertedRow As DataRow, _
            beforeRow As DataRow, _
            originalRow As DataRow

        convertedTable = originalTable.Copy()

        Dim beforeTable As DataTable = originalData.Tables("M_HtsB06x06xOld2008").Copy()

        For updIndex As Integer = 0 To convertedTable.Rows.Count - 1

            convertedRow = convertedTable.Rows(updIndex)
            originalRow = originalTable.Rows(updIndex)
            beforeRow = beforeTable.Rows(updIndex)

            ' Only these same-named fields are carried over. Totals and derived fields, such as
            ' the Kei and Tokibun columns, stay as AddRowsHtsB06x06 set them.
            If DateValue("2008/4/1") <= userContext.Komonsaki.FromJigyoNendo Then     '2008/4/1以降の場合

                SetValue(convertedRow, "TokiHojinzeigaku", beforeRow.Item("TokiHojinzeigaku"))
                SetValue(convertedRow, "SpecialKenkyuNaiyo1", beforeRow.Item("SpecialKenkyuNaiyo1"))
                SetValue(convertedRow, "SpecialKenkyuGaku1", beforeRow.Item("SpecialKenkyuGaku1"))
                SetValue(convertedRow, "SpecialKenkyuNaiyo2", beforeRow.Item("SpecialKenkyuNaiyo2"))
                SetValue(convertedRow, "SpecialKenkyuGaku2", beforeRow.Item("SpecialKenkyuGaku2"))
                SetValue(convertedRow, "YokukiKurikoshiJigyonendoFrom1", beforeRow.Item("YokukiKurikoshiJigyonendoFrom1"))
                SetValue(convertedRow, "YokukiKurikoshiJigyonendoTo1", beforeRow.Item("YokukiKurikoshiJigyonendoTo1"))
                SetValue(convertedRow, "ZenkiKurikoshigakuSogaku1", beforeRow.Item("ZenkiKurikoshigakuSogaku1"))
                SetValue(convertedRow, "ZenkiKurikoshigakuKyodo1", beforeRow.Item("ZenkiKurikoshigakuKyodo1"))
                SetValue(convertedRow, "TokiKojogakuSogaku1", beforeRow.Item("TokiKojogakuSogaku1"))
                SetValue(convertedRow, "TokiKojogakuKyodo1", beforeRow.Item("TokiKojogakuKyodo1"))
                SetValue(convertedRow, "YokukiKurikoshiJigyonendoFrom2", beforeRow.Item("YokukiKurikoshiJigyonendoFrom2"))
                SetValue(convertedRow, "YokukiKurikoshiJigyonendoTo2", beforeRow.Item("YokukiKurikoshiJigyonendoTo2"))
                SetValue(convertedRow, "ZenkiKurikoshigakuSogaku2", beforeRow.Item("ZenkiKurikoshigakuSogaku2"))
                SetValue(convertedRow, "ZenkiKurikoshigakuKyodo2", beforeRow.Item("ZenkiKurikoshigakuKyodo2"))
                SetValue(convertedRow, "TokiKojogakuSogaku2", beforeRow.Item("TokiKojogakuSogaku2"))
                SetValue(convertedRow, "TokiKojogakuKyodo2", beforeRow.Item("TokiKojogakuKyodo2"))

            End If

        Next

        Return convertedTable

    End Function

    ''' <summary>
    ''' 事業区分付表一Hts会社基準06x07の変換メソッド
    ''' </summary>
    ''' <param name="originalTable">必須：変換元データセット</param>
    ''' <param name="userContext">必須：ログインユーザーコンテキスト</param>
    ''' <param name="originalData">必須：[ref]参照データセット</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x07From1To2( _
        ByVal originalTable As DataTable, _
        ByVal userContext As UserContextData, _
        ByVal originalData As DataSet _
    ) As DataTable

        ' Carries nine fields from the Old B06x07 row when the fiscal year starts on or after the
        ' cutoff. Four target names differ from the source: the Old
        ' YokukiKurikoshiJigyonendoFrom1, To1, From2 and To2 land in ZigyounendoFrom1, To1, From2
        ' and To2.
        Dim _
            convertedTable As DataTable, _
            convertedRow As DataRow, _
            beforeRow As DataRow, _
            originalRow As DataRow

        convertedTable = originalTable.Copy()

        Dim beforeTable As DataTable = originalData.Tables("M_HtsB06x07xOld2008").Copy()

        For updIndex As Integer = 0 To convertedTable.Rows.Count - 1

            convertedRow = convertedTable.Rows(updIndex)
            originalRow = originalTable.Rows(updIndex)
            ' The Old row is paired by index, so M_HtsB06x07xOld2008 needs at least as many rows
            ' as this table.
            beforeRow = beforeTable.Rows(updIndex)

            If DateValue("2008/4/1") <= userContext.Komonsaki.FromJigyoNendo Then     '2008/4/1以降の場合

                SetValue(convertedRow, "TokiHojinzei", beforeRow.Item("TokiHojinzei"))
                SetValue(convertedRow, "ZigyounendoFrom1", beforeRow.Item("YokukiKurikoshiJigyonendoFrom1"))
                SetValue(convertedRow, "ZigyounendoTo1", beforeRow.Item("YokukiKurikoshiJigyonendoTo1"))
                SetValue(convertedRow, "ZenkiKurikoshigaku1", beforeRow.Item("ZenkiKurikoshigaku1"))
                SetValue(convertedRow, "TokiKojogaku1", beforeRow.Item("TokiKojogaku1"))
                SetValue(convertedRow, "ZigyounendoFrom2", beforeRow.Item("YokukiKurikoshiJigyonendoFrom2"))
                SetValue(convertedRow, "ZigyounendoTo2", beforeRow.Item("YokukiKurikoshiJigyonendoTo2"))
                SetValue(convertedRow, "ZenkiKurikoshigaku2", beforeRow.Item("ZenkiKurikoshigaku2"))
                SetValue(convertedRow, "TokiKojogaku2", beforeRow.Item("TokiKojogaku2"))

            End If

        Next

        Return convertedTable

    End Function

    ''' <summary>
    ''' 事業区分付表二Hts会社基準06x09の変換メソッド
    ''' </summary>
    ''' <param name="originalTable">必須：変換元データセット</param>
    ''' <param name="userContext">必須：ログインユーザーコンテキスト</param>
    ''' <param name="originalData">必須：[ref]参照データセット</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x09From1To2( _
        ByVal originalTable As DataTable, _
        ByVal userContext As UserContextData, _
        ByVal originalData As DataSet _
    ) As DataTable

        ' Sets KaiteiUriageToki from UriageKingakuToki of the Old B06x06 row, not from any B06x09
        ' data. It does so only when the cutoff test passes and ShikenKenkyuhiChohyoKbn of the
        ' first basic info row is "1". Example: kbn "2" leaves KaiteiUriageToki DBNull, as
        ' AddRowsHtsB06x09 wrote it.
        Dim _
            convertedTable As DataTable, _
            convertedRow As DataRow, _
            beforeRow As DataRow, _
            originalRow As DataRow, _
            directInfoTable As DataTable


        convertedTable = originalTable.Copy()

        Dim _
            beforeTable As DataTable = originalData.Tables("M_HtsB06x06xOld2008").Copy()
        ' basicInfo is read from originalData, whose basic info still holds the kbn as it was
        ' before ConvertHtsBasicInfoFrom1To2 ran.
        directInfoTable = originalData.Tables("M_HtsBasicInfo2008").Copy()


        For updIndex As Integer = 0 To convertedTable.Rows.Count - 1

            convertedRow = convertedTable.Rows(updIndex)
            originalRow = originalTable.Rows(updIndex)
            ' The Old row is fetched before the condition, so M_HtsB06x06xOld2008 needs a row at
            ' this index even when nothing is copied.
            beforeRow = beforeTable.Rows(updIndex)

            '2008/4/1以降で、区分が業種の場合
            If DateValue("2008/4/1") <= userContext.Komonsaki.FromJigyoNendo AndAlso _
               NStr(directInfoTable.Rows(0).Item("ShikenKenkyuhiChohyoKbn")) = "1" Then

                SetValue(convertedRow, "KaiteiUriageToki", beforeRow.Item("UriageKingakuToki"))

            End If

        Next

        Return convertedTable

    End Function

    ''' <summary>
    ''' 事業区分付表二売上明細Hts会社基準06x09xUriageMeisaiの変換メソッド
    ''' </summary>
    ''' <param name="originalTable">必須：変換元データセット</param>
    ''' <param name="userContext">必須：ログインユーザーコンテキスト</param>
    ''' <param name="originalData">必須：[ref]参照データセット</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x09xUriageMeisaiFrom1To2( _
        ByVal originalTable As DataTable, _
        ByVal userContext As UserContextData, _
        ByVal originalData As DataSet _
    ) As DataTable

        ' Fills the detail rows, including the six appended with MeisaiID 0 to 5, from the Old
        ' B06x06 detail rows at the same index, so M_HtsB06x06xMeisaiOld2008 needs at least as
        ' many rows. It runs only for kbn "1" from the cutoff on. JigyoNendoTsukisu is carried
        ' into RenketsuGetsusu, replacing the 12 set by AddRowsHtsB06x09xUriageMeisai.
        Dim _
            convertedTable As DataTable, _
            convertedRow As DataRow, _
            beforeRow As DataRow, _
            originalRow As DataRow, _
            directInfoTable As DataTable

        convertedTable = originalTable.Copy()

        Dim beforeTable As DataTable = originalData.Tables("M_HtsB06x06xMeisaiOld2008").Copy()
        directInfoTable = originalData.Tables("M_HtsBasicInfo2008").Copy()


        For updIndex As Integer = 0 To convertedTable.Rows.Count - 1

            convertedRow = convertedTable.Rows(updIndex)
            originalRow = originalTable.Rows(updIndex)
            beforeRow = beforeTable.Rows(updIndex)

            '2008/4/1以降で、区分が業種の場合
            If DateValue("2008/4/1") <= userContext.Komonsaki.FromJigyoNendo AndAlso _
               NStr(directInfoTable.Rows(0).Item("ShikenKenkyuhiChohyoKbn")) = "1" Then

                ' The Old detail uses UriageMeisai-prefixed period names and UriageKingaku, mapped
                ' here to the shorter 2008 names.
                SetValue(convertedRow, "UriageJigyoNendoFrom", beforeRow.Item("UriageMeisaiJigyoNendoFrom"))
                SetValue(convertedRow, "UriageJigyoNendoTo", beforeRow.Item("UriageMeisaiJigyoNendoTo"))
                SetValue(convertedRow, "UriageKin", beforeRow.Item("UriageKingaku"))
                SetValue(convertedRow, "RenketsuGetsusu", beforeRow.Item("JigyoNendoTsukisu"))

            End If

        Next

        Return convertedTable

    End Function

    ''' <summary>
    ''' 事業区分付表二試験明細Hts会社基準06x09xShikenMeisaiの変換メソッド
    ''' </summary>
    ''' <param name="originalTable">必須：変換元データセット</param>
    ''' <param name="userContext">必須：ログインユーザーコンテキスト</param>
    ''' <param name="originalData">必須：[ref]参照データセット</param>
    ''' <returns>変換後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x09xShikenMeisaiFrom1To2( _
        ByVal originalTable As DataTable, _
        ByVal userContext As UserContextData, _
        ByVal originalData As DataSet _
    ) As DataTable

        ' Fills the detail rows from one of two Old detail tables chosen by
        ' ShikenKenkyuhiChohyoKbn: "1" reads M_HtsB06x06xMeisaiOld2008, and "2" reads
        ' M_HtsB06x07xMeisaiOld2008. Both rows are fetched before the choice, so both Old detail
        ' tables need at least as many rows as this table whatever the kbn. Other kbn values, or a
        ' fiscal year before the cutoff, keep ChoseiRenketsuGetsusu at 12.
        Dim _
            convertedTable As DataTable, _
            convertedRow As DataRow, _
            beforeRow As DataRow, _
            beforeRow2 As DataRow, _
            originalRow As DataRow, _
            beforeTable2 As DataTable, _
            directInfoTable As DataTable

        convertedTable = originalTable.Copy()

        Dim beforeTable1 As DataTable = originalData.Tables("M_HtsB06x06xMeisaiOld2008").Copy()
        beforeTable2 = originalData.Tables("M_HtsB06x07xMeisaiOld2008").Copy()
        directInfoTable = originalData.Tables("M_HtsBasicInfo2008").Copy()

        For updIndex As Integer = 0 To convertedTable.Rows.Count - 1

            convertedRow = convertedTable.Rows(updIndex)
            originalRow = originalTable.Rows(updIndex)
            beforeRow = beforeTable1.Rows(updIndex)
            beforeRow2 = beforeTable2.Rows(updIndex)

            If DateValue("2008/4/1") <= userContext.Komonsaki.FromJigyoNendo Then     '2008/4/1以降の場合

                Select Case NStr(directInfoTable.Rows(0).Item("ShikenKenkyuhiChohyoKbn"))
                    Case "1"

                        ' For kbn "1", the same B06x06 detail row that feeds the sales detail also
                        ' supplies the research amount, here read from Shikenkenkyuhi.
                        SetValue(convertedRow, "ChoseiJigyoNendoFrom", beforeRow.Item("UriageMeisaiJigyoNendoFrom"))
                        SetValue(convertedRow, "ChoseiJigyoNendoTo", beforeRow.Item("UriageMeisaiJigyoNendoTo"))
                        SetValue(convertedRow, "ChoseiKin", beforeRow.Item("Shikenkenkyuhi"))
                        SetValue(convertedRow, "ChoseiRenketsuGetsusu", beforeRow.Item("JigyoNendoTsukisu"))

                    Case "2"

                        ' The B06x07 source uses different column names: ZigyounendoFrom,
                        ' ZigyounendoTo and JigyonedoBunbo feed the same Chosei columns, alongside
                        ' Shikenkenkyuhi.
                        SetValue(convertedRow, "ChoseiJigyoNendoFrom", beforeRow2.Item("ZigyounendoFrom"))
                        SetValue(convertedRow, "ChoseiJigyoNendoTo", beforeRow2.Item("ZigyounendoTo"))
                        SetValue(convertedRow, "ChoseiKin", beforeRow2.Item("Shikenkenkyuhi"))
                        SetValue(convertedRow, "ChoseiRenketsuGetsusu", beforeRow2.Item("JigyonedoBunbo"))

                End Select

            End If

        Next

        Return convertedTable

    End Function

#End Region

#End Region

#Region " HtsConvert2008Logicのヘルパメソッド(1→2変換)[命名規約]追加テーブル用"

    ''' <summary>
    ''' HtsB06x06の空テーブルを生成する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>生成データ</returns>
    ''' <remarks></remarks>
    Private Function AddHtsB06x06( _
        ByVal userContext As UserContextData) As DataTable

        ' Returns a schema-only table named M_HtsB06x06x2008 with no rows, which takes the place
        ' of the table MatchTablesFrom1To2 renamed to Old. Its row is appended later by
        ' AddRowsHtsB06x06, which writes the same column names.
        Dim _
            addedColumns As New AddedColumnCollection(), _
            convertedTable As DataTable

        With addedColumns
            .Add("JimushoID", DBNull.Value)
            .Add("NaibuID", DBNull.Value)
            .Add("HeikinUriageKingaku", DBNull.Value)
            .Add("ShikenKenkyuhiRate", DBNull.Value)
            .Add("ZeigakuKojoRateOver", DBNull.Value)
            .Add("ZeigakuKojoRateUnder", DBNull.Value)
            .Add("ZeigakuKojoGendogaku", DBNull.Value)
            .Add("TokiHojinzeigaku", DBNull.Value)
            .Add("KenkyuhiTokiZeigakuKijungaku", DBNull.Value)
            .Add("TokiSpecialKojogaku", DBNull.Value)
            .Add("SpecialKenkyuGaku", DBNull.Value)
            .Add("SpecialKenkyuRate", DBNull.Value)
            .Add("SpecialKenkyuzeiGendogaku", DBNull.Value)
            .Add("TokiZeigakuKijunZangaku", DBNull.Value)
            .Add("TokiTokubetsukoujogaku", DBNull.Value)
            .Add("SashihikiTokiKijungaku", DBNull.Value)
            .Add("KurikoshiTokiGendogaku", DBNull.Value)
            .Add("KurikoshiTokiKojogaku", DBNull.Value)
            .Add("HojinzeiSpecialKojogaku", DBNull.Value)
            .Add("SpecialKenkyuNaiyo1", DBNull.Value)
            .Add("SpecialKenkyuGaku1", DBNull.Value)
            .Add("SpecialKenkyuNaiyo2", DBNull.Value)
            .Add("SpecialKenkyuGaku2", DBNull.Value)
            .Add("SpecialKenkyuGakuKei", DBNull.Value)
            .Add("YokukiKurikoshiJigyonendoFrom1", DBNull.Value)
            .Add("YokukiKurikoshiJigyonendoTo1", DBNull.Value)
            .Add("ZenkiKurikoshigakuSogaku1", DBNull.Value)
            .Add("ZenkiKurikoshigakuKyodo1", DBNull.Value)
            .Add("TokiKojogakuSogaku1", DBNull.Value)
            .Add("TokiKojogakuKyodo1", DBNull.Value)
            .Add("YokukiKurikoshiJigyonendoFrom2", DBNull.Value)
            .Add("YokukiKurikoshiJigyonendoTo2", DBNull.Value)
            .Add("ZenkiKurikoshigakuSogaku2", DBNull.Value)
            .Add("ZenkiKurikoshigakuKyodo2", DBNull.Value)
            .Add("TokiKojogakuSogaku2", DBNull.Value)
            .Add("TokiKojogakuKyodo2", DBNull.Value)
            .Add("YokukiKojogakuSogaku2", DBNull.Value)
            .Add("YokukiKojogakuKyodo2", DBNull.Value)
            .Add("ZenkiKurikoshigakuSogakuKei", DBNull.Value)
            .Add("ZenkiKurikoshigakuKyodoKei", DBNull.Value)
            .Add("TokiKojogakuSogakuKei", DBNull.Value)
            .Add("TokiKojogakuKyodoKei", DBNull.Value)
            .Add("YokukiKojogakuSogakuKei", DBNull.Value)
            .Add("YokukiKojogakuKyodoKei", DBNull.Value)
            .Add("ZenkiKurikoshigakuSogakuTokibun", DBNull.Value)
            .Add("ZenkiKurikoshigakuKyodoTokibun", DBNull.Value)
            .Add("TokiKojogakuSogakuTokibun", DBNull.Value)
            .Add("TokiKojogakuKyodoTokibun", DBNull.Value)
            .Add("YokukiKojogakuSogakuTokibun", DBNull.Value)
            .Add("YokukiKojogakuKyodoTokibun", DBNull.Value)
            .Add("YokukiKojogakuSogakuTotal", DBNull.Value)
            .Add("YokukiKojogakuKyodoTotal", DBNull.Value)
            .Add("RowVersion", DBNull.Value)
            .Add("LastUpdateUserID", DBNull.Value)
            .Add("LastUpdateTime", DBNull.Value)
        End With

        'データセットの作成
        convertedTable = New DataTable("M_HtsB06x06x2008")

        'カラムを追加する。
        AddColumns(convertedTable, addedColumns)

        ' The table is detached, so MatchTablesFrom1To2 can add it to its own DataSet.
        Return convertedTable

    End Function

    ''' <summary>
    ''' HtsB06x07の空テーブルを生成する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>生成データ</returns>
    ''' <remarks></remarks>
    Private Function AddHtsB06x07( _
        ByVal userContext As UserContextData) As DataTable

        ' Schema-only replacement for the renamed B06x07 table. The column names here are the ones
        ' AddRowsHtsB06x07 and ConvertHtsB06x07From1To2 write into its row.
        Dim _
            addedColumns As New AddedColumnCollection(), _
            convertedTable As DataTable

        With addedColumns
            .Add("JimushoID", DBNull.Value)
            .Add("NaibuID", DBNull.Value)
            .Add("KenkyuKojoGendogaku", DBNull.Value)
            .Add("TokiHojinzei", DBNull.Value)
            .Add("TokiZeigakukijun", DBNull.Value)
            .Add("TokiSpecialKojo", DBNull.Value)
            .Add("SashihikiTokiZangaku", DBNull.Value)
            .Add("KurikoshiZeigakuKojoOver", DBNull.Value)
            .Add("TokiKojo", DBNull.Value)
            .Add("HojinzeiKojo", DBNull.Value)
            .Add("ZigyounendoFrom1", DBNull.Value)
            .Add("ZigyounendoTo1", DBNull.Value)
            .Add("ZenkiKurikoshigaku1", DBNull.Value)
            .Add("TokiKojogaku1", DBNull.Value)
            .Add("ZigyounendoFrom2", DBNull.Value)
            .Add("ZigyounendoTo2", DBNull.Value)
            .Add("ZenkiKurikoshigaku2", DBNull.Value)
            .Add("TokiKojogaku2", DBNull.Value)
            .Add("YokukiKojogaku2", DBNull.Value)
            .Add("ZenkiKurikoshigakuKei", DBNull.Value)
            .Add("TokiKojogakuKei", DBNull.Value)
            .Add("YokukiKurikoshigakuKei", DBNull.Value)
            .Add("ZenkiKurikoshigakuTokibun", DBNull.Value)
            .Add("TokiKojogakuTokibun", DBNull.Value)
            .Add("YokukiKurikoshigakuTokibun", DBNull.Value)
            .Add("YokukiKurikoshigakuTotal", DBNull.Value)
            .Add("RowVersion", DBNull.Value)
            .Add("LastUpdateUserID", DBNull.Value)
            .Add("LastUpdateTime", DBNull.Value)
        End With

        'データセットの作成
        convertedTable = New DataTable("M_HtsB06x07x2008")

        'カラムを追加する。
        AddColumns(convertedTable, addedColumns)

        Return convertedTable

    End Function

    ''' <summary>
    ''' HtsB06x08の空テーブルを生成する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>生成データ</returns>
    ''' <remarks></remarks>
    Private Function AddHtsB06x08( _
        ByVal userContext As UserContextData) As DataTable

        ' Schema-only table. ShikenKenkyuhiRateKbn and KenkyuhiGendogakuKbn are registered with
        ' False and the rest with DBNull, the same values AddRowsHtsB06x08 later writes into its
        ' single row.
        Dim _
            addedColumns As New AddedColumnCollection(), _
            convertedTable As DataTable

        With addedColumns
            .Add("JimushoID", DBNull.Value)
            .Add("NaibuID", DBNull.Value)
            .Add("TokiHojinzeigaku", DBNull.Value)
            .Add("HikakuShikenKenkyuhi", DBNull.Value)
            .Add("Kijunshikenkenkyuhi", DBNull.Value)
            .Add("ShikenKenkyuhiZoukagaku", DBNull.Value)
            .Add("KenkyuhiZoukaKoujogendogaku", DBNull.Value)
            .Add("KenkyuhiTokiZeigakuKijungaku", DBNull.Value)
            .Add("TokiSpecialKojogaku", DBNull.Value)
            .Add("HeikinUriageKingaku", DBNull.Value)
            .Add("ZeigakuKojoRate", DBNull.Value)
            .Add("ZeigakuKojoRateOver", DBNull.Value)
            .Add("ShikenKenkyuhiRate", DBNull.Value)
            .Add("ShikenKenkyuhiRateKbn", False)
            .Add("RateOverWariai", DBNull.Value)
            .Add("KenkyuhiGendogaku", DBNull.Value)
            .Add("KenkyuhiGendogakuKbn", False)
            .Add("RateOverKenkyuhiTokiZeigakuKijungaku", DBNull.Value)
            .Add("RateOverTokiSpecialKojogaku", DBNull.Value)
            .Add("HojinzeiSpecialKojogaku", DBNull.Value)
            .Add("RowVersion", DBNull.Value)
            .Add("LastUpdateUserID", DBNull.Value)
            .Add("LastUpdateTime", DBNull.Value)
        End With

        'データセットの作成
        convertedTable = New DataTable("M_HtsB06x08x2008")

        'カラムを追加する。
        AddColumns(convertedTable, addedColumns)

        Return convertedTable

    End Function

    ''' <summary>
    ''' HtsB06x09の空テーブルを生成する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>生成データ</returns>
    ''' <remarks></remarks>
    Private Function AddHtsB06x09( _
        ByVal userContext As UserContextData) As DataTable

        ' Schema-only table. Its one row comes from AddRowsHtsB06x09, and KaiteiUriageToki may
        ' then be filled by ConvertHtsB06x09From1To2.
        Dim _
            addedColumns As New AddedColumnCollection(), _
            convertedTable As DataTable

        With addedColumns
            .Add("JimushoID", DBNull.Value)
            .Add("NaibuID", DBNull.Value)
            .Add("KaiteiUriageToki", DBNull.Value)
            .Add("KaiteiUriageKei", DBNull.Value)
            .Add("HeikinUriage", DBNull.Value)
            .Add("ChoseiKaiteiShikenGakuKei", DBNull.Value)
            .Add("ChoseiHikakuShikenGaku", DBNull.Value)
            .Add("ChoseiKijunShikenGaku", DBNull.Value)
            .Add("RowVersion", DBNull.Value)
            .Add("LastUpdateUserID", DBNull.Value)
            .Add("LastUpdateTime", DBNull.Value)
        End With

        'データセットの作成
        convertedTable = New DataTable("M_HtsB06x09x2008")

        'カラムを追加する。
        AddColumns(convertedTable, addedColumns)

        Return convertedTable

    End Function

    ''' <summary>
    ''' HtsB06x09xUriageMeisaiの空テーブルを生成する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>生成データ</returns>
    ''' <remarks></remarks>
    Private Function AddHtsB06x09xUriageMeisai( _
        ByVal userContext As UserContextData) As DataTable

        ' Schema-only detail table keyed by MeisaiID. AddRowsHtsB06x09xUriageMeisai appends six
        ' rows with MeisaiID 0 to 5.
        Dim _
            addedColumns As New AddedColumnCollection(), _
            convertedTable As DataTable

        With addedColumns
            .Add("JimushoID", DBNull.Value)
            .Add("NaibuID", DBNull.Value)
            .Add("MeisaiID", DBNull.Value)
            .Add("UriageJigyoNendoFrom", DBNull.Value)
            .Add("UriageJigyoNendoTo", DBNull.Value)
            .Add("UriageKin", DBNull.Value)
            .Add("RenketsuGetsusu", DBNull.Value)
            .Add("KaiteiUriage", DBNull.Value)
            .Add("RowVersion", DBNull.Value)
            .Add("LastUpdateUserID", DBNull.Value)
            .Add("LastUpdateTime", DBNull.Value)
        End With

        'データセットの作成
        convertedTable = New DataTable("M_HtsB06x09xUriageMeisai2008")

        'カラムを追加する。
        AddColumns(convertedTable, addedColumns)

        Return convertedTable

    End Function

    ''' <summary>
    ''' HtsB06x09xShikenMeisaiの空テーブルを生成する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>生成データ</returns>
    ''' <remarks></remarks>
    Private Function AddHtsB06x09xShikenMeisai( _
        ByVal userContext As UserContextData) As DataTable

        ' Schema-only detail table mirroring the sales detail. Its six rows come from
        ' AddRowsHtsB06x09xShikenMeisai, and the Chosei values from the Old detail tables.
        Dim _
            addedColumns As New AddedColumnCollection(), _
            convertedTable As DataTable

        With addedColumns
            .Add("JimushoID", DBNull.Value)
            .Add("NaibuID", DBNull.Value)
            .Add("MeisaiID", DBNull.Value)
            .Add("ChoseiJigyoNendoFrom", DBNull.Value)
            .Add("ChoseiJigyoNendoTo", DBNull.Value)
            .Add("ChoseiKin", DBNull.Value)
            .Add("ChoseiRenketsuGetsusu", DBNull.Value)
            .Add("ChoseiKaiteiShikenGaku", DBNull.Value)
            .Add("RowVersion", DBNull.Value)
            .Add("LastUpdateUserID", DBNull.Value)
            .Add("LastUpdateTime", DBNull.Value)
        End With

        'データセットの作成
        convertedTable = New DataTable("M_HtsB06x09xShikenMeisai2008")

        'カラムを追加する。
        AddColumns(convertedTable, addedColumns)

        Return convertedTable

    End Function

    ''' <summary>
    ''' HtsB06x14の空テーブルを生成する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>生成データ</returns>
    ''' <remarks></remarks>
    Private Function AddHtsB06x14( _
        ByVal userContext As UserContextData) As DataTable

        ' Schema-only table. Convert2 tests for its presence to decide that MatchTablesFrom1To2
        ' has already run, so renaming it or moving it out of MatchTablesFrom1To2 changes that
        ' decision.
        Dim _
            addedColumns As New AddedColumnCollection(), _
            convertedTable As DataTable

        With addedColumns
            .Add("JimushoID", DBNull.Value)
            .Add("NaibuID", DBNull.Value)
            .Add("ToukiShotokuHojinZei", DBNull.Value)
            .Add("ToukiZeiKijunGaku", DBNull.Value)
            .Add("ShutokuGakuTotal", DBNull.Value)
            .Add("ShutokuKojoLimit", DBNull.Value)
            .Add("ShutokuToukiSpecialKojoGaku", DBNull.Value)
            .Add("ZenkiToukiZeiKijunZanGaku", DBNull.Value)
            .Add("ZenkiLimitChokaGaku", DBNull.Value)
            .Add("ZenkiToukiZeiKijunGaku", DBNull.Value)
            .Add("KyoikuRomuGaku", DBNull.Value)
            .Add("KyoikuKunrenGaku", DBNull.Value)
            .Add("KyoikuKunrenRate", DBNull.Value)
            .Add("KyoikuKojoRate025Ijo", DBNull.Value)
            .Add("KyoikuKojoRate015Ijo", DBNull.Value)
            .Add("KyoikuKojoLimit", DBNull.Value)
            .Add("KyoikuZeiKijunZanGaku", DBNull.Value)
            .Add("KyoikuToukiSpecialKojoGaku", DBNull.Value)
            .Add("SpecialKojoGaku", DBNull.Value)
            .Add("MachineGaiyo", DBNull.Value)
            .Add("YokukiChoka1JigyoNendoFrom", DBNull.Value)
            .Add("YokukiChoka1JigyoNendoTo", DBNull.Value)
            .Add("YokukiChoka1ZenkiKurikoshi", DBNull.Value)
            .Add("YokukiChoka1ToukiKojo", DBNull.Value)
            .Add("YokukiChoka2JigyoNendoFrom", DBNull.Value)
            .Add("YokukiChoka2JigyoNendoTo", DBNull.Value)
            .Add("YokukiChoka2ZenkiKurikoshi", DBNull.Value)
            .Add("YokukiChoka2ToukiKojoSoto", DBNull.Value)
            .Add("YokukiChoka2ToukiKojo", DBNull.Value)
            .Add("YokukiChoka2YokukiKurikoshi", DBNull.Value)
            .Add("YokukiChokaSubTotalZenkiKurikoshi", DBNull.Value)
            .Add("YokukiChokaSubTotalToukiKojo", DBNull.Value)
            .Add("YokukiChokaSubTotalYokukiKurikoshi", DBNull.Value)
            .Add("YokukiChokaToukiShutokuZenkiKurikoshi", DBNull.Value)
            .Add("YokukiChokaToukiShutokuToukiKojo", DBNull.Value)
            .Add("YokukiChokaToukiShutokuYokukiKurikoshi", DBNull.Value)
            .Add("YokukiChokaTotalYokukiKurikoshi", DBNull.Value)
            .Add("YokukiChokaLease1JigyoNendoFrom", DBNull.Value)
            .Add("YokukiChokaLease1JigyoNendoTo", DBNull.Value)
            .Add("YokukiChokaLease1ZenkiKurikoshi", DBNull.Value)
            .Add("YokukiChokaLease1ToukiKojo", DBNull.Value)
            .Add("YokukiChokaLease2JigyoNendoFrom", DBNull.Value)
            .Add("YokukiChokaLease2JigyoNendoTo", DBNull.Value)
            .Add("YokukiChokaLease2ZenkiKurikoshi", DBNull.Value)
            .Add("YokukiChokaLease2ToukiKojoSoto", DBNull.Value)
            .Add("YokukiChokaLease2ToukiKojo", DBNull.Value)
            .Add("YokukiChokaLease2YokukiKurikoshi", DBNull.Value)
            .Add("YokukiChokaLeaseSubTotalZenkiKurikoshi", DBNull.Value)
            .Add("YokukiChokaLeaseSubTotalToukiKojo", DBNull.Value)
            .Add("YokukiChokaLeaseSubTotalYokukiKurikoshi", DBNull.Value)
            .Add("YokukiChokaTotal1JigyoNendoFrom", DBNull.Value)
            .Add("YokukiChokaTotal1JigyoNendoTo", DBNull.Value)
            .Add("YokukiChokaTotal1ZenkiKurikoshi", DBNull.Value)
            .Add("YokukiChokaTotal1ToukiKojo", DBNull.Value)
            .Add("YokukiChokaTotal2JigyoNendoFrom", DBNull.Value)
            .Add("YokukiChokaTotal2JigyoNendoTo", DBNull.Value)
            .Add("YokukiChokaTotal2ZenkiKurikoshi", DBNull.Value)
            .Add("YokukiChokaTotal2ToukiKojoSoto", DBNull.Value)
            .Add("YokukiChokaTotal2ToukiKojo", DBNull.Value)
            .Add("YokukiChokaTotal2YokukiKurikoshi", DBNull.Value)
            .Add("YokukiChokaTotalSubTotalZenkiKurikoshi", DBNull.Value)
            .Add("YokukiChokaTotalSubTotalToukiKojo", DBNull.Value)
            .Add("YokukiChokaTotalSubTotalYokukiKurikoshi", DBNull.Value)
            .Add("YokukiChokaTotalToukiShutokuZenkiKurikoshi", DBNull.Value)
            .Add("YokukiChokaTotalToukiShutokuToukiKojo", DBNull.Value)
            .Add("YokukiChokaTotalToukiShutokuYokukiKurikoshi", DBNull.Value)
            .Add("YokukiChokaSoTotalYokukiKurikoshi", DBNull.Value)
            .Add("RowVersion", DBNull.Value)
            .Add("LastUpdateUserID", DBNull.Value)
            .Add("LastUpdateTime", DBNull.Value)
        End With

        'データセットの作成
        convertedTable = New DataTable("M_HtsB06x14x2008")

        'カラムを追加する。
        AddColumns(convertedTable, addedColumns)

        Return convertedTable

    End Function

    ''' <summary>
    ''' HtsB06x14xMeisaiの空テーブルを生成する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>生成データ</returns>
    ''' <remarks></remarks>
    Private Function AddHtsB06x14xMeisai( _
        ByVal userContext As UserContextData) As DataTable

        ' Schema-only detail table. Unlike the other appended tables, it gets no row in
        ' ConvertTablesFrom1To2 and stays empty after conversion.
        Dim _
            addedColumns As New AddedColumnCollection(), _
            convertedTable As DataTable

        With addedColumns
            .Add("JimushoID", DBNull.Value)
            .Add("NaibuID", DBNull.Value)
            .Add("MeisaiID", DBNull.Value)
            .Add("GaitoGoKbn", DBNull.Value)
            .Add("GaitoGo", DBNull.Value)
            .Add("JigyoShumoku", DBNull.Value)
            .Add("ShisanShurui", DBNull.Value)
            .Add("SetubiName", DBNull.Value)
            .Add("ShutokuDate", DBNull.Value)
            .Add("JigyoDate", DBNull.Value)
            .Add("ShutokuGaku", DBNull.Value)
            .Add("AsshukuHikiateKin", DBNull.Value)
            .Add("KaiteiShutokuGakuKbn", DBNull.Value)
            .Add("KaiteiShutokuGaku", DBNull.Value)
            .Add("RowVersion", DBNull.Value)
            .Add("LastUpdateUserID", DBNull.Value)
            .Add("LastUpdateTime", DBNull.Value)
        End With

        'データセットの作成
        convertedTable = New DataTable("M_HtsB06x14xMeisai2008")

        'カラムを追加する。
        AddColumns(convertedTable, addedColumns)

        Return convertedTable

    End Function

    ''' <summary>
    ''' HtsB14x06の空テーブルを生成する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>生成データ</returns>
    ''' <remarks></remarks>
    Private Function AddHtsB14x06( _
        ByVal userContext As UserContextData) As DataTable

        ' Schema-only table. ToshoZaisanzangakuKbn is registered with False and all other columns
        ' with DBNull; AddRowsHtsB14x06 appends its single row.
        Dim _
            addedColumns As New AddedColumnCollection(), _
            convertedTable As DataTable

        With addedColumns
            .Add("JimushoID", DBNull.Value)
            .Add("NaibuID", DBNull.Value)
            .Add("IkoDate1", DBNull.Value)
            .Add("ShisanChoboKagaku1", DBNull.Value)
            .Add("FusaiChoboKagaku1", DBNull.Value)
            .Add("RiekiTsumitateGaku1", DBNull.Value)
            .Add("BokaShisanGaku1", DBNull.Value)
            .Add("ShutokuZaisanZanGaku1", DBNull.Value)
            .Add("RuisekiEkikinSannyuGau1", DBNull.Value)
            .Add("RuisekiSonkinSannyuGau1", DBNull.Value)
            .Add("IkoDate2", DBNull.Value)
            .Add("ShisanChoboKagaku2", DBNull.Value)
            .Add("FusaiChoboKagaku2", DBNull.Value)
            .Add("RiekiTsumitateGaku2", DBNull.Value)
            .Add("BokaShisanGaku2", DBNull.Value)
            .Add("ShutokuZaisanZanGaku2", DBNull.Value)
            .Add("ShushiChokaGaku", DBNull.Value)
            .Add("JikaHyokasonGaku", DBNull.Value)
            .Add("JikaHyokaekiGaku", DBNull.Value)
            .Add("Zaisanzangaku", DBNull.Value)
            .Add("BokaJunshisanGaku", DBNull.Value)
            .Add("ToshoChoseiZaisanzangaku", DBNull.Value)
            .Add("RuisekiEkikinSanyuGau2", DBNull.Value)
            .Add("RuisekiSonkinSanyuGau2", DBNull.Value)
            .Add("ToshoZaisanzangaku", DBNull.Value)
            .Add("ToshoZaisanzangakuKbn", False)
            .Add("TokiShishutsuGaku", DBNull.Value)
            .Add("SonkiFusannyuGaku", DBNull.Value)
            .Add("TokiYoninGaku", DBNull.Value)
            .Add("TokiMokutekiShishutsuGaku", DBNull.Value)
            .Add("TokiJisshiJigyoShunyuGaku", DBNull.Value)
            .Add("EkikiFusannyuGaku", DBNull.Value)
            .Add("TokiKasanGaku", DBNull.Value)
            .Add("JisshiJigyoShunyuGaku", DBNull.Value)
            .Add("Sashihiki", DBNull.Value)
            .Add("TokiSonkinFusannyuGaku", DBNull.Value)
            .Add("TokiEkikinFusannyuGaku", DBNull.Value)
            .Add("KimatsuZaisanzangaku", DBNull.Value)
            .Add("RowVersion", DBNull.Value)
            .Add("LastUpdateUserID", DBNull.Value)
            .Add("LastUpdateTime", DBNull.Value)
        End With

        'データセットの作成
        convertedTable = New DataTable("M_HtsB14x06x2008")

        'カラムを追加する。
        AddColumns(convertedTable, addedColumns)

        Return convertedTable

    End Function

    ''' <summary>
    ''' HtsC06x14の空テーブルを生成する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>生成データ</returns>
    ''' <remarks></remarks>
    Private Function AddHtsC06x14( _
        ByVal userContext As UserContextData) As DataTable

        ' Schema-only table. AddRowsHtsC06x14 later appends one row per M_HtsC06x2008 row, and
        ' ConvertHtsC06x14From1To2 fills the Zeiritsu columns.
        Dim _
            addedColumns As New AddedColumnCollection(), _
            convertedTable As DataTable

        With addedColumns
            .Add("JimushoID", DBNull.Value)
            .Add("NaibuID", DBNull.Value)
            .Add("TodofukenCode", DBNull.Value)
            .Add("TodofukenName", DBNull.Value)
            .Add("ShotokuGakuTotal", DBNull.Value)
            .Add("Nen400ikaShotokuwari", DBNull.Value)
            .Add("Nen400ikaZeiritsu", DBNull.Value)
            .Add("Nen400ikaKijunhojin", DBNull.Value)
            .Add("Nen800ikaShotokuwari", DBNull.Value)
            .Add("Nen800ikaZeiritsu", DBNull.Value)
            .Add("Nen800ikaKijunhojin", DBNull.Value)
            .Add("Nen800ChoShotokuwari", DBNull.Value)
            .Add("Nen800ChoZeiritsu", DBNull.Value)
            .Add("Nen800ChoKijunhojin", DBNull.Value)
            .Add("ShotokuwariTotal", DBNull.Value)
            .Add("KijunhojinTotal", DBNull.Value)
            .Add("KeigenShotokuwari", DBNull.Value)
            .Add("KeigenZeiritsu", DBNull.Value)
            .Add("KeigenKijunhojin", DBNull.Value)
            .Add("ShunyugakuTotal", DBNull.Value)
            .Add("ShunyugakuShunyuwari", DBNull.Value)
            .Add("ShunyugakuZeiritsu", DBNull.Value)
            .Add("ShunyugakuKijunhojin", DBNull.Value)
            .Add("RowVersion", DBNull.Value)
            .Add("LastUpdateUserID", DBNull.Value)
            .Add("LastUpdateTime", DBNull.Value)
        End With

        'データセットの作成
        convertedTable = New DataTable("M_HtsC06x14x2008")

        'カラムを追加する。
        AddColumns(convertedTable, addedColumns)

        Return convertedTable

    End Function

#End Region

#Region " HtsConvert2008Logicのヘルパメソッド(1→2変換)[命名規約]追加メソッド用"

    ''' <summary>
    ''' Hts基本情報に追加される項目を追加します。
    ''' </summary>
    ''' <param name="originalTable">参照データテーブル</param>
    ''' <returns>結果テーブル</returns>
    ''' <remarks></remarks>
    Private Function AddColsHtsBasicInfo( _
            ByVal originalTable As DataTable _
        ) As DataTable

        '追加カラムリスト
        Const COL01 As String = "B06x08Kbn"
        Const COL02 As String = "B06x08ChohyoKbn"             ' Hts基本情報.B06x08帳票選択区分
        Const COL03 As String = "ShikenKenkyuhi"              ' Hts基本情報.試験研究費額
        Const COL04 As String = "ShikenKenkyuhiTonen"         ' Hts基本情報.試験研究費額（当年度）
        Const COL05 As String = "ShikenKenkyuhiZennen"        ' Hts基本情報.試験研究費額（前年度）
        Const COL06 As String = "ZenJigyonedoTsukisu"         ' Hts基本情報.前事業年度月数
        Const COL07 As String = "KaiteiKenkyuhiZennen"        ' Hts基本情報.改訂研究費額（前年度）
        Const COL08 As String = "ConvertFlg"                  ' Hts基本情報.変換済フラグ
        Const COL09 As String = "JigyoZeiritsuHenkoFlg"       ' Hts基本情報.事業年度税率手入力判断フラグ

        ' Adds nine basic info columns that the later steps rely on. ConvertHtsBasicInfoFrom1To2
        ' writes B06x08Kbn, the research-cost fields and both flags into them, which is why it
        ' must see this widened table. ConvertFlg and JigyoZeiritsuHenkoFlg are registered with
        ' False, and the other seven with DBNull.
        Dim _
            addedColumns As AddedColumnCollection, _
            convertedTable As DataTable


        'カラムの数だけ実施
        addedColumns = New AddedColumnCollection()

        With addedColumns
            .Add(COL01, DBNull.Value)
            .Add(COL02, DBNull.Value)
            .Add(COL03, DBNull.Value)
            .Add(COL04, DBNull.Value)
            .Add(COL05, DBNull.Value)
            .Add(COL06, DBNull.Value)
            .Add(COL07, DBNull.Value)
            .Add(COL08, False)
            .Add(COL09, False)
        End With

        'データセットのコピー
        convertedTable = originalTable.Copy()

        'カラムがある場合、カラムを追加する。
        AddColumns(convertedTable, addedColumns)

        '結果の返却
        Return convertedTable

    End Function

    ''' <summary>
    ''' Hts表示条件共通に追加される項目を追加します。
    ''' </summary>
    ''' <param name="originalTable">参照データテーブル</param>
    ''' <returns>結果テーブル</returns>
    ''' <remarks></remarks>
    Private Function AddColsHtsB010Common( _
            ByVal originalTable As DataTable _
        ) As DataTable


        '追加カラムリスト
        Const COL01 As String = "KampuKinyuBankKbn"         ' Hts表示条件共通.還付金融機関区分
        Const COL02 As String = "KampuKinyuShitenKbn"       ' Hts表示条件共通.還付金融機関支店区分

        ' Adds the two kind columns, both registered with DBNull. ConvertHtsB010CommonFrom1To2
        ' later fills them with "1" and "2" on every row.
        Dim _
            addedColumns As AddedColumnCollection, _
            convertedTable As DataTable

        addedColumns = New AddedColumnCollection()

        'カラムの数だけ実施
        With addedColumns
            .Add(COL01, DBNull.Value)
            .Add(COL02, DBNull.Value)
        End With

        'データセットのコピー
        convertedTable = originalTable.Copy()

        'カラムがある場合、カラムを追加する。
        AddColumns(convertedTable, addedColumns)

        '結果の返却
        Return convertedTable

    End Function

    ''' <summary>
    ''' Hts地方基本情報に追加される項目を追加します。
    ''' </summary>
    ''' <param name="originalTable">参照データテーブル</param>
    ''' <returns>結果テーブル</returns>
    ''' <remarks></remarks>
    Private Function AddColsHtsChihoBasicInfo( _
            ByVal originalTable As DataTable _
        ) As DataTable

        '追加カラムリスト
        Const COL01 As String = "NofuJigyoChihohojintokubetsu"  ' Hts地方法人基本情報.納付する事業
        Const COL02 As String = "NofuJigyoChihohojintokubetsuTotal"   ' Hts地方法人基本情報.納付する事業
        Const COL03 As String = "YoteiJigyoChihohojintokubetsu"  ' Hts地方法人基本情報.納付する事業
        Const COL04 As String = "YoteiJigyoChihohojintokubetsuTotal"   ' Hts地方法人基本情報.納付する事業
        Const COL05 As String = "TokubetsukakuteiNofu"          ' Hts地方法人基本情報.特別徴収額を法人税の確定法人税において納付する旨

        ' Adds five columns registered with DBNull. No later step in this class writes to them.
        Dim _
            addedColumns As AddedColumnCollection, _
            convertedTable As DataTable

        addedColumns = New AddedColumnCollection()

        'カラムの数だけ実施
        With addedColumns
            .Add(COL01, DBNull.Value)
            .Add(COL02, DBNull.Value)
            .Add(COL03, DBNull.Value)
            .Add(COL04, DBNull.Value)
            .Add(COL05, DBNull.Value)
        End With

        'データセットのコピー
        convertedTable = originalTable.Copy()

        'カラムがある場合、カラムを追加する。
        AddColumns(convertedTable, addedColumns)

        '結果の返却
        Return convertedTable

    End Function

    ''' <summary>
    ''' HtsC06に追加される項目を追加します。
    ''' </summary>
    ''' <param name="originalTable">参照データテーブル</param>
    ''' <returns>結果テーブル</returns>
    ''' <remarks></remarks>
    Private Function AddColsHtsC06( _
            ByVal originalTable As DataTable _
        ) As DataTable


        ' Adds 29 columns. Six flag columns are registered with False: ChohyoSakuseiKbn,
        ' KakuteiToukiJigyoZeiGakuKbn, the three NofuJigyoZei flags and
        ' NofuJigyoChihohojintokubetsuKbn. The rest are registered with DBNull.
        ' ConvertHtsC06From1To2 then writes the first five of those flags and ShotokuwariZeiritsu.
        Dim _
            addedColumns As AddedColumnCollection, _
            convertedTable As DataTable

        '追加カラムリスト
        Const COL01 As String = "ChohyoSakuseiKbn"      ' Htsc06.帳票作成区分
        Const COL02 As String = "TelShigaiRendo"        ' Htsc06.TEL_市外局番
        Const COL03 As String = "TelShinaiRendo"        ' Htsc06.TEL_市内局番
        Const COL04 As String = "TelBangoRendo"         ' Htsc06.TEL_番号
        Const COL05 As String = "KakuteiToukiJigyoZeiGakuKbn" ' Htsc06.確定当期事業税額を法人税の確定当期事業税額に含めて記載する旨
        Const COL06 As String = "ChukanShotokuwariGaku" ' Htsc06.所得割額
        Const COL07 As String = "ChukanFukakachiGaku"   ' Htsc06.付加価値割額
        Const COL08 As String = "ChukanShihonGaku"      ' Htsc06.資本割額
        Const COL09 As String = "ChukanShunyuGaku"      ' Htsc06.収入割額
        Const COL10 As String = "NofuJigyoZeiShotokuwariGakuKbn"      ' Htsc06.納付する事業税額の所得割額
        Const COL11 As String = "NofuJigyoZeiFukakachiGakuKbn"      ' Htsc06.納付する事業税額の付加価値割額
        Const COL12 As String = "NofuJigyoZeiShihonGakuKbn"      ' Htsc06.納付する事業税額の資本割額
        Const COL13 As String = "ShotokuwariKazei"      ' Htsc06.所得割額　課税標準額
        Const COL14 As String = "ShotokuwariZeiritsu"      ' Htsc06.所得割額　税率
        Const COL15 As String = "ShotokuwariZeigaku"      ' Htsc06.所得割額　税額
        Const COL16 As String = "ShunyuwariKazei"      ' Htsc06.収入割額　課税標準額
        Const COL17 As String = "ShunyuwariZeiritsu"      ' Htsc06.収入割額　税率
        Const COL18 As String = "ShunyuwariZeigaku"      ' Htsc06.収入割額　税額
        Const COL19 As String = "TotalChihohojin"      ' Htsc06.地方法人税額の計
        Const COL20 As String = "KasokeiriKojogaku"      ' Htsc06.課税計量の特例控除額
        Const COL21 As String = "TokiChihohojinUp"      ' Htsc06.当期の地方法人税額
        Const COL22 As String = "TokiChihohojin"      ' Htsc06.当期の地方法人税額
        Const COL23 As String = "SozeiJoyakuKojogaku"      ' Htsc06.租税条約の特例控除額
        Const COL24 As String = "NofusubekiTokubetsuzeigaku"      ' Htsc06.納付すべき事業税額の所得割額
        Const COL25 As String = "MikomiNofuGaku"      ' Htsc06.中間納付額及び予定申告納付額
        Const COL26 As String = "Sashihiki"      ' Htsc06.差引（法人税の納付すべき税額）
        Const COL27 As String = "NofuJigyoChihohojintokubetsu"      ' Htsc06.納付する地方法人税額
        Const COL28 As String = "NofuJigyoChihohojintokubetsuKbn"      ' Htsc06.納付する地方法人税額
        Const COL29 As String = "NofuJigyoChihohojintokubetsuTotal"      ' Htsc06.納付する地方法人税額

        addedColumns = New AddedColumnCollection()

        With addedColumns
            .Add(COL01, False)
            .Add(COL02, DBNull.Value)
            .Add(COL03, DBNull.Value)
            .Add(COL04, DBNull.Value)
            .Add(COL05, False)
            .Add(COL06, DBNull.Value)
            .Add(COL07, DBNull.Value)
            .Add(COL08, DBNull.Value)
            .Add(COL09, DBNull.Value)
            .Add(COL10, False)
            .Add(COL11, False)
            .Add(COL12, False)
            .Add(COL13, DBNull.Value)
            .Add(COL14, DBNull.Value)
            .Add(COL15, DBNull.Value)
            .Add(COL16, DBNull.Value)
            .Add(COL17, DBNull.Value)
            .Add(COL18, DBNull.Value)
            .Add(COL19, DBNull.Value)
            .Add(COL20, DBNull.Value)
            .Add(COL21, DBNull.Value)
            .Add(COL22, DBNull.Value)
            .Add(COL23, DBNull.Value)
            .Add(COL24, DBNull.Value)
            .Add(COL25, DBNull.Value)
            .Add(COL26, DBNull.Value)
            .Add(COL27, DBNull.Value)
            .Add(COL28, False)
            .Add(COL29, DBNull.Value)
        End With

        'データセットのコピー
        convertedTable = originalTable.Copy()

        'カラムがある場合、カラムを追加する。
        AddColumns(convertedTable, addedColumns)

        'データセットを返す
        Return convertedTable

    End Function

    ''' <summary>
    ''' HtsC20Meisaiに追加される項目を追加します。
    ''' </summary>
    ''' <param name="originalTable">参照データテーブル</param>
    ''' <returns>結果テーブル</returns>
    ''' <remarks></remarks>
    Private Function AddColsHtsC20Meisai( _
            ByVal originalTable As DataTable _
        ) As DataTable

        ' Adds three Rendo phone columns registered with DBNull. The same three are added to Y07
        ' and C20x03.
        Dim _
            addedColumns As AddedColumnCollection, _
            convertedTable As DataTable


        '追加カラムリスト
        Const COL01 As String = "NozeichiTelShigaiRendo"        ' Htsc20meisai.税理士TEL_市外局番連動
        Const COL02 As String = "NozeichiTelShinaiRendo"        ' Htsc20meisai.TEL_市内局番
        Const COL03 As String = "NozeichiTelBangoRendo"         ' Htsc20meisai.TEL_番号
        addedColumns = New AddedColumnCollection()

        'カラムの数だけ実施
        With addedColumns
            .Add(COL01, DBNull.Value)
            .Add(COL02, DBNull.Value)
            .Add(COL03, DBNull.Value)
        End With

        'データセットのコピー
        convertedTable = originalTable.Copy()

        'カラムがある場合、カラムを追加する。
        AddColumns(convertedTable, addedColumns)

        'データセットを返す
        Return convertedTable

    End Function

    ''' <summary>
    ''' HtsY07に追加される項目を追加します。
    ''' </summary>
    ''' <param name="originalTable">参照データテーブル</param>
    ''' <returns>結果テーブル</returns>
    ''' <remarks></remarks>
    Private Function AddColsHtsY07( _
            ByVal originalTable As DataTable _
        ) As DataTable

        ' Adds 25 columns. The four Warigaku flags, ChihoHojinzeiTokubetsuzeigakuKbn and
        ' NofuJigyoChihohojintokubetsuKbn are registered with False, and the others with DBNull.
        ' Of these, only ShotokuwariZeiritsu is written later, by ConvertHtsY07From1To2.
        Dim _
            addedColumns As AddedColumnCollection, _
            convertedTable As DataTable

        '追加カラムリスト
        Const COL01 As String = "NozeichiTelShigaiRendo"        ' HtsY07．税理士TEL_市外局番連動
        Const COL02 As String = "NozeichiTelShinaiRendo"        ' HtsY07．TEL_市内局番
        Const COL03 As String = "NozeichiTelBangoRendo"         ' HtsY07．TEL_番号
        Const COL04 As String = "ShotokuWarigakuKbn"           ' HtsY07．所得割額を表示するか区分
        Const COL05 As String = "FukakachiWarigakuKbn"         ' HtsY07．付加価値割額を表示するか区分
        Const COL06 As String = "ShihonWarigakuKbn"            ' HtsY07．資本割額を表示するか区分
        Const COL07 As String = "ShunyuWarigakuKbn"            ' HtsY07．収入割額を表示するか区分
        Const COL08 As String = "ZenJigyonendoChihozeiTokubetsu" ' HtsY07．前事業年度の地方法人特別税額
        Const COL09 As String = "ChihoHojinzeiTokubetsuzeigaku" ' HtsY07．前事業年度の地方法人特別税額に含めている部分の金額
        Const COL10 As String = "ChihoHojinzeiTokubetsuzeigakuKbn" ' HtsY07．地方法人特別税額に含めている部分の金額
        Const COL11 As String = "ShotokuKingakuKazei"           ' HtsY07．所得割額の課税標準額
        Const COL12 As String = "ShotokuKingakuZeigaku"         ' HtsY07．所得割額の税額
        Const COL13 As String = "ShotokuwariKazei"         ' HtsY07．所得割額　課税標準額
        Const COL14 As String = "ShotokuwariZeiritsu"          ' HtsY07．所得割額　税率
        Const COL15 As String = "ShotokuwariZeigaku"             ' HtsY07．所得割額　税額
        Const COL16 As String = "ShunyuwariKazei"          ' HtsY07．収入割額　課税標準額
        Const COL17 As String = "ShunyuwariZeiritsu"          ' HtsY07．収入割額　税率
        Const COL18 As String = "ShunyuwariZeigaku"          ' HtsY07．収入割額　税額
        Const COL19 As String = "TotalChihoHojin"      ' HtsY07　地方法人税額の計
        Const COL20 As String = "KasokeiriKojogaku"      ' HtsY07　課税計量の特例控除額
        Const COL21 As String = "SozeiKojogaku"      ' HtsY07　租税条約の特例控除額
        Const COL22 As String = "NofuChihoHojin"      ' HtsY07　納付すべき事業税額の所得割額
        Const COL23 As String = "NofuJigyoChihohojintokubetsu"      ' HtsY07　納付する地方法人税額
        Const COL24 As String = "NofuJigyoChihohojintokubetsuKbn"      ' HtsY07　納付する地方法人税額
        Const COL25 As String = "NofuJigyoChihohojintokubetsuTotal"      ' HtsY07　納付する地方法人税額

        addedColumns = New AddedColumnCollection()

        'カラムの数だけ実施
        With addedColumns
            .Add(COL01, DBNull.Value)
            .Add(COL02, DBNull.Value)
            .Add(COL03, DBNull.Value)
            .Add(COL04, False)
            .Add(COL05, False)
            .Add(COL06, False)
            .Add(COL07, False)
            .Add(COL08, DBNull.Value)
            .Add(COL09, DBNull.Value)
            .Add(COL10, False)
            .Add(COL11, DBNull.Value)
            .Add(COL12, DBNull.Value)
            .Add(COL13, DBNull.Value)
            .Add(COL14, DBNull.Value)
            .Add(COL15, DBNull.Value)
            .Add(COL16, DBNull.Value)
            .Add(COL17, DBNull.Value)
            .Add(COL18, DBNull.Value)
            .Add(COL19, DBNull.Value)
            .Add(COL20, DBNull.Value)
            .Add(COL21, DBNull.Value)
            .Add(COL22, DBNull.Value)
            .Add(COL23, DBNull.Value)
            .Add(COL24, False)
            .Add(COL25, DBNull.Value)
        End With

        'データセットのコピー
        convertedTable = originalTable.Copy()

        'カラムがある場合、カラムを追加する。
        AddColumns(convertedTable, addedColumns)

        '結果の返却
        Return convertedTable

    End Function

    ''' <summary>
    ''' HtsC20-03に追加される項目を追加します。
    ''' </summary>
    ''' <param name="originalTable">参照データテーブル</param>
    ''' <returns>結果テーブル</returns>
    ''' <remarks></remarks>
    Private Function AddColsHtsC20x03( _
            ByVal originalTable As DataTable _
        ) As DataTable

        ' Adds the same three Rendo phone columns as AddColsHtsC20Meisai, all with DBNull.
        Dim _
            addedColumns As AddedColumnCollection, _
            convertedTable As DataTable

        '追加カラムリスト
        Const COL01 As String = "NozeichiTelShigaiRendo"        ' HtsC20-03．税理士TEL_市外局番連動
        Const COL02 As String = "NozeichiTelShinaiRendo"        ' HtsC20-03．TEL_市内局番
        Const COL03 As String = "NozeichiTelBangoRendo"         ' HtsC20-03．TEL_番号

        addedColumns = New AddedColumnCollection()

        'カラムの数だけ実施
        With addedColumns
            .Add(COL01, DBNull.Value)
            .Add(COL02, DBNull.Value)
            .Add(COL03, DBNull.Value)
        End With

        'データセットのコピー
        convertedTable = originalTable.Copy()

        'カラムがある場合、カラムを追加する。
        AddColumns(convertedTable, addedColumns)

        'データセットを返す
        Return convertedTable

    End Function

    ''' <summary>
    ''' HtsJigyoListMeisaiに追加される項目を追加します。
    ''' </summary>
    ''' <param name="originalTable">参照データテーブル</param>
    ''' <returns>結果テーブル</returns>
    ''' <remarks></remarks>
    Private Function AddColsHtsJigyoListMeisai( _
            ByVal originalTable As DataTable _
        ) As DataTable

        ' Adds nine Chihohojin columns: ChihohojinRaikiyoteiNofuKbn with False and the other eight
        ' with DBNull. No later step in this class writes to them.
        Dim _
            addedColumns As AddedColumnCollection, _
            convertedTable As DataTable

        addedColumns = New AddedColumnCollection()

        'カラムの数だけ実施
        With addedColumns
            .Add("ChihohojinNofuGaku", DBNull.Value)
            .Add("ChihohojinChukanNofu", DBNull.Value)
            .Add("ChihohojinShinkokuNofuUp", DBNull.Value)
            .Add("ChihohojinShinkokuNofuDown", DBNull.Value)
            .Add("ChihohojinMikomiNofu", DBNull.Value)
            .Add("ChihohojinSashihikiNofuUp", DBNull.Value)
            .Add("ChihohojinSashihikiNofuDown", DBNull.Value)
            .Add("ChihohojinRaikiyoteiNofu", DBNull.Value)
            .Add("ChihohojinRaikiyoteiNofuKbn", False)
        End With

        'データセットのコピー
        convertedTable = originalTable.Copy()

        'カラムがある場合、カラムを追加する。
        AddColumns(convertedTable, addedColumns)

        '結果の返却
        Return convertedTable

    End Function

#End Region

#Region " HtsConvert2008Logicのヘルパメソッド(1→2変換)[命名規約]AddRowメソッド用"

    ''' <summary>
    ''' HtsC06x14の追加行を追加する
    ''' </summary>
    ''' <param name="originalTable">必須：参照データテーブル</param>
    ''' <param name="userContext">必須：ログインユーザーコンテキスト</param>
    ''' <param name="originalData">必須：[ref]参照データセット</param>
    ''' <returns>結果テーブル</returns>
    ''' <remarks></remarks>
    Private Function AddRowsHtsC06x14( _
        ByVal originalTable As DataTable, _
        ByVal userContext As UserContextData, _
        ByVal originalData As DataSet _
    ) As DataTable

        Dim _
            convertedTable As DataTable, _
            convertedRow As DataRow, _
            originalRow As DataRow

        convertedTable = originalTable.Copy()

        'C06テーブルの行数分追加する
        Dim checkTable As DataTable = originalData.Tables("M_HtsC06x2008").Copy()


        ' checkTable is a copy of the C06 table as it stands in originalData, so the row count is
        ' taken before C06 itself is converted.
        For i As Integer = 0 To checkTable.Rows.Count - 1

            originalRow = checkTable.Rows(i)

            '新規行の用意
            convertedRow = convertedTable.NewRow

            SetValue(convertedRow, "JimushoID", userContext.JimushoID)
            SetValue(convertedRow, "NaibuID", userContext.Komonsaki.NaibuID)
            SetValue(convertedRow, "TodofukenCode", originalRow.Item("TodofukenCode"))
            SetValue(convertedRow, "TodofukenName", originalRow.Item("TodofukenName"))

            ' Every amount and rate column starts as DBNull. ConvertHtsC06x14From1To2 then
            ' overwrites the four Zeiritsu columns when HojinKbn is "0" to "4".
            SetValue(convertedRow, "ShotokuGakuTotal", DBNull.Value)
            SetValue(convertedRow, "Nen400ikaShotokuwari", DBNull.Value)
            SetValue(convertedRow, "Nen400ikaZeiritsu", DBNull.Value)
            SetValue(convertedRow, "Nen400ikaKijunhojin", DBNull.Value)
            SetValue(convertedRow, "Nen800ikaShotokuwari", DBNull.Value)
            SetValue(convertedRow, "Nen800ikaZeiritsu", DBNull.Value)
            SetValue(convertedRow, "Nen800ikaKijunhojin", DBNull.Value)
            SetValue(convertedRow, "Nen800ChoShotokuwari", DBNull.Value)
            SetValue(convertedRow, "Nen800ChoZeiritsu", DBNull.Value)
            SetValue(convertedRow, "Nen800ChoKijunhojin", DBNull.Value)
            SetValue(convertedRow, "ShotokuwariTotal", DBNull.Value)
            SetValue(convertedRow, "KijunhojinTotal", DBNull.Value)
            SetValue(convertedRow, "KeigenShotokuwari", DBNull.Value)
            SetValue(convertedRow, "KeigenZeiritsu", DBNull.Value)
            SetValue(convertedRow, "KeigenKijunhojin", DBNull.Value)
            SetValue(convertedRow, "ShunyugakuTotal", DBNull.Value)
            SetValue(convertedRow, "ShunyugakuShunyuwari", DBNull.Value)
            SetValue(convertedRow, "ShunyugakuZeiritsu", DBNull.Value)
            SetValue(convertedRow, "ShunyugakuKijunhojin", DBNull.Value)
            SetValue(convertedRow, "RowVersion", DBNull.Value)
            SetValue(convertedRow, "LastUpdateUserID", DBNull.Value)
            SetValue(convertedRow, "LastUpdateTime", DBNull.Value)


            convertedTable.Rows.Add(convertedRow)

        Next


        'データセットを返す
        Return convertedTable


    End Function


    ''' <summary>
    ''' HtsB06x06の追加行を追加する
    ''' </summary>
    ''' <param name="originalTable">必須：参照データテーブル</param>
    ''' <param name="userContext">必須：ログインユーザーコンテキスト</param>
    ''' <returns>結果テーブル</returns>
    ''' <remarks></remarks>
    Private Function AddRowsHtsB06x06( _
        ByVal originalTable As DataTable, _
        ByVal userContext As UserContextData _
    ) As DataTable

        ' Appends exactly one row to a copy of the table, keyed by the user context, with
        ' ZeigakuKojoRateOver set to 0.1 and everything else DBNull. ConvertHtsB06x06From1To2 then
        ' pairs this row by index with the Old table's row.
        Dim _
            convertedTable As DataTable, _
            convertedRow As DataRow

        convertedTable = originalTable.Copy()

        '新規行の用意
        convertedRow = convertedTable.NewRow

        SetValue(convertedRow, "JimushoID", userContext.JimushoID)
        SetValue(convertedRow, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(convertedRow, "HeikinUriageKingaku", DBNull.Value)
        SetValue(convertedRow, "ShikenKenkyuhiRate", DBNull.Value)
        ' The only non-null seed value in this row; ConvertHtsB06x06From1To2 does not overwrite
        ' it.
        SetValue(convertedRow, "ZeigakuKojoRateOver", 0.1)
        SetValue(convertedRow, "ZeigakuKojoRateUnder", DBNull.Value)
        SetValue(convertedRow, "ZeigakuKojoGendogaku", DBNull.Value)
        SetValue(convertedRow, "TokiHojinzeigaku", DBNull.Value)
        SetValue(convertedRow, "KenkyuhiTokiZeigakuKijungaku", DBNull.Value)
        SetValue(convertedRow, "TokiSpecialKojogaku", DBNull.Value)
        SetValue(convertedRow, "SpecialKenkyuGaku", DBNull.Value)
        SetValue(convertedRow, "SpecialKenkyuRate", DBNull.Value)
        SetValue(convertedRow, "SpecialKenkyuzeiGendogaku", DBNull.Value)
        SetValue(convertedRow, "TokiZeigakuKijunZangaku", DBNull.Value)
        SetValue(convertedRow, "TokiTokubetsukoujogaku", DBNull.Value)
        SetValue(convertedRow, "SashihikiTokiKijungaku", DBNull.Value)
        SetValue(convertedRow, "KurikoshiTokiGendogaku", DBNull.Value)
        SetValue(convertedRow, "KurikoshiTokiKojogaku", DBNull.Value)
        SetValue(convertedRow, "HojinzeiSpecialKojogaku", DBNull.Value)
        SetValue(convertedRow, "SpecialKenkyuNaiyo1", DBNull.Value)
        SetValue(convertedRow, "SpecialKenkyuGaku1", DBNull.Value)
        SetValue(convertedRow, "SpecialKenkyuNaiyo2", DBNull.Value)
        SetValue(convertedRow, "SpecialKenkyuGaku2", DBNull.Value)
        SetValue(convertedRow, "SpecialKenkyuGakuKei", DBNull.Value)
        SetValue(convertedRow, "YokukiKurikoshiJigyonendoFrom1", DBNull.Value)
        SetValue(convertedRow, "YokukiKurikoshiJigyonendoTo1", DBNull.Value)
        SetValue(convertedRow, "ZenkiKurikoshigakuSogaku1", DBNull.Value)
        SetValue(convertedRow, "ZenkiKurikoshigakuKyodo1", DBNull.Value)
        SetValue(convertedRow, "TokiKojogakuSogaku1", DBNull.Value)
        SetValue(convertedRow, "TokiKojogakuKyodo1", DBNull.Value)
        SetValue(convertedRow, "YokukiKurikoshiJigyonendoFrom2", DBNull.Value)
        SetValue(convertedRow, "YokukiKurikoshiJigyonendoTo2", DBNull.Value)
        SetValue(convertedRow, "ZenkiKurikoshigakuSogaku2", DBNull.Value)
        SetValue(convertedRow, "ZenkiKurikoshigakuKyodo2", DBNull.Value)
        SetValue(convertedRow, "TokiKojogakuSogaku2", DBNull.Value)
        SetValue(convertedRow, "TokiKojogakuKyodo2", DBNull.Value)
        SetValue(convertedRow, "YokukiKojogakuSogaku2", DBNull.Value)
        SetValue(convertedRow, "YokukiKojogakuKyodo2", DBNull.Value)
        SetValue(convertedRow, _
            "ZenkiKurikoshigakuSogakuKei", DBNull.Value)
        SetValue(convertedRow, _
            "ZenkiKurikoshigakuKyodoKei", DBNull.Value)
        SetValue(convertedRow, "TokiKojogakuSogakuKei", DBNull.Value)
        SetValue(convertedRow, "TokiKojogakuKyodoKei", DBNull.Value)
        SetValue(convertedRow, _
            "YokukiKojogakuSogakuKei", DBNull.Value)
        SetValue(convertedRow, _
            "YokukiKojogakuKyodoKei", DBNull.Value)
        SetValue(convertedRow, _
            "ZenkiKurikoshigakuSogakuTokibun", DBNull.Value)
        SetValue(convertedRow, _
            "ZenkiKurikoshigakuKyodoTokibun", DBNull.Value)
        SetValue(convertedRow, _
            "TokiKojogakuSogakuTokibun", DBNull.Value)
        SetValue(convertedRow, _
            "TokiKojogakuKyodoTokibun", DBNull.Value)
        SetValue(convertedRow, _
            "YokukiKojogakuSogakuTokibun", DBNull.Value)
        SetValue(convertedRow, _
            "YokukiKojogakuKyodoTokibun", DBNull.Value)
        SetValue(convertedRow, _
            "YokukiKojogakuSogakuTotal", DBNull.Value)
        SetValue(convertedRow, _
            "YokukiKojogakuKyodoTotal", DBNull.Value)
        SetValue(convertedRow, _
            "RowVersion", DBNull.Value)
        SetValue(convertedRow, _
            "LastUpdateUserID", DBNull.Value)
        SetValue(convertedRow, _
            "LastUpdateTime", DBNull.Value)


        '行をテーブルに追加
        convertedTable.Rows.Add(convertedRow)

        '結果の返却
        Return convertedTable

    End Function

    ''' <summary>
    ''' HtsB06x07の追加行を追加する
    ''' </summary>
    ''' <param name="originalTable">必須：参照データテーブル</param>
    ''' <param name="userContext">必須：ログインユーザーコンテキスト</param>
    ''' <returns>結果テーブル</returns>
    ''' <remarks></remarks>
    Private Function AddRowsHtsB06x07( _
        ByVal originalTable As DataTable, _
        ByVal userContext As UserContextData _
    ) As DataTable


        ' Appends one row keyed by the user context, with every other column DBNull.
        ' ConvertHtsB06x07From1To2 may then fill nine of them from the Old table.
        Dim _
            convertedTable As DataTable, _
            convertedRow As DataRow

        convertedTable = originalTable.Copy()

        '新規行の用意
        convertedRow = convertedTable.NewRow

        SetValue(convertedRow, "JimushoID", userContext.JimushoID)
        SetValue(convertedRow, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(convertedRow, "KenkyuKojoGendogaku", DBNull.Value)
        SetValue(convertedRow, "TokiHojinzei", DBNull.Value)
        SetValue(convertedRow, "TokiZeigakukijun", DBNull.Value)
        SetValue(convertedRow, "TokiSpecialKojo", DBNull.Value)
        SetValue(convertedRow, "SashihikiTokiZangaku", DBNull.Value)
        SetValue(convertedRow, "KurikoshiZeigakuKojoOver", DBNull.Value)
        SetValue(convertedRow, "TokiKojo", DBNull.Value)
        SetValue(convertedRow, "HojinzeiKojo", DBNull.Value)
        SetValue(convertedRow, "ZigyounendoFrom1", DBNull.Value)
        SetValue(convertedRow, "ZigyounendoTo1", DBNull.Value)
        SetValue(convertedRow, "ZenkiKurikoshigaku1", DBNull.Value)
        SetValue(convertedRow, "TokiKojogaku1", DBNull.Value)
        SetValue(convertedRow, "ZigyounendoFrom2", DBNull.Value)
        SetValue(convertedRow, "ZigyounendoTo2", DBNull.Value)
        SetValue(convertedRow, "ZenkiKurikoshigaku2", DBNull.Value)
        SetValue(convertedRow, "TokiKojogaku2", DBNull.Value)
        SetValue(convertedRow, "YokukiKojogaku2", DBNull.Value)
        SetValue(convertedRow, _
            "ZenkiKurikoshigakuKei", DBNull.Value)
        SetValue(convertedRow, _
            "TokiKojogakuKei", DBNull.Value)
        SetValue(convertedRow, _
            "YokukiKurikoshigakuKei", DBNull.Value)
        SetValue(convertedRow, _
            "ZenkiKurikoshigakuTokibun", DBNull.Value)
        SetValue(convertedRow, _
            "TokiKojogakuTokibun", DBNull.Value)
        SetValue(convertedRow, _
            "YokukiKurikoshigakuTokibun", DBNull.Value)
        SetValue(convertedRow, _
            "YokukiKurikoshigakuTotal", DBNull.Value)
        SetValue(convertedRow, _
            "RowVersion", DBNull.Value)
        SetValue(convertedRow, _
            "LastUpdateUserID", DBNull.Value)
        SetValue(convertedRow, _
            "LastUpdateTime", DBNull.Value)


        '行をテーブルに追加
        convertedTable.Rows.Add(convertedRow)

        '結果の返却
        Return convertedTable

    End Function

    ''' <summary>
    ''' HtsB06x08の追加行を追加する
    ''' </summary>
    ''' <param name="originalTable">必須：参照データテーブル</param>
    ''' <param name="userContext">必須：ログインユーザーコンテキスト</param>
    ''' <returns>結果テーブル</returns>
    ''' <remarks></remarks>
    Private Function AddRowsHtsB06x08( _
            ByVal originalTable As DataTable, _
            ByVal userContext As UserContextData _
        ) As _
        DataTable


        ' Appends one row. The two Kbn columns are set to False and the rest to DBNull, matching
        ' the values registered in AddHtsB06x08; no later converter touches this table.
        Dim _
            convertedTable As DataTable, _
            convertedRow As DataRow

        convertedTable = originalTable.Copy()

        '新規行の用意
        convertedRow = convertedTable.NewRow

        'データ設定
        SetValue(convertedRow, "JimushoID", userContext.JimushoID)
        SetValue(convertedRow, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(convertedRow, "TokiHojinzeigaku", DBNull.Value)
        SetValue(convertedRow, "HikakuShikenKenkyuhi", DBNull.Value)
        SetValue(convertedRow, "Kijunshikenkenkyuhi", DBNull.Value)
        SetValue(convertedRow, "ShikenKenkyuhiZoukagaku", DBNull.Value)
        SetValue(convertedRow, "KenkyuhiZoukaKoujogendogaku", DBNull.Value)
        SetValue(convertedRow, "KenkyuhiTokiZeigakuKijungaku", DBNull.Value)
        SetValue(convertedRow, "TokiSpecialKojogaku", DBNull.Value)
        SetValue(convertedRow, "HeikinUriageKingaku", DBNull.Value)
        SetValue(convertedRow, "ZeigakuKojoRate", DBNull.Value)
        SetValue(convertedRow, "ZeigakuKojoRateOver", DBNull.Value)
        SetValue(convertedRow, "ShikenKenkyuhiRate", DBNull.Value)
        SetValue(convertedRow, "ShikenKenkyuhiRateKbn", False)
        SetValue(convertedRow, "RateOverWariai", DBNull.Value)
        SetValue(convertedRow, "KenkyuhiGendogaku", DBNull.Value)
        SetValue(convertedRow, "KenkyuhiGendogakuKbn", False)
        SetValue(convertedRow, "RateOverKenkyuhiTokiZeigakuKijungaku", DBNull.Value)
        SetValue(convertedRow, "RateOverTokiSpecialKojogaku", DBNull.Value)
        SetValue(convertedRow, "HojinzeiSpecialKojogaku", DBNull.Value)
        SetValue(convertedRow, "RowVersion", DBNull.Value)
        SetValue(convertedRow, "LastUpdateUserID", DBNull.Value)
        SetValue(convertedRow, "LastUpdateTime", DBNull.Value)


        '行をテーブルに追加
        convertedTable.Rows.Add(convertedRow)

        '結果の返却
        Return convertedTable

    End Function

    ''' <summary>
    ''' HtsB06x09の追加行を追加する
    ''' </summary>
    ''' <param name="originalTable">必須：参照データテーブル</param>
    ''' <param name="userContext">必須：ログインユーザーコンテキスト</param>
    ''' <returns>結果テーブル</returns>
    ''' <remarks></remarks>
    Private Function AddRowsHtsB06x09( _
            ByVal originalTable As DataTable, _
            ByVal userContext As UserContextData _
        ) As _
        DataTable

        ' Appends one row with all amount columns DBNull. Only KaiteiUriageToki can be filled
        ' afterwards, by ConvertHtsB06x09From1To2.
        Dim _
            convertedTable As DataTable, _
            convertedRow As DataRow

        convertedTable = originalTable.Copy()

        '新規行の用意
        convertedRow = convertedTable.NewRow

        'データを行に設定
        SetValue(convertedRow, "JimushoID", userContext.JimushoID)
        SetValue(convertedRow, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(convertedRow, "KaiteiUriageToki", DBNull.Value)
        SetValue(convertedRow, "KaiteiUriageKei", DBNull.Value)
        SetValue(convertedRow, "HeikinUriage", DBNull.Value)
        SetValue(convertedRow, "ChoseiKaiteiShikenGakuKei", DBNull.Value)
        SetValue(convertedRow, "ChoseiHikakuShikenGaku", DBNull.Value)
        SetValue(convertedRow, "ChoseiKijunShikenGaku", DBNull.Value)
        SetValue(convertedRow, "RowVersion", DBNull.Value)
        SetValue(convertedRow, "LastUpdateUserID", DBNull.Value)
        SetValue(convertedRow, "LastUpdateTime", DBNull.Value)

        '行をテーブルに追加
        convertedTable.Rows.Add(convertedRow)

        '結果の返却
        Return convertedTable

    End Function

    ''' <summary>
    ''' HtsB06x09xUriageMeisaiの追加行を追加する
    ''' </summary>
    ''' <param name="originalTable">必須：参照データテーブル</param>
    ''' <param name="userContext">必須：ログインユーザーコンテキスト</param>
    ''' <returns>結果テーブル</returns>
    ''' <remarks></remarks>
    Private Function AddRowsHtsB06x09xUriageMeisai( _
            ByVal originalTable As DataTable, _
            ByVal userContext As UserContextData _
        ) As _
        DataTable

        ' Appends six detail rows. The loop counter becomes MeisaiID, so the IDs are 0, 1, 2, 3, 4
        ' and 5, and each row starts with RenketsuGetsusu 12. On a fresh table the row index
        ' equals MeisaiID, which is how ConvertHtsB06x09xUriageMeisaiFrom1To2 pairs each row with
        ' an Old detail row.
        Dim _
            convertedTable As DataTable, _
            convertedRow As DataRow, _
            index As Integer

        convertedTable = originalTable.Copy()

        ' The bounds of For 0 To 5 are inclusive in Visual Basic, giving six iterations.
        For index = 0 To 5

            '新規行の用意
            convertedRow = convertedTable.NewRow

            'データを行に設定
            SetValue(convertedRow, "JimushoID", userContext.JimushoID)
            SetValue(convertedRow, "NaibuID", userContext.Komonsaki.NaibuID)
            SetValue(convertedRow, "MeisaiID", index)
            SetValue(convertedRow, "UriageJigyoNendoFrom", DBNull.Value)
            SetValue(convertedRow, "UriageJigyoNendoTo", DBNull.Value)
            SetValue(convertedRow, "UriageKin", DBNull.Value)
            ' 12 is the starting value for every row; it survives only when the converter's
            ' conditions are not met.
            SetValue(convertedRow, "RenketsuGetsusu", 12)
            SetValue(convertedRow, "KaiteiUriage", DBNull.Value)
            SetValue(convertedRow, "RowVersion", DBNull.Value)
            SetValue(convertedRow, "LastUpdateUserID", DBNull.Value)
            SetValue(convertedRow, "LastUpdateTime", DBNull.Value)

            '行をテーブルに追加
            convertedTable.Rows.Add(convertedRow)

        Next

        '結果の返却
        Return convertedTable

    End Function

    ''' <summary>
    ''' HtsB06x09xShikenMeisaiの追加行を追加する
    ''' </summary>
    ''' <param name="originalTable">必須：参照データテーブル</param>
    ''' <param name="userContext">必須：ログインユーザーコンテキスト</param>
    ''' <returns>結果テーブル</returns>
    ''' <remarks></remarks>
    Private Function AddRowsHtsB06x09xShikenMeisai( _
            ByVal originalTable As DataTable, _
            ByVal userContext As UserContextData _
        ) As _
        DataTable

        ' Same six-row pattern as the sales detail: MeisaiID 0 to 5, ChoseiRenketsuGetsusu 12, and
        ' all other amounts DBNull.
        Dim _
            convertedTable As DataTable, _
            convertedRow As DataRow, _
            index As Integer

        convertedTable = originalTable.Copy()

        For index = 0 To 5

            '新規行の用意
            convertedRow = convertedTable.NewRow

            'データを行に設定
            SetValue(convertedRow, "JimushoID", userContext.JimushoID)
            SetValue(convertedRow, "NaibuID", userContext.Komonsaki.NaibuID)
            SetValue(convertedRow, "MeisaiID", index)


            'データセット
            SetValue(convertedRow, "ChoseiJigyoNendoFrom", DBNull.Value)
            SetValue(convertedRow, "ChoseiJigyoNendoTo", DBNull.Value)
            SetValue(convertedRow, "ChoseiKin", DBNull.Value)
            ' ConvertHtsB06x09xShikenMeisaiFrom1To2 replaces this 12 only for kbn "1" or "2" with
            ' a fiscal year from the cutoff on.
            SetValue(convertedRow, "ChoseiRenketsuGetsusu", 12)
            SetValue(convertedRow, "ChoseiKaiteiShikenGaku", DBNull.Value)
            SetValue(convertedRow, "RowVersion", DBNull.Value)
            SetValue(convertedRow, "LastUpdateUserID", DBNull.Value)
            SetValue(convertedRow, "LastUpdateTime", DBNull.Value)

            '行をテーブルに追加
            convertedTable.Rows.Add(convertedRow)

        Next

        '結果の返却
        Return convertedTable

    End Function

    ''' <summary>
    ''' HtsB06x14の追加行を追加する
    ''' </summary>
    ''' <param name="originalTable">必須：参照データテーブル</param>
    ''' <param name="userContext">必須：ログインユーザーコンテキスト</param>
    ''' <returns>結果テーブル</returns>
    ''' <remarks></remarks>
    Private Function AddRowsHtsB06x14( _
        ByVal originalTable As DataTable, _
        ByVal userContext As UserContextData _
    ) As _
        DataTable

        ' Appends one row with KyoikuKojoRate025Ijo set to 0.12 and all other columns DBNull,
        ' keyed by the user context. No later converter touches this table.
        Dim _
            convertedTable As DataTable, _
            convertedRow As DataRow

        convertedTable = originalTable.Copy()

        '新規行の用意
        convertedRow = convertedTable.NewRow

        'データを行に設定
        SetValue(convertedRow, "JimushoID", userContext.JimushoID)
        SetValue(convertedRow, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(convertedRow, "ToukiShotokuHojinZei", DBNull.Value)
        SetValue(convertedRow, "ToukiZeiKijunGaku", DBNull.Value)
        SetValue(convertedRow, "ShutokuGakuTotal", DBNull.Value)
        SetValue(convertedRow, "ShutokuKojoLimit", DBNull.Value)
        SetValue(convertedRow, "ShutokuToukiSpecialKojoGaku", DBNull.Value)
        SetValue(convertedRow, "ZenkiToukiZeiKijunZanGaku", DBNull.Value)
        SetValue(convertedRow, "ZenkiLimitChokaGaku", DBNull.Value)
        SetValue(convertedRow, "ZenkiToukiZeiKijunGaku", DBNull.Value)
        SetValue(convertedRow, "KyoikuRomuGaku", DBNull.Value)
        SetValue(convertedRow, "KyoikuKunrenGaku", DBNull.Value)
        SetValue(convertedRow, "KyoikuKunrenRate", DBNull.Value)
        ' The only non-null seed value in this row.
        SetValue(convertedRow, "KyoikuKojoRate025Ijo", 0.12)
        SetValue(convertedRow, "KyoikuKojoRate015Ijo", DBNull.Value)
        SetValue(convertedRow, "KyoikuKojoLimit", DBNull.Value)
        SetValue(convertedRow, "KyoikuZeiKijunZanGaku", DBNull.Value)
        SetValue(convertedRow, "KyoikuToukiSpecialKojoGaku", DBNull.Value)
        SetValue(convertedRow, "SpecialKojoGaku", DBNull.Value)
        SetValue(convertedRow, "MachineGaiyo", DBNull.Value)
        SetValue(convertedRow, "YokukiChoka1JigyoNendoFrom", DBNull.Value)
        SetValue(convertedRow, "YokukiChoka1JigyoNendoTo", DBNull.Value)
        SetValue(convertedRow, "YokukiChoka1ZenkiKurikoshi", DBNull.Value)
        SetValue(convertedRow, "YokukiChoka1ToukiKojo", DBNull.Value)
        SetValue(convertedRow, "YokukiChoka2JigyoNendoFrom", DBNull.Value)
        SetValue(convertedRow, "YokukiChoka2JigyoNendoTo", DBNull.Value)
        SetValue(convertedRow, "YokukiChoka2ZenkiKurikoshi", DBNull.Value)
        SetValue(convertedRow, "YokukiChoka2ToukiKojoSoto", DBNull.Value)
        SetValue(convertedRow, "YokukiChoka2ToukiKojo", DBNull.Value)
        SetValue(convertedRow, "YokukiChoka2YokukiKurikoshi", DBNull.Value)
        SetValue(convertedRow, "YokukiChokaSubTotalZenkiKurikoshi", DBNull.Value)
        SetValue(convertedRow, "YokukiChokaSubTotalToukiKojo", DBNull.Value)
        SetValue(convertedRow, "YokukiChokaSubTotalYokukiKurikoshi", DBNull.Value)
        SetValue(convertedRow, "YokukiChokaToukiShutokuZenkiKurikoshi", DBNull.Value)
        SetValue(convertedRow, "YokukiChokaToukiShutokuToukiKojo", DBNull.Value)
        SetValue(convertedRow, "YokukiChokaToukiShutokuYokukiKurikoshi", DBNull.Value)
        SetValue(convertedRow, "YokukiChokaTotalYokukiKurikoshi", DBNull.Value)
        SetValue(convertedRow, "YokukiChokaLease1JigyoNendoFrom", DBNull.Value)
        SetValue(convertedRow, "YokukiChokaLease1JigyoNendoTo", DBNull.Value)
        SetValue(convertedRow, "YokukiChokaLease1ZenkiKurikoshi", DBNull.Value)
        SetValue(convertedRow, "YokukiChokaLease1ToukiKojo", DBNull.Value)
        SetValue(convertedRow, "YokukiChokaLease2JigyoNendoFrom", DBNull.Value)
        SetValue(convertedRow, "YokukiChokaLease2JigyoNendoTo", DBNull.Value)
        SetValue(convertedRow, "YokukiChokaLease2ZenkiKurikoshi", DBNull.Value)
        SetValue(convertedRow, "YokukiChokaLease2ToukiKojoSoto", DBNull.Value)
        SetValue(convertedRow, "YokukiChokaLease2ToukiKojo", DBNull.Value)
        SetValue(convertedRow, "YokukiChokaLease2YokukiKurikoshi", DBNull.Value)
        SetValue(convertedRow, "YokukiChokaLeaseSubTotalZenkiKurikoshi", DBNull.Value)
        SetValue(convertedRow, "YokukiChokaLeaseSubTotalToukiKojo", DBNull.Value)
        SetValue(convertedRow, "YokukiChokaLeaseSubTotalYokukiKurikoshi", DBNull.Value)
        SetValue(convertedRow, "YokukiChokaTotal1JigyoNendoFrom", DBNull.Value)
        SetValue(convertedRow, "YokukiChokaTotal1JigyoNendoTo", DBNull.Value)
        SetValue(convertedRow, "YokukiChokaTotal1ZenkiKurikoshi", DBNull.Value)
        SetValue(convertedRow, "YokukiChokaTotal1ToukiKojo", DBNull.Value)
        SetValue(convertedRow, "YokukiChokaTotal2JigyoNendoFrom", DBNull.Value)
        SetValue(convertedRow, "YokukiChokaTotal2JigyoNendoTo", DBNull.Value)
        SetValue(convertedRow, "YokukiChokaTotal2ZenkiKurikoshi", DBNull.Value)
        SetValue(convertedRow, "YokukiChokaTotal2ToukiKojoSoto", DBNull.Value)
        SetValue(convertedRow, "YokukiChokaTotal2ToukiKojo", DBNull.Value)
        SetValue(convertedRow, "YokukiChokaTotal2YokukiKurikoshi", DBNull.Value)
        SetValue(convertedRow, "YokukiChokaTotalSubTotalZenkiKurikoshi", DBNull.Value)
        SetValue(convertedRow, "YokukiChokaTotalSubTotalToukiKojo", DBNull.Value)
        SetValue(convertedRow, "YokukiChokaTotalSubTotalYokukiKurikoshi", DBNull.Value)
        SetValue(convertedRow, "YokukiChokaTotalToukiShutokuZenkiKurikoshi", DBNull.Value)
        SetValue(convertedRow, "YokukiChokaTotalToukiShutokuToukiKojo", DBNull.Value)
        SetValue(convertedRow, "YokukiChokaTotalToukiShutokuYokukiKurikoshi", DBNull.Value)
        SetValue(convertedRow, "YokukiChokaSoTotalYokukiKurikoshi", DBNull.Value)
        SetValue(convertedRow, "RowVersion", DBNull.Value)
        SetValue(convertedRow, "LastUpdateUserID", DBNull.Value)
        SetValue(convertedRow, "LastUpdateTime", DBNull.Value)

        '行をテーブルに追加
        convertedTable.Rows.Add(convertedRow)

        '結果の返却
        Return convertedTable

    End Function

    ''' <summary>
    ''' HtsB14x06の追加行を追加する
    ''' </summary>
    ''' <param name="originalTable">必須：参照データテーブル</param>
    ''' <param name="userContext">必須：ログインユーザーコンテキスト</param>
    ''' <returns>結果テーブル</returns>
    ''' <remarks></remarks>
    Private Function AddRowsHtsB14x06( _
        ByVal originalTable As DataTable, _
        ByVal userContext As UserContextData _
    ) As _
        DataTable

        ' Appends one row; ToshoZaisanzangakuKbn starts as False and all other columns as DBNull.
        Dim _
            convertedTable As DataTable, _
            convertedRow As DataRow

        convertedTable = originalTable.Copy()

        '新規行の用意
        convertedRow = convertedTable.NewRow

        'データを行に設定
        SetValue(convertedRow, "JimushoID", userContext.JimushoID)
        SetValue(convertedRow, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(convertedRow, "IkoDate1", DBNull.Value)
        SetValue(convertedRow, "ShisanChoboKagaku1", DBNull.Value)
        SetValue(convertedRow, "FusaiChoboKagaku1", DBNull.Value)
        SetValue(convertedRow, "RiekiTsumitateGaku1", DBNull.Value)
        SetValue(convertedRow, "BokaShisanGaku1", DBNull.Value)
        SetValue(convertedRow, "ShutokuZaisanZanGaku1", DBNull.Value)
        SetValue(convertedRow, "RuisekiEkikinSannyuGau1", DBNull.Value)
        SetValue(convertedRow, "RuisekiSonkinSannyuGau1", DBNull.Value)
        SetValue(convertedRow, "IkoDate2", DBNull.Value)
        SetValue(convertedRow, "ShisanChoboKagaku2", DBNull.Value)
        SetValue(convertedRow, "FusaiChoboKagaku2", DBNull.Value)
        SetValue(convertedRow, "RiekiTsumitateGaku2", DBNull.Value)
        SetValue(convertedRow, "BokaShisanGaku2", DBNull.Value)
        SetValue(convertedRow, "ShutokuZaisanZanGaku2", DBNull.Value)
        SetValue(convertedRow, "ShushiChokaGaku", DBNull.Value)
        SetValue(convertedRow, "JikaHyokasonGaku", DBNull.Value)
        SetValue(convertedRow, "JikaHyokaekiGaku", DBNull.Value)
        SetValue(convertedRow, "Zaisanzangaku", DBNull.Value)
        SetValue(convertedRow, "BokaJunshisanGaku", DBNull.Value)
        SetValue(convertedRow, "ToshoChoseiZaisanzangaku", DBNull.Value)
        SetValue(convertedRow, "RuisekiEkikinSanyuGau2", DBNull.Value)
        SetValue(convertedRow, "RuisekiSonkinSanyuGau2", DBNull.Value)
        SetValue(convertedRow, "ToshoZaisanzangaku", DBNull.Value)
        SetValue(convertedRow, "ToshoZaisanzangakuKbn", False)
        SetValue(convertedRow, "TokiShishutsuGaku", DBNull.Value)
        SetValue(convertedRow, "SonkiFusannyuGaku", DBNull.Value)
        SetValue(convertedRow, "TokiYoninGaku", DBNull.Value)
        SetValue(convertedRow, "TokiMokutekiShishutsuGaku", DBNull.Value)
        SetValue(convertedRow, "TokiJisshiJigyoShunyuGaku", DBNull.Value)
        SetValue(convertedRow, "EkikiFusannyuGaku", DBNull.Value)
        SetValue(convertedRow, "TokiKasanGaku", DBNull.Value)
        SetValue(convertedRow, "JisshiJigyoShunyuGaku", DBNull.Value)
        SetValue(convertedRow, "Sashihiki", DBNull.Value)
        SetValue(convertedRow, "TokiSonkinFusannyuGaku", DBNull.Value)
        SetValue(convertedRow, "TokiEkikinFusannyuGaku", DBNull.Value)
        SetValue(convertedRow, "KimatsuZaisanzangaku", DBNull.Value)
        SetValue(convertedRow, "RowVersion", DBNull.Value)
        SetValue(convertedRow, "LastUpdateUserID", DBNull.Value)
        SetValue(convertedRow, "LastUpdateTime", DBNull.Value)

        '行をテーブルに追加
        convertedTable.Rows.Add(convertedRow)

        '結果の返却
        Return convertedTable

    End Function


    ''' <summary>
    ''' HtsNoufuListMeisaiの追加行を追加する
    ''' </summary>
    ''' <param name="originalTable">必須：参照データテーブル</param>
    ''' <param name="userContext">必須：ログインユーザーコンテキスト</param>
    ''' <returns>結果テーブル</returns>
    ''' <remarks></remarks>
    Private Function AddRowsHtsNoufuListMeisai( _
        ByVal originalTable As DataTable, _
        ByVal userContext As UserContextData _
    ) As _
        DataTable

        ' Appends one detail row with MeisaiID 16 while keeping the existing detail rows. All
        ' amount columns start as DBNull.
        Dim _
            convertedTable As DataTable, _
            convertedRow As DataRow

        convertedTable = originalTable.Copy()

        '新規行の用意
        convertedRow = convertedTable.NewRow

        'データを行に設定
        SetValue(convertedRow, "JimushoID", userContext.JimushoID)
        SetValue(convertedRow, "NaibuID", userContext.Komonsaki.NaibuID)
        ' The ID is passed as the string "16" rather than a number, so the value stored depends on
        ' the type of the existing MeisaiID column.
        SetValue(convertedRow, "MeisaiID", "16")
        SetValue(convertedRow, "Nenzei", DBNull.Value)          'nullで登録
        SetValue(convertedRow, "YoteichukanNofu", DBNull.Value)          'nullで登録
        SetValue(convertedRow, "ShinkokuNofuUp", DBNull.Value)          'nullで登録
        SetValue(convertedRow, "ShinkokuNofuDown", DBNull.Value)          'nullで登録
        SetValue(convertedRow, "MikomiNofu", DBNull.Value)          'nullで登録
        SetValue(convertedRow, "SashihikiNofuUp", DBNull.Value)          'nullで登録
        SetValue(convertedRow, "SashihikiNofuDown", DBNull.Value)          'nullで登録
        SetValue(convertedRow, "RaikiyoteiNofu", DBNull.Value)          'nullで登録
        SetValue(convertedRow, "RowVersion", DBNull.Value)          'nullで登録
        SetValue(convertedRow, "LastUpdateUserID", DBNull.Value)          'nullで登録
        SetValue(convertedRow, "LastUpdateTime", DBNull.Value)          'nullで登録

        '行をテーブルに追加
        convertedTable.Rows.Add(convertedRow)

        '結果の返却
        Return convertedTable

    End Function
#End Region

#End Region

End Class

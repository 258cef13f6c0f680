' Upgrades a report DataSet from the 2009 table layout to the 2010 layout, working on copies so
' that the source tables are not changed. The overrides ConvertTables, AddTables and RemoveTables
' reshape the 2009 tables. Each listed table gains columns that are filled with defaults, has
' values carried over, or loses columns; every table is renamed to its 2010 name; an empty B08x01
' linked-detail table is added; and five 2010 tables are dropped. A second stage works on tables
' that already carry 2010 names: MatchTablesFrom1To2 adds columns and an empty M_HtsB14x04x2010
' table, and ConvertFrom1To2 fills defaults, appends fixed auto-transfer rows and a B14x04 row,
' and stamps UpdateVersion with ConvertedVersion. Convert2 chains these two steps, while
' MenuConvertController runs only ConvertFrom1To2, gated by IsRevisionCheck and RequireConvert,
' and then sets ConvertFlg on the 2010 basic-info rows.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute

''' <summary>
''' 報告書連動データ変換2010のビジネスロジック
''' </summary>
<ClassVersion("1.4.5")> _
Public Class HtsConvert2010Logic
    Inherits HtsConvertBase
    ''' <summary>
    ''' ConvertBasicInfoFrom1To2 writes this value into UpdateVersion, and RequireConvert compares
    ''' against it, so data already stamped by this class is not converted again; changing the value
    ''' makes previously converted data look unconverted.
    ''' </summary>
    Private Const ConvertedVersion As String = "20101001" '変換後バージョン
    ''' <summary>
    ''' Passed to the base IsRevisionCheck in MenuConvertController; together with RequireConvert,
    ''' its result decides whether any conversion runs.
    ''' </summary>
    Private Const Revision As String = "22.2.0"

    ''' <summary>
    ''' 前バージョン
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Overrides ReadOnly Property CurrentVersion() As Integer
        Get
            ' The source layout. ConvertTables passes this value to HtsConvert2009Logic.Convert
            ' when the data has not yet had the 2009 step.
            Return 2009
        End Get
    End Property

    ''' <summary>
    ''' 変換後バージョン
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Overrides ReadOnly Property NextVersion() As Integer
        Get
            ' The target layout, matching the 2010 suffix that the converted table names carry.
            Return 2010
        End Get
    End Property

    ''' <summary>
    ''' メニュー変換
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="convertKbn">True=データ変換</param>
    ''' <param name="originalData">変換するデータセット</param>
    ''' <param name="updateVersion">更新時バージョン</param>
    ''' <param name="connection">コネクション</param>
    ''' <param name="transaction">トランザクション</param>
    ''' <returns>変換したデータセット</returns>
    ''' <remarks></remarks>
    Public Function MenuConvertController(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, ByVal originalData As DataSet, ByVal updateVersion As String, ByVal connection As Data.SqlClient.SqlConnection, ByVal transaction As Data.SqlClient.SqlTransaction) As DataSet
        ' Both conditions below must hold, and AndAlso skips RequireConvert when the revision
        ' check fails. Only the second-stage ConvertFrom1To2 runs here, not Convert2, so no
        ' columns are matched and no M_HtsB14x04x2010 table is created; the input must already
        ' have the 2010 table names and columns.
        Dim successConvertFlg As Boolean = False
        Dim convertedData As New DataSet '変換後データセット

        '連動スタンドアロンが移行可能かチェックする
        If IsRevisionCheck(userContext, Revision) AndAlso RequireConvert(updateVersion) Then
            '変換処理へ進める
            convertedData = ConvertFrom1To2(userContext, convertKbn, originalData, connection, transaction)
            ' Set only after ConvertFrom1To2 returns; if it throws, the exception propagates and
            ' UpdateConvertFlg never runs.
            successConvertFlg = True
        Else
            ' The unconverted case hands back the caller's own DataSet rather than a copy, so
            ' later edits to the result also change the input.
            convertedData = originalData
        End If

        '変換に成功していたら FK 2010設定フラグをONにする
        If successConvertFlg = True Then
            ' Writes to the newly built set, not to originalData. It needs M_HtsBasicInfo2010 to
            ' be present, because UpdateConvertFlg indexes that table by name.
            UpdateConvertFlg(userContext, convertKbn, convertedData, connection, transaction)
        End If

        ' Example: updateVersion "20100601" with a passing revision check gives a fresh converted
        ' set with ConvertFlg True; "20101001" returns originalData unchanged.
        Return convertedData
    End Function

    ''' <summary>
    ''' 変換が必要かを確認する
    ''' </summary>
    ''' <param name="updateVersion">データが更新されたときのバージョン</param>
    ''' <returns>True=変換が必要</returns>
    ''' <remarks></remarks>
    Public Function RequireConvert(ByVal updateVersion As String) As Boolean
        '前回更新時バージョンと変換後バージョンが一致する場合は、変換は不要
        Return Not updateVersion.Equals(ConvertedVersion)
    End Function

#Region "stand<->renkei"

    ''' <summary>
    ''' テーブルのデータを変換する
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="convertKbn">True=データ変換</param>
    ''' <param name="convertedData">変換した後のデータ</param>
    ''' <param name="originalData">変換する前のデータ</param>
    ''' <param name="connection">コネクション</param>
    ''' <param name="transaction">トランザクション</param>
    ''' <remarks></remarks>
    Protected Overrides Sub ConvertTables(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, _
       ByVal convertedData As DataSet, ByVal originalData As DataSet, _
       ByVal connection As SqlClient.SqlConnection, ByVal transaction As SqlClient.SqlTransaction)

        '変換前データの更新時バージョンが20091001に満たない場合は、2009のコンバートをまず行う
        If Not NStr(originalData.Tables("M_HtsBasicInfo2009").Rows(0)("UpdateVersion")).Equals("20091001") Then
            ' The check reads row 0 of M_HtsBasicInfo2009, so that table must exist and hold at
            ' least one row; an empty table makes Rows(0) throw IndexOutOfRangeException. Any
            ' value other than exactly "20091001" triggers the 2009 step first.
            Dim convert2009Logic As New HtsConvert2009Logic
            ' This reassigns only the local parameter, so the loop below walks the set returned by
            ' the 2009 logic while the caller's reference stays as it was.
            originalData = convert2009Logic.Convert(userContext, originalData, convertKbn, connection, transaction, CurrentVersion)
        End If

        '全てのテーブルに対してループ
        For Each orgTable As DataTable In originalData.Tables
            ' Every source table yields exactly one output table: either a converted copy or a
            ' plain copy.
            Dim newTable As DataTable = Nothing
            ' Matching uses the exact 2009 table name; a table whose name is not listed falls to
            ' Case Else and keeps its columns and rows unchanged.
            Select Case orgTable.TableName
                Case "M_HtsBasicInfo2009" : newTable = ConvertHtsBasicInfo(orgTable)
                Case "M_HtsB010Common2009" : newTable = ConvertHtsB010Common(orgTable)
                Case "M_HtsB03x01x2009" : newTable = ConvertHtsB03x01(orgTable)
                Case "M_HtsB04x2009" : newTable = ConvertHtsB04(orgTable)
                Case "M_HtsB06x01KobetsuMeisai2009" : newTable = ConvertHtsB06x01KobetsuMeisai(orgTable)
                Case "M_HtsB06x01KambenMeisai2009" : newTable = ConvertHtsB06x01KambenMeisai(orgTable)
                Case "M_HtsB06x06x2009" : newTable = ConvertHtsB06x06(orgTable)
                Case "M_HtsB06x11x2009" : newTable = ConvertHtsB06x11(orgTable)
                Case "M_HtsB06x14x2009" : newTable = ConvertHtsB06x14(orgTable)
                Case "M_HtsB06x14xMeisai2009" : newTable = ConvertHtsB06x14Meisai(orgTable)
                Case "M_HtsB06x21x2009" : newTable = ConvertHtsB06x21(orgTable)
                Case "M_HtsB07x02x2009" : newTable = ConvertHtsB07x02(orgTable)
                Case "M_HtsB08x01x2009" : newTable = ConvertHtsB08x01(orgTable)
                Case "M_HtsB14x02x2009" : newTable = ConvertHtsB14x02(orgTable)
                Case "M_HtsB16x01Meisai2009" : newTable = ConvertHtsB16x01Meisai(orgTable)
                Case "M_HtsB16x02Meisai2009" : newTable = ConvertHtsB16x02Meisai(orgTable)
                Case "M_HtsB16x04Meisai2009" : newTable = ConvertHtsB16x04Meisai(orgTable)
                Case "M_HtsB16x06KintoMeisai2009" : newTable = ConvertHtsB16x06KintoMeisai(orgTable)
                Case "M_HtsB16x06IchijiMeisai2009" : newTable = ConvertHtsB16x06IchijiMeisai(orgTable)
                Case "M_HtsC06x2009" : newTable = ConvertHtsC06(orgTable)
                Case Else
                    ' Copy is needed because a DataTable can belong to only one DataSet, and
                    ' adding the original to convertedData would throw.
                    newTable = orgTable.Copy()
            End Select
            '変換用テーブルの最後のバージョン番号を次のバージョンに置換する
            newTable.TableName = ReplaceVersion(orgTable.TableName)

            '例外的に変換後テーブル名がnextversionのテーブル名から変わるもの
            Select Case orgTable.TableName
                ' These three names override whatever ReplaceVersion produced, keyed on the
                ' original 2009 name, so the cases must keep using the pre-rename name.
                Case "M_HtsB12x12x2009" : newTable.TableName = "M_HtsB12x10x2010"
                Case "M_HtsB12x12Meisai2009" : newTable.TableName = "M_HtsB12x10Meisai2010"
                Case "M_HtsB14x06x2009" : newTable.TableName = "M_HtsB14x07x2010"
                Case Else
            End Select
            ' DataTableCollection.Add throws DuplicateNameException if convertedData already holds
            ' a table with that name, so two source tables must never map to the same 2010 name.
            convertedData.Tables.Add(newTable)
        Next
    End Sub

    ''' <summary>
    ''' 新テーブルを追加する
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="convertKbn">True=データ変換</param>
    ''' <param name="convertedData">変換中データ</param>
    ''' <param name="connection">コネクション</param>
    ''' <param name="transaction">トランザクション</param>
    ''' <remarks></remarks>
    Protected Overrides Sub AddTables(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, _
        ByVal convertedData As DataSet, _
        ByVal connection As SqlClient.SqlConnection, ByVal transaction As SqlClient.SqlTransaction)
        ' Adds only a schema with no rows; Add fails if a table named
        ' M_HtsB08x01RenketsuMeisai2010 is already in the set.
        convertedData.Tables.Add(AddTableHtsB08x01RenketsuMeisai(userContext))
    End Sub

    ''' <summary>
    ''' テーブル削除
    ''' ・連動計算設定支払手数料 M_HtsB14x01x
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="convertKbn">True=データ変換</param>
    ''' <param name="convertedData">データセット</param>
    ''' <param name="connection">コネクション</param>
    ''' <param name="transaction">トランザクション</param>
    ''' <remarks></remarks>
    Protected Overrides Sub RemoveTables( _
        ByVal userContext As UserContextData, ByVal convertKbn As Boolean, ByVal convertedData As DataSet, _
        ByVal connection As SqlClient.SqlConnection, ByVal transaction As SqlClient.SqlTransaction)
        ' These names carry the 2010 suffix that ConvertTables gives its output, so they exist
        ' only after renaming. DataTableCollection.Remove(String) throws ArgumentException for an
        ' absent name, so all five tables must be present.
        convertedData.Tables.Remove("M_HtsB14x01x2010")
        convertedData.Tables.Remove("M_HtsB14x01Meisai2010")
        convertedData.Tables.Remove("M_HtsB14x01fx2010")
        convertedData.Tables.Remove("M_HtsFuhyoTokushu2010")
        convertedData.Tables.Remove("M_HtsFuhyoTokushuMeisai2010")
    End Sub

#Region "変換共通"
    ''' <summary>
    ''' 変換関数Ｂ
    ''' ・テーブルマッチング
    ''' ・データ変換
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="originalData">変換対象のデータセット</param>
    ''' <param name="convertKbn">True=データ変換</param>
    ''' <param name="connection">コネクション</param>
    ''' <param name="transaction">トランザクション</param>
    ''' <param name="oldVerUpdateFlg">FK2010の再変換フラグ</param>
    ''' <returns>変換後データセット</returns>
    ''' <remarks></remarks>
    Protected Overrides Function Convert2(ByVal userContext As UserContextData, ByVal originalData As DataSet, ByVal convertKbn As Boolean, ByVal connection As SqlClient.SqlConnection, ByVal transaction As SqlClient.SqlTransaction, ByVal oldVerUpdateFlg As Boolean) As DataSet
        ' Holds either the input set itself or a matched copy, and is fed to ConvertFrom1To2 in
        ' both cases.
        Dim tmpData As DataSet
        ' When a redo is requested and M_HtsB14x04x2010 already exists, matching is skipped.
        ' Matching would add columns that already exist and a second M_HtsB14x04x2010, and both
        ' Columns.Add and Tables.Add throw DuplicateNameException on repeated names. The name
        ' indexer returns Nothing for a missing table, which is what IsNothing tests.
        If oldVerUpdateFlg AndAlso Not IsNothing(originalData.Tables("M_HtsB14x04x2010")) Then
            '旧バージョン処理かつ変換前データにB14x04が存在する場合
            '　変換前データが変換後と同じものである時
            'すでに連動変換の値が含まれている
            tmpData = originalData
        Else
            'テーブルマッチング
            tmpData = MatchTablesFrom1To2(userContext, convertKbn, originalData, connection, transaction)
        End If
        'データ変換
        Return ConvertFrom1To2(userContext, convertKbn, tmpData, connection, transaction)
    End Function

    ''' <summary>
    ''' 基本情報の変換
    ''' </summary>
    ''' <param name="originalTable">変換元のテーブル</param>
    ''' <returns>変換先のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsBasicInfo(ByVal originalTable As DataTable) As DataTable
        ' Copy keeps the schema and rows of the source while leaving the original table untouched
        ' for the caller.
        Dim newTable As DataTable = originalTable.Copy
        With newTable.Columns
            ' The new columns start as DBNull in every copied row until the loop below fills them.
            .Add("HiChushoHojinKbn", GetType(String)) '11
            .Add("B16InyoStyleKbn", GetType(String)) 'B16x01等の様式番号引用時の項目名表示
        End With

        ' Every row gets the same three values. UpdateVersion becomes "20100601", which differs
        ' from ConvertedVersion, so RequireConvert still returns True until
        ' ConvertBasicInfoFrom1To2 later writes "20101001".
        For Each newRow As DataRow In newTable.Rows
            '11
            SetValue(newRow, "HiChushoHojinKbn", "0")

            'B16x01等の様式番号引用時の項目名表示
            SetValue(newRow, "B16InyoStyleKbn", "1")

            '最終更新バージョンを20100601へ更新（2010からはバージョンアップに合わせて更新することになった）
            SetValue(newRow, "UpdateVersion", "20100601")
        Next
        Return newTable
    End Function

    ''' <summary>
    ''' B010共通の変換
    ''' </summary>
    ''' <param name="originalTable">変換元のテーブル</param>
    ''' <returns>変換先のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB010Common(ByVal originalTable As DataTable) As DataTable
        ' Both columns are new; the date column is left DBNull in every row, and only the number
        ' column gets a value.
        Dim newTable As DataTable = originalTable.Copy
        With newTable.Columns
            .Add("ZanyoZaisamBumpaiDate", GetType(DateTime))
            .Add("NofushoNofushoNumber", GetType(String)) '税務署整理番号
        End With
        For Each newRow As DataRow In newTable.Rows
            ' The same fixed literal goes into every row regardless of the row's other contents,
            ' since the column did not exist in the 2009 layout.
            SetValue(newRow, "NofushoNofushoNumber", "32619")
        Next
        Return newTable
    End Function

    ''' <summary>
    ''' B03x01の変換
    ''' </summary>
    ''' <param name="originalTable">変換元のテーブル</param>
    ''' <returns>変換先のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB03x01(ByVal originalTable As DataTable) As DataTable
        ' The single new column is added without a value, so existing rows hold DBNull in it.
        Dim newTable As DataTable = originalTable.Copy
        With newTable.Columns
            .Add("ShotokuJuzoEkikinFusannyuGaku", GetType(Decimal)) '0301
        End With
        Return newTable
    End Function

    ''' <summary>
    ''' 別表四の変換
    ''' </summary>
    ''' <param name="originalTable">変換元のテーブル</param>
    ''' <returns>変換先のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB04(ByVal originalTable As DataTable) As DataTable
        ' Seven new decimal columns are added; only EkikinsannyuKeiyakuHaitoRyuho gets a value
        ' from the loop, and the rest stay DBNull.
        Dim newTable As DataTable = originalTable.Copy
        With newTable.Columns
            .Add("EkikinFusannyuJuzoSogaku", GetType(Decimal)) '312
            .Add("EkikinFusannyuJuzoShagaiKingaku", GetType(Decimal)) '313
            .Add("EkikinFusannyuTekikakuGenbutsuSogaku", GetType(Decimal)) '314
            .Add("EkikinFusannyuTekikakuGenbutsuShagaiKingaku", GetType(Decimal)) '315
            .Add("EkikinsannyuKeiyakuHaitoRyuho", GetType(Decimal)) '318 追加
            .Add("SonkinSannyuZanyoZaisanSogaku", GetType(Decimal)) '369
            .Add("SonkinSannyuZanyoZaisanRyuho", GetType(Decimal)) '370
        End With
        ' SonkinFusannyuYakuinKyuyoShagaiKingakuKbn is not among the columns added above, so it
        ' has to come from the copied 2009 schema.
        For Each newRow As DataRow In newTable.Rows
            SetValue(newRow, "SonkinFusannyuYakuinKyuyoShagaiKingakuKbn", False)
            ' The copy must happen before the next line clears the source. Example: a row with
            ' EkikinsannyuKeiyakuHaitoShagaiKingaku 500 ends with EkikinsannyuKeiyakuHaitoRyuho
            ' 500 and ShagaiKingaku DBNull; swapping the two lines would leave both empty.
            SetValue(newRow, "EkikinsannyuKeiyakuHaitoRyuho", newRow("EkikinsannyuKeiyakuHaitoShagaiKingaku"))
            SetValue(newRow, "EkikinsannyuKeiyakuHaitoShagaiKingaku", DBNull.Value)
        Next
        Return newTable
    End Function

    ''' <summary>
    ''' B06x01個別明細の変換
    ''' </summary>
    ''' <param name="originalTable">変換元のテーブル</param>
    ''' <returns>変換先のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x01KobetsuMeisai(ByVal originalTable As DataTable) As DataTable
        ' Kobetsu detail rows gain InyoKbn, and every existing row is set to "0".
        Dim newTable As DataTable = originalTable.Copy
        With newTable.Columns
            .Add("InyoKbn", GetType(String))
        End With
        For Each newRow As DataRow In newTable.Rows
            SetValue(newRow, "InyoKbn", "0")
        Next
        Return newTable
    End Function

    ''' <summary>
    ''' B06x01加減Ａ明細の変換
    ''' </summary>
    ''' <param name="originalTable">変換元のテーブル</param>
    ''' <returns>変換先のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x01KambenMeisai(ByVal originalTable As DataTable) As DataTable
        ' Same treatment as the Kobetsu detail table: InyoKbn is added and set to "0" on every
        ' row.
        Dim newTable As DataTable = originalTable.Copy
        With newTable.Columns
            .Add("InyoKbn", GetType(String))
        End With
        For Each newRow As DataRow In newTable.Rows
            SetValue(newRow, "InyoKbn", "0")
        Next
        Return newTable
    End Function

    ''' <summary>
    ''' B06x06の変換
    ''' </summary>
    ''' <param name="originalTable">変換元のテーブル</param>
    ''' <returns>変換先のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x06(ByVal originalTable As DataTable) As DataTable
        ' Only columns are dropped here; nothing is added, and no removed value is copied
        ' elsewhere, so that data is gone from the converted table.
        Dim newTable As DataTable = originalTable.Copy
        ' The collection lists the exact column names to drop, and RemoveColumns applies it to
        ' newTable.
        Dim removedColumns As New RemovedColumnCollection
        With removedColumns
            .Add("YokukiKurikoshiJigyonendoFrom1")  '0601
            .Add("YokukiKurikoshiJigyonendoTo1")    '0601
            .Add("ZenkiKurikoshigakuSogaku1")       '0608
            .Add("ZenkiKurikoshigakuKyodo1")        '0608
            .Add("TokiKojogakuSogaku1")             '0609
            .Add("TokiKojogakuKyodo1")              '0609
            .Add("YokukiKurikoshiJigyonendoFrom2")  '0601
            .Add("YokukiKurikoshiJigyonendoTo2")    '0601
            .Add("ZenkiKurikoshigakuSogaku2")       '0608
            .Add("ZenkiKurikoshigakuKyodo2")        '0608
            .Add("TokiKojogakuSogaku2")             '0609
            .Add("TokiKojogakuKyodo2")              '0609
            .Add("YokukiKojogakuSogaku2")           '0609
            .Add("YokukiKojogakuKyodo2")            '0609
            .Add("ZenkiKurikoshigakuSogakuKei")     '0608
            .Add("ZenkiKurikoshigakuKyodoKei")      '0608
            .Add("TokiKojogakuSogakuKei")           '0609
            .Add("TokiKojogakuKyodoKei")            '0609
            .Add("YokukiKojogakuSogakuKei")         '0609
            .Add("YokukiKojogakuKyodoKei")          '0609
            .Add("ZenkiKurikoshigakuSogakuTokibun") '0608
            .Add("ZenkiKurikoshigakuKyodoTokibun")  '0608
            .Add("TokiKojogakuSogakuTokibun")       '0609
            .Add("TokiKojogakuKyodoTokibun")        '0609
            .Add("YokukiKojogakuSogakuTokibun")     '0609
            .Add("YokukiKojogakuKyodoTokibun")      '0609
            .Add("YokukiKojogakuSogakuTotal")       '0609
            .Add("YokukiKojogakuKyodoTotal")        '0609
        End With

        '削除列の設定
        RemoveColumns(newTable, removedColumns)
        Return newTable
    End Function

    ''' <summary>
    ''' B06x11の変換
    ''' </summary>
    ''' <param name="originalTable">変換元のテーブル</param>
    ''' <returns>変換先のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x11(ByVal originalTable As DataTable) As DataTable
        ' Pure column removal, like B06x06; the names use the "ToukiKojo" spelling, which has to
        ' match this table's actual column names.
        Dim newTable As DataTable = originalTable.Copy
        Dim removedColumns As New RemovedColumnCollection
        With removedColumns
            .Add("YokukiChokaLease1JigyoNendoFrom")         '0601
            .Add("YokukiChokaLease1JigyoNendoTo")           '0601
            .Add("YokukiChokaLease1ZenkiKurikoshi")         '0608
            .Add("YokukiChokaLease1ToukiKojo")              '0609
            .Add("YokukiChokaLease2JigyoNendoFrom")         '0601
            .Add("YokukiChokaLease2JigyoNendoTo")           '0601
            .Add("YokukiChokaLease2ZenkiKurikoshi")         '0608
            .Add("YokukiChokaLease2ToukiKojo")              '0609
            .Add("YokukiChokaLease2ToukiKojoSoto")          '0611
            .Add("YokukiChokaLeaseSubTotalZenkiKurikoshi")  '0601
            .Add("YokukiChokaLeaseSubTotalToukiKojo")       '0601
            .Add("YokukiChokaTotal1JigyoNendoFrom")         '0601
            .Add("YokukiChokaTotal1JigyoNendoTo")           '0601
            .Add("YokukiChokaTotal1ZenkiKurikoshi")         '0608
            .Add("YokukiChokaTotal1ToukiKojo")              '0609
            .Add("YokukiChokaTotal2JigyoNendoFrom")         '0601
            .Add("YokukiChokaTotal2JigyoNendoTo")           '0601
            .Add("YokukiChokaTotal2ZenkiKurikoshi")         '0608
            .Add("YokukiChokaTotal2ToukiKojo")              '0609
            .Add("YokukiChokaTotal2ToukiKojoSoto")          '0611
            .Add("YokukiChokaTotalSubTotalZenkiKurikoshi")  '0601
            .Add("YokukiChokaTotalSubTotalToukiKojo")       '0601
            .Add("YokukiChokaTotalToukiShutokuZenkiKurikoshi") '0601
            .Add("YokukiChokaTotalToukiShutokuToukiKojo")   '0601
        End With

        '削除列の設定
        RemoveColumns(newTable, removedColumns)

        Return newTable

    End Function

    ''' <summary>
    ''' B06x14の変換
    ''' </summary>
    ''' <param name="originalTable">変換元のテーブル</param>
    ''' <returns>変換先のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x14(ByVal originalTable As DataTable) As DataTable
        ' ShutokuGakuTotalUchi is added with no value, so every row holds DBNull in it, while the
        ' carry-forward columns listed below are removed.
        Dim newTable As DataTable = originalTable.Copy
        With newTable.Columns
            .Add("ShutokuGakuTotalUchi", GetType(Decimal))
        End With

        '削除する列
        Dim removedColumns As New RemovedColumnCollection
        With removedColumns
            .Add("YokukiChokaLease1ZenkiKurikoshi")         '0608
            .Add("YokukiChokaLease1ToukiKojo")              '0609
            .Add("YokukiChokaLease2ZenkiKurikoshi")         '0608
            .Add("YokukiChokaLease2ToukiKojoSoto")          '0611
            .Add("YokukiChokaLease2ToukiKojo")              '0609
            .Add("YokukiChokaLeaseSubTotalZenkiKurikoshi")  '0601
            .Add("YokukiChokaLeaseSubTotalToukiKojo")       '0601
            .Add("YokukiChokaTotal1ZenkiKurikoshi")         '0608
            .Add("YokukiChokaTotal1ToukiKojo")              '0609
            .Add("YokukiChokaTotal2ZenkiKurikoshi")         '0608
            .Add("YokukiChokaTotal2ToukiKojoSoto")          '0611
            .Add("YokukiChokaTotal2ToukiKojo")              '0609
            .Add("YokukiChokaTotalSubTotalZenkiKurikoshi")  '0601
            .Add("YokukiChokaTotalSubTotalToukiKojo")       '0601
            .Add("YokukiChokaTotalToukiShutokuZenkiKurikoshi")  '0601
            .Add("YokukiChokaTotalToukiShutokuToukiKojo")   '0601
        End With

        '削除列の設定
        RemoveColumns(newTable, removedColumns)

        Return newTable
    End Function

    ''' <summary>
    ''' B06x14明細の変換
    ''' </summary>
    ''' <param name="originalTable">変換元のテーブル</param>
    ''' <returns>変換先のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x14Meisai(ByVal originalTable As DataTable) As DataTable
        ' Sets KaiteiShutokuGakuKbn to "0" on every row without adding the column, so it has to
        ' exist in the copied 2009 schema.
        Dim newTable As DataTable = originalTable.Copy
        For Each newRow As DataRow In newTable.Rows
            SetValue(newRow, "KaiteiShutokuGakuKbn", "0")
        Next
        Return newTable
    End Function

    ''' <summary>
    ''' B06x21の変換
    ''' </summary>
    ''' <param name="originalTable">変換元のテーブル</param>
    ''' <returns>変換先のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x21(ByVal originalTable As DataTable) As DataTable
        ' Drops carry-forward columns that are spelled "TokiKojo" here, unlike the "ToukiKojo"
        ' spelling in B06x11 and B06x14; each list must match its own table's column names.
        Dim newTable As DataTable = originalTable.Copy

        Dim removedColumns As New RemovedColumnCollection
        With removedColumns
            .Add("YokukiChokaLease1JigyoNendoFrom")         '0601
            .Add("YokukiChokaLease1JigyoNendoTo")           '0601
            .Add("YokukiChokaLease1ZenkiKurikoshi")         '0608
            .Add("YokukiChokaLease1TokiKojo")               '0609
            .Add("YokukiChokaLease2JigyoNendoFrom")         '0601
            .Add("YokukiChokaLease2JigyoNendoTo")           '0601
            .Add("YokukiChokaLease2ZenkiKurikoshi")         '0608
            .Add("YokukiChokaLease2TokiKojo")               '0609
            .Add("YokukiChokaLease2TokiKojoSoto")           '0611
            .Add("YokukiChokaLeaseSubTotalZenkiKurikoshi")  '0608
            .Add("YokukiChokaLeaseSubTotalTokiKojo")        '0609
            .Add("YokukiChokaTotal1JigyoNendoFrom")         '0601
            .Add("YokukiChokaTotal1JigyoNendoTo")           '0601
            .Add("YokukiChokaTotal1ZenkiKurikoshi")         '0608
            .Add("YokukiChokaTotal1TokiKojo")               '0609
            .Add("YokukiChokaTotal2JigyoNendoFrom")         '0601
            .Add("YokukiChokaTotal2JigyoNendoTo")           '0601
            .Add("YokukiChokaTotal2ZenkiKurikoshi")         '0608
            .Add("YokukiChokaTotal2TokiKojo")               '0609
            .Add("YokukiChokaTotal2TokiKojoSoto")           '0611
            .Add("YokukiChokaTotalSubTotalZenkiKurikoshi")  '0608
            .Add("YokukiChokaTotalSubTotalTokiKojo")        '0609
            .Add("YokukiChokaTotalTokiShutokuZenkiKurikoshi") '0608
            .Add("YokukiChokaTotalTokiShutokuTokiKojo")     '0609
        End With

        '削除列の設定
        RemoveColumns(newTable, removedColumns)

        Return newTable
    End Function

    ''' <summary>
    ''' B07x02の変換
    ''' </summary>
    ''' <param name="originalTable">変換元のテーブル</param>
    ''' <returns>変換先のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB07x02(ByVal originalTable As DataTable) As DataTable
        ' Two columns are added; only MinjiKaisanKbn is filled below, so PrintDelLineKbn stays
        ' DBNull on every existing row.
        Dim newTable As DataTable = originalTable.Copy
        With newTable.Columns
            'B07x02等の民事再生計画認可の認可等の区分に'その他'を追加
            .Add("MinjiKaisanKbn", GetType(String))
            '別表七の2(1)と(2)で「計の欄は                   は～～～」というテキストが判定行毎に異なるため追加
            .Add("PrintDelLineKbn", GetType(Boolean))
        End With
        For Each newRow As DataRow In newTable.Rows
            SetValue(newRow, "MinjiKaisanKbn", "0")
        Next
        Return newTable
    End Function

    ''' <summary>
    ''' B08x01の変換
    ''' </summary>
    ''' <param name="originalTable">変換元のテーブル</param>
    ''' <returns>変換先のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB08x01(ByVal originalTable As DataTable) As DataTable
        ' Adds 28 columns in five groups (Tonen KankeiHojin, Tonen Sonohoka, Kijun KankeiHojin,
        ' Kijun Sonohoka, and RenketsuHaitoTotal). Except for the five filled in the loop below,
        ' they all start as DBNull.
        Dim newTable As DataTable = originalTable.Copy
        With newTable.Columns
            .Add("TonenKankeiHojinHaitoGaku", GetType(Decimal))
            .Add("TonenKankeiHojinTokiFusaiRishiGaku", GetType(Decimal))
            .Add("TonenKankeiHojinRenketsuFusaiRishiGaku", GetType(Decimal))
            .Add("TonenKankeiHojinSpecialRishiGaku", GetType(Decimal))
            .Add("TonenKankeiHojinFusaiRishiSonkinFusannyuGaku", GetType(Decimal))
            .Add("TonenKankeiHojinSashihikiGaku", GetType(Decimal))
            .Add("TonenKankeiHojinShisanGaku", GetType(Decimal))
            .Add("TonenKankeiHojinChoboGaku", GetType(Decimal))
            .Add("TonenKankeiHojinKojoFusaiRishiGaku", GetType(Decimal))

            .Add("TonenSonohokaHaitoGaku", GetType(Decimal))
            .Add("TonenSonohokaChoboGaku", GetType(Decimal))
            .Add("TonenSonohokaKojoFusaiRishiGaku", GetType(Decimal))

            .Add("KijunKankeiHojinHaitoGaku", GetType(Decimal))
            .Add("KijunKankeiHojinTokiFusaiRishiGaku", GetType(Decimal))
            .Add("KijunKankeiHojinSpecialRishiGaku", GetType(Decimal))
            .Add("KijunKankeiHojinFusaiRishiSonkinFusannyuGaku", GetType(Decimal))
            .Add("KijunKankeiHojinSashihikiGaku", GetType(Decimal))
            .Add("KijunKankeiHojin120331FusaiRishiTotal", GetType(Decimal))
            .Add("KijunKankeiHojin120331PrintDelLineKbnLeft", GetType(Boolean))
            .Add("KijunKankeiHojin120331PrintDelLineKbnRight", GetType(Boolean))
            .Add("KijunKankeiHojin120331RenketsuFusaiRishiTotal", GetType(Decimal))
            .Add("KijunKankeiHojinFusaiRishiKojoRate", GetType(Decimal))
            .Add("KijunKankeiHojinKojoFusaiRishiGaku", GetType(Decimal))

            .Add("KijunSonohokaHaitoGaku", GetType(Decimal))
            .Add("KijunSonohoka120331FusaiRishiTotal", GetType(Decimal))
            .Add("KijunSonohokaFusaiRishiKojoRate", GetType(Decimal))
            .Add("KijunSonohokaKojoFusaiRishiGaku", GetType(Decimal))

            .Add("RenketsuHaitoTotal", GetType(Decimal))
        End With

        '行をループ
        For Each newRow As DataRow In newTable.Rows
            SetValue(newRow, "TonenKankeiHojinTokiFusaiRishiGaku", newRow("TonenOtherTokiFusaiRishiGaku"))
            SetValue(newRow, "KijunKankeiHojinTokiFusaiRishiGaku", newRow("KijunOtherTokiFusaiRishiGaku"))
            SetValue(newRow, "KijunKankeiHojin120331FusaiRishiTotal", newRow("KijunOther120331FusaiRishiTotal"))
            SetValue(newRow, "KijunKankeiHojin120331RenketsuFusaiRishiTotal", newRow("KijunKankei120331FusaiRishiTotal"))
            SetValue(newRow, "KijunSonohoka120331FusaiRishiTotal", newRow("KijunOther120331OtherFusaiRishiTotal"))
        Next

        '削除する列
        Dim removedColumns As New RemovedColumnCollection
        ' All 26 old Other/Kankei columns are dropped, including the five just copied; values in
        ' the other 21 are not carried into any new column.
        With removedColumns
            '内容からディールラインを移すべきものもあり
            .Add("TonenOtherHaitoGaku")                 '0802
            .Add("TonenOtherTokiFusaiRishiGaku")        '0807非表示
            .Add("TonenOtherRenketsuFusaiRishiGaku")    '0802
            .Add("TonenOtherSashihikiGaku")             '0806'0810
            .Add("TonenOtherShisanGaku")                '0802'0810
            .Add("TonenOtherChoboGaku")                 '0802'0808
            .Add("TonenOtherKojoFusaiRishiGaku")        '0802'0809
            .Add("TonenKankeiHaitoGaku")                '0802
            .Add("TonenKankeiChoboGaku")                '0802'0808
            .Add("TonenKankeiKojoFusaiRishiGaku")       '0802'0809
            .Add("KijunOtherHaitoGaku")                 '0802'0809
            .Add("KijunOtherTokiFusaiRishiGaku")        '0802'0807'0810非表示
            .Add("KijunOther120331FusaiRishiTotal")     '0802'0807'0810
            .Add("KijunOther120331OtherFusaiRishiTotal") '0802'0807'0809'0810
            .Add("KijunOtherFusaiRishiKojoRate")        '0802'0809 0.05
            .Add("KijunOtherKojoFusaiRishiGaku")        '0802'0809
            .Add("KijunKankeiHaitoGaku")                '0802'0810
            .Add("KijunKankei120331FusaiRishiTotal")    '0802'0810
            .Add("KijunKankeiFusaiRishiKojoRate")       '0802'0809 0.05
            .Add("KijunKankeiKojoFusaiRishiGaku")       '0802'0809
            .Add("OtherHaitoSubTotal")                  '0802'0810
            .Add("OtherEkiSannyuSubTotal")              '0802'0809
            .Add("OtherEkiFusannyuSubTotal")            '0802'0809
            .Add("KankeiHaitoSubTotal")                 '0802'0810
            .Add("KankeiEkiSannyuSubTotal")             '0802'0809
            .Add("KankeiEkiFusannyuSubTotal")           '0802'0809
        End With

        '削除列の設定
        RemoveColumns(newTable, removedColumns)

        Return newTable
    End Function

    ''' <summary>
    ''' B14x02の変換
    ''' </summary>
    ''' <param name="originalTable">変換元のテーブル</param>
    ''' <returns>変換先のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB14x02(ByVal originalTable As DataTable) As DataTable
        ' KoekiMinashiKifuGaku is added, and the loop folds KoekiShiteiKifuGaku1 into
        ' KoekiOtherKifuGaku before that column is removed.
        Dim newTable As DataTable = originalTable.Copy
        With newTable.Columns
            .Add("KoekiMinashiKifuGaku", GetType(Decimal))
        End With
        '行をループ
        For Each newRow As DataRow In newTable.Rows
            ' Explicitly writes DBNull into the new column on every row.
            SetValue(newRow, "KoekiMinashiKifuGaku", DBNull.Value)
            '『その他の受配者の寄付金等の金額』は『寄付金等の金額(～その他の項目使用)』も含んでいた為、計算で下記の和を入力する
            SetValue(newRow, "KoekiOtherKifuGaku", DecimalUtil.CutDecimal(NDec(newRow("KoekiShiteiKifuGaku1")) + NDec(newRow("KoekiOtherKifuGaku")), 9999999999999D, -9999999999999D))   '"KoekiOtherKifuGaku"＝KoekiShiteiKifuGaku1+KoekiOtherKifuGaku
        Next
        '削除する列
        Dim removedColumns As New RemovedColumnCollection
        ' This removal has to stay after the loop, because the sum there reads
        ' KoekiShiteiKifuGaku1. Example: 300000 plus KoekiOtherKifuGaku 200000 stores 500000 in
        ' KoekiOtherKifuGaku, which is passed through CutDecimal with the limits 9999999999999 and
        ' -9999999999999.
        With removedColumns
            .Add("KoekiShiteiKifuGaku1")           '1405
        End With

        '削除列の設定
        RemoveColumns(newTable, removedColumns)


        Return newTable
    End Function

    ''' <summary>
    ''' B16x01明細の変換
    ''' </summary>
    ''' <param name="originalTable">変換元のテーブル</param>
    ''' <returns>変換先のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB16x01Meisai(ByVal originalTable As DataTable) As DataTable
        ' Eight Boolean flag columns are added and every existing row is set to False in each, so
        ' none of them stay DBNull.
        Dim newTable As DataTable = originalTable.Copy
        With newTable.Columns
            '2010拡張他
            .Add("KyuShokyakukisogakuKbn", GetType(Boolean))
            '2010追加項目を追加
            .Add("KyuZokaGakuKbn", GetType(Boolean))
            .Add("ShokyakukisogakuKbn", GetType(Boolean))
            .Add("ZokaGakuKbn", GetType(Boolean))
            .Add("NormalShokyakuLimitKbn", GetType(Boolean))
            .Add("TokiNormalShokyakuLimitKbn", GetType(Boolean))
            .Add("TokiAllShokyakuLimitTotalKbn", GetType(Boolean))
            .Add("TokiShokyakuGakuKbn", GetType(Boolean))
        End With
        For Each newRow As DataRow In newTable.Rows
            '2010拡張他
            SetValue(newRow, "KyuShokyakukisogakuKbn", False)

            '2010追加項目を追加
            SetValue(newRow, "KyuZokaGakuKbn", False)                 'KyuZokaGakuKbn
            SetValue(newRow, "ShokyakukisogakuKbn", False)                 'ShokyakukisogakuKbn
            SetValue(newRow, "ZokaGakuKbn", False)                 'ZokaGakuKbn
            SetValue(newRow, "NormalShokyakuLimitKbn", False)                 'NormalShokyakuLimitKbn
            SetValue(newRow, "TokiNormalShokyakuLimitKbn", False)                 'TokiNormalShokyakuLimitKbn
            SetValue(newRow, "TokiAllShokyakuLimitTotalKbn", False)                 'TokiAllShokyakuLimitTotalKbn
            SetValue(newRow, "TokiShokyakuGakuKbn", False)                 'TokiShokyakuGakuKbn
        Next

        Return newTable
    End Function

    ''' <summary>
    ''' B16x02明細の変換
    ''' </summary>
    ''' <param name="originalTable">変換元のテーブル</param>
    ''' <returns>変換先のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB16x02Meisai(ByVal originalTable As DataTable) As DataTable
        ' Nine Boolean flag columns are added and set to False on every row; five of these names
        ' also appear in the B16x01 detail table.
        Dim newTable As DataTable = originalTable.Copy
        With newTable.Columns
            '2010項目追加
            .Add("KyuZokaGakuKbn", GetType(Boolean))
            .Add("ChoseimaeShokyakuGakuKakkoKbn", GetType(Boolean))
            .Add("ChoseimaeShokyakuGakuKbn", GetType(Boolean))
            .Add("ShokyakuHoshoRitsuKbn", GetType(Boolean))
            .Add("ZokaGakuKbn", GetType(Boolean))
            .Add("NormalShokyakuLimitKbn", GetType(Boolean))
            .Add("TokiNormalShokyakuLimitKbn", GetType(Boolean))
            .Add("TokiAllShokyakuLimitTotalKbn", GetType(Boolean))
            .Add("TokiShokyakuGakuKbn", GetType(Boolean))
        End With
        For Each newRow As DataRow In newTable.Rows
            '2010項目追加
            SetValue(newRow, "KyuZokaGakuKbn", False)
            SetValue(newRow, "ChoseimaeShokyakuGakuKakkoKbn", False)
            SetValue(newRow, "ChoseimaeShokyakuGakuKbn", False)
            SetValue(newRow, "ShokyakuHoshoRitsuKbn", False)
            SetValue(newRow, "ZokaGakuKbn", False)
            SetValue(newRow, "NormalShokyakuLimitKbn", False)
            SetValue(newRow, "TokiNormalShokyakuLimitKbn", False)
            SetValue(newRow, "TokiAllShokyakuLimitTotalKbn", False)
            SetValue(newRow, "TokiShokyakuGakuKbn", False)
        Next
        Return newTable
    End Function

    ''' <summary>
    ''' B16x04明細の変換
    ''' </summary>
    ''' <param name="originalTable">変換元のテーブル</param>
    ''' <returns>変換先のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB16x04Meisai(ByVal originalTable As DataTable) As DataTable
        ' Adds one Boolean flag, TokiAllShokyakuLimitTotalKbn, and sets it to False on every row.
        Dim newTable As DataTable = originalTable.Copy
        With newTable.Columns
            '2010項目追加
            .Add("TokiAllShokyakuLimitTotalKbn", GetType(Boolean))
        End With
        For Each newRow As DataRow In newTable.Rows
            '2010項目追加
            SetValue(newRow, "TokiAllShokyakuLimitTotalKbn", False)
        Next
        Return newTable
    End Function

    ''' <summary>
    ''' B16x06KintoMeisaiの変換
    ''' </summary>
    ''' <param name="originalTable">変換元のテーブル</param>
    ''' <returns>変換先のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB16x06KintoMeisai(ByVal originalTable As DataTable) As DataTable
        ' Adds TokiShokyakuGakuKbn and sets it to False on every row; the Ichiji detail table gets
        ' the same treatment.
        Dim newTable As DataTable = originalTable.Copy
        With newTable.Columns
            '2010項目追加
            .Add("TokiShokyakuGakuKbn", GetType(Boolean))
        End With
        For Each newRow As DataRow In newTable.Rows
            '2010項目追加
            SetValue(newRow, "TokiShokyakuGakuKbn", False)
        Next
        Return newTable
    End Function

    ''' <summary>
    ''' B16x06IchijiMeisaiの変換
    ''' </summary>
    ''' <param name="originalTable">変換元のテーブル</param>
    ''' <returns>変換先のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB16x06IchijiMeisai(ByVal originalTable As DataTable) As DataTable
        ' Same single flag as the Kinto detail table: TokiShokyakuGakuKbn is added and set to
        ' False on every row.
        Dim newTable As DataTable = originalTable.Copy
        With newTable.Columns
            '2010項目追加
            .Add("TokiShokyakuGakuKbn", GetType(Boolean))
        End With
        For Each newRow As DataRow In newTable.Rows
            '2010項目追加
            SetValue(newRow, "TokiShokyakuGakuKbn", False)
        Next
        Return newTable
    End Function

    ''' <summary>
    ''' C06の変換
    ''' </summary>
    ''' <param name="originalTable">変換元のテーブル</param>
    ''' <returns>変換先のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06(ByVal originalTable As DataTable) As DataTable
        ' Removes eight columns and adds none, so their values do not appear anywhere in the
        ' converted C06 table.
        Dim newTable As DataTable = originalTable.Copy
        Dim removedColumns As New RemovedColumnCollection
        With removedColumns
            .Add("NofuJigyoZeiMikomiShotokuGaku")       '1001
            .Add("NofuJigyoZeiMikomiFukakachiGaku")     '1002
            .Add("NofuJigyoZeiMikomiShihonGaku")        '1003
            .Add("NofuJigyoZeiMikomiShunyuGaku")        '1004
            .Add("SashihikiJigyoZeiShotokuwari")        '1008
            .Add("SashihikiJigyoZeiFukakachiwari")      '1009
            .Add("SashihikiJigyoZeiShihonwari")         '1010
            .Add("SashihikiJigyoZeiShunyuwari")         '1011
        End With

        '削除列の設定
        RemoveColumns(newTable, removedColumns)

        Return newTable
    End Function

    ''' <summary>
    ''' B08x01連結明細テーブルの生成
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <returns>生成したDataTable</returns>
    ''' <remarks></remarks>
    Private Function AddTableHtsB08x01RenketsuMeisai(ByVal userContext As UserContextData) As DataTable
        ' Built as an empty schema under its 2010 name, so AddTables adds it directly without
        ' renaming. The userContext argument is not read.
        Dim newTable As New DataTable("M_HtsB08x01RenketsuMeisai2010")
        With newTable.Columns
            ' JimushoID, NaibuID and MeisaiID lead the columns, in the same order used by the
            ' other detail tables built in this class.
            .Add("JimushoID", GetType(String))
            .Add("NaibuID", GetType(Integer))
            .Add("MeisaiID", GetType(Integer))
            '★連動計算設定の連結所得者情報
            .Add("RenketsuName", GetType(String))
            .Add("RenketsuAddress", GetType(String))
            .Add("RenketsuHaitoKeisanKikanFrom", GetType(DateTime))
            .Add("RenketsuHaitoKeisanKikanTo", GetType(DateTime))
            .Add("RenketsuHaitoGaku", GetType(Decimal))

            '共通項目
            .Add("RowVersion", GetType(Byte()))
            .Add("LastUpdateUserID", GetType(String))
            .Add("LastUpdateTime", GetType(DateTime))
        End With

        Return newTable
    End Function

    ''' <summary>
    ''' 対象（ターゲット対象）バージョン用テーブル構造に定義し直す
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="convertKbn">True=データ変換</param>
    ''' <param name="originalData">変換するデータセット</param>
    ''' <param name="connection">コネクション</param>
    ''' <param name="transaction">トランザクション</param>
    ''' <returns>定義し直されたデータセット</returns>
    ''' <remarks></remarks>
    Private Function MatchTablesFrom1To2(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, ByVal originalData As DataSet, _
                                         ByVal connection As SqlClient.SqlConnection, ByVal transaction As SqlClient.SqlTransaction) As DataSet
        ' Builds a fresh set of copies, so columns added here never touch the input set.
        Dim convertedData As New DataSet
        For Each orgTable As DataTable In originalData.Tables
            Dim convertTable As DataTable = Nothing
            convertTable = orgTable.Copy
            ' Only five 2010 tables gain columns; all other tables pass through as plain copies,
            ' and the new columns stay DBNull until ConvertTablesFrom1To2 fills some of them.
            Select Case convertTable.TableName
                Case "M_HtsBasicInfo2010"
                    convertTable = AddColumnBasicInfo(convertTable)
                Case "M_HtsBeppyoRelation2010"
                    convertTable = AddColumnBeppyoRelation(convertTable)
                Case "M_HtsB010Common2010"
                    convertTable = AddColumnB010Common(convertTable)
                Case "M_HtsB14x02x2010"
                    convertTable = AddColumnB14x02(convertTable)
                Case "M_HtsC06x05x02x03x2010"
                    convertTable = AddColumnC06x05x02x03(convertTable)
            End Select
            ' Each copy is added under its unchanged name, so duplicate names in the input cannot
            ' occur here.
            convertedData.Tables.Add(convertTable)
        Next

        '新テーブルの追加
        AddTablesFrom1To2(convertedData)

        Return convertedData
    End Function

    ''' <summary>
    ''' 変換関数Ｃ
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="convertKbn">True=データ変換</param>
    ''' <param name="originalData">変換するデータセット</param>
    ''' <param name="connection">コネクション</param>
    ''' <param name="transaction">トランザクション</param>
    ''' <returns>変換したデータセット</returns>
    ''' <remarks></remarks>
    Private Function ConvertFrom1To2(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, ByVal originalData As DataSet, _
                                     ByVal connection As SqlClient.SqlConnection, ByVal transaction As SqlClient.SqlTransaction) As DataSet
        ' A new DataSet receives the copies; ConvertTablesFrom1To2 fills it, and its result is
        ' what both Convert2 and MenuConvertController return.
        Dim convertedData As New DataSet

        ConvertTablesFrom1To2(userContext, convertKbn, convertedData, originalData, connection, transaction)

        Return convertedData
    End Function

    ''' <summary>
    ''' テーブルのデータを変換する
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="convertKbn">True=データ変換</param>
    ''' <param name="convertedData">変換後のデータセット</param>
    ''' <param name="originalData">変換元のデータセット</param>
    ''' <param name="connection">コネクション</param>
    ''' <param name="transaction">トランザクション</param>
    ''' <remarks></remarks>
    Private Sub ConvertTablesFrom1To2(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, _
                                       ByVal convertedData As DataSet, ByVal originalData As DataSet, _
                                       ByVal connection As SqlClient.SqlConnection, ByVal transaction As SqlClient.SqlTransaction)
        '全てのテーブルに対してループ
        For Each ImportTable As DataTable In originalData.Tables
            ' Each table is copied first, so the helpers below modify and return the copy, never
            ' the input table.
            Dim convertTable As DataTable = Nothing
            convertTable = ImportTable.Copy '変換する

            ' Four tables get data changes. Two of them, BasicInfo and BeppyoRelation, set values
            ' in columns that MatchTablesFrom1To2 adds, so reaching here without matching needs
            ' those columns already present.
            Select Case ImportTable.TableName
                Case "M_HtsBasicInfo2010"
                    convertTable = ConvertBasicInfoFrom1To2(convertTable)
                Case "M_HtsBeppyoRelation2010"
                    convertTable = ConvertBeppyoRelationFrom1To2(convertTable)
                Case "M_HtsBeppyoAutoTenki2010"
                    ' Appends four fixed rows on every call, so running this stage twice on the
                    ' same set adds the rows again.
                    convertTable = ConvertBeppyoAutoTenkiFrom1To2(userContext, convertTable)
                Case "M_HtsB14x04x2010"
                    ' Appends one row per call, including when Convert2 skips matching because
                    ' this table already exists.
                    convertTable = ConvertB14x04From1To2(userContext, convertTable)
            End Select
            ' The table keeps its name, so the output set has the same table names as the input
            ' set.
            convertedData.Tables.Add(convertTable)
        Next
    End Sub

    ''' <summary>
    ''' 新テーブルを追加する
    ''' </summary>
    ''' <param name="convertedData">テーブルマッチングしたデータセット</param>
    ''' <remarks></remarks>
    Private Sub AddTablesFrom1To2(ByVal convertedData As DataSet)
        '新テーブルを追加する
        convertedData.Tables.Add(AddTableB14x04)
    End Sub

#End Region

#Region "stand->renkei"

    ''' <summary>
    ''' 基本情報の変換
    ''' </summary>
    ''' <param name="convertTable">変換元のテーブル</param>
    ''' <returns>変換元のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertBasicInfoFrom1To2(ByVal convertTable As DataTable) As DataTable
        ' Every row gets SeisanHojinKbn "0" and UpdateVersion equal to ConvertedVersion, which
        ' makes RequireConvert return False for this data afterwards.
        For Each convertRow As DataRow In convertTable.Rows
            SetValue(convertRow, "SeisanHojinKbn", "0")
            SetValue(convertRow, "UpdateVersion", ConvertedVersion)
        Next
        Return convertTable
    End Function

    ''' <summary>
    ''' 別表関連の変換
    ''' </summary>
    ''' <param name="convertTable">変換元のテーブル</param>
    ''' <returns>変換元のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertBeppyoRelationFrom1To2(ByVal convertTable As DataTable) As DataTable
        ' Sets TreePageOrderKbn to "0" on every row, the column that AddColumnBeppyoRelation adds
        ' during matching.
        For Each convertRow As DataRow In convertTable.Rows
            SetValue(convertRow, "TreePageOrderKbn", "0")
        Next
        Return convertTable
    End Function

    ''' <summary>
    ''' 別表自動転記の変換
    ''' </summary>
    ''' <param name="convertTable">変換元のテーブル</param>
    ''' <returns>変換元のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertBeppyoAutoTenkiFrom1To2(ByVal userContext As UserContextData, ByVal convertTable As DataTable) As DataTable
        '1行目
        Dim newRow As DataRow = convertTable.NewRow
        ' The first of four appended rows, all keyed by the current user's JimushoID and NaibuID
        ' with MeisaiID 14 to 17. ShotokuCalcKagenKbn alternates "1", "0", "1", "0", and
        ' RiekiTsumitateShoriKbn is "1" for 14 and 15 and "2" for 16 and 17.
        SetValue(newRow, "JimushoID", userContext.JimushoID)
        SetValue(newRow, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(newRow, "MeisaiID", 14)
        SetValue(newRow, "KomokuName", "譲渡損益調整資産の損金算入額")
        SetValue(newRow, "TenkiKbn", True)
        SetValue(newRow, "ShotokuCalcName", "譲渡損益調整資産損金算入")
        SetValue(newRow, "ShotokuCalcKagenKbn", "1")
        SetValue(newRow, "ShotokuCalcShoriKbn", "0")
        ' ShotokuCalcKbn is a single full-width space, and the padded RiekiTsumitateName keeps its
        ' exact spacing; both are stored as literal values on all four rows.
        SetValue(newRow, "ShotokuCalcKbn", "　")
        SetValue(newRow, "RiekiTsumitateName", "                    譲渡損益調整資産    ")
        SetValue(newRow, "RiekiTsumitateShoriKbn", "1")
        ' NewRow only builds the row; it joins the table at Rows.Add, and columns not set above
        ' keep their default, which is DBNull unless the column defines another default.
        convertTable.Rows.Add(newRow)

        '2行目
        newRow = convertTable.NewRow
        SetValue(newRow, "JimushoID", userContext.JimushoID)
        SetValue(newRow, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(newRow, "MeisaiID", 15)
        SetValue(newRow, "KomokuName", "譲渡損益調整資産の益金算入額")
        SetValue(newRow, "TenkiKbn", True)
        SetValue(newRow, "ShotokuCalcName", "譲渡損益調整資産益金算入")
        SetValue(newRow, "ShotokuCalcKagenKbn", "0")
        SetValue(newRow, "ShotokuCalcShoriKbn", "0")
        SetValue(newRow, "ShotokuCalcKbn", "　")
        SetValue(newRow, "RiekiTsumitateName", "                    譲渡損益調整資産    ")
        SetValue(newRow, "RiekiTsumitateShoriKbn", "1")
        convertTable.Rows.Add(newRow)


        '3行目
        newRow = convertTable.NewRow
        ' Rows 16 and 17 repeat the pattern of 14 and 15 with different names and
        ' RiekiTsumitateShoriKbn "2".
        SetValue(newRow, "JimushoID", userContext.JimushoID)
        SetValue(newRow, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(newRow, "MeisaiID", 16)
        SetValue(newRow, "KomokuName", "譲渡損益調整資産認容額")
        SetValue(newRow, "TenkiKbn", True)
        SetValue(newRow, "ShotokuCalcName", "譲渡損益調整資産認容")
        SetValue(newRow, "ShotokuCalcKagenKbn", "1")
        SetValue(newRow, "ShotokuCalcShoriKbn", "0")
        SetValue(newRow, "ShotokuCalcKbn", "　")
        SetValue(newRow, "RiekiTsumitateName", "                    譲渡損益調整資産    ")
        SetValue(newRow, "RiekiTsumitateShoriKbn", "2")
        convertTable.Rows.Add(newRow)


        '4行目
        newRow = convertTable.NewRow
        SetValue(newRow, "JimushoID", userContext.JimushoID)
        SetValue(newRow, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(newRow, "MeisaiID", 17)
        SetValue(newRow, "KomokuName", "譲渡損益調整資産否認額")
        SetValue(newRow, "TenkiKbn", True)
        SetValue(newRow, "ShotokuCalcName", "譲渡損益調整資産否認")
        SetValue(newRow, "ShotokuCalcKagenKbn", "0")
        SetValue(newRow, "ShotokuCalcShoriKbn", "0")
        SetValue(newRow, "ShotokuCalcKbn", "　")
        SetValue(newRow, "RiekiTsumitateName", "                    譲渡損益調整資産    ")
        SetValue(newRow, "RiekiTsumitateShoriKbn", "2")
        convertTable.Rows.Add(newRow)

        Return convertTable
    End Function

    ''' <summary>
    ''' B14x04の変換
    ''' </summary>
    ''' <param name="convertTable">変換元のテーブル</param>
    ''' <returns>変換元のテーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertB14x04From1To2(ByVal userContext As UserContextData, ByVal convertTable As DataTable) As DataTable
        ' The appended row sets only the two key columns; every amount column keeps its default,
        ' which is DBNull unless the column defines another one.
        Dim newRow As DataRow = convertTable.NewRow

        SetValue(newRow, "JimushoID", userContext.JimushoID)
        SetValue(newRow, "NaibuID", userContext.Komonsaki.NaibuID)
        convertTable.Rows.Add(newRow)
        Return convertTable
    End Function

    ''' <summary>
    ''' 基本情報の属性追加
    ''' </summary>
    ''' <param name="convertTable">変換元のテーブル</param>
    ''' <returns>列を追加したテーブル</returns>
    ''' <remarks></remarks>
    Private Function AddColumnBasicInfo(ByVal convertTable As DataTable) As DataTable
        ' Adds the column that ConvertBasicInfoFrom1To2 later fills with "0"; Columns.Add throws
        ' DuplicateNameException if the table already has it.
        convertTable.Columns.Add("SeisanHojinKbn", GetType(String))   '列を追加
        Return convertTable
    End Function

    ''' <summary>
    ''' 別表関連の属性追加
    ''' </summary>
    ''' <param name="convertTable">変換元のテーブル</param>
    ''' <returns>列を追加したテーブル</returns>
    ''' <remarks></remarks>
    Private Function AddColumnBeppyoRelation(ByVal convertTable As DataTable) As DataTable
        ' Adds the column that ConvertBeppyoRelationFrom1To2 later sets to "0" on every row.
        convertTable.Columns.Add("TreePageOrderKbn", GetType(String))   '列を追加
        Return convertTable
    End Function

    ''' <summary>
    ''' B010共通項目の属性追加
    ''' </summary>
    ''' <param name="convertTable">変換元のテーブル</param>
    ''' <returns>列を追加したテーブル</returns>
    ''' <remarks></remarks>
    Private Function AddColumnB010Common(ByVal convertTable As DataTable) As DataTable
        ' Both columns are added but no step in this class fills them, so they stay DBNull.
        convertTable.Columns.Add("KaisaniDate", GetType(Date))   '列を追加
        convertTable.Columns.Add("KaisanShihonkin", GetType(Decimal))   '列を追加
        Return convertTable
    End Function

    ''' <summary>
    ''' B14x02項目の属性追加
    ''' </summary>
    ''' <param name="convertTable">変換元のテーブル</param>
    ''' <returns>列を追加したテーブル</returns>
    ''' <remarks></remarks>
    Private Function AddColumnB14x02(ByVal convertTable As DataTable) As DataTable
        ' Added without a value; no step in this class writes KoekiSelectKbn.
        convertTable.Columns.Add("KoekiSelectKbn", GetType(String))   '列を追加
        Return convertTable
    End Function

    ''' <summary>
    ''' C06x05x02x03項目の属性追加
    ''' </summary>
    ''' <param name="convertTable">変換元のテーブル</param>
    ''' <returns>列を追加したテーブル</returns>
    ''' <remarks></remarks>
    Private Function AddColumnC06x05x02x03(ByVal convertTable As DataTable) As DataTable
        ' Added without a value; no step in this class writes TokureiHoKasan.
        convertTable.Columns.Add("TokureiHoKasan", GetType(Decimal))   '列を追加
        Return convertTable
    End Function

    ''' <summary>
    ''' B14x04テーブル属性定義生成
    ''' </summary>
    ''' <returns>生成されたDATATABLE</returns>
    ''' <remarks></remarks>
    Private Function AddTableB14x04() As DataTable
        ' Created with no rows; ConvertB14x04From1To2 later appends the single row keyed by
        ' JimushoID and NaibuID.
        Dim newTable As New DataTable("M_HtsB14x04x2010")
        'テーブルヘッダー列定義
        With newTable.Columns
            .Add("JimushoID", GetType(String))
            .Add("NaibuID", GetType(Integer))

            '項目定義
            .Add("TokiSonkinSannyuGaku", GetType(Decimal))
            .Add("TokiEkikinSannyuGaku", GetType(Decimal))
            .Add("RiekiChoseiKishuEkikinFusannyuGaku", GetType(Decimal))
            .Add("RiekiChoseiTokiEkikinSannyuGaku", GetType(Decimal))
            .Add("RiekiChoseiYokukiEkikinSannyuGaku", GetType(Decimal))
            .Add("SonshitsuChoseiKishuSonkinFusannyuGaku", GetType(Decimal))
            .Add("SonshitsuChoseiTokiSonkinSannyuGaku", GetType(Decimal))
            .Add("SonshitsuChoseiYokukiSonkinSannyuGaku", GetType(Decimal))

            '共通項目
            .Add("RowVersion", GetType(Byte()))
            .Add("LastUpdateUserID", GetType(String))
            .Add("LastUpdateTime", GetType(DateTime))
        End With

        Return newTable

    End Function

#End Region
#End Region

    ''' <summary>
    ''' 2010用テーブルに存在するテーブルにフラグを記録する
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="convertKbn">True=データ変換</param>
    ''' <param name="convertedData">変換したデータセット</param>
    ''' <param name="connection">コネクション</param>
    ''' <param name="transaction">トランザクション</param>
    ''' <remarks></remarks>
    Private Sub UpdateConvertFlg(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, _
                                 ByVal convertedData As DataSet, ByVal connection As SqlClient.SqlConnection, ByVal transaction As SqlClient.SqlTransaction)
        ' Indexes M_HtsBasicInfo2010 by name, so a set without that table gives Nothing and the
        ' For Each throws NullReferenceException; an empty table simply leaves nothing flagged.
        For Each convertRow As DataRow In convertedData.Tables("M_HtsBasicInfo2010").Rows
            SetValue(convertRow, "ConvertFlg", True)
        Next
    End Sub

End Class

' Converts a data set of HTS tax-form tables from the 2006 layout to the 2007 layout.
' ConvertTables walks every table in the 2006 data set and picks a converter by table name. Each
' converter copies the table, adds or drops columns, and then moves, merges or resets values row
' by row. Tables with no converter are copied unchanged. Each result gets its 2007 name and is put
' into the shared convertedData, to which AddTables adds two new tables built from the user
' context and from which RemoveTables drops eight tables. All converters rely on a copied table
' keeping the row order of its source, so row i of the copy matches row i of the original.
Imports System.Data.SqlClient

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute

''' <summary>
''' The class carries its own version tag, which is separate from the 2006 and 2007 data versions
''' returned by the properties below.
''' </summary>
<ClassVersion("1.1.5")> _
Friend Class HtsConvert2007Logic
    Inherits HtsConvertBase
#Region " Constants "

#End Region  ' Constants

#Region " Properties "

    ''' <summary>
    ''' This is the layout version that the input tables are in. Their names end in 2006, and
    ''' ConvertTables switches on exactly those names.
    ''' </summary>
    Friend Overrides ReadOnly Property CurrentVersion() As Integer
        Get
            Return 2006
        End Get
    End Property

    ''' <summary>
    ''' This is the layout version the class produces. Tables added to convertedData carry the 2007
    ''' suffix, either through ReplaceVersion, through the explicit renames in ConvertTables, or
    ''' through the names given to the tables built in AddTables.
    ''' </summary>
    Friend Overrides ReadOnly Property NextVersion() As Integer
        Get
            Return 2007
        End Get
    End Property

#End Region  ' Properties

#Region " Variables "

#End Region  ' Variables

#Region "Convert methods"

    ''' <summary>
    ''' Processes each table of originalData once and adds exactly one result table per input table
    ''' to convertedData. The 2006 detail table M_HtsB16x01Meisai2006 is passed as a second input to
    ''' three converters, so it must be in originalData whenever M_HtsBasicInfo2006,
    ''' M_HtsBeppyoRelation2006 or M_HtsB16x01x2006 is present. The converters only read that detail
    ''' table and never change it, so the order in which tables are enumerated does not affect their
    ''' results.
    ''' </summary>
    Protected Overrides Sub ConvertTables(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, ByVal convertedData As DataSet, ByVal originalData As DataSet, ByVal connection As SqlConnection, ByVal transaction As SqlTransaction)

        For Each originalTable As DataTable In originalData.Tables
            ' Every branch below assigns this variable, so it is never Nothing when the name is
            ' set and the table is added.
            Dim convertedTable As DataTable = Nothing

            ' The match is on the exact 2006 table name and is case-sensitive under the default
            ' Option Compare Binary. A table whose name differs in any way falls to Case Else and
            ' is copied unchanged.
            Select Case originalTable.TableName
                Case "M_HtsNoufuListMeisai2006"
                    convertedTable = ConvertHtsNoufuListMeisai(originalTable)
                Case "M_HtsBasicInfo2006"
                    ' The lease check inside ConvertHtsBasicInfo reads the unfiltered 2006 detail
                    ' rows. ConvertHtsB16x01Meisai filters rows only on its own copy, so this
                    ' input still holds every row, including those with a lease period.
                    convertedTable = ConvertHtsBasicInfo(originalTable, originalData.Tables("M_HtsB16x01Meisai2006"))
                Case "M_HtsBeppyoRelation2006"
                    convertedTable = ConvertHtsBeppyoRelation(originalTable, originalData.Tables("M_HtsB16x01Meisai2006"))
                Case "M_HtsChihoBasicInfo2006"
                    convertedTable = ConvertHtsChihoBasicInfo(originalTable)
                Case "M_HtsC06x05x2006"
                    convertedTable = ConvertHtsC06x05(originalTable)
                Case "M_HtsC06x05x02x03x2006"
                    convertedTable = ConvertHtsC06x05x02x03(originalTable)
                Case "M_HtsB010Common2006"
                    convertedTable = ConvertHtsB010Common(originalTable)
                Case "M_HtsB02x2006"
                    convertedTable = ConvertHtsB02(originalTable)
                Case "M_HtsB03x01x2006"
                    convertedTable = ConvertHtsB03x01(originalTable)
                Case "M_HtsFuhyoDozoku2006"
                    convertedTable = ConvertHtsFuhyoDozoku(originalTable)
                Case "M_HtsB06x09Meisai2006"
                    convertedTable = ConvertHtsB06x09Meisai(originalTable)
                Case "M_HtsB12x13x2006"
                    ' The 2006 table M_HtsB12x13x2006 is converted by ConvertHtsB12x12. The second
                    ' Select below then renames the result to M_HtsB12x12x2007, so the 2007 form
                    ' number differs from the 2006 one.
                    convertedTable = ConvertHtsB12x12(originalTable)
                Case "M_HtsB12x13Meisai2006"
                    convertedTable = ConvertHtsB12x13Meisai(originalTable)
                Case "M_HtsB14x01x2006"
                    convertedTable = ConvertHtsB14x01(originalTable)
                Case "M_HtsB16x01x2006"
                    ' The detail table is passed in here, but the header conversion fills its new
                    ' columns only from its own row's totals.
                    convertedTable = ConvertHtsB16x01(originalTable, originalData.Tables("M_HtsB16x01Meisai2006"))
                Case "M_HtsB16x01Meisai2006"
                    convertedTable = ConvertHtsB16x01Meisai(originalTable)
                Case "M_HtsB16x02x2006"
                    convertedTable = ConvertHtsB16x02(originalTable)
                Case "M_HtsB16x02Meisai2006"
                    convertedTable = ConvertHtsB16x02Meisai(originalTable)

                Case Else
                    ' A DataTable can belong to only one DataSet. Adding originalTable itself to
                    ' convertedData would throw because it still belongs to originalData, so even
                    ' unchanged tables are copied.
                    convertedTable = originalTable.Copy()
            End Select

            ' ReplaceVersion gives the default 2007 name. The Select that follows runs afterwards
            ' on purpose, so that its fixed names overwrite the default for tables whose form
            ' number changes between the two years.
            convertedTable.TableName = ReplaceVersion(originalTable.TableName)
            ' The B16 forms shift up by one number: 05 becomes 06, 06 becomes 07, and 07 becomes
            ' 08. The 2006 table M_HtsB16x06x2006 must therefore not keep a 2007 name that ends in
            ' 16x06, because the converted 16x05 table now takes a name ending in 16x06. Within
            ' one DataSet, two tables with the same name and namespace make Tables.Add throw.
            Select Case originalTable.TableName
                Case "M_HtsB12x13x2006"
                    convertedTable.TableName = "M_HtsB12x12x2007"
                Case "M_HtsB12x13Meisai2006"
                    convertedTable.TableName = "M_HtsB12x12Meisai2007"
                Case "M_HtsB16x05x2006"
                    convertedTable.TableName = "M_HtsB16x06x2007"
                Case "M_HtsB16x05KintoMeisai2006"
                    convertedTable.TableName = "M_HtsB16x06KintoMeisai2007"
                Case "M_HtsB16x05IchijiMeisai2006"
                    convertedTable.TableName = "M_HtsB16x06IchijiMeisai2007"
                Case "M_HtsB16x06x2006"
                    convertedTable.TableName = "M_HtsB16x07x2007"
                Case "M_HtsB16x06xMeisai2006"
                    convertedTable.TableName = "M_HtsB16x07xMeisai2007"
                Case "M_HtsB16x07x2006"
                    convertedTable.TableName = "M_HtsB16x08x2007"
            End Select

            ' The table is added only after its final name is set. Adding it earlier and renaming
            ' it afterwards would mean the duplicate-name check runs against the temporary
            ' ReplaceVersion name instead of the final one.
            convertedData.Tables.Add(convertedTable)
        Next
    End Sub

    ''' <summary>
    ''' Adds the two tables the 2006 layout has no source for: a header table with one row and a
    ''' detail table with twenty rows. Both are named with the 2007 suffix, so convertedData must
    ''' not already hold tables with those names.
    ''' </summary>
    Protected Overrides Sub AddTables(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, ByVal convertedData As DataSet, ByVal connection As SqlConnection, ByVal transaction As SqlTransaction)
        ' The user context supplies the office and client identifiers that key the new rows.
        ' userContext.Komonsaki is dereferenced inside the helper, so it must not be Nothing.
        convertedData.Tables.Add(AddHtsFuhyoTokushu(userContext))
        convertedData.Tables.Add(AddHtsFuhyoTokushuMeisai(userContext))
    End Sub

    ''' <summary>
    ''' DataTableCollection.Remove(String) throws when the name is not in the collection. Every one
    ''' of these eight 2007 tables must therefore already be in convertedData when this runs, which
    ''' means the 2006 data set has to supply a source for each of them.
    ''' </summary>
    Protected Overrides Sub RemoveTables(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, ByVal convertedData As DataSet, ByVal connection As SqlConnection, ByVal transaction As SqlTransaction)
        ' The names end in 2007, so these are tables already placed in convertedData, either by
        ' ReplaceVersion or by an explicit rename. They are not the 2006 originals in
        ' originalData.
        convertedData.Tables.Remove("M_HtsC06x05x02x031x2007")
        convertedData.Tables.Remove("M_HtsB021x2007")
        convertedData.Tables.Remove("M_HtsB021Meisai2007")
        convertedData.Tables.Remove("M_HtsB06x061x2007")
        convertedData.Tables.Remove("M_HtsB06x061xMeisai2007")
        convertedData.Tables.Remove("M_HtsB06x071x2007")
        convertedData.Tables.Remove("M_HtsB06x071xMeisai2007")
        convertedData.Tables.Remove("M_HtsB06x081x2007")
    End Sub

    ''' <summary>
    ''' 法人CD(012)納付額一覧表の転換 
    ''' </summary>
    ''' <param name="originalTable">転換前テーブル</param>
    ''' <returns>転換後テーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsNoufuListMeisai(ByVal originalTable As DataTable) As DataTable
        ' Clears two amount columns by MeisaiID. The copy keeps the same columns and row order, so
        ' convertedTable.Rows(index) and originalTable.Rows(index) are the same record, and the
        ' MeisaiID test can read the untouched original.
        Dim convertedTable As DataTable = originalTable.Copy()

        'データを上書きする
        For index As Integer = 0 To convertedTable.Rows.Count - 1
            Dim convertedRow As DataRow = convertedTable.Rows(index)
            Dim originalRow As DataRow = originalTable.Rows(index)

            'その他合計納付額の削除
            If (NullReplace.NInt(originalRow("MeisaiID")) <> 12) _
                AndAlso (NullReplace.NInt(originalRow("MeisaiID")) <> 13) _
                AndAlso (NullReplace.NInt(originalRow("MeisaiID")) <> 15) _
            Then
                ' ShinkokuNofuDown is kept only on rows whose MeisaiID is 12, 13 or 15 and is
                ' cleared on all others. For example, a row with MeisaiID 3 loses it, while rows
                ' with MeisaiID 12 or 13 keep it.
                SetValue(convertedRow, "ShinkokuNofuDown", DBNull.Value)
            End If

            '見込納付の削除
            If (NullReplace.NInt(originalRow("MeisaiID")) <> 15) Then
                ' MikomiNofu survives only on MeisaiID 15. Together with the test above, MeisaiID
                ' 15 keeps both values, MeisaiID 12 or 13 keeps only ShinkokuNofuDown, and every
                ' other row loses both.
                SetValue(convertedRow, "MikomiNofu", DBNull.Value)
            End If
        Next

        Return convertedTable
    End Function

    ''' <summary>
    ''' 法人CD(021)基本情報の転換 
    ''' </summary>
    ''' <param name="originalTable">転換前テーブル</param>
    ''' <returns>転換後テーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsBasicInfo(ByVal originalTable As DataTable, ByVal originalB16x01Meisai As DataTable) As DataTable
        '項目追加定義
        Dim addedColumns As New AddedColumnCollection()
        ' The two new columns are added to the copy before the row loop, so the SetValue calls
        ' below find them. The values given here are the defaults handed to AddColumns.
        With addedColumns
            .Add("LeaseUmuKbn", DBNull.Value)               'リース有無区分
            .Add("UpdateVersion", "DBNull.Value")           'UpdateVersion
        End With

        '項目追加して、転換前と後のデータをコピー
        Dim convertedTable As DataTable = originalTable.Copy()
        ' After this call the copy has every 2006 column plus LeaseUmuKbn and UpdateVersion. Rows
        ' are unchanged, so indexes still line up with originalTable.
        AddColumns(convertedTable, addedColumns)

        '項目毎に転換するデータを設定する

        For index As Integer = 0 To convertedTable.Rows.Count - 1
            ' Each basic-info row gets the same LeaseUmuKbn, because the lease test below depends
            ' only on the detail table and not on the current row.
            Dim convertedRow As DataRow = convertedTable.Rows(index)
            Dim originalRow As DataRow = originalTable.Rows(index)

            ' B16BikoKbn is forced on and ShogakuShisanTotal is cleared on every row. Both columns
            ' come from the 2006 schema, since neither appears in addedColumns.
            SetValue(convertedRow, "B16BikoKbn", True)              '本表の別表１６付表表示区分
            SetValue(convertedRow, "ShogakuShisanTotal", DBNull.Value)

            ' The scan stops at the first detail row with a nonzero LeasePeriodTsuki. For example,
            ' with lease periods 0, 0 and 24 months it stops on the third row and sets the flag.
            ' An empty detail table leaves the flag False.
            Dim blnLeasePeriodTsuki As Boolean = False
            For Each row2 As DataRow In originalB16x01Meisai.Rows
                If NullReplace.NDec(row2("LeasePeriodTsuki")) <> 0 Then
                    blnLeasePeriodTsuki = True
                    Exit For
                End If
            Next

            ' LeaseUmuKbn is stored as the character '1' or '0', not as a Boolean. Code that later
            ' reads the 2007 column has to compare it against these characters.
            If blnLeasePeriodTsuki Then
                SetValue(convertedRow, "LeaseUmuKbn", "1"c)      'リース有無区分
            Else
                SetValue(convertedRow, "LeaseUmuKbn", "0"c)      'リース有無区分
            End If

            ' Each existing row ends up with UpdateVersion set to DBNull here, regardless of the
            ' default passed when the column was defined.
            SetValue(convertedRow, "UpdateVersion", DBNull.Value)
        Next

        ' The result still contains every 2006 column, since nothing is removed. Only the values
        ' and the two added columns differ from the input.
        Return convertedTable
    End Function

    ''' <summary>
    ''' 法人CD(022)本表別表関連の転換 
    ''' </summary>
    ''' <param name="originalTable">転換前テーブル</param>
    ''' <returns>転換後テーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsBeppyoRelation(ByVal originalTable As DataTable, ByVal originalB16x01Meisai As DataTable) As DataTable
        'データをコピーする
        Dim convertedTable As DataTable = originalTable.Copy()

        ' No columns change here. Only ShotokuCalcGskKbn may be overwritten, and only when a lease
        ' row exists.
        For index As Integer = 0 To convertedTable.Rows.Count - 1
            Dim convertedRow As DataRow = convertedTable.Rows(index)
            Dim originalRow As DataRow = originalTable.Rows(index)

            ' This is the same lease test as in ConvertHtsBasicInfo, run against the same
            ' unfiltered detail table. For a given input, the two converters therefore always
            ' agree on whether a lease exists.
            Dim blnLeasePeriodTsuki As Boolean = False
            For Each row2 As DataRow In originalB16x01Meisai.Rows
                If (NullReplace.NDec(row2("LeasePeriodTsuki")) <> 0) Then
                    blnLeasePeriodTsuki = True
                    Exit For
                End If
            Next

            ' When there is no lease row, ShotokuCalcGskKbn keeps the value copied from 2006. It
            ' is never set to True here; the only change this method makes is to False.
            If (blnLeasePeriodTsuki = True) Then
                SetValue(convertedRow, "ShotokuCalcGskKbn", False)          '所得計算用減価償却（非適用金融リース）
            End If
        Next

        Return convertedTable
    End Function

    ''' <summary>
    ''' 法人CD(023)地方税基本情報の転換 
    ''' </summary>
    ''' <param name="originalTable">転換前テーブル</param>
    ''' <returns>転換後テーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsChihoBasicInfo(ByVal originalTable As DataTable) As DataTable
        '項目追加定義

        Dim addedColumns As New AddedColumnCollection()

        '区分項目を追加
        With addedColumns
            ' The three flags are defined with False as their default and are then explicitly set
            ' to False on every existing row in the loop below.
            .Add("ShotokuGakuKbn", False)
            .Add("JutoKiboAri", False)
            .Add("JutoKiboNashi", False)
        End With

        '項目追加して、転換前と後のデータをコピー
        Dim convertedTable As DataTable = originalTable.Copy()
        ' Rows already present in the copy receive their values from the SetValue loop, so the
        ' result does not depend on how AddColumns treats the default for existing rows.
        AddColumns(convertedTable, addedColumns)

        '追加した区分項目にFalseを設定する
        For index As Integer = 0 To convertedTable.Rows.Count - 1
            Dim convertedRow As DataRow = convertedTable.Rows(index)

            ' Each row gets all three flags cleared, so a converted client starts with none of
            ' these calculation options selected.
            SetValue(convertedRow, "ShotokuGakuKbn", False)             '所得控除受入額の計算上必要な金額
            SetValue(convertedRow, "JutoKiboAri", False)                '従事員規模・計算あり
            SetValue(convertedRow, "JutoKiboNashi", False)              '従事員規模・計算なし
        Next

        Return convertedTable
    End Function

    ''' <summary>
    ''' 法人CD(05x)控除税額集計表の転換 
    ''' </summary>
    ''' <param name="originalTable">転換前テーブル</param>
    ''' <returns>転換後テーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06x05(ByVal originalTable As DataTable) As DataTable
        '項目追加定義
        Dim addedColumns As New AddedColumnCollection()

        '区分項目を追加
        With addedColumns
            ' Adds two Boolean flags to the deduction summary. The loop below then sets both to
            ' False on every existing row.
            .Add("ShotokuGakuKbn", False)
            .Add("ForeignKizokuShotokuKbn", False)
        End With

        '項目追加して、転換前と後のデータをコピー
        Dim convertedTable As DataTable = originalTable.Copy()
        AddColumns(convertedTable, addedColumns)

        '所得計算用の設定
        For index As Integer = 0 To convertedTable.Rows.Count - 1
            Dim convertedRow As DataRow = convertedTable.Rows(index)

            ' Both new flags start unset on every row. Nothing from 2006 feeds them, so no
            ' original row is read in this method.
            SetValue(convertedRow, "ShotokuGakuKbn", False)             '所得控除受入額の計算上必要な金額
            SetValue(convertedRow, "ForeignKizokuShotokuKbn", False)    '寄附金（外国の為替差損を含む当該事業年度の所得）
        Next

        Return convertedTable
    End Function

    ''' <summary>
    ''' 法人CD(05x,02x,03x)各種税額控除の計算の転換 
    ''' </summary>
    ''' <param name="originalTable">転換前テーブル</param>
    ''' <returns>転換後テーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06x05x02x03(ByVal originalTable As DataTable) As DataTable
        'データをコピーする
        Dim convertedTable As DataTable = originalTable.Copy()

        'データを上書きする
        For index As Integer = 0 To convertedTable.Rows.Count - 1
            ' The table keeps its 2006 columns. Each row has its six special-credit calculation
            ' fields cleared, so every value from the 2006 calculation is dropped and none is
            ' carried into 2007.
            Dim convertedRow As DataRow = convertedTable.Rows(index)

            'A01x1 特例税額控除額の計算
            'A01x2 特例税額控除額の計算
            SetValue(convertedRow, "TokureiAmbunShihonkin", DBNull.Value)           '計算上必要な金額_分子の税抜資本金等の額
            SetValue(convertedRow, "TokureiKojoRateBunshi", DBNull.Value)           '計算上必要な金額_控除割合の分子の数字
            SetValue(convertedRow, "TokureiKojoRateBunbo", DBNull.Value)            '計算上必要な金額_控除割合の分母の数字
            SetValue(convertedRow, "TokureiChoboGaku", DBNull.Value)                '特例税額控除額の計算＿帳簿価額
            SetValue(convertedRow, "TokureiShisanGaku", DBNull.Value)               '特例税額控除額の計算＿資産等
            SetValue(convertedRow, "TokureiKojoGaku", DBNull.Value)                 '特例税額控除額
        Next

        Return convertedTable
    End Function

    ''' <summary>
    ''' 法人CD(0b02)住所の転換 
    ''' </summary>
    ''' <param name="originalTable">転換前テーブル</param>
    ''' <returns>転換後テーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB010Common(ByVal originalTable As DataTable) As DataTable
        '項目追加定義
        Dim addedColumns As New AddedColumnCollection()
        ' Each single address column is replaced by two line columns. The copy gains the new
        ' columns and loses the old ones before the loop, so the old text has to be read from
        ' originalTable.
        With addedColumns
            .Add("NozeichiAddress1", DBNull.Value)          '納税地_住所１
            .Add("NozeichiAddress2", DBNull.Value)          '納税地_住所２
            .Add("NofushoAddress1", DBNull.Value)           '納付場所_住所１
            .Add("NofushoAddress2", DBNull.Value)           '納付場所_住所２
        End With

        '項目削除定義
        Dim removedColumns As New RemovedColumnCollection()
        ' These columns are removed from convertedTable only. originalTable still holds them, and
        ' the loop below reads from there.
        With removedColumns
            .Add("NozeichiAddress")                         '納税地_住所
            .Add("NofushoAddress")                          '納付場所_住所
        End With

        '項目追加・削除したデータをコピーする
        Dim convertedTable As DataTable = originalTable.Copy()
        ' New columns are added before the old ones are removed. Because the names differ, the
        ' order does not matter for collisions, but both steps must finish before the loop writes
        ' into the row.
        AddColumns(convertedTable, addedColumns)
        ' Once this runs, convertedRow no longer has NozeichiAddress or NofushoAddress. Any code
        ' that reads them has to use originalRow.
        RemoveColumns(convertedTable, removedColumns)

        '転記
        For index As Integer = 0 To convertedTable.Rows.Count - 1
            Dim convertedRow As DataRow = convertedTable.Rows(index)
            Dim originalRow As DataRow = originalTable.Rows(index)
            ' newLine holds the index of the first Environment.NewLine in the address, or -1 when
            ' there is none. It is reused for the payment-place address further down.
            Dim newLine As Integer

            newLine = NullReplace.NStr(originalRow("NozeichiAddress")).IndexOf(Environment.NewLine)
            ' IndexOf returns -1 when the text has no break, and also when the text is empty. Both
            ' cases go to the StringDivide branch.
            If (-1 < newLine) Then
                '改行有り
                SetValue(convertedRow, "NozeichiAddress1", NullReplace.NStr(originalRow("NozeichiAddress")).Substring(0, newLine))
                If (NullReplace.NStr(originalRow("NozeichiAddress")).Substring(newLine).Equals(Environment.NewLine)) Then
                    '改行コードで終わっている
                    SetValue(convertedRow, "NozeichiAddress2", DBNull.Value)
                Else
                    '改行コードの後がある
                    SetValue(convertedRow, "NozeichiAddress2", NullReplace.NStr(originalRow("NozeichiAddress")).Substring(newLine + Environment.NewLine.Length))
                End If
            Else
                '改行無し→２行に分割
                Dim addresses() As String = Strings.StringDivide( _
                                                        NullReplace.NStr(originalRow("NozeichiAddress")), _
                                                        2, 40)
                ' The result of StringDivide is indexed at 0 and 1, so it must return an array
                ' with at least two elements for this call.
                SetValue(convertedRow, "NozeichiAddress1", addresses(0))
                ' A Nothing second element means there is no second line. It is stored as DBNull
                ' so that the column is null, not an empty string.
                If (addresses(1) Is Nothing) Then
                    SetValue(convertedRow, "NozeichiAddress2", DBNull.Value)
                Else
                    SetValue(convertedRow, "NozeichiAddress2", addresses(1))
                End If
            End If

            ' The payment-place address is split by exactly the same rules as the tax-address
            ' block above: first break, trailing-break check, then StringDivide with the same
            ' arguments.
            newLine = NullReplace.NStr(originalRow("NofushoAddress")).IndexOf(Environment.NewLine)
            If (-1 < newLine) Then
                '改行有り
                SetValue(convertedRow, "NofushoAddress1", NullReplace.NStr(originalRow("NofushoAddress")).Substring(0, newLine))
                If (NullReplace.NStr(originalRow("NofushoAddress")).Substring(newLine).Equals(Environment.NewLine)) Then
                    '改行コードで終わっている
                    SetValue(convertedRow, "NofushoAddress2", DBNull.Value)
                Else
                    '改行コードの後がある
                    SetValue(convertedRow, "NofushoAddress2", NullReplace.NStr(originalRow("NofushoAddress")).Substring(newLine + Environment.NewLine.Length))
                End If
            Else
                '改行無し→２行に分割
                Dim addresses() As String = Strings.StringDivide( _
                                                        NullReplace.NStr(originalRow("NofushoAddress")), _
                                                        2, 40)
                SetValue(convertedRow, "NofushoAddress1", addresses(0))
                If (addresses(1) Is Nothing) Then
                    SetValue(convertedRow, "NofushoAddress2", DBNull.Value)
                Else
                    SetValue(convertedRow, "NofushoAddress2", addresses(1))
                End If
            End If
        Next

        Return convertedTable
    End Function

    ''' <summary>
    ''' 法人CD(02)損益金の処理額の転換 
    ''' </summary>
    ''' <param name="originalTable">転換前テーブル</param>
    ''' <returns>転換後テーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB02(ByVal originalTable As DataTable) As DataTable
        ' Drops three voting-rights unit columns and changes nothing else. No values are carried
        ' into other columns.
        Dim convertedTable As DataTable

        '項目削除定義
        Dim removedColumns As New RemovedColumnCollection()
        With removedColumns
            .Add("KimatsuGiketukenSuTani")
            .Add("KabunushiGiketsukenSuTani")
            .Add("SonotaKabunushiGiketsukenSuTani")
        End With

        '項目削除したデータをコピーする
        convertedTable = originalTable.Copy()
        ' Rows and all other columns pass through unchanged, so row order and keys stay as they
        ' were in 2006.
        RemoveColumns(convertedTable, removedColumns)

        Return convertedTable
    End Function

    ''' <summary>
    ''' 法人CD(03x01)所得金額の計算の転換 
    ''' </summary>
    ''' <param name="originalTable">転換前テーブル</param>
    ''' <returns>転換後テーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB03x01(ByVal originalTable As DataTable) As DataTable
        '項目追加削除定義
        Dim addedColumns As New AddedColumnCollection()
        ' The display-control flags shift down one slot: flag 3 is dropped, and flags 1 and 2 take
        ' the old values of 2 and 3.
        Dim removedColumns As New RemovedColumnCollection()
        With addedColumns
            .Add("TokiRyuhoShotokuKinUchi", DBNull.Value)               '翌期に留保した所得の金額
        End With
        With removedColumns
            .Add("ShoriKbn")                                            '処理区分
            .Add("ShotokuKijunGakuGakuPrintDelLineKbn3")                '区分（非表示制御） 欄外
            .Add("ZenkiJikoShihonRate")                                 '当期の自己資本比率
        End With

        '項目追加・削除したデータをコピーする
        Dim convertedTable As DataTable = originalTable.Copy()
        ' The new amount column is added and three columns are dropped before the loop. The values
        ' for the shifted flags must therefore come from originalRow, which still has Kbn3.
        AddColumns(convertedTable, addedColumns)
        RemoveColumns(convertedTable, removedColumns)

        '転記
        For index As Integer = 0 To convertedTable.Rows.Count - 1
            Dim convertedRow As DataRow = convertedTable.Rows(index)
            Dim originalRow As DataRow = originalTable.Rows(index)
            SetValue(convertedRow, "TokiRyuhoShotokuKinUchi", DBNull.Value) '翌期に留保した所得の金額
            SetValue(convertedRow, "ShotokuKijunGakuGakuPrintDelLineKbn1", originalRow("ShotokuKijunGakuGakuPrintDelLineKbn2"))
            ' ShotokuKijunGakuGakuPrintDelLineKbn3 has already been removed from the copy, so only
            ' originalRow can supply it.
            SetValue(convertedRow, "ShotokuKijunGakuGakuPrintDelLineKbn2", originalRow("ShotokuKijunGakuGakuPrintDelLineKbn3"))
        Next

        Return convertedTable
    End Function

    ''' <summary>
    ''' 法人CD(0y0)付表（特集）--付表・同族等の判定に関する明細書 の転換 
    ''' </summary>
    ''' <param name="originalTable">転換前テーブル</param>
    ''' <returns>転換後テーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsFuhyoDozoku(ByVal originalTable As DataTable) As DataTable
        '項目追加定義
        Dim addedColumns As New AddedColumnCollection()
        ' The 2007 table has an entirely new set of columns. Only the identifiers and
        ' update-tracking values are restored from 2006, and every entry field starts empty.
        With addedColumns
            .Add("JimushoID", DBNull.Value)                     '事務所ID
            .Add("NaibuID", DBNull.Value)                       '内部ID

            .Add("TekiyoKbnKyu", DBNull.Value)                  '記載 適用区分（旧）
            .Add("TekiyoKbnSelect", False)                      '記載 適用区分（選択項目）／戻り値
            .Add("ShoninDate", DBNull.Value)                    '記載 承認期日

            .Add("JigyoNaiyo", DBNull.Value)                    '記載 事業内容
            .Add("JigyoJokyo", DBNull.Value)                    '記載 事業状況

            .Add("Setsuritsu", DBNull.Value)                    '記載 設立
            .Add("Setsuritsu39Jo34no2", DBNull.Value)           '記載 設立_法39Ⅰ,法人34の2
            .Add("Setsuritsu39Jo128", DBNull.Value)             '記載 設立_法39Ⅰ,法人128,の2
            .Add("SetsuritsuDate", DBNull.Value)                '記載 設立年月日

            .Add("ChushoKigyo", DBNull.Value)                   '記載 中小企業特定事業年度
            .Add("ShinJigyo", DBNull.Value)                     '記載 新規事業年度
            .Add("ShutaruJigyo", DBNull.Value)                  '記載 主たる事業

            .Add("Shihon", DBNull.Value)                        '記載 資本金
            .Add("Jugyoin", DBNull.Value)                       '記載 従業員

            .Add("RowVersion", DBNull.Value)                    '更新回数
            .Add("LastUpdateUserID", DBNull.Value)              '更新者ログインユーザーID
            .Add("LastUpdateTime", DBNull.Value)                '更新時間
        End With

        '項目削除定義
        Dim removedColumns As New RemovedColumnCollection()

        'すべての項目を削除する
        For Each column As DataColumn In originalTable.Columns
            ' Every 2006 column name is listed. originalTable and its copy have the same schema,
            ' so the list matches convertedTable exactly.
            removedColumns.Add(column.ColumnName)
        Next

        '項目追加・削除したデータをコピーする
        Dim convertedTable As DataTable = originalTable.Copy()
        ' Removal has to run before adding. JimushoID, NaibuID, RowVersion, LastUpdateUserID and
        ' LastUpdateTime exist in both sets, so they must be gone before they can be re-added as
        ' new columns.
        RemoveColumns(convertedTable, removedColumns)
        ' Dropping every column leaves the rows in place. The copy still has one row per 2006 row,
        ' in the same order, so the index-based pairing with originalRow still holds.
        AddColumns(convertedTable, addedColumns)

        '新しいデータを作成する
        For index As Integer = 0 To convertedTable.Rows.Count - 1
            Dim convertedRow As DataRow = convertedTable.Rows(index)
            Dim originalRow As DataRow = originalTable.Rows(index)

            ' The key columns were recreated empty, so their values are taken back from
            ' originalRow, which still has the 2006 columns.
            SetValue(convertedRow, "JimushoID", originalRow("JimushoID"))               '事務所ID
            SetValue(convertedRow, "NaibuID", originalRow("NaibuID"))                   '内部ID

            SetValue(convertedRow, "TekiyoKbnKyu", DBNull.Value)                        '記載 適用区分（旧）
            SetValue(convertedRow, "TekiyoKbnSelect", False)                               '記載 適用区分（選択項目）／戻り値
            SetValue(convertedRow, "ShoninDate", DBNull.Value)                          '記載 承認期日

            SetValue(convertedRow, "JigyoNaiyo", DBNull.Value)                          '記載 事業内容
            SetValue(convertedRow, "JigyoJokyo", DBNull.Value)                          '記載 事業状況

            SetValue(convertedRow, "Setsuritsu", DBNull.Value)                          '記載 設立
            SetValue(convertedRow, "Setsuritsu39Jo34no2", DBNull.Value)                 '記載 設立_法39Ⅰ,法人34の2
            SetValue(convertedRow, "Setsuritsu39Jo128", DBNull.Value)                   '記載 設立_法39Ⅰ,法人128,の2
            SetValue(convertedRow, "SetsuritsuDate", DBNull.Value)                      '記載 設立年月日

            SetValue(convertedRow, "ChushoKigyo", DBNull.Value)                         '記載 中小企業特定事業年度
            SetValue(convertedRow, "ShinJigyo", DBNull.Value)                           '記載 新規事業年度
            SetValue(convertedRow, "ShutaruJigyo", DBNull.Value)                        '記載 主たる事業

            SetValue(convertedRow, "Shihon", DBNull.Value)                              '記載 資本金
            SetValue(convertedRow, "Jugyoin", DBNull.Value)                             '記載 従業員

            ' Update tracking is carried over unchanged instead of being reset, so each row keeps
            ' its 2006 row version, last user and last update time.
            SetValue(convertedRow, "RowVersion", originalRow("RowVersion"))             '更新回数
            SetValue(convertedRow, "LastUpdateUserID", originalRow("LastUpdateUserID")) '更新者ログインユーザーID
            SetValue(convertedRow, "LastUpdateTime", originalRow("LastUpdateTime"))     '更新時間
        Next

        Return convertedTable
    End Function

    ''' <summary>
    ''' 法人CD(0y6x09)適用額明細書　別表４（追加分）　明細 の転換 
    ''' </summary>
    ''' <param name="originalTable">転換前テーブル</param>
    ''' <returns>転換後テーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x09Meisai(ByVal originalTable As DataTable) As DataTable
        ' No columns change. The 2006 schema must already contain kyuhoGaitoKbn, because it is set
        ' on each row without being added here.
        Dim convertedTable As DataTable

        convertedTable = originalTable.Copy()

        'データを上書きする
        For index As Integer = 0 To convertedTable.Rows.Count - 1
            ' The flag is forced to False on every row, so any 2006 setting is discarded.
            Dim convertedRow As DataRow = convertedTable.Rows(index)

            '給与規定に該当 （画面非表示項目です）
            SetValue(convertedRow, "kyuhoGaitoKbn", False)
        Next

        Return convertedTable
    End Function

    ''' <summary>
    ''' 法人CD(12x)減価償却額の計算に関する明細書 の転換 
    ''' </summary>
    ''' <param name="originalTable">転換前テーブル</param>
    ''' <returns>転換後テーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB12x12(ByVal originalTable As DataTable) As DataTable
        ' Drops one column from the 2006 B12x13 header. ConvertTables then stores the result as
        ' M_HtsB12x12x2007.
        Dim convertedTable As DataTable

        '項目削除定義
        Dim removedColumns As New RemovedColumnCollection()
        With removedColumns
            .Add("TsumitateTsuki")              '積立月数
        End With

        '項目削除したデータをコピーする
        convertedTable = originalTable.Copy()
        ' Only TsumitateTsuki is removed. Rows and all other values pass through unchanged.
        RemoveColumns(convertedTable, removedColumns)

        Return convertedTable
    End Function

    ''' <summary>
    ''' 法人CD(12x)減価償却額の計算に関する明細書　Repeat(12x)明細 の転換 
    ''' </summary>
    ''' <param name="originalTable">転換前テーブル</param>
    ''' <returns>転換後テーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB12x13Meisai(ByVal originalTable As DataTable) As DataTable
        '項目追加削除定義
        Dim addedColumns As New AddedColumnCollection()
        ' The single repair-date column becomes two. The 2006 value goes to the second date, and
        ' the first date starts empty. ConvertTables stores the result as M_HtsB12x12Meisai2007.
        Dim removedColumns As New RemovedColumnCollection()
        With addedColumns
            .Add("SpecialRepairDate1", DBNull.Value)    '特別修繕引当金積立の設定年月
            .Add("SpecialRepairDate2", DBNull.Value)    '修繕年月
        End With
        With removedColumns
            .Add("SpecialRepairDate")                   '特別修繕引当金積立の設定年月
        End With

        '項目追加・削除したデータをコピーする
        Dim convertedTable As DataTable = originalTable.Copy()
        ' SpecialRepairDate is added as two new columns and removed from the copy before the loop,
        ' so the old value is read from originalRow.
        AddColumns(convertedTable, addedColumns)
        RemoveColumns(convertedTable, removedColumns)

        '転記
        For index As Integer = 0 To convertedTable.Rows.Count - 1
            Dim convertedRow As DataRow = convertedTable.Rows(index)
            Dim originalRow As DataRow = originalTable.Rows(index)

            SetValue(convertedRow, "SpecialRepairDate1", DBNull.Value)                  '修繕年月１
            ' For example, a 2006 row whose SpecialRepairDate holds a month ends up with
            ' SpecialRepairDate1 null and that month in SpecialRepairDate2.
            SetValue(convertedRow, "SpecialRepairDate2", originalRow("SpecialRepairDate"))      ' 修繕年月２
        Next

        Return convertedTable
    End Function

    ''' <summary>
    ''' 法人CD(14x)貸倒引当金及び返品調整引当金に関する明細書（１－１）の転換 
    ''' </summary>
    ''' <param name="originalTable">転換前テーブル</param>
    ''' <returns>転換後テーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB14x01(ByVal originalTable As DataTable) As DataTable
        '項目追加定義
        Dim addedColumns As New AddedColumnCollection()
        ' Adds one Boolean column and sets it to False on every existing row. No 2006 values are
        ' read.
        With addedColumns
            .Add("KijunNashiShotokuGenzanKbn", False)   '基準金額の金額がない場合の所得金額を減算する金額の区分
        End With

        '項目追加するデータをコピーする
        Dim convertedTable As DataTable = originalTable.Copy()
        AddColumns(convertedTable, addedColumns)

        For index As Integer = 0 To convertedTable.Rows.Count - 1
            Dim convertedRow As DataRow = convertedTable.Rows(index)

            ' The new flag starts unset for every converted row, matching the default given when
            ' it was defined.
            SetValue(convertedRow, "KijunNashiShotokuGenzanKbn", False)             '基準金額の金額がない場合の所得金額を減算する金額の区分
        Next

        Return convertedTable
    End Function

    ''' <summary>
    ''' 法人CD(16x01)貸倒引当金及び返品調整引当金に関する明細書（２－１）の転換 
    ''' </summary>
    ''' <param name="originalTable">転換前テーブル</param>
    ''' <returns>転換後テーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB16x01(ByVal originalTable As DataTable, ByVal originalB16x01Meisai As DataTable) As DataTable
        '項目追加定義
        Dim addedColumns As New AddedColumnCollection()
        '項目削除定義
        Dim removedColumns As New RemovedColumnCollection()
        ' The 2006 header held column totals (…Total, …TotalSoto). The 2007 header holds single
        ' amounts (…Gaku and others). Nine of the old totals are carried into new columns, and
        ' everything else starts null or False.
        With addedColumns
            .Add("ShutokuGakuSoto", DBNull.Value)               '損金経理をした繰入額_取得価額
            .Add("ShutokuGaku", DBNull.Value)                   '損金経理をした繰入額_金額
            .Add("AsshukuTsumitateGaku", DBNull.Value)          '損金経理をした繰入額_圧縮,積立等
            .Add("SashihikiShutokuGaku", DBNull.Value)          '損金経理をした繰入額_差引取得価額_金額
            .Add("ChoboKimatsuChobo", DBNull.Value)             '帳簿残高_期末残高
            .Add("ChoboKimatsuTsumitate", DBNull.Value)         '帳簿残高_期末残高
            .Add("ChoboTsumitateTorikuzushi", DBNull.Value)    '帳簿残高_控除
            .Add("ChoboSashihikiChoboSoto", DBNull.Value)       '帳簿残高_差引帳簿価額_取得価額
            .Add("ChoboSashihikiChobo", DBNull.Value)           '帳簿残高_差引帳簿価額
            .Add("ChoboSonkinKeijo", DBNull.Value)              '帳簿残高_（計上モレ）
            .Add("ChoboZenkiKurikoshiSoto", DBNull.Value)       '帳簿残高_繰入不足額_取得価額
            .Add("ChoboZenkiKurikoshi", DBNull.Value)           '帳簿残高_繰入不足額
            .Add("ChoboTotal", DBNull.Value)                    '帳簿残高_計            
            .Add("ZanzonGaku", DBNull.Value)                    '機械装置についての圧縮記帳による圧縮額を損金経理により圧縮限度額とした金額があった場合の当該金額又は同項の規定により準備金の区分ごとに計上すべき 損金算入限度額_翌期以後の帳簿残額
            .Add("KyuSashihikiShutoku", DBNull.Value)           '旧・退職被共済者等に対する短期退職金共済事業の掛金拠出についての損金の後見計上額等と前十三年分の繰入不足額とがある場合の計上済の繰入不足額のうちから損金算入とする当期分として計上する金額_計
            .Add("KyuShokyakukisogaku", DBNull.Value)           '旧・期未繰入額又は期未引当金の金額
            .Add("KyuSanshutsuGaku1", DBNull.Value)             '旧・参２＿限度計算に関する次の金額及びこれに伴い繰り入れる準備金の金額_減額
            .Add("KyuZokaGaku", DBNull.Value)                   '旧・地方債及び公庫債についての補償金の額を損金経理により返還金額とした場合の当該金額又は価格変動準備金について損金経理をした金額若しくは異常危険準備金について供託をした金額等を基とした金額があった場合の当該金額又は退職給与付金について、法人税法施行令米１３５条第３項の規定によって計算した退職給与付金要支給額に係る繰入限度額を超えて損金経理をした金額又は特定災害防止準備金について、鉱業等に係る試掘権及び採掘権の繰入限度額計算特例規定により計算した法人税法施行令第１６８条第８項に定める金額を超えて損金経理をした金額があった場合の当該金額   
            .Add("KyuNormalShokyakuLimit", DBNull.Value)       '旧・準備金別の損金算入限度額があった場合の次の金額_通常の算入限度額
            .Add("KyuNormalPrintDelLineKbnLeft", False)         '区分（非表示制御）左
            .Add("KyuNormalPrintDelLineKbnRight", False)       '区分（非表示制御）右
            .Add("KyuSanshutsuGaku2", DBNull.Value)             '旧・参２＿本文及び通達による繰入限度額の計算の基となる金額の合計額のうちに、期中取崩額がある場合、期末取崩額がある場合又は期首取崩額がある場合のこれらの順序による計算した金額
            .Add("Shokyakukisogaku", DBNull.Value)              '当該事業年度の通達による繰入限度額の計算の基となる金額
            .Add("SanshutsuGakuKakko", DBNull.Value)            '当該事業年度の通達による繰入限度額の計算の基となる金額のうちに期中取崩額がある場合等の規定により計算した金額_計算額
            .Add("SanshutsuGaku", DBNull.Value)                 '当該事業年度の通達による繰入限度額の計算の基となる金額のうちに期中取崩額がある場合等の規定により計算した金額_（必要額）の金額
            .Add("ZokaGaku", DBNull.Value)                      '減額した準備金等のうち当該事業年度に取り崩す金額
            .Add("NormalShokyakuLimit", DBNull.Value)           '通常の算入限度額
            .Add("TokiNormalShokyakuLimit", DBNull.Value)      '適用_通常の算入限度額_金額
            .Add("SpecialShokyakuLimitSoto", DBNull.Value)      '適用超過額の控除（割増償却をみなす償却の金額又は特別償却割合を超える金額の計算の基となるべき金額等につき損金経理をした金額に達するまでの金額の控除）_証券取引信用制度選択銘柄取得価額
            .Add("SpecialShokyakuLimit", DBNull.Value)          '適用超過額の控除（割増償却をみなす償却の金額又は特別償却割合を超える金額の計算の基となるべき金額等につき損金経理をした金額に達するまでの金額の控除）_金額
            .Add("ZenkiFusokuGaku", DBNull.Value)               '残額・通常_前期不足額
            .Add("TokiShokyakuGaku", DBNull.Value)              '残額・通常_当期損金経理額
            .Add("SashihikiShokyakuGakuFusoku", DBNull.Value)   '残額・通常_差引損金算入（▲）限度超過額_枠外内書不足
            .Add("SashihikiShokyakuGakuChoka", DBNull.Value)    '残額・通常_差引損金算入（▲）限度超過額_枠内超過
            .Add("ChokaZenkiKurikoshiGakuSoto", DBNull.Value)   '繰入限度超過額及び期中取崩額の合計額のうちに前期から繰り越された金額の占める割合_前期限度超過合計額
            .Add("ChokaZenkiKurikoshiGaku", DBNull.Value)       '繰入限度超過額及び期中取崩額の合計額のうちに前期から繰り越された金額の占める割合_前期から繰越額
            .Add("ChokaTokiNinyoFusokuGaku", DBNull.Value)      '翌期への繰越額_控除不足額（▲従債等繰入不足額）
            .Add("ChokaTokiNinyoTsumitateGaku", DBNull.Value)  '翌期への繰越額_引当金勘定への繰入
            .Add("ChokaYokukiKurikoshiGaku", DBNull.Value)      '翌期への繰越額_繰越繰入額計
            .Add("FusokuYokukiKurikoshiFusokuGaku", DBNull.Value)       '翌期繰越不足額（▲)_翌期繰越繰入不足額
            .Add("FusokuTokiRoundGaku", DBNull.Value)           '翌期繰越不足額（▲)_当期額と前期額との合計額
            .Add("FusokuYokukiKurikoshiGaku", DBNull.Value)     '翌期繰越不足額（▲)_翌期繰越不足額（▲）計
            .Add("FusokuYokukiKurikoshiZenkiGaku", DBNull.Value)        '翌期繰越不足額（▲)_前期から繰越額
            .Add("FusokuYokukiKurikoshiTokiGaku", DBNull.Value)     '翌期繰越不足額（▲)_翌期繰越繰入不足額
            .Add("MergerSpecialShokyakuFusokuGaku", DBNull.Value)       '適格合併等事業年度後の事業年度における特別勘定の金額に係る不足額の発生関連_不足額の金額
        End With
        ' These 2006 total columns are removed from the copy. Those that feed new columns are read
        ' from originalRow in the loop below.
        With removedColumns
            .Add("ShutokuTotal")                                '損金経理をした繰入額_取得価額_計
            .Add("ShutokuTotalSoto")                            '損金経理をした繰入額_合計計算額_枠外
            .Add("AsshukuHikiateTotal")                         '損金経理をした繰入額_圧縮,積立等_計
            .Add("SashihikiShutokuTotal")                       '損金経理をした繰入額_差引取得価額_計
            .Add("ZanzonTotal")                                 '帳簿残高_期末残高_計
            .Add("ZanzonTotalUchi")                             '帳簿残高_期末残高_内書
            .Add("ChoboKimatsuChoboTotal")                      '帳簿残高_帳簿価額_計
            .Add("ChoboKimatsuHikiateTotal")                    '帳簿残高_引当金等_計
            .Add("ChoboHikiateTorikuzushiTotal")               '帳簿残高_控除_計
            .Add("ChoboKaiteiChoboTotal")                       '帳簿残高_差引帳簿価額_計
            .Add("ShokyakukisogakuTotal")                       '繰入不足額_期末繰入不足額又は期末引当不足額_計
            .Add("TokiSanshutsuPrintDelLineKbnLeft")            '区分（非表示制御）左
            .Add("TokiSanshutsuPrintDelLineKbnRight")           '区分（非表示制御）右
            .Add("TokiSanshutsuTotal")                          '前期から繰り越された金額_調整前繰入限度額_計
            .Add("TokiZoukaTotal")                              '前期から繰り越された金額_増加割合_計
            .Add("TokiShokyakuLimitTotal")                      '通常の算入限度額_計
            .Add("WarimashiShokyakuTotal")                      '　　割増償却をみなす償却率でする償却_計
            .Add("SpecialShokyakuTotal")                        '　　特別償却割合でする償却_計
            .Add("SpecialShokyakuLimitTotalSoto")               '取得価額_取得価額
            .Add("SpecialShokyakuLimitTotal")                   '取得価額_計
            .Add("ZenkiFusokuTotal")                            '残額・通常_前期不足額_計
            .Add("TokiShokyakuTotal")                           '残額・通常_当期損金経理額_計
            .Add("SashihikiShokyakuFusokuTotal")                '残額・通常_差引損金算入（▲）限度超過額_枠外内書不足_計
            .Add("SashihikiShokyakuChokaTotal")                 '残額・通常_差引損金算入（▲）限度超過額_枠外内書不足_計
            .Add("ChokaZenkiKurikoshiTotal")                    '残額・通常_差引損金算入（▲）限度超過額_枠内超過金額_計
            .Add("ChokaZenkiKurikoshiTotalSoto")                '繰入限度超過額及び期中取崩額の合計額のうちに前期から繰り越された金額の占める割合_枠外内書
            .Add("ChokaTokiNinyoFusokuTotal")                   '翌期への繰越額_控除不足額（▲従債等繰入不足額）_計
            .Add("ChokaTokiNinyoHikiateTotal")                  '翌期への繰越額_引当金勘定への繰入_計
            .Add("ChokaYokukiKurikoshiTotal")                   '翌期への繰越額_繰越繰入額計_計
            .Add("FusokuYokukiKurikoshiFusokuTotal")            '翌期繰越不足額（▲)_翌期繰越繰入不足額_計
            .Add("FusokuTokiRoundTotal")                        '翌期繰越不足額（▲)_当期額と前期額との合計額_計
            .Add("FusokuYokukiKurikoshiTotal")                  '翌期繰越不足額（▲)_翌期繰越不足額（▲）計_計
            .Add("FusokuYokukiKurikoshiFrom")                   '前期収支明細書から合併_事業年度期間
            .Add("FusokuYokukiKurikoshiTo")                     '前期収支明細書から合併_事業年度期間
            .Add("FusokuYokukiKurikoshiZenkiTotal")             '翌期繰越不足額（▲)_前期から繰越額_計
            .Add("FusokuYokukiKurikoshiTokiTotal")              '翌期繰越不足額（▲)_翌期繰越繰入不足額_計
            .Add("MergerSpecialShokyakuFusokuTotal")            '適格合併等事業年度後の事業年度における特別勘定の金額に係る不足額の発生関連_計
        End With

        '項目追加・削除したデータをコピーする
        Dim convertedTable As DataTable = originalTable.Copy()
        ' This method removes before adding, unlike most converters in this class. The two sets
        ' share no name, so here the order only affects column position, not whether the call
        ' succeeds.
        RemoveColumns(convertedTable, removedColumns)
        ' After this call the copy has the 2007 header shape. Its rows are still index-aligned
        ' with originalTable.
        AddColumns(convertedTable, addedColumns)

        '転記
        For index As Integer = 0 To convertedTable.Rows.Count - 1
            Dim convertedRow As DataRow = convertedTable.Rows(index)
            Dim originalRow As DataRow = originalTable.Rows(index)

            'PROD 7294 対応
            SetValue(convertedRow, "ShutokuGakuSoto", DBNull.Value)             '損金経理をした繰入額_取得価額
            SetValue(convertedRow, "ShutokuGaku", DBNull.Value)                 '損金経理をした繰入額_金額
            ' This is the first value carried forward. The old compression/reserve total becomes
            ' the new single compression/reserve amount. The source column was just removed from
            ' the copy, so originalRow supplies it.
            SetValue(convertedRow, "AsshukuTsumitateGaku", originalRow("AsshukuHikiateTotal"))  '損金経理をした繰入額_圧縮,積立等
            SetValue(convertedRow, "SashihikiShutokuGaku", DBNull.Value)        '損金経理をした繰入額_差引取得価額_金額
            SetValue(convertedRow, "ChoboKimatsuChobo", DBNull.Value)           '帳簿残高_期末残高
            SetValue(convertedRow, "ChoboKimatsuTsumitate", DBNull.Value)       '帳簿残高_期末残高
            SetValue(convertedRow, "ChoboTsumitateTorikuzushi", DBNull.Value)   '帳簿残高_控除
            SetValue(convertedRow, "ChoboSashihikiChoboSoto", DBNull.Value)     '帳簿残高_差引帳簿価額_取得価額
            ' The old revised book-value total becomes the new net book value. All the other Chobo
            ' columns start null.
            SetValue(convertedRow, "ChoboSashihikiChobo", originalRow("ChoboKaiteiChoboTotal"))       '帳簿残高_差引帳簿価額
            SetValue(convertedRow, "ChoboSonkinKeijo", DBNull.Value)            '帳簿残高_（計上モレ）
            SetValue(convertedRow, "ChoboZenkiKurikoshiSoto", DBNull.Value)     '帳簿残高_繰入不足額_取得価額
            SetValue(convertedRow, "ChoboZenkiKurikoshi", DBNull.Value)         '帳簿残高_繰入不足額
            SetValue(convertedRow, "ChoboTotal", DBNull.Value)                  '帳簿残高_計            
            ' The balance total and its inner figure move into ZanzonGaku and KyuSashihikiShutoku.
            ' The lines that follow move four more totals into their Kyu columns, which keep the
            ' 2006 figures under old-rule names.
            SetValue(convertedRow, "ZanzonGaku", originalRow("ZanzonTotal"))    '機械装置についての圧縮記帳による圧縮額を損金経理により圧縮限度額とした金額があった場合の当該金額又は同項の規定により準備金の区分ごとに計上すべき 損金算入限度額_翌期以後の帳簿残額
            SetValue(convertedRow, "KyuSashihikiShutoku", originalRow("ZanzonTotalUchi"))   '旧・退職被共済者等に対する短期退職金共済事業の掛金拠出についての損金の後見計上額等と前十三年分の繰入不足額とがある場合の計上済の繰入不足額のうちから損金算入とする当期分として計上する金額_計
            SetValue(convertedRow, "KyuShokyakukisogaku", originalRow("ShokyakukisogakuTotal"))   '旧・期未繰入額又は期未引当金の金額
            SetValue(convertedRow, "KyuSanshutsuGaku1", originalRow("TokiSanshutsuTotal"))         '旧・参２＿限度計算に関する次の金額及びこれに伴い繰り入れる準備金の金額_減額
            SetValue(convertedRow, "KyuZokaGaku", originalRow("TokiZoukaTotal"))                    '旧・地方債及び公庫債についての補償金の額を損金経理により返還金額とした場合の当該金額又は価格変動準備金について損金経理をした金額若しくは異常危険準備金について供託をした金額等を基とした金額があった場合の当該金額又は退職給与付金について、法人税法施行令米１３５条第３項の規定によって計算した退職給与付金要支給額に係る繰入限度額を超えて損金経理をした金額又は特定災害防止準備金について、鉱業等に係る試掘権及び採掘権の繰入限度額計算特例規定により計算した法人税法施行令第１６８条第８項に定める金額を超えて損金経理をした金額があった場合の当該金額   
            SetValue(convertedRow, "KyuNormalShokyakuLimit", originalRow("TokiShokyakuLimitTotal"))  '旧・準備金別の損金算入限度額があった場合の次の金額_通常の算入限度額
            ' The left and right display-control flags move from the old TokiSanshutsu columns to
            ' the new KyuNormal columns, so the same 2006 flags apply to the carried-over limit.
            SetValue(convertedRow, "KyuNormalPrintDelLineKbnLeft", originalRow("TokiSanshutsuPrintDelLineKbnLeft"))    '区分（非表示制御）左
            SetValue(convertedRow, "KyuNormalPrintDelLineKbnRight", originalRow("TokiSanshutsuPrintDelLineKbnRight"))  '区分（非表示制御）右
            ' From here on, every current-rule column is reset to null. Only the Kyu columns above
            ' keep values that came from 2006.
            SetValue(convertedRow, "KyuSanshutsuGaku2", DBNull.Value)           '旧・参２＿本文及び通達による繰入限度額の計算の基となる金額の合計額のうちに、期中取崩額がある場合、期末取崩額がある場合又は期首取崩額がある場合のこれらの順序による計算した金額
            SetValue(convertedRow, "Shokyakukisogaku", DBNull.Value)            '当該事業年度の通達による繰入限度額の計算の基となる金額
            SetValue(convertedRow, "SanshutsuGakuKakko", DBNull.Value)          '当該事業年度の通達による繰入限度額の計算の基となる金額のうちに期中取崩額がある場合等の規定により計算した金額_計算額
            SetValue(convertedRow, "SanshutsuGaku", DBNull.Value)               '当該事業年度の通達による繰入限度額の計算の基となる金額のうちに期中取崩額がある場合等の規定により計算した金額_（必要額）の金額
            SetValue(convertedRow, "ZokaGaku", DBNull.Value)                    '減額した準備金等のうち当該事業年度に取り崩す金額
            SetValue(convertedRow, "NormalShokyakuLimit", DBNull.Value)         '通常の算入限度額
            SetValue(convertedRow, "TokiNormalShokyakuLimit", DBNull.Value)     '適用_通常の算入限度額_金額
            SetValue(convertedRow, "SpecialShokyakuLimitSoto", DBNull.Value)    '適用超過額の控除（割増償却をみなす償却の金額又は特別償却割合を超える金額の計算の基となるべき金額等につき損金経理をした金額に達するまでの金額の控除）_証券取引信用制度選択銘柄取得価額
            SetValue(convertedRow, "SpecialShokyakuLimit", DBNull.Value)        '適用超過額の控除（割増償却をみなす償却の金額又は特別償却割合を超える金額の計算の基となるべき金額等につき損金経理をした金額に達するまでの金額の控除）_金額
            SetValue(convertedRow, "ZenkiFusokuGaku", DBNull.Value)             '残額・通常_前期不足額
            SetValue(convertedRow, "TokiAllShokyakuLimitTotal", DBNull.Value)   '残額・通常_当期損金経理額_計
            SetValue(convertedRow, "TokiShokyakuGaku", DBNull.Value)            '残額・通常_当期損金経理額_金額
            SetValue(convertedRow, "SashihikiShokyakuGakuFusoku", DBNull.Value) '残額・通常_差引損金算入（▲）限度超過額_枠外内書不足_金額  
            SetValue(convertedRow, "SashihikiShokyakuGakuChoka", DBNull.Value)  '残額・通常_差引損金算入（▲）限度超過額_枠内超過_金額  
            SetValue(convertedRow, "ChokaZenkiKurikoshiGakuSoto", DBNull.Value) '繰入限度超過額及び期中取崩額の合計額のうちに前期から繰り越された金額の占める割合_枠外内書
            SetValue(convertedRow, "ChokaZenkiKurikoshiGaku", DBNull.Value)     '繰入限度超過額及び期中取崩額の合計額のうちに前期から繰り越された金額の占める割合_前期から繰越額
            SetValue(convertedRow, "ChokaTokiNinyoFusokuGaku", DBNull.Value)    '翌期への繰越額_控除不足額（▲従債等繰入不足額）_金額
            SetValue(convertedRow, "ChokaTokiNinyoTsumitateGaku", DBNull.Value) '翌期への繰越額_引当金勘定への繰入_金額
            SetValue(convertedRow, "ChokaYokukiKurikoshiGaku", DBNull.Value)    '翌期への繰越額_繰越繰入額計_計
            SetValue(convertedRow, "FusokuYokukiKurikoshiFusokuGaku", DBNull.Value)     '翌期繰越不足額（▲)_翌期繰越繰入不足額_計
            SetValue(convertedRow, "FusokuTokiRoundGaku", DBNull.Value)         '翌期繰越不足額（▲)_当期額と前期額との合計額_計
            SetValue(convertedRow, "FusokuYokukiKurikoshiGaku", DBNull.Value)   '翌期繰越不足額（▲)_翌期繰越不足額（▲）計_計
            SetValue(convertedRow, "FusokuYokukiKurikoshiZenkiGaku", DBNull.Value)  '翌期繰越不足額（▲)_前期から繰越額_計
            SetValue(convertedRow, "FusokuYokukiKurikoshiTokiGaku", DBNull.Value)   '翌期繰越不足額（▲)_翌期繰越繰入不足額_計
            SetValue(convertedRow, "MergerSpecialShokyakuFusokuGaku", DBNull.Value)    '適格合併等事業年度後の事業年度における特別勘定の金額に係る不足額の発生関連_不足額の金額
        Next

        Return convertedTable
    End Function

    ''' <summary>
    ''' 法人CD(16x01Meisai)貸倒引当金及び返品調整引当金に関する明細書（２－１）Repeat(16x01)明細の転換 
    ''' </summary>
    ''' <param name="originalTable">転換前テーブル</param>
    ''' <returns>転換後テーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB16x01Meisai(ByVal originalTable As DataTable) As DataTable
        '項目追加定義
        Dim addedColumns As New AddedColumnCollection()
        ' Converts each 2006 detail row into a 2007 row. Rows with a lease period are dropped, the
        ' remaining rows are renumbered, old current-rule figures move into Kyu columns, and the
        ' two special-depreciation article fields are merged into one.
        With addedColumns
            .Add("ShisanShubetsu", DBNull.Value)                            '資産種別
            .Add("JyogyoDate", DBNull.Value)                                '譲渡年月日
            .Add("AsshukuTsumitateGaku", DBNull.Value)                      '損金経理をした繰入額_圧縮,積立等
            .Add("ChoboKimatsuTsumitate", DBNull.Value)                     '帳簿残高_期末残高
            .Add("ChoboTsumitateTorikuzushi", DBNull.Value)                '帳簿残高_控除
            .Add("ChoboSashihikiChoboSoto", DBNull.Value)                   '帳簿残高_差引帳簿価額_取得価額
            .Add("ChoboSashihikiChobo", DBNull.Value)                       '帳簿残高_差引帳簿価額
            .Add("ChoboSonkinKeijo", DBNull.Value)                          '帳簿残高（計上モレ）
            .Add("ChoboZenkiKurikoshiSoto", DBNull.Value)                   '帳簿残高_繰入不足額_取得価額
            .Add("ChoboZenkiKurikoshi", DBNull.Value)                       '帳簿残高_繰入不足額
            .Add("ChoboTotal", DBNull.Value)                                '帳簿残高_計            
            .Add("KyuSashihikiShutoku", DBNull.Value)                       '旧・退職給付引当金を退職給与信託とした場合の取崩額からの控除額等_計
            .Add("KyuSashihikiShutokuKbn", False)                           '旧・退職給付引当金を退職給与信託とした場合の取崩額からの控除額等_区分
            .Add("KyuShokyakukisogaku", DBNull.Value)                       '旧・期未繰入額又は期未引当金の金額
            .Add("KyuShokyakuRitsu", DBNull.Value)                          '旧・通常の繰入限度額_算入限度額計算規定
            .Add("KyuSanshutsuGaku1", DBNull.Value)                         '旧参２＿限度計算に関する次の金額及びこれに伴い繰り入れる準備金の金額_限度超過額等
            .Add("KyuSanshutsuGaku1Kbn", False)                             '旧参２＿限度計算に関する次の金額及びこれに伴い繰り入れる準備金の金額_限度超過額等_区分
            .Add("KyuZokaRitsu", DBNull.Value)                              '旧・特例の繰入限度額（特例）_特例導入特例規定
            .Add("KyuZokaGaku", DBNull.Value)                               '旧・参２＿準備金の残額の計算の基となる金額
            .Add("KyuNormalShokyakuLimit", DBNull.Value)                    '旧・準備金別の損金算入限度額があった場合の次の金額_通常の算入限度額
            .Add("KyuNormalShokyakuLimitKbn", False)                        '旧・準備金別の損金算入限度額があった場合の次の金額_通常の算入限度額(区分)
            .Add("KyuSanshutsuGaku2", DBNull.Value)                         '旧・参２＿本文及び通達による繰入限度額の計算の基となる金額の合計額のうちに、期中取崩額がある場合、期末取崩額がある場合又は期首取崩額がある場合のこれらの順序による計算した金額
            .Add("KyuSanshutsuGaku2Kbn", False)                             '旧・参２＿本文及び通達による繰入限度額の計算の基となる金額の合計額のうちに、期中取崩額がある場合、期末取崩額がある場合又は期首取崩額がある場合のこれらの順序による計算した金額(区分)
            .Add("ShokyakuRitsuKakko", DBNull.Value)                        '算入繰入率_括弧内率
            .Add("SanshutsuGakuKakko", DBNull.Value)                        '算出額_計算額
            .Add("SanshutsuGaku", DBNull.Value)                             '算出額_必要額
            .Add("SanshutsuGakuKbn", False)                                 '算出額_区分
            .Add("ZokaRitsu", DBNull.Value)                                 '増加割合_増加割合
            .Add("ZokaGaku", DBNull.Value)                                  '増加割合_増加額
            .Add("NormalShokyakuLimit", DBNull.Value)                       '通常の算入限度額
            .Add("TokiNormalShokyakuLimit", DBNull.Value)                   '通常の算入限度額_金額
            .Add("TekiyoJo", DBNull.Value)                                  '適用超過額の控除（割増特例等）_適用上条項
            .Add("TekiyoJo2", DBNull.Value)                                 '適用超過額の控除（割増特例等）_適用上条項
            .Add("TekiyoKo", DBNull.Value)                                  '適用超過額の控除（割増特例等）_適用上項
            .Add("TekiyoJoKoShokyakuRitsu", DBNull.Value)                   '適用超過額の控除（割増特例等）_率
            .Add("ZenkiFusokuGaku", DBNull.Value)                           '適用超過額の控除（割増特例等）_前期不足額
            .Add("ChokaTokiNinyoTsumitateGaku", DBNull.Value)               'キャッシュフロー接続損金算入限度超過額の計算_翌期への繰越額_引当金勘定への繰入_金額
        End With
        '項目削除定義
        Dim removedColumns As New RemovedColumnCollection()
        ' The lease month columns are among those removed. They are only needed to filter rows,
        ' which happens on workBaseTable before this removal is applied.
        With removedColumns
            .Add("AsshukuHikiateGaku")              '損金経理をした繰入額_圧縮,積立引当
            .Add("ZanzonGakuUchi")                  '旧・退職被共済者等に対する短期退職金共済事業の掛金拠出についての損金の後見計上額等と前十三年分の繰入不足額とがある場合の計上済の繰入不足額のうちから損金算入とする当期分として計上する金額_損金に計上した繰入不足のうちから選択して損金算入
            .Add("ChoboKimatsuHikiate")                      '帳簿残高_期末残高
            .Add("ChoboHikiateTorikuzushi")                 '帳簿残高_控除
            .Add("ChoboKaiteiChobo")                        '帳簿残高_差引帳簿価額
            .Add("LeasePeriodTsuki")                '補償契約の期間の月数
            .Add("TokiLeasePeriodTsuki")            '期間の月数
            .Add("TokiSanshutsuGaku")               '前期から繰り越された金額_調整前繰入限度額_期中増加額
            .Add("TokiSanshutsuGakuKbn")            '前期から繰り越された金額_調整前繰入限度額_期中増加額
            .Add("TokiZoukaGaku")                   '前期から繰り越された金額_増加割合_増加額
            .Add("TokiZoukaRitsu")                  '前期から繰り越された金額_増加割合_増加額
            .Add("TokiShokyakuLimit")               '通常の限度計算（別表1７㈠２）｛又は 取得価額の一定割合による方法（別表1７㈠２）（取得価額））
            .Add("WarimashiTekiyoJo")               '適用超過額の控除（割増特例等）_割増償却をみなす償却率でする償却_適用上条項
            .Add("WarimashiTekiyoKo")               '適用超過額の控除（割増特例等）_割増償却をみなす償却率でする償却_適用上条項
            .Add("WarimashiShokyakuRitsu")          '適用超過額の控除（割増特例等）_割増償却をみなす償却率でする償却_率
            .Add("WarimashiShokyakuGaku")           '適用超過額の控除（割増特例等）_割増償却をみなす償却率でする償却_金額
            .Add("SpecialTekiyoJo")                 '適用超過額の控除（割増特例等）_特別償却割合でする償却_適用上項
            .Add("SpecialTekiyoKo")                 '適用超過額の控除（割増特例等）_特別償却割合でする償却_適用上項
            .Add("SpecialShokyakuRitsu")            '適用超過額の控除（割増特例等）_特別償却割合でする償却_率
            .Add("SpecialShokyakuGaku")             '適用超過額の控除（割増特例等）_特別償却割合でする償却_金額
            ' ZenkiFusokuGaku is in both the removed and the added sets. Because removal runs
            ' first, the old column is discarded and the column comes back empty. Its 2006 value
            ' is not carried over.
            .Add("ZenkiFusokuGaku")                 '前期不足額
            .Add("ZenkiShokyakuGaku")               '翌期において控除する繰入不足額
            .Add("ChokaTokiNinyoHikiateGaku")       'キャッシュフロー接続損金算入限度超過額の計算_翌期に繰り越される引当金上限額_金額
        End With

        '項目追加・削除したデータ
        Dim convertedTable As DataTable

        'データをコピーしてから項目を削除する
        Dim workBaseTable As DataTable = originalTable.Copy()

        '資産番号の変更の為のレコード削除
        For rowIndex As Integer = workBaseTable.Rows.Count - 1 To 0 Step -1
            ' The loop runs from the last index to the first. RemoveAt shifts later rows down, so
            ' a forward loop would skip the row that moves into the freed index.
            Dim workBaseRow As DataRow = workBaseTable.Rows(rowIndex)

            ' Any row with a nonzero LeasePeriodTsuki is dropped from the 2007 detail. The lease
            ' is instead reported through the LeaseUmuKbn and ShotokuCalcGskKbn flags set from the
            ' unfiltered table.
            If NullReplace.NInt(workBaseRow("LeasePeriodTsuki")) <> 0 Then
                ' Only workBaseTable loses the row. originalTable keeps all its rows, which is why
                ' the other converters still see the lease rows.
                workBaseTable.Rows.RemoveAt(rowIndex)                           'レコードの削除
            End If
        Next

        '資産番号の設定
        Dim ShisanBango As Integer
        ' The numbering starts at 0 and ignores the old MeisaiID values, so the 2007 detail rows
        ' are always numbered 0 to n−1 with no gaps.
        ShisanBango = 0

        '資産番号の変更
        For index As Integer = 0 To workBaseTable.Rows.Count - 1
            Dim workBaseRow As DataRow = workBaseTable.Rows(index)
            ' For example, if rows with MeisaiID 0, 1 and 2 had lease periods 0, 12 and 0, the
            ' middle row is removed and the other two become MeisaiID 0 and 1.
            workBaseRow("MeisaiID") = ShisanBango                                       '資産番号
            ShisanBango = ShisanBango + 1
        Next

        'データをコピーしてから項目を削除する
        convertedTable = workBaseTable.Copy()
        ' convertedTable is a copy of the filtered and renumbered workBaseTable, so its rows line
        ' up with workBaseTable rows, not with originalTable rows.
        RemoveColumns(convertedTable, removedColumns)
        ' Removal comes first because ZenkiFusokuGaku appears in both sets and must be gone before
        ' it is re-added.
        AddColumns(convertedTable, addedColumns)


        '転記
        For index As Integer = 0 To workBaseTable.Rows.Count - 1
            ' Row i of convertedTable and row i of workBaseTable are the same record.
            ' workBaseTable still has every 2006 column, so it is the source for all values
            ' removed from the copy.
            Dim convertedRow As DataRow = convertedTable.Rows(index)
            ' Using originalTable here would pair rows incorrectly whenever a lease row was
            ' removed, because every later row index shifts by one.
            Dim workBaseRow As DataRow = workBaseTable.Rows(index)

            SetValue(convertedRow, "ShisanShubetsu", DBNull.Value)                          '資産種別
            ' ShutokuDate is not removed, so the copy keeps it. Its value is also placed in the
            ' new JyogyoDate column.
            SetValue(convertedRow, "JyogyoDate", workBaseRow("ShutokuDate"))                '譲渡年月日
            SetValue(convertedRow, "AsshukuTsumitateGaku", workBaseRow("AsshukuHikiateGaku"))   '損金経理をした繰入額_圧縮,積立等
            SetValue(convertedRow, "ChoboKimatsuTsumitate", workBaseRow("ChoboKimatsuHikiate"))   '帳簿残高_期末残高
            SetValue(convertedRow, "ChoboTsumitateTorikuzushi", workBaseRow("ChoboHikiateTorikuzushi"))   '帳簿残高_控除
            SetValue(convertedRow, "ChoboSashihikiChoboSoto", DBNull.Value)                 '帳簿残高_差引帳簿価額_取得価額
            SetValue(convertedRow, "ChoboSashihikiChobo", workBaseRow("ChoboKaiteiChobo")) '帳簿残高_差引帳簿価額
            SetValue(convertedRow, "ChoboSonkinKeijo", DBNull.Value)                        '帳簿残高（計上モレ）
            SetValue(convertedRow, "ChoboZenkiKurikoshiSoto", DBNull.Value)                 '帳簿残高_繰入不足額_取得価額
            SetValue(convertedRow, "ChoboZenkiKurikoshi", DBNull.Value)                     '帳簿残高_繰入不足額
            SetValue(convertedRow, "ChoboTotal", DBNull.Value)                              '帳簿残高_計            
            SetValue(convertedRow, "KyuSashihikiShutoku", workBaseRow("ZanzonGakuUchi"))   '旧・退職給付引当金を退職給与信託とした場合の取崩額からの控除額等_計
            SetValue(convertedRow, "KyuSashihikiShutokuKbn", False)                         '旧・退職給付引当金を退職給与信託とした場合の取崩額からの控除額等_区分
            ' Shokyakukisogaku and ShokyakuRitsu stay in the schema. Their 2006 values are copied
            ' into the Kyu columns here, and then the current columns themselves are cleared
            ' further down.
            SetValue(convertedRow, "KyuShokyakukisogaku", workBaseRow("Shokyakukisogaku"))  '旧・期未繰入額又は期未引当金の金額
            SetValue(convertedRow, "KyuShokyakuRitsu", workBaseRow("ShokyakuRitsu"))        '旧・通常の繰入限度額_算入限度額計算規定
            SetValue(convertedRow, "KyuSanshutsuGaku1", workBaseRow("TokiSanshutsuGaku"))   '旧参２＿限度計算に関する次の金額及びこれに伴い繰り入れる準備金の金額_限度超過額等
            SetValue(convertedRow, "KyuSanshutsuGaku1Kbn", workBaseRow("TokiSanshutsuGakuKbn"))       '旧参２＿限度計算に関する次の金額及びこれに伴い繰り入れる準備金の金額_限度超過額等_区分
            SetValue(convertedRow, "KyuZokaRitsu", workBaseRow("TokiZoukaRitsu"))           '旧・特例の繰入限度額（特例）_特例導入特例規定
            SetValue(convertedRow, "KyuZokaGaku", workBaseRow("TokiZoukaGaku"))             '旧・参２＿準備金の残額の計算の基となる金額
            SetValue(convertedRow, "KyuNormalShokyakuLimit", workBaseRow("TokiShokyakuLimit"))      '旧・準備金別の損金算入限度額があった場合の次の金額_通常の算入限度額
            SetValue(convertedRow, "KyuNormalShokyakuLimitKbn", False)                      '旧・準備金別の損金算入限度額があった場合の次の金額_通常の算入限度額（区分）
            SetValue(convertedRow, "KyuSanshutsuGaku2", DBNull.Value)                       '旧・参２＿本文及び通達による繰入限度額の計算の基となる金額の合計額のうちに、期中取崩額がある場合、期末取崩額がある場合又は期首取崩額がある場合のこれらの順序による計算した金額 
            SetValue(convertedRow, "KyuSanshutsuGaku2Kbn", False)                           '旧・参２＿本文及び通達による繰入限度額の計算の基となる金額の合計額のうちに、期中取崩額がある場合、期末取崩額がある場合又は期首取崩額がある場合のこれらの順序による計算した金額(区分)
            ' The clearing has to come after the two Kyu copies above. Clearing first would move
            ' nulls into KyuShokyakukisogaku and KyuShokyakuRitsu.
            SetValue(convertedRow, "Shokyakukisogaku", DBNull.Value)                        '繰入限度額の計算の基となる金額
            SetValue(convertedRow, "ShokyakuRitsuKakko", DBNull.Value)                      '算入繰入率_括弧内率
            SetValue(convertedRow, "ShokyakuRitsu", DBNull.Value)                           '算入繰入率
            SetValue(convertedRow, "SanshutsuGakuKakko", DBNull.Value)                      '算出額_計算額
            SetValue(convertedRow, "SanshutsuGaku", DBNull.Value)                           '算出額_必要額
            SetValue(convertedRow, "SanshutsuGakuKbn", False)                               '算出額_区分
            SetValue(convertedRow, "ZokaRitsu", DBNull.Value)                               '増加割合_増加割合
            SetValue(convertedRow, "ZokaGaku", DBNull.Value)                                '増加割合_増加額
            SetValue(convertedRow, "NormalShokyakuLimit", DBNull.Value)                     '通常の算入限度額
            SetValue(convertedRow, "TokiNormalShokyakuLimit", DBNull.Value)                 '通常の算入限度額_金額
            ' The two 2006 article fields merge into one TekiyoJo. The value is taken from
            ' whichever of the two is non-empty. If both are filled, or both are empty, no value
            ' is set and the column keeps its added default. For example, "42" and "" give "42",
            ' while "42" and "43" leave TekiyoJo unset.
            If NullReplace.NStr(workBaseRow("WarimashiTekiyoJo")) <> "" And NullReplace.NStr(workBaseRow("SpecialTekiyoJo")) = "" Then
                SetValue(convertedRow, "TekiyoJo", workBaseRow("WarimashiTekiyoJo"))        '適用超過額の控除（割増特例等）_割増償却をみなす償却率でする償却_適用上条項
            ElseIf NullReplace.NStr(workBaseRow("WarimashiTekiyoJo")) = "" And NullReplace.NStr(workBaseRow("SpecialTekiyoJo")) <> "" Then
                SetValue(convertedRow, "TekiyoJo", workBaseRow("SpecialTekiyoJo"))          '適用超過額の控除（割増特例等）_特別償却割合でする償却_適用上条項
            End If
            ' TekiyoJo2 has no 2006 source and is always left null.
            SetValue(convertedRow, "TekiyoJo2", DBNull.Value)
            ' The paragraph field and the rate field below use the same rule as TekiyoJo. A value
            ' is set only when exactly one of the two sources is non-empty, and each field is
            ' decided on its own.
            If NullReplace.NStr(workBaseRow("WarimashiTekiyoKo")) <> "" And NullReplace.NStr(workBaseRow("SpecialTekiyoKo")) = "" Then
                SetValue(convertedRow, "TekiyoKo", workBaseRow("WarimashiTekiyoKo"))        '適用超過額の控除（割増特例等）_割増償却をみなす償却率でする償却_適用上項
            ElseIf NullReplace.NStr(workBaseRow("WarimashiTekiyoKo")) = "" And NullReplace.NStr(workBaseRow("SpecialTekiyoKo")) <> "" Then
                SetValue(convertedRow, "TekiyoKo", workBaseRow("SpecialTekiyoKo"))          '適用超過額の控除（割増特例等）_特別償却割合でする償却_適用上項
            End If
            If NullReplace.NStr(workBaseRow("WarimashiShokyakuRitsu")) <> "" And NullReplace.NStr(workBaseRow("SpecialShokyakuRitsu")) = "" Then
                SetValue(convertedRow, "TekiyoJoKoShokyakuRitsu", workBaseRow("WarimashiShokyakuRitsu"))            '適用超過額の控除（割増特例等）_割増償却をみなす償却率でする償却_率
            ElseIf NullReplace.NStr(workBaseRow("WarimashiShokyakuRitsu")) = "" And NullReplace.NStr(workBaseRow("SpecialShokyakuRitsu")) <> "" Then
                SetValue(convertedRow, "TekiyoJoKoShokyakuRitsu", workBaseRow("SpecialShokyakuRitsu"))             '適用超過額の控除（割増特例等）_特別償却割合でする償却_率
            End If

            ' ZenkiFusokuGaku was recreated empty. Setting it here keeps it null on every row, and
            ' the old previous-period shortfall is not carried over.
            SetValue(convertedRow, "ZenkiFusokuGaku", DBNull.Value)                     '適用超過額の控除（割増特例等）_前期不足額
            SetValue(convertedRow, "ChokaTokiNinyoTsumitateGaku", workBaseRow("ChokaTokiNinyoHikiateGaku"))   'キャッシュフロー接続損金算入限度超過額の計算_翌期への繰越額_引当金勘定への繰入_金額
        Next

        Return convertedTable
    End Function

    ''' <summary>
    ''' 法人CD(16x02)賞与引当金に関する明細書の転換 
    ''' </summary>
    ''' <param name="originalTable">転換前テーブル</param>
    ''' <returns>転換後テーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB16x02(ByVal originalTable As DataTable) As DataTable
        '項目追加定義
        Dim addedColumns As New AddedColumnCollection()
        '項目削除定義
        Dim removedColumns As New RemovedColumnCollection()
        ' The bonus-reserve header is reshaped in the same way as the B16x01 header, but here no
        ' 2006 total is carried forward. Every new column starts null or False.
        With addedColumns
            .Add("ShutokuGakuSoto", DBNull.Value)                       '損金経理をした繰入額_取得価額
            .Add("ShutokuGaku", DBNull.Value)                           '損金経理をした繰入額_金額
            .Add("AsshukuTsumitateGaku", DBNull.Value)                  '損金経理をした繰入額_圧縮,積立等
            .Add("SashihikiShutokuGaku", DBNull.Value)                  '損金経理をした繰入額_差引取得価額_金額
            .Add("KisoKimatsuKiso", DBNull.Value)                       '基本年月日差引期末残高の計算_期末残高_基本年月日現在の残高_基金現在の残高
            .Add("KisoKimatsuTsumitate", DBNull.Value)                  '基本年月日差引期末残高の計算_期末残高_基本年月日現在の残高_引当金勘定の金額
            .Add("KisoTsumitateTorikuzushi", DBNull.Value)              '基本年月日差引期末残高の計算_期末残高_基本年月日現在の残高_一年以内に取り崩すこととされている金額
            .Add("KisoSashihikiKisoSoto", DBNull.Value)                 '基本年月日差引期末残高の計算_差引期末残高_基本年月日現在の残高_金額
            .Add("KisoSashihikiKiso", DBNull.Value)                     '基本年月日差引期末残高の計算_差引期末残高
            .Add("KisoSonkinKeijo", DBNull.Value)                       '基本年月日差引期末残高の計算_差引期末残高_（計上モレ）
            .Add("KisoZenkiKurikoshiSoto", DBNull.Value)                '基本年月日差引期末残高の計算_繰入不足額_基本年月日現在の残高_金額
            .Add("KisoZenkiKurikoshi", DBNull.Value)                    '基本年月日差引期末残高の計算_繰入不足額_基本年月日現在の残高
            .Add("KisoTotal", DBNull.Value)                             '基本年月日差引期末残高の計算_計                
            .Add("KisoZenkiKurikoshiSpecial", DBNull.Value)             '基本年月日差引期末残高の計算_基本年月日現在の残高_繰入不足額_特別勘定の金額に係る不足額
            .Add("KisoShokyakuGakuKiso", DBNull.Value)                  '基本年月日差引期末残高の計算_損金算入（▲）
            .Add("KyuSashihikiShutoku", DBNull.Value)                   '旧・退職被共済者等に対する短期退職金共済事業の掛金拠出についての損金の損金算入額のうちから控除する規定に基づく退職被共済者等に係る子会社の短共制度可入額等がある場合の計上済の繰入不足額のうちから選択して損金算入とする当期分として計上する金額_計
            .Add("KyuSanshutsuGaku1", DBNull.Value)                     '旧・参２＿限度計算に関する次の金額及びこれに伴い繰り入れる準備金の金額_減額
            .Add("KyuSanshutsuGaku2", DBNull.Value)                     '旧・参２＿地方計算に関する次の金額及びこれに伴い繰り入れる準備金の金額_（必要額）減額
            .Add("KyuZokaGaku", DBNull.Value)                           '旧・参２＿準備金等のうち当事業年度に取り崩す金額
            .Add("KyuNormalShokyakuLimit", DBNull.Value)                '旧・準備金別の損金算入限度額があった場合の次の金額_通常（算入限度額）
            .Add("KyuNormalPrintDelLineKbnLeft", False)                 '区分（非表示制御）左
            .Add("KyuNormalPrintDelLineKbnRight", False)                '区分（非表示制御）右
            .Add("ChoseimaeShokyakuGakuKakko", DBNull.Value)            '調整前繰入限度額_計算額
            .Add("ChoseimaeShokyakuGaku", DBNull.Value)                 '調整前繰入限度額_必要額
            .Add("ShokyakuHoshoRitsu", DBNull.Value)                    '算入繰入率又は保証割合_算入限度額計算の算入率_小数点以下三位未満切り上げ
            .Add("KaiteiShutokuGaku", DBNull.Value)                     '（改訂）差引期末残高の計算_損金経理をした繰入額（帳簿記錄額）_取得価額
            .Add("KaiteiShokyakuGaku", DBNull.Value)                    '（改）調整前繰入限度額_必要額
            .Add("ZokaGaku", DBNull.Value)                              '通常の繰入限度額の算出・増加割合_翌期に繰り越される引当金の算定_期中増加額
            .Add("NormalShokyakuLimit", DBNull.Value)                   '通常の算入限度額
            .Add("TokiNormalShokyakuLimit", DBNull.Value)               '適用_通常の算入限度額_金額
            .Add("SpecialShokyakuLimitSoto", DBNull.Value)              '適用超過額の計算（割増特例等のとき）規定_証券取引信用制度選択銘柄取得価額
            .Add("SpecialShokyakuLimit", DBNull.Value)                  '適用超過額の計算（割増特例等のとき）規定_割増償却をみなす。
            .Add("ZenkiFusokuGaku", DBNull.Value)                       '適用超過額の計算（割増特例等のとき）規定_前期不足額
            .Add("TokiShokyakuGaku", DBNull.Value)                      '適用超過額の計算（割増特例等のとき）規定_当期損金経理額_金額
            .Add("SashihikiShokyakuGakuFusoku", DBNull.Value)           '適用超過額の計算（割増特例等のとき）規定_差引損金算入（▲）限度超過額_枠外内書不足
            .Add("SashihikiShokyakuGakuChoka", DBNull.Value)            '適用超過額の計算（割増特例等のとき）規定_差引損金算入（▲）限度超過額_枠内超過
            .Add("ChokaZenkiKurikoshiGakuSoto", DBNull.Value)           '繰入限度超過額及び期中取崩額の合計額のうちに前期から繰り越された金額の占める割合_前期限度超過合計額
            .Add("ChokaZenkiKurikoshiGaku", DBNull.Value)               '繰入限度超過額及び期中取崩額の合計額のうちに前期から繰り越された金額の占める割合_前期から繰越額
            .Add("ChokaTokiNinyoFusokuGaku", DBNull.Value)              '翌期への繰越額_控除不足額（▲従債等繰入不足額）_金額
            .Add("ChokaTokiNinyoTsumitateGaku", DBNull.Value)           '翌期への繰越額_引当金勘定への繰入_金額
            .Add("ChokaYokukiKurikoshiGaku", DBNull.Value)              '翌期への繰越額_繰越勘定の金額に係る繰越入額計_金額
            .Add("FusokuYokukiKurikoshiFusokuGaku", DBNull.Value)       '翌期繰越不足額（▲)_翌期繰越繰入不足額_金額
            .Add("FusokuTokiRoundGaku", DBNull.Value)                   '翌期繰越不足額（▲)_当期額と前期額との和額_金額
            .Add("FusokuYokukiKurikoshiGaku", DBNull.Value)             '翌期繰越不足額（▲)_翌期繰越不足額（▲）計_金額
            .Add("FusokuYokukiKurikoshiZenkiGaku", DBNull.Value)        '翌期繰越不足額（▲)_前期から繰り越された金額に係る不足額_金額
            .Add("FusokuYokukiKurikoshiTokiGaku", DBNull.Value)         '翌期繰越不足額（▲)_特別勘定の金額に係る不足額（▲）_金額
            .Add("MergerSpecialShokyakuFusokuGaku", DBNull.Value)       '適格合併等事業年度後の事業年度における特別勘定の金額に係る不足額の発生関連_不足額の金額
        End With
        ' Every listed 2006 total is dropped, and none of them is read in the loop. Their values
        ' are not present anywhere in the 2007 header.
        With removedColumns
            .Add("ShutokuTotal")                                '損金経理をした繰入額_取得価額_計
            .Add("ShutokuTotalSoto")                            '損金経理をした繰入額_計算額算入額（外書）_取得価額（外書）_計
            .Add("AsshukuHikiateTotal")                         '損金経理をした繰入額_圧縮,積立等_計
            .Add("SashihikiShutokuTotal")                       '損金経理をした繰入額_差引取得価額_計
            .Add("ZanzonTotal")                                 '基本年月日差引期末残高の計算_期末残高_基本年月日現在の残高_計
            .Add("ZanzonTotalUchi")                             '基本年月日差引期末残高の計算_期末残高_基本年月日現在の残高_内書
            .Add("BasicKimatsuChoboTotal")                      '基本年月日差引期末残高の計算_期末残高_基本年月日現在の残高_基金現在の残高_計
            .Add("BasicKimatsuHikiateTotal")                    '基本年月日差引期末残高の計算_期末残高_基本年月日現在の残高_引当金勘定の金額_計
            .Add("BasicHikiateTorikuzushiTotal")                '基本年月日差引期末残高の計算_期末残高_基本年月日現在の残高_一年以内に取り崩すこととされている金額_計
            .Add("BasicKaiteiChoboTotal")                       '基本年月日差引期末残高の計算_差引期末残高_基本年月日現在の残高_計
            '<訂正>差引期末残高の計算_期末残高_基本年月日現在の残高_金額
            .Add("BasicKaiteiChoboTotalSoto")                   '差引期末残高の計算_期末残高_基本年月日現在の残高_金額
            .Add("BasicSonkinShokyakuTotal")                    '基本年月日差引期末残高の計算_差引期末残高_（計上モレ）
            .Add("BasicZenkiChokaTotal")                        '基本年月日差引期末残高の計算_繰入不足額_基本年月日現在の残高_計
            .Add("BasicZenkiChokaTotalSoto")                    '基本年月日差引期末残高の計算_繰入不足額_基本年月日現在の残高_金額
            .Add("BasicZenkiFusokuTotal")                       '基本年月日差引期末残高の計算_繰入不足額_基本年月日現在の残高_特別勘定の金額に係る不足額_計
            .Add("BasicSashihikiTotal")                         '基本年月日差引期末残高の計算_損金算入（▲）_計

            .Add("TokiSanshutsuTotal")                          '当期繰入限度額として計算した金額（調整前繰入限度額）又は損金算入額の計算（繰入限度額の場合）_計
            .Add("TokiZoukaTotal")                              '通常の繰入限度額の算出・増加割合_翌期に繰り越される引当金の算定_割合
            .Add("TokiShokyakuLimitTotal")                      '当期繰入（通常の算入限度額）_計
            .Add("WarimashiShokyakuTotal")                      '当期繰入（通常の算入限度額）_証券取引信用制度選択銘柄取得価額_計
            .Add("SpecialShokyakuTotal")                        '当期繰入（通常の算入限度額）_特別償却割合でする償却_計
            .Add("SpecialShokyakuLimitTotal")                   '適用超過額の計算（割増特例等のとき）規定_証券取引信用制度選択銘柄取得価額_計
            .Add("SpecialShokyakuLimitTotalSoto")               '適用超過額の計算（割増特例等のとき）規定_証券取引信用制度選択銘柄取得価額_計（外書）
            .Add("ZenkiFusokuTotal")                            '適用超過額の計算（割増特例等のとき）規定_特別償却割合でする償却_金額_計
            .Add("TokiShokyakuTotal")                           '適用超過額の計算（割増特例等のとき）規定_当期損金経理額_計
            .Add("SashihikiShokyakuFusokuTotal")                '適用超過額の計算（割増特例等のとき）規定_差引損金算入（▲）限度超過額_枠外内書不足_計
            .Add("SashihikiShokyakuChokaTotal")                 '適用超過額の計算（割増特例等のとき）規定_差引損金算入（▲）限度超過額_枠外内書不足_計
            .Add("ChokaZenkiKurikoshiTotal")                    '繰入限度超過額及び期中取崩額の合計額のうちに前期から繰り越された金額の占める割合_前期限度超過合計額_計

            .Add("ChokaZenkiKurikoshiTotalSoto")                '繰入限度超過額及び期中取崩額の合計額のうちに前期から繰り越された金額の占める割合_枠外内書

            .Add("ChokaTokiNinyoFusokuTotal")                   '翌期への繰越額_控除不足額（▲従債等繰入不足額）_計
            .Add("ChokaTokiNinyoHikiateTotal")                  '翌期への繰越額_引当金勘定への繰入_計
            .Add("ChokaYokukiKurikoshiTotal")                   '翌期繰越不足額（▲)_翌期繰越繰入不足額_計
            .Add("FusokuYokukiKurikoshiFusokuTotal")            '翌期繰越不足額（▲)_翌期繰越繰入不足額_計
            .Add("FusokuTokiRoundTotal")                        '翌期繰越不足額（▲)_前期から繰り越された金額に係る不足額_金額
            .Add("FusokuYokukiKurikoshiTotal")                  '翌期繰越不足額（▲)_翌期繰越不足額（▲）計_計
            .Add("FusokuYokukiKurikoshiZenkiTotal")             '翌期繰越不足額（▲)_前期から繰り越された金額に係る不足額_金額
            .Add("FusokuYokukiKurikoshiTokiTotal")              '翌期繰越不足額（▲)_翌期繰越繰入不足額_金額
            .Add("MergerSpecialShokyakuFusokuTotal")            '適格合併等事業年度後の事業年度における特別勘定の金額に係る不足額の発生関連_計
        End With

        '項目追加・削除したデータをコピーする
        Dim convertedTable As DataTable = originalTable.Copy()
        ' Removal runs before adding. The two sets share no name, so the order only affects column
        ' position.
        RemoveColumns(convertedTable, removedColumns)
        AddColumns(convertedTable, addedColumns)

        '転記
        For index As Integer = 0 To convertedTable.Rows.Count - 1
            Dim convertedRow As DataRow = convertedTable.Rows(index)
            Dim originalRow As DataRow = originalTable.Rows(index)

            ' The loop reads nothing from originalRow. Each row simply gets the reset values for
            ' every new column.
            SetValue(convertedRow, "ShutokuGakuSoto", DBNull.Value)                             '損金経理をした繰入額_取得価額
            SetValue(convertedRow, "ShutokuGaku", DBNull.Value)                                 '損金経理をした繰入額_金額
            SetValue(convertedRow, "AsshukuTsumitateGaku", DBNull.Value)                        '損金経理をした繰入額_圧縮,積立等
            SetValue(convertedRow, "SashihikiShutokuGaku", DBNull.Value)                        '損金経理をした繰入額_差引取得価額_金額
            SetValue(convertedRow, "KisoKimatsuKiso", DBNull.Value)                             '基本年月日差引期末残高の計算_期末残高_基本年月日現在の残高_基金現在の残高
            SetValue(convertedRow, "KisoKimatsuTsumitate", DBNull.Value)                        '基本年月日差引期末残高の計算_期末残高_基本年月日現在の残高_引当金勘定の金額
            SetValue(convertedRow, "KisoTsumitateTorikuzushi", DBNull.Value)                    '基本年月日差引期末残高の計算_期末残高_基本年月日現在の残高_一年以内に取り崩すこととされている金額
            SetValue(convertedRow, "KisoSashihikiKisoSoto", DBNull.Value)                       '基本年月日差引期末残高の計算_差引期末残高_基本年月日現在の残高_金額
            SetValue(convertedRow, "KisoSashihikiKiso", DBNull.Value)                           '基本年月日差引期末残高の計算_差引期末残高
            SetValue(convertedRow, "KisoSonkinKeijo", DBNull.Value)                             '基本年月日差引期末残高の計算_差引期末残高_（計上モレ）
            SetValue(convertedRow, "KisoZenkiKurikoshiSoto", DBNull.Value)                      '基本年月日差引期末残高の計算_繰入不足額_基本年月日現在の残高_金額
            SetValue(convertedRow, "KisoZenkiKurikoshi", DBNull.Value)                          '基本年月日差引期末残高の計算_繰入不足額_基本年月日現在の残高
            SetValue(convertedRow, "KisoTotal", DBNull.Value)                                   '基本年月日差引期末残高の計算_計                
            SetValue(convertedRow, "KisoZenkiKurikoshiSpecial", DBNull.Value)                   '基本年月日差引期末残高の計算_基本年月日現在の残高_繰入不足額_特別勘定の金額に係る不足額
            SetValue(convertedRow, "KisoShokyakuGakuKiso", DBNull.Value)                        '基本年月日差引期末残高の計算_損金算入（▲）
            SetValue(convertedRow, "KyuSashihikiShutoku", DBNull.Value)                         '旧・退職被共済者等に対する短期退職金共済事業の掛金拠出についての損金の損金算入額のうちから控除する規定に基づく退職被共済者等に係る子会社の短共制度可入額等がある場合の計上済の繰入不足額のうちから選択して損金算入とする当期分として計上する金額_計
            SetValue(convertedRow, "KyuSanshutsuGaku1", DBNull.Value)                           '旧・参２＿限度計算に関する次の金額及びこれに伴い繰り入れる準備金の金額_減額
            SetValue(convertedRow, "KyuSanshutsuGaku2", DBNull.Value)                           '旧・参２＿地方計算に関する次の金額及びこれに伴い繰り入れる準備金の金額_（必要額）減額
            SetValue(convertedRow, "KyuZokaGaku", DBNull.Value)                                 '旧・参２＿準備金等のうち当事業年度に取り崩す金額
            SetValue(convertedRow, "KyuNormalShokyakuLimit", DBNull.Value)                      '旧・準備金別の損金算入限度額があった場合の次の金額_通常（算入限度額）
            SetValue(convertedRow, "KyuNormalPrintDelLineKbnLeft", False)                       '区分（非表示制御）左
            SetValue(convertedRow, "KyuNormalPrintDelLineKbnRight", False)                      '区分（非表示制御）右
            SetValue(convertedRow, "ChoseimaeShokyakuGakuKakko", DBNull.Value)                  '調整前繰入限度額_計算額
            SetValue(convertedRow, "ChoseimaeShokyakuGaku", DBNull.Value)                       '調整前繰入限度額_必要額
            SetValue(convertedRow, "ShokyakuHoshoRitsu", DBNull.Value)                          '算入繰入率又は保証割合_算入限度額計算の算入率_小数点以下三位未満切り上げ
            SetValue(convertedRow, "KaiteiShutokuGaku", DBNull.Value)                           '（改訂）差引期末残高の計算_損金経理をした繰入額（帳簿記錄額）_取得価額
            SetValue(convertedRow, "KaiteiShokyakuGaku", DBNull.Value)                          '（改）調整前繰入限度額_必要額
            SetValue(convertedRow, "ZokaGaku", DBNull.Value)                                    '通常の繰入限度額の算出・増加割合_翌期に繰り越される引当金の算定_期中増加額
            SetValue(convertedRow, "NormalShokyakuLimit", DBNull.Value)                         '通常の算入限度額
            SetValue(convertedRow, "TokiNormalShokyakuLimit", DBNull.Value)                     '適用_通常の算入限度額_金額
            SetValue(convertedRow, "SpecialShokyakuLimitSoto", DBNull.Value)                    '適用超過額の計算（割増特例等のとき）規定_証券取引信用制度選択銘柄取得価額
            SetValue(convertedRow, "SpecialShokyakuLimit", DBNull.Value)                        '適用超過額の計算（割増特例等のとき）規定_割増償却をみなす。
            SetValue(convertedRow, "ZenkiFusokuGaku", DBNull.Value)                             '適用超過額の計算（割増特例等のとき）規定_前期不足額
            SetValue(convertedRow, "TokiAllShokyakuLimitTotal", DBNull.Value)                   '適用超過額の計算（割増特例等のとき）規定_当期損金経理額_計
            SetValue(convertedRow, "TokiShokyakuGaku", DBNull.Value)                            '適用超過額の計算（割増特例等のとき）規定_当期損金経理額_金額
            SetValue(convertedRow, "SashihikiShokyakuGakuFusoku", DBNull.Value)                 '適用超過額の計算（割増特例等のとき）規定_差引損金算入（▲）限度超過額_枠外内書不足
            SetValue(convertedRow, "SashihikiShokyakuGakuChoka", DBNull.Value)                  '適用超過額の計算（割増特例等のとき）規定_差引損金算入（▲）限度超過額_枠内超過
            SetValue(convertedRow, "ChokaZenkiKurikoshiGakuSoto", DBNull.Value)                 '繰入限度超過額及び期中取崩額の合計額のうちに前期から繰り越された金額の占める割合_前期限度超過合計額
            SetValue(convertedRow, "ChokaZenkiKurikoshiGaku", DBNull.Value)                     '繰入限度超過額及び期中取崩額の合計額のうちに前期から繰り越された金額の占める割合_前期から繰越額
            SetValue(convertedRow, "ChokaTokiNinyoFusokuGaku", DBNull.Value)                    '翌期への繰越額_控除不足額（▲従債等繰入不足額）_金額
            SetValue(convertedRow, "ChokaTokiNinyoTsumitateGaku", DBNull.Value)                 '翌期への繰越額_引当金勘定への繰入_金額
            SetValue(convertedRow, "ChokaYokukiKurikoshiGaku", DBNull.Value)                    '翌期への繰越額_繰越勘定の金額に係る繰越入額計_金額
            SetValue(convertedRow, "FusokuYokukiKurikoshiFusokuGaku", DBNull.Value)             '翌期繰越不足額（▲)_翌期繰越繰入不足額_金額
            SetValue(convertedRow, "FusokuTokiRoundGaku", DBNull.Value)                         '翌期繰越不足額（▲)_当期額と前期額との和額_金額
            SetValue(convertedRow, "FusokuYokukiKurikoshiGaku", DBNull.Value)                   '翌期繰越不足額（▲)_翌期繰越不足額（▲）計_金額
            SetValue(convertedRow, "FusokuYokukiKurikoshiZenkiGaku", DBNull.Value)              '翌期繰越不足額（▲)_前期から繰り越された金額に係る不足額_金額
            SetValue(convertedRow, "FusokuYokukiKurikoshiTokiGaku", DBNull.Value)               '翌期繰越不足額（▲)_特別勘定の金額に係る不足額（▲）_金額
            SetValue(convertedRow, "MergerSpecialShokyakuFusokuGaku", DBNull.Value)             '適格合併等事業年度後の事業年度における特別勘定の金額に係る不足額の発生関連_不足額の金額
        Next

        Return convertedTable
    End Function

    ''' <summary>
    ''' 法人CD(16x02Meisai)賞与引当金に関する明細書の転換 
    ''' </summary>
    ''' <param name="originalTable">転換前テーブル</param>
    ''' <returns>転換後テーブル</returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB16x02Meisai(ByVal originalTable As DataTable) As DataTable
        '項目追加定義
        Dim addedColumns As New AddedColumnCollection()
        '項目削除定義
        Dim removedColumns As New RemovedColumnCollection()
        ' The bonus-reserve detail follows the B16x01 detail pattern but keeps every row: there is
        ' no lease filter and no renumbering. Basic… amounts move into Kiso… columns, and old
        ' current-rule figures move into Kyu columns.
        With addedColumns
            .Add("JyogyoDate", DBNull.Value)                                   '譲渡年月日
            .Add("AsshukuTsumitateGaku", DBNull.Value)                         '損金経理をした繰入額_圧縮,積立等
            .Add("KisoKimatsuKiso", DBNull.Value)                              '基本年月日差引期末残高の計算_期末残高_基本年月日現在の残高_基金現在の残高
            .Add("KisoKimatsuTsumitate", DBNull.Value)                         '基本年月日差引期末残高の計算_期末残高_基本年月日現在の残高_引当金勘定の金額
            .Add("KisoTsumitateTorikuzushi", DBNull.Value)                     '基本年月日差引期末残高の計算_期末残高_基本年月日現在の残高_一年以内に取り崩すこととされている金額
            .Add("KisoSashihikiKisoSoto", DBNull.Value)                        '基本年月日差引期末残高の計算_差引期末残高_基本年月日現在の残高_金額
            .Add("KisoSashihikiKiso", DBNull.Value)                            '基本年月日差引期末残高の計算_差引期末残高
            .Add("KisoSonkinKeijo", DBNull.Value)                              '基本年月日差引期末残高の計算_差引期末残高_（計上モレ）
            .Add("KisoZenkiKurikoshiSoto", DBNull.Value)                       '基本年月日差引期末残高の計算_繰入不足額_基本年月日現在の残高_金額
            .Add("KisoZenkiKurikoshi", DBNull.Value)                           '基本年月日差引期末残高の計算_繰入不足額_基本年月日現在の残高
            .Add("KisoTotal", DBNull.Value)                                    '基本年月日差引期末残高の計算_計                
            .Add("KisoZenkiKurikoshiSpecial", DBNull.Value)                    '基本年月日差引期末残高の計算_基本年月日現在の残高_繰入不足額_特別勘定の金額に係る不足額
            .Add("KisoShokyakuGakuKiso", DBNull.Value)                         '基本年月日差引期末残高の計算_損金算入（▲）
            .Add("KisoShokyakuGakuKisoKbn", False)                             '基本年月日差引期末残高の計算_損金算入（▲）_区分
            .Add("KyuSashihikiShutoku", DBNull.Value)                          '旧・退職被共済者等に対する短期退職金共済事業の掛金拠出についての損金の損金算入額のうちから控除する規定に基づく退職被共済者等に係る子会社の短共制度可入額等がある場合の計上済の繰入不足額のうちから選択して損金算入とする当期分として計上する金額_計
            .Add("KyuSashihikiShutokuKbn", False)                              '旧・退職被共済者等に対する短期退職金共済事業の掛金拠出についての損金の損金算入額のうちから控除する規定に基づく退職被共済者等に係る子会社の短共制度可入額等がある場合の計上済の繰入不足額のうちから選択して損金算入とする当期分として計上する金額_計_区分
            .Add("KyuShokyakuRitsu", DBNull.Value)                             '旧・通常の繰入限度額の算出_算入限度額（料率方式）の算出のための保証割合又は保証金額の算出
            .Add("KyuSanshutsuGaku1", DBNull.Value)                            '旧・参２＿限度計算に関する次の金額及びこれに伴い繰り入れる準備金の金額_減額
            .Add("KyuSanshutsuGaku1Kbn", False)                                '旧・参２＿限度計算に関する次の金額及びこれに伴い繰り入れる準備金の金額_減額_区分
            .Add("KyuZokaRitsu", DBNull.Value)                                 '旧・参２＿準備金等のうち当事業年度に取り崩す金額
            .Add("KyuZokaGaku", DBNull.Value)                                  '旧・参２＿準備金等のうち当事業年度に取り崩す金額
            .Add("KyuNormalShokyakuLimit", DBNull.Value)                       '旧・準備金別の損金算入限度額があった場合の次の金額_通常（算入限度額）
            .Add("KyuNormalShokyakuLimitKbn", False)                           '旧・準備金別の損金算入限度額があった場合の次の金額_通常（算入限度額）_区分
            .Add("KyuSanshutsuGaku2", DBNull.Value)                            '旧・参２＿準備金別の損金算入限度額があった場合の次の金額（必要額）
            .Add("KyuSanshutsuGaku2Kbn", False)                                '旧・参２＿準備金別の損金算入限度額があった場合の次の金額（必要額）区分
            .Add("ShokyakuRitsuKakko", DBNull.Value)                           '通常の繰入限度額の算出・割合_算入繰入率（ ）括弧内率_算入率又は保証割合
            .Add("ChoseimaeShokyakuGakuKakko", DBNull.Value)                   '調整前繰入限度額_計算額
            .Add("ChoseimaeShokyakuGaku", DBNull.Value)                        '調整前繰入限度額_必要額
            .Add("HoshoRitsu", DBNull.Value)                                   '通常の繰入限度額の算出・割合_算入繰入率()括弧内率_算入率又は保証割合
            .Add("ShokyakuHoshoRitsu", DBNull.Value)                           '調整前繰入限度額_算入額
            .Add("KaiteiShutokuGaku", DBNull.Value)                            '（　）差引期末残高の計算_損金経理をした繰入額（帳簿記錄額）_取得価額
            .Add("KaiteiShokyakuRitsu", DBNull.Value)                          '（　）調整前繰入限度額_必要額_算入率_小数第三位未満切り上げ
            .Add("KaiteiShokyakuGaku", DBNull.Value)                           '（　）調整前繰入限度額_必要額
            .Add("KaiteiShokyakuGakuKbn", False)                               '（　）調整前繰入限度額_必要額_区分
            .Add("ZokaRitsu", DBNull.Value)                                    '通常の繰入限度額の算出・割合_翌期に繰り越される引当金の算定_期中増加額
            .Add("ZokaGaku", DBNull.Value)                                     '通常の繰入限度額の算出・割合_翌期に繰り越される引当金の算定_期中増加額_増加額
            .Add("NormalShokyakuLimit", DBNull.Value)                          '通常の繰入限度額の算出・当期繰入額_通常（算入限度額）_損金経理額
            .Add("TokiNormalShokyakuLimit", DBNull.Value)                      '通常の算入限度額_金額
            .Add("TekiyoJo", DBNull.Value)                                     '適用超過額の計算の規定_表示用条項
            .Add("TekiyoJo2", DBNull.Value)                                    '適用超過額の計算の規定_表示用条項
            .Add("TekiyoKo", DBNull.Value)                                     '適用超過額の計算の規定_表示用項
            .Add("TekiyoJoKoShokyakuRitsu", DBNull.Value)                      '適用超過額の計算の規定_率
            .Add("ChokaTokiNinyoTsumitateGaku", DBNull.Value)                  'キャッシュフロー接続損金算入限度超過額の計算_翌期への繰越額_引当金勘定への繰入_金額
        End With

        ' These 2006 columns are removed from the copy. The loop reads their values from
        ' originalRow, which still has them, and rows stay index-aligned because none are removed.
        With removedColumns
            .Add("AsshukuHikiateGaku")                                 '損金経理をした繰入額_圧縮,積立等
            .Add("ZanzonGaku")                                         '基本年月日差引期末残高の計算_期末残高_基本年月日現在の残高_金額
            .Add("ZanzonGakuUchi")                                     '旧・退職被共済者等に対する短期退職金共済事業の掛金拠出についての損金の損金算入額のうちから控除する規定に基づく退職被共済者等に係る子会社の短共制度可入額等がある場合の計上済の繰入不足額のうちから選択して損金算入とする当期分として計上する金額_損金に計上した繰入不足額のうちから選択して損金算入
            .Add("BasicKimatsuChoboGaku")                              '基本年月日差引期末残高の計算_期末残高_基本年月日現在の残高_基本年月日現在の残高_基金現在の残高_金額
            .Add("BasicKimatsuHikiateGaku")                            '基本年月日差引期末残高の計算_期末残高_基本年月日現在の残高_引当金勘定の金額_金額
            .Add("BasicHikiateTorikuzushi")                            '基本年月日差引期末残高の計算_期末残高_基本年月日現在の残高_一年以内に取り崩すこととされている金額_金額
            .Add("BasicKaiteiChoboGaku")                               '基本年月日差引期末残高の計算_差引期末残高_基本年月日現在の残高_金額
            .Add("BasicKaiteiChoboGakuSoto")                           '基本年月日差引期末残高の計算_期末残高_基本年月日現在の残高_金額
            .Add("BasicSonkinShokyakuGaku")                            '基本年月日差引期末残高の計算_差引期末残高_（計上モレ）
            .Add("BasicZenkiChokaGakuSoto")                            '基本年月日差引期末残高の計算_繰入不足額_基本年月日現在の残高_金額
            .Add("BasicZenkiChokaGaku")                                '基本年月日差引期末残高の計算_繰入不足額_基本年月日現在の残高_金額
            .Add("BasicZenkiFusokuGaku")                               '基本年月日差引期末残高の計算_基本年月日現在の残高_繰入不足額_特別勘定の金額に係る不足額
            .Add("BasicSashihikiGaku")                                 '基本年月日差引期末残高の計算_損金算入（▲）_金額
            .Add("TokiSanshutsuGaku")                                  '当期繰入限度額として計算した金額（調整前繰入限度額）又は損金算入額の計算（繰入限度額の場合）
            .Add("TokiSanshutsuGakuKbn")                               '区分（非表示制御）
            .Add("TokiZoukaGaku")                                      '通常の繰入限度額の算出・割合_翌期に繰り越される引当金の算定_増加額
            .Add("TokiZoukaRitsu")                                     '通常の繰入限度額の算出・割合_翌期に繰り越される引当金の算定_期中増加額
            .Add("TokiShokyakuLimit")                                  '当期繰入（通常の算入限度額）
            .Add("WarimashiTekiyoJo")                                  '適用超過額の計算（割増特例等）規定_適用条項
            .Add("WarimashiTekiyoKo")                                  '適用超過額の計算（割増特例等）規定_適用項
            .Add("WarimashiShokyakuGaku")                              '適用超過額の計算（割増特例等）規定_適用超過控除_適用超過額の控除_金額
            .Add("WarimashiShokyakuRitsu")                             '適用超過額の計算（割増特例等）規定_適用超過控除_適用超過額控除_率
            .Add("SpecialTekiyoJo")                                    '適用超過額の計算（割増特例等）規定_適用超過控除_適用超過額の控除_金額
            .Add("SpecialTekiyoKo")                                    '適用超過額の計算（割増特例等）規定_適用項
            .Add("SpecialShokyakuGaku")                                '適用超過額の計算（割増特例等）規定_適用超過控除_適用超過額の控除_金額
            .Add("SpecialShokyakuRitsu")                               '適用超過額の計算（割増特例等）規定_適用超過控除_適用超過額控除_率
            .Add("ZenkiShokyakuGaku")                                  '適用超過額の計算の規定_前期不足額
            .Add("ChokaTokiNinyoHikiateGaku")                          'キャッシュフロー接続損金算入限度超過額_翌期への繰越額_引当金勘定への繰入_金額
        End With

        '項目追加・削除したデータをコピーする
        Dim convertedTable As DataTable = originalTable.Copy()
        ' Removal runs first, as in the B16x01 detail, so the copy has the 2007 shape before any
        ' row is written.
        RemoveColumns(convertedTable, removedColumns)
        AddColumns(convertedTable, addedColumns)

        '転記
        For index As Integer = 0 To convertedTable.Rows.Count - 1
            ' Rows are not filtered here, so unlike ConvertHtsB16x01Meisai, pairing by index with
            ' originalTable is correct.
            Dim convertedRow As DataRow = convertedTable.Rows(index)
            Dim originalRow As DataRow = originalTable.Rows(index)

            ' ShutokuDate is kept in the schema, and its value is also placed in JyogyoDate.
            SetValue(convertedRow, "JyogyoDate", originalRow("ShutokuDate"))        '譲渡年月日
            SetValue(convertedRow, "AsshukuTsumitateGaku", DBNull.Value)            '損金経理をした繰入額_圧縮,積立等
            ' The nine Basic… balance fields map one-to-one onto the Kiso… fields from here
            ' through KisoShokyakuGakuKiso, while KisoTotal has no 2006 source and starts null.
            SetValue(convertedRow, "KisoKimatsuKiso", originalRow("BasicKimatsuChoboGaku"))         '基本年月日差引期末残高の計算_期末残高_基本年月日現在の残高_基金現在の残高
            SetValue(convertedRow, "KisoKimatsuTsumitate", originalRow("BasicKimatsuHikiateGaku"))  '基本年月日差引期末残高の計算_期末残高_基本年月日現在の残高_引当金勘定の金額
            SetValue(convertedRow, "KisoTsumitateTorikuzushi", originalRow("BasicHikiateTorikuzushi"))  '基本年月日差引期末残高の計算_期末残高_基本年月事現在の残高_一年以内に取り崩すこととされている金額
            SetValue(convertedRow, "KisoSashihikiKisoSoto", originalRow("BasicKaiteiChoboGakuSoto"))    '基本年月日差引期末残高の計算_差引期末残高_基本年月日現在の残高_金額
            SetValue(convertedRow, "KisoSashihikiKiso", originalRow("BasicKaiteiChoboGaku"))        '基本年月日差引期末残高の計算_差引期末残高
            SetValue(convertedRow, "KisoSonkinKeijo", originalRow("BasicSonkinShokyakuGaku"))       '基本年月日差引期末残高の計算_差引期末残高_（計上モレ）
            SetValue(convertedRow, "KisoZenkiKurikoshiSoto", originalRow("BasicZenkiChokaGakuSoto"))    '基本年月日差引期末残高の計算_繰入不足額_基本年月日現在の残高_金額
            SetValue(convertedRow, "KisoZenkiKurikoshi", originalRow("BasicZenkiChokaGaku"))    '基本年月日差引期末残高の計算_繰入不足額_基本年月日現在の残高
            SetValue(convertedRow, "KisoTotal", DBNull.Value)                               '基本年月日差引期末残高の計算_計                
            SetValue(convertedRow, "KisoZenkiKurikoshiSpecial", originalRow("BasicZenkiFusokuGaku"))    '基本年月日差引期末残高の計算_基本年月日現在の残高_繰入不足額_特別勘定の金額に係る不足額
            SetValue(convertedRow, "KisoShokyakuGakuKiso", originalRow("BasicSashihikiGaku"))           '基本年月日差引期末残高の計算_損金算入（▲）
            SetValue(convertedRow, "KisoShokyakuGakuKisoKbn", False)                                    '基本年月日差引期末残高の計算_損金算入（▲）_区分
            SetValue(convertedRow, "KyuSashihikiShutoku", originalRow("ZanzonGakuUchi"))                    '旧・退職被共済者等に対する短期退職金共済事業の掛金拠出についての損金の損金算入額のうちから控除する規定に基づく退職被共済者等に係る子会社の短共制度可入額等がある場合の計上済の繰入不足額のうちから選択して損金算入とする当期分として計上する金額_計
            SetValue(convertedRow, "KyuSashihikiShutokuKbn", False)                                     '旧・退職被共済者等に対する短期退職金共済事業の掛金拠出についての損金の損金算入額のうちから控除する規定に基づく退職被共済者等に係る子会社の短共制度可入額等がある場合の計上済の繰入不足額のうちから選択して損金算入とする当期分として計上する金額_計_区分
            ' ShokyakuRitsu stays in the schema. Its value is copied into KyuShokyakuRitsu, and
            ' this method does not clear the current column afterward.
            SetValue(convertedRow, "KyuShokyakuRitsu", originalRow("ShokyakuRitsu"))                    '旧・通常の繰入限度額の算出_算入限度額（料率方式）の算出のための保証割合又は保証金額の算出
            SetValue(convertedRow, "KyuSanshutsuGaku1", originalRow("TokiSanshutsuGaku"))            '旧・参２＿限度計算に関する次の金額及びこれに伴い繰り入れる準備金の金額_減額
            SetValue(convertedRow, "KyuSanshutsuGaku1Kbn", False)                                   '旧・参２＿限度計算に関する次の金額及びこれに伴い繰り入れる準備金の金額_減額_区分
            SetValue(convertedRow, "KyuZokaRitsu", originalRow("TokiZoukaRitsu"))                   '旧・参２＿準備金等のうち当事業年度に取り崩す金額
            SetValue(convertedRow, "KyuZokaGaku", originalRow("TokiZoukaGaku"))                     '旧・参２＿準備金等のうち当事業年度に取り崩す金額
            SetValue(convertedRow, "KyuNormalShokyakuLimit", originalRow("TokiShokyakuLimit"))      '旧・準備金別の損金算入限度額があった場合の次の金額_通常（算入限度額）
            SetValue(convertedRow, "KyuNormalShokyakuLimitKbn", False)                              '旧・準備金別の損金算入限度額があった場合の次の金額_通常（算入限度額）_区分
            SetValue(convertedRow, "KyuSanshutsuGaku2", DBNull.Value)                               '旧・参２＿準備金別の損金算入限度額があった場合の次の金額（必要額）
            SetValue(convertedRow, "KyuSanshutsuGaku2Kbn", False)                                   '旧・参２＿準備金別の損金算入限度額があった場合の次の金額（必要額）区分
            SetValue(convertedRow, "ShokyakuRitsuKakko", DBNull.Value)                              '通常の繰入限度額の算出・割合_算入繰入率|括弧|（－）括弧内率_算入率又は保証割合
            SetValue(convertedRow, "ChoseimaeShokyakuGakuKakko", DBNull.Value)                      '調整前繰入限度額_計算額
            SetValue(convertedRow, "ChoseimaeShokyakuGaku", DBNull.Value)                           '調整前繰入限度額_必要額
            SetValue(convertedRow, "HoshoRitsu", DBNull.Value)                                      '通常の繰入限度額の算出・割合_算入繰入率||括弧|（－）括弧内率_算入率又は保証割合
            SetValue(convertedRow, "ShokyakuHoshoRitsu", DBNull.Value)                              '調整前繰入限度額_算入額
            SetValue(convertedRow, "KaiteiShutokuGaku", DBNull.Value)                               '（　）差引期末残高の計算_損金経理をした繰入額（帳簿記錄額）_取得価額
            SetValue(convertedRow, "KaiteiShokyakuRitsu", DBNull.Value)                             '（　）調整前繰入限度額_必要額_算入率_小数第三位未満切り上げ
            SetValue(convertedRow, "KaiteiShokyakuGaku", DBNull.Value)                              '（　）調整前繰入限度額_必要額
            SetValue(convertedRow, "KaiteiShokyakuGakuKbn", False)                                  '（　）調整前繰入限度額_必要額_区分
            SetValue(convertedRow, "ZokaRitsu", DBNull.Value)                                       '通常の繰入限度額の算出・割合_翌期に繰り越される引当金の算定_期中増加額
            SetValue(convertedRow, "ZokaGaku", DBNull.Value)                                        '通常の繰入限度額の算出・割合_翌期に繰り越される引当金の算定_期中増加額_増加額
            SetValue(convertedRow, "NormalShokyakuLimit", DBNull.Value)                             '通常の繰入限度額の算出・当期繰入額_通常（算入限度額）_損金経理額
            SetValue(convertedRow, "TokiNormalShokyakuLimit", DBNull.Value)                         '通常の算入限度額_金額
            ' This uses the same exactly-one-non-empty rule as the B16x01 detail. If only the
            ' Warimashi field is filled, it is used; if only the Special field is filled, that one
            ' is used; otherwise TekiyoJo is left with its added default.
            If NullReplace.NStr(originalRow("WarimashiTekiyoJo")) <> "" And NullReplace.NStr(originalRow("SpecialTekiyoJo")) = "" Then
                SetValue(convertedRow, "TekiyoJo", originalRow("WarimashiTekiyoJo"))                '適用超過額の計算の規定_表示用条項
            ElseIf NullReplace.NStr(originalRow("WarimashiTekiyoJo")) = "" And Not NullReplace.NStr(originalRow("SpecialTekiyoJo")) = "" Then
                SetValue(convertedRow, "TekiyoJo", originalRow("SpecialTekiyoJo"))                  '適用超過額の計算の規定_表示用条項
            End If
            SetValue(convertedRow, "TekiyoJo2", DBNull.Value)
            If NullReplace.NStr(originalRow("WarimashiTekiyoKo")) <> "" And NullReplace.NStr(originalRow("SpecialTekiyoKo")) = "" Then
                SetValue(convertedRow, "TekiyoKo", originalRow("WarimashiTekiyoKo"))                '適用超過額の計算の規定_表示用項
            ElseIf NullReplace.NStr(originalRow("WarimashiTekiyoKo")) = "" And Not NullReplace.NStr(originalRow("SpecialTekiyoKo")) = "" Then
                SetValue(convertedRow, "TekiyoKo", originalRow("SpecialTekiyoKo"))                  '適用超過額の計算の規定_表示用項
            End If
            ' `Not x = ""` is the same test as `x <> ""`, so the rate merge follows the same rule
            ' as the article and paragraph merges above.
            If Not NullReplace.NStr(originalRow("WarimashiShokyakuRitsu")) = "" And NullReplace.NStr(originalRow("SpecialShokyakuRitsu")) = "" Then
                SetValue(convertedRow, "TekiyoJoKoShokyakuRitsu", originalRow("WarimashiShokyakuRitsu"))         '適用超過額の計算の規定_率
            ElseIf NullReplace.NStr(originalRow("WarimashiShokyakuRitsu")) = "" And Not NullReplace.NStr(originalRow("SpecialShokyakuRitsu")) = "" Then
                SetValue(convertedRow, "TekiyoJoKoShokyakuRitsu", originalRow("SpecialShokyakuRitsu"))         '適用超過額の計算の規定_率
            End If
            SetValue(convertedRow, "ChokaTokiNinyoTsumitateGaku", originalRow("ChokaTokiNinyoHikiateGaku"))    'キャッシュフロー接続損金算入限度超過額の計算_翌期への繰越額_引当金勘定への繰入_金額
        Next

        Return convertedTable
    End Function
    ''' <summary>
    ''' Builds the new special-appendix header as a fresh table holding exactly one row. All entry
    ''' fields start empty or False, and only the office ID, client ID and form ID are filled in.
    ''' </summary>
    Private Function AddHtsFuhyoTokushu(ByVal userContext As UserContextData) As DataTable
        '項目追加定義
        Dim addedColumns As New AddedColumnCollection()
        ' These definitions are used only to create the columns. The values for the single row are
        ' set explicitly below.
        With addedColumns
            .Add("JimushoID", DBNull.Value)                 '事務所ID
            .Add("NaibuID", DBNull.Value)                   '内部ID
            .Add("ChohyoID", DBNull.Value)                  '帳表ID
            .Add("Meisho", DBNull.Value)                    '記載 名称
            .Add("NozeichiAddress1", DBNull.Value)          '記載 納税地住所
            .Add("NozeichiAddress2", DBNull.Value)          '記載 納税地住所
            .Add("ShozaichiAddress1", DBNull.Value)         '記載 本店所在地住所
            .Add("ShozaichiAddress2", DBNull.Value)         '記載 本店所在地住所
            .Add("GassanTaishoKyuyoGaku", DBNull.Value)     '記載 合算対象特殊関係者が使用人兼務役員である場合の給与
            .Add("KabuSosuShusshiSogaku", DBNull.Value)             '記載 株式等を3/4以上有する場合の判定_判定基礎_分子_株式等_総数
            .Add("KabuYakuinKabuShusshiKingaku", DBNull.Value)      '記載 株式等を3/4以上有する場合の判定_判定基礎_分子_株式等を有する役員に対する出資の金額
            .Add("KabuSuRate", DBNull.Value)                        '記載 株式等を3/4以上有する場合の判定_判定基礎_割合
            .Add("GiketsuSosu", DBNull.Value)                       '記載 株式等を3/4以上有する場合の判定_判定基礎_分子_議決権所有総数等_総数
            .Add("GiketsuYakuinGiketsuKensu", DBNull.Value)         '記載 株式等を3/4以上有する場合の判定_判定基礎_分子_議決権所有総数等_判定基礎となる議決権
            .Add("GiketsuSuRate", DBNull.Value)                     '記載 株式等を3/4以上有する場合の判定_判定基礎_割合
            .Add("ShainSosu", DBNull.Value)                         '記載 株式等を3/4以上有する場合の判定_判定基礎_分子_社員数の総数及び判定基礎となる社員数等_総数
            .Add("ShainYakuinGiketsuKensu", DBNull.Value)           '記載 株式等を3/4以上有する場合の判定_判定基礎_分子_社員数の総数及び判定基礎となる社員数等_判定基礎となる社員数
            .Add("ShainSuRate", DBNull.Value)                       '記載 株式等を3/4以上有する場合の判定_判定基礎_割合
            .Add("HanteiRate", DBNull.Value)                        '記載 株式等を3/4以上有する場合の判定_判定基礎_分母_企業等の判定基礎となる発行済株式等、議決権の総数又は出資金額 
            .Add("JomuSosu", DBNull.Value)                          '記載 同族判定の基礎となる株主等のうちに法人若しくは人格のない社団等がある場合の判定_判定基礎となる法人等の常務に従事する役員の総数
            .Add("JomuYakuinGiketsuKensu", DBNull.Value)            '記載 同族判定の基礎となる株主等のうちに法人若しくは人格のない社団等がある場合の判定_判定基礎となる法人等の常務に従事する役員が所有する議決権の数の総数
            .Add("JomuSuRate", DBNull.Value)                        '記載 同族判定の基礎となる株主等のうちに法人若しくは人格のない社団等がある場合の判定_判定割合
            .Add("HoninShimeiHojinName", DBNull.Value)              '記載 本人が会社の場合_会社名
            .Add("HoninYakushokuName", DBNull.Value)                '記載 本人が会社の場合_役職名
            .Add("HoninKabu", DBNull.Value)                         '記載 本人が会社の場合_株式等の総数（出資の総額）及びこれらに対応する議決権数
            .Add("HoninGiketsuSoto", DBNull.Value)                  '記載 本人が会社の場合_本人の持分
            .Add("HoninGiketsu", DBNull.Value)                      '記載 本人が会社の場合_本人の持分
            .Add("ShokeiKabuA", DBNull.Value)                       '記載 被相続人からの相続_相続開始の時
            .Add("ShokeiGiketsuA", DBNull.Value)                    '記載 被相続人からの相続_相続開始の時
            .Add("ShokeiYakuinBetsuA", DBNull.Value)                '記載 被相続人からの相続_相続開始の時
            .Add("ShokeiYakuinBetsuAKbn", False)                    '記載 被相続人からの相続_相続開始の時
            .Add("ShokeiKabuB", DBNull.Value)                       '記載 被相続人からの相続_相続開始の年に被相続人から相続又は遺贈により取得した場合
            .Add("ShokeiGiketsuB", DBNull.Value)                    '記載 被相続人からの相続_相続開始の年に被相続人から相続又は遺贈により取得した場合
            .Add("ShokeiYakuinBetsuB", DBNull.Value)                '記載 被相続人からの相続_相続開始の年に被相続人から相続又は遺贈により取得した場合
            .Add("ShokeiYakuinBetsuBKbn", False)                    '記載 被相続人からの相続_相続開始の年に被相続人から相続又は遺贈により取得した場合
            .Add("ShokeiKabuC", DBNull.Value)                       '記載 被相続人からの相続_相続開始の年に被相続人から相続又は遺贈により取得した場合
            .Add("ShokeiGiketsuC", DBNull.Value)                    '記載 被相続人からの相続_相続開始の年に被相続人から相続又は遺贈により取得した場合
            .Add("GokeiKabu", DBNull.Value)                         '記載 本人及び特殊関係者が所有する株式等の総数及びこれらに対応する議決権の数_計
            .Add("GokeiGiketsu", DBNull.Value)                      '記載 本人及び特殊関係者が所有する株式等の総数及びこれらに対応する議決権の数_計
            .Add("GokeiYakuinBetsu", DBNull.Value)                  '記載 本人及び特殊関係者が所有する株式等の総数及びこれらに対応する議決権の数_（役員別）
            .Add("TempuUtsushiUmuKbn", False)                       '記載 直前期末の株主名簿に記載された筆頭株主名等と現在のそれとの相違等の有無_区分
            .Add("TempuSonota", DBNull.Value)                       '記載 直前期末の株主名簿に記載された筆頭株主名等と現在のそれとの相違等の有無_その他異動の内容
            .Add("TempuSonotaUmuKbn", False)                        '記載 直前期末の株主名簿に記載された筆頭株主名等と現在のそれとの相違等の有無_その他異動の内容_有無区分
            .Add("RowVersion", DBNull.Value)                        '更新回数
            .Add("LastUpdateUserID", DBNull.Value)                  '更新者ログインユーザーID
            .Add("LastUpdateTime", DBNull.Value)                    '更新時間
        End With

        '新しいテーブルを作成する
        Dim newTable As New DataTable("M_HtsFuhyoTokushu2007")
        ' The table starts with no columns, so AddColumns defines the complete 2007 schema here.
        AddColumns(newTable, addedColumns)

        ' NewRow creates a row that fits the table's schema but is not yet part of the table. It
        ' is filled first and then added with Rows.Add further down.
        Dim newRow As DataRow = newTable.NewRow
        SetValue(newRow, "JimushoID", userContext.JimushoID)        '事務所ID
        ' The internal ID comes from the client object on the user context, so Komonsaki must not
        ' be Nothing.
        SetValue(newRow, "NaibuID", userContext.Komonsaki.NaibuID)  '内部ID
        ' The form ID is stored as the string "0". The detail table built by
        ' AddHtsFuhyoTokushuMeisai defines its ChohyoID with the same value.
        SetValue(newRow, "ChohyoID", "0")                           '帳表ID

        SetValue(newRow, "Meisho", DBNull.Value)                    '記載 名称
        SetValue(newRow, "NozeichiAddress1", DBNull.Value)          '記載 納税地住所
        SetValue(newRow, "NozeichiAddress2", DBNull.Value)          '記載 納税地住所
        SetValue(newRow, "ShozaichiAddress1", DBNull.Value)         '記載 本店所在地住所
        SetValue(newRow, "ShozaichiAddress2", DBNull.Value)         '記載 本店所在地住所
        SetValue(newRow, "GassanTaishoKyuyoGaku", DBNull.Value)     '記載 合算対象特殊関係者が使用人兼務役員である場合の給与
        SetValue(newRow, "KabuSosuShusshiSogaku", DBNull.Value)     '記載 株式等を3/4以上有する場合の判定_判定基礎_分子_株式等_総数
        SetValue(newRow, "KabuYakuinKabuShusshiKingaku", DBNull.Value)  '記載 株式等を3/4以上有する場合の判定_判定基礎_分子_株式等を有する役員に対する出資の金額
        SetValue(newRow, "KabuSuRate", DBNull.Value)                '記載 株式等を3/4以上有する場合の判定_判定基礎_割合
        SetValue(newRow, "GiketsuSosu", DBNull.Value)               '記載 株式等を3/4以上有する場合の判定_判定基礎_分子_議決権所有総数等_総数
        SetValue(newRow, "GiketsuYakuinGiketsuKensu", DBNull.Value)   '記載 株式等を3/4以上有する場合の判定_判定基礎_分子_議決権所有総数等_判定基礎となる議決権
        SetValue(newRow, "GiketsuSuRate", DBNull.Value)             '記載 株式等を3/4以上有する場合の判定_判定基礎_割合
        SetValue(newRow, "ShainSosu", DBNull.Value)                 '記載 株式等を3/4以上有する場合の判定_判定基礎_分子_社員数の総数及び判定基礎となる社員数等_総数
        SetValue(newRow, "ShainYakuinGiketsuKensu", DBNull.Value)   '記載 株式等を3/4以上有する場合の判定_判定基礎_分子_社員数の総数及び判定基礎となる社員数等_判定基礎となる社員数
        SetValue(newRow, "ShainSuRate", DBNull.Value)               '記載 株式等を3/4以上有する場合の判定_判定基礎_割合
        SetValue(newRow, "HanteiRate", DBNull.Value)                '記載 株式等を3/4以上有する場合の判定_判定基礎_分母_企業等の判定基礎となる発行済株式等、議決権の総数又は出資金額 
        SetValue(newRow, "JomuSosu", DBNull.Value)                  '記載 同族判定の基礎となる株主等のうちに法人若しくは人格のない社団等がある場合の判定_判定基礎となる法人等の常務に従事する役員の総数
        SetValue(newRow, "JomuYakuinGiketsuKensu", DBNull.Value)    '記載 同族判定の基礎となる株主等のうちに法人若しくは人格のない社団等がある場合の判定_判定基礎となる法人等の常務に従事する役員が所有する議決権の数の総数
        SetValue(newRow, "JomuSuRate", DBNull.Value)                '記載 同族判定の基礎となる株主等のうちに法人若しくは人格のない社団等がある場合の判定_判定割合
        SetValue(newRow, "HoninShimeiHojinName", DBNull.Value)      '記載 本人が会社の場合_会社名
        SetValue(newRow, "HoninYakushokuName", DBNull.Value)        '記載 本人が会社の場合_役職名
        SetValue(newRow, "HoninKabu", DBNull.Value)                 '記載 本人が会社の場合_株式等の総数（出資の総額）及びこれらに対応する議決権数
        SetValue(newRow, "HoninGiketsuSoto", DBNull.Value)          '記載 本人が会社の場合_本人の持分
        SetValue(newRow, "HoninGiketsu", DBNull.Value)              '記載 本人が会社の場合_本人の持分
        SetValue(newRow, "ShokeiKabuA", DBNull.Value)               '記載 被相続人からの相続_相続開始の時
        SetValue(newRow, "ShokeiGiketsuA", DBNull.Value)            '記載 被相続人からの相続_相続開始の時
        SetValue(newRow, "ShokeiYakuinBetsuA", DBNull.Value)        '記載 被相続人からの相続_相続開始の時
        SetValue(newRow, "ShokeiYakuinBetsuAKbn", False)            '記載 被相続人からの相続_相続開始の時
        SetValue(newRow, "ShokeiKabuB", DBNull.Value)               '記載 被相続人からの相続_相続開始の年に被相続人から相続又は遺贈により取得した場合
        SetValue(newRow, "ShokeiYakuinBetsuB", DBNull.Value)        '記載 被相続人からの相続_相続開始の年に被相続人から相続又は遺贈により取得した場合
        SetValue(newRow, "ShokeiYakuinBetsuBKbn", False)            '記載 被相続人からの相続_相続開始の年に被相続人から相続又は遺贈により取得した場合
        SetValue(newRow, "ShokeiKabuC", DBNull.Value)               '記載 被相続人からの相続_相続開始の年に被相続人から相続又は遺贈により取得した場合
        SetValue(newRow, "ShokeiGiketsuC", DBNull.Value)            '記載 被相続人からの相続_相続開始の年に被相続人から相続又は遺贈により取得した場合
        SetValue(newRow, "GokeiKabu", DBNull.Value)                 '記載 本人及び特殊関係者が所有する株式等の総数及びこれらに対応する議決権の数_計
        SetValue(newRow, "GokeiGiketsu", DBNull.Value)              '記載 本人及び特殊関係者が所有する株式等の総数及びこれらに対応する議決権の数_計
        SetValue(newRow, "GokeiYakuinBetsu", DBNull.Value)          '記載 本人及び特殊関係者が所有する株式等の総数及びこれらに対応する議決権の数_（役員別）
        SetValue(newRow, "GokeiYakuinBetsu", DBNull.Value)          '記載 本人及び特殊関係者が所有する株式等の総数及びこれらに対応する議決権の数_（役員別）
        SetValue(newRow, "TempuUtsushiUmuKbn", False)               '記載 直前期末の株主名簿に記載された筆頭株主名等と現在のそれとの相違等の有無_区分
        SetValue(newRow, "TempuSonota", DBNull.Value)               '記載 直前期末の株主名簿に記載された筆頭株主名等と現在のそれとの相違等の有無_その他異動の内容
        SetValue(newRow, "TempuSonotaUmuKbn", False)                '記載 直前期末の株主名簿に記載された筆頭株主名等と現在のそれとの相違等の有無_その他異動の内容_有無区分
        SetValue(newRow, "RowVersion", DBNull.Value)                '更新回数
        SetValue(newRow, "LastUpdateUserID", DBNull.Value)          '更新者ログインユーザーID
        SetValue(newRow, "LastUpdateTime", DBNull.Value)            '更新時間

        ' The header has exactly one row, keyed by the current user's office and client.
        newTable.Rows.Add(newRow)

        Return newTable
    End Function

    ''' <summary>
    ''' Builds the new special-appendix detail table: twenty empty rows, five for each MeisaiKbn
    ''' from "0" to "3", keyed by MeisaiKbn and MeisaiID.
    ''' </summary>
    Private Function AddHtsFuhyoTokushuMeisai(ByVal userContext As UserContextData) As DataTable
        '項目追加定義
        Dim addedColumns As New AddedColumnCollection()
        With addedColumns
            ' Office ID, internal ID and form ID are given only as values in the column
            ' definitions and are never set per row. Whatever the rows hold for them comes from
            ' how AddColumns applies these values.
            .Add("JimushoID", userContext.JimushoID)                    '事務所ID
            .Add("NaibuID", userContext.Komonsaki.NaibuID)              '内部ID
            .Add("ChohyoID", "0")                                       '帳表ID
            .Add("MeisaiKbn", DBNull.Value)                             '記載 法人税申告書別表２名称コード
            .Add("MeisaiID", DBNull.Value)                              '記載 種別／連番
            .Add("KanrenShimeiHojinName", DBNull.Value)                 '記載 関連者_氏名又は法人名
            .Add("KanrenZokugara", DBNull.Value)                        '記載 関連者_続柄
            .Add("KanrenYakushokuName", DBNull.Value)                   '記載 関連者_続柄等_役職名
            .Add("KanrenKabu", DBNull.Value)                            '記載 関連者_株式等の総数
            .Add("KanrenGiketsuSoto", DBNull.Value)                     '記載 関連者_議決権数
            .Add("KanrenGiketsu", DBNull.Value)                         '記載 関連者_議決権数
            ' JomuJujiYakuinKbn is defined with "1", and no row sets it. As with the keys above,
            ' the rows get it only through the column definition.
            .Add("JomuJujiYakuinKbn", "1")                              '記載 関連者_常務従事役員の場合_常務従事の有無の区分
            .Add("RowVersion", DBNull.Value)                            '更新回数
            .Add("LastUpdateUserID", DBNull.Value)                      '更新者ログインユーザーID
            .Add("LastUpdateTime", DBNull.Value)                        '更新時間
        End With

        ' The table name already carries the 2007 suffix because the table does not pass through
        ' ReplaceVersion.
        Dim newTable As New DataTable("M_HtsFuhyoTokushuMeisai2007")
        AddColumns(newTable, addedColumns)

        ' 明細行を作成する
        Dim newRow As DataRow = Nothing

        ' Each of the four loops adds five rows numbered 0 to 4 under one MeisaiKbn. Only
        ' MeisaiKbn and MeisaiID are set, and every other column is left at its default.
        For meisaiID As Integer = 0 To 4
            newRow = newTable.NewRow

            SetValue(newRow, "MeisaiKbn", "0")                  '記載 法人税申告書別表２名称コード
            SetValue(newRow, "MeisaiID", meisaiID)              '記載 種別／連番
            newTable.Rows.Add(newRow)
        Next

        ' The second block adds rows with MeisaiKbn "1" and MeisaiID 0 to 4. For example, the
        ' eighth row added overall has MeisaiKbn "1" and MeisaiID 2.
        For meisaiID As Integer = 0 To 4
            newRow = newTable.NewRow

            SetValue(newRow, "MeisaiKbn", "1")                  '記載 法人税申告書別表２名称コード
            SetValue(newRow, "MeisaiID", meisaiID)              '記載 種別／連番
            newTable.Rows.Add(newRow)
        Next


        ' The third block adds rows with MeisaiKbn "2". MeisaiID restarts at 0, so MeisaiID is
        ' unique only within a single MeisaiKbn.
        For meisaiID As Integer = 0 To 4
            newRow = newTable.NewRow

            SetValue(newRow, "MeisaiKbn", "2")                  '記載 法人税申告書別表２名称コード
            SetValue(newRow, "MeisaiID", meisaiID)              '記載 種別／連番
            newTable.Rows.Add(newRow)
        Next
        ' The last block adds rows with MeisaiKbn "3", bringing the table to 4 × 5 = 20 rows.
        For meisaiID As Integer = 0 To 4
            newRow = newTable.NewRow

            SetValue(newRow, "MeisaiKbn", "3")                  '記載 法人税申告書別表２名称コード
            SetValue(newRow, "MeisaiID", meisaiID)              '記載 種別／連番
            newTable.Rows.Add(newRow)
        Next

        ' The rows come out ordered by MeisaiKbn and then by MeisaiID, in the order they were
        ' added.
        Return newTable
    End Function
#End Region  ' Convert methods

End Class

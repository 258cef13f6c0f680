' Reshapes the tables of several forms for the conversion, one private function per table. Most
' functions copy the source DataTable with DataTable.Copy, so the caller's table is left as it
' was. They then add new typed columns, pass retired column names to RemoveColumns, or both, and
' return the copy. The others start from an empty table built by an Add... helper and fill it with
' fresh rows carrying the JimushoID and the Komonsaki NaibuID of the user context. The C06x05,
' C06x09 and C06x11 functions stamp every copied row before handing the table to a matching
' Create...Row helper, whose returned table becomes the result.
Imports Jalnorex.Pap05.Framework.Data


Partial Public Class HtsConvert2022Logic
    Inherits HtsConvertBase


    ''' <summary>
    ''' B06-26寄附金の額の特例控除等に関する事項の変換
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x26(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        '変換後のテーブル作成
        Dim convertedTable As DataTable = originalTable.Copy


        '削除するカラムを登録
        Dim removedColumnNames = New RemovedColumnCollection From {
            "HojinTokiShutokugakuTotal",
            "HojinTokiKojoLimit",
            "HojinTokizeiKojoKanogaku",
            "HojinTokiZeiChokaKoseigaku",
            "HojinTokiSpecialKojogaku",
            "HojinZenkiSashihikiKijunzangaku",
            "HojinZenkiSashihikiKijunzangakuKbn",
            "HojinZenkiSpecialKojogaku",
            "YokukiTokiZenkiKurikoshigaku",
            "YokukiTokiTokiKojoKanogaku",
            "YokukiTokiYokukiKurikoshigakuSoto",
            "YokukiTokiYokukiKurikoshigaku",
            "YokukiTotalYokukiKurikoshigaku",
            "SetsubiGaiyo"
        }

        ' The collected names are passed to RemoveColumns together with the copy, never with
        ' originalTable, so whatever that helper does to the columns leaves the caller's table
        ' untouched.
        RemoveColumns(convertedTable, removedColumnNames)

        Return convertedTable

    End Function

    ''' <summary>
    ''' B08-01関係対象事業の所得金額の計算に関する明細書
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB08x01(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        '変換後テーブル作成
        Dim convertedTable As DataTable = originalTable.Copy

        'カラムを追加
        convertedTable.Columns.Add("KankeiEkiFusannyuGakuHigaitoRateTotal", GetType(Decimal))
        ' All four total columns are Decimal with no default, so every row copied from
        ' originalTable holds DBNull in them until a later step writes a value. Columns.Add throws
        ' DuplicateNameException if the source already has a column of the same name, so the
        ' source must arrive without them.
        convertedTable.Columns.Add("KankeiEkiFusannyuGakuRateTotal", GetType(Decimal))
        convertedTable.Columns.Add("KankeiRishiSotoGakuTotal", GetType(Decimal))
        convertedTable.Columns.Add("KankeiRishiKojoHaitoGakuTotal", GetType(Decimal))

        Return convertedTable
    End Function

    ''' <summary>
    ''' B08-01f01関係対象事業の所得金額の計算に関する明細書_基本データ
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="convertedData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB08x01f01(ByVal userContext As UserContextData, ByVal convertedData As DataSet) As DataTable
        '変換後テーブル作成
        Dim convertedTable As DataTable = AddHtsB08x01f01()
        ' AddHtsB08x01f01 supplies the empty schema. NewRow only creates a detached row with that
        ' schema, and the row is not part of the table until Rows.Add further down.
        Dim convertedRow As DataRow = convertedTable.NewRow()

        Me.SetValue(convertedRow, "JimushoID", userContext.JimushoID)
        Me.SetValue(convertedRow, "NaibuID", userContext.Komonsaki.NaibuID)
        ' Only the two key columns and this flag are written. Every other column of the new row
        ' keeps whatever default the schema from AddHtsB08x01f01 gives it.
        Me.SetValue(convertedRow, "RishiKojoGakuCalcKbn", False)

        ' One row is added per call, so the returned table always holds a single record for the
        ' office and client taken from userContext.
        convertedTable.Rows.Add(convertedRow)

        Return convertedTable
    End Function

    ''' <summary>
    ''' B08-01f01関係対象事業の所得金額の計算に関する明細書_
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB08x01KankeiMeisai(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        '変換後テーブル作成
        Dim convertedTable As DataTable = originalTable.Copy

        'カラムを追加
        convertedTable.Columns.Add("KankeiEkiFusannyuGakuHigaitoRate", GetType(Decimal))
        ' These four are the per-row counterparts of the total columns that ConvertHtsB08x01 adds
        ' (the same names without the Total suffix). Like those, they start as DBNull in every
        ' copied row.
        convertedTable.Columns.Add("KankeiEkiFusannyuGakuRate", GetType(Decimal))
        convertedTable.Columns.Add("KankeiRishiSotoGaku", GetType(Decimal))
        convertedTable.Columns.Add("KankeiRishiKojoHaitoGaku", GetType(Decimal))
        ' Existing columns and values come through unchanged; only the four new, empty columns
        ' distinguish the result from originalTable.
        Return convertedTable
    End Function

    ''' <summary>
    ''' B08-01f01関係対象事業の所得金額の計算に関する明細書_その他取引事業Table
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB08x01OtherMeisai(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        '変換後テーブル作成
        Dim convertedTable As DataTable = originalTable.Copy

        'カラムを追加
        convertedTable.Columns.Add("OtherHoyuRate", GetType(String))

        ' OtherHoyuRate is typed as String, unlike the Decimal columns added to the Kankei tables,
        ' so code reading it gets text rather than a number. Each copied row starts with DBNull
        ' here.
        Return convertedTable
    End Function

    ''' <summary>
    ''' B16-01事業税及び地方法人特別税に関する特別控除額の計算に関する明細書
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB16x01(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        '変換後テーブル作成
        Dim convertedTable As DataTable = originalTable.Copy

        'カラムを追加
        convertedTable.Columns.Add("ZenkiFusokuGakuUchi", GetType(Decimal))

        '削除するカラムを登録
        Dim removedColumnNames = New RemovedColumnCollection From {
            "ZenkiFusokuGakuSoto"
        }

        ' ZenkiFusokuGakuUchi is added before ZenkiFusokuGakuSoto is passed to RemoveColumns, and
        ' nothing copies values between them. Any figures in the old column are therefore not
        ' carried into the new one by this function.
        RemoveColumns(convertedTable, removedColumnNames)

        Return convertedTable
    End Function

    ''' <summary>
    ''' B16-01事業税及び地方法人特別税に関する特別控除額の計算に関する明細書（明細）
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB16x01Meisai(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        '変換後テーブル作成
        Dim convertedTable As DataTable = originalTable.Copy

        'カラムを追加
        convertedTable.Columns.Add("ZenkiFusokuGakuUchi", GetType(Decimal))
        ' The detail table receives ZenkiChoseiFusokuGaku as well as the ZenkiFusokuGakuUchi
        ' column that the header table ConvertHtsB16x01 also gets. Both start as DBNull in every
        ' copied row.
        convertedTable.Columns.Add("ZenkiChoseiFusokuGaku", GetType(Decimal))

        '削除するカラムを登録
        Dim removedColumnNames = New RemovedColumnCollection From {
            "ZenkiFusokuGakuSoto"
        }

        ' The same single retired name is used as in ConvertHtsB16x01, so the header and detail
        ' tables end up with the same change to that column set.
        RemoveColumns(convertedTable, removedColumnNames)

        Return convertedTable
    End Function

    ''' <summary>
    ''' B16-02欠損金額の損金算入に関する申告書
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB16x02(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        '変換後テーブル作成
        Dim convertedTable As DataTable = originalTable.Copy

        'カラムを追加
        convertedTable.Columns.Add("KisoZenkiKurikoshiSpecialUchi", GetType(Decimal))
        ' Two Decimal columns are added here. If originalTable already had either name,
        ' Columns.Add would throw before any column is removed, so the source must not contain
        ' them.
        convertedTable.Columns.Add("ZenkiFusokuGakuUchi", GetType(Decimal))

        '削除するカラムを登録
        Dim removedColumnNames = New RemovedColumnCollection From {
            "ZenkiFusokuGakuSoto"
        }

        ' Removal comes after the additions. A failure in Columns.Add therefore leaves the copy
        ' with ZenkiFusokuGakuSoto still present, and since the exception escapes, the caller gets
        ' no table at all.
        RemoveColumns(convertedTable, removedColumnNames)

        Return convertedTable
    End Function

    ''' <summary>
    ''' B16-02欠損金額の損金算入に関する申告書（明細）
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB16x02Meisai(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        '変換後テーブル作成
        Dim convertedTable As DataTable = originalTable.Copy

        'カラムを追加
        convertedTable.Columns.Add("KisoZenkiKurikoshiSpecialUchi", GetType(Decimal))
        ' KisoZenkiChoseiKurikoshiSpecial and ZenkiChoseiFusokuGaku exist only on this detail
        ' table, not on the ConvertHtsB16x02 header. The other two columns mirror the header's
        ' additions.
        convertedTable.Columns.Add("KisoZenkiChoseiKurikoshiSpecial", GetType(Decimal))
        ' Column order follows the order of these Add calls, after all columns copied from
        ' originalTable.
        convertedTable.Columns.Add("ZenkiFusokuGakuUchi", GetType(Decimal))
        convertedTable.Columns.Add("ZenkiChoseiFusokuGaku", GetType(Decimal))

        '削除するカラムを登録
        Dim removedColumnNames = New RemovedColumnCollection From {
            "ZenkiFusokuGakuSoto"
        }

        ' This is the same single-name removal as in ConvertHtsB16x02, keeping header and detail
        ' aligned on the retired column.
        RemoveColumns(convertedTable, removedColumnNames)

        Return convertedTable
    End Function

    ''' <summary>
    ''' B16-04特定寄附金を支出した場合などの特別控除額の計算に関する明細書
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB16x04(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        '変換後テーブル作成
        Dim convertedTable As DataTable = originalTable.Copy

        '削除するカラムを登録
        Dim removedColumnNames = New RemovedColumnCollection From {
            "SpecialShokyakuLimitSoto",
            "SpecialShokyakuLimit",
            "ZenkiFusokuGaku",
            "TokiAllShokyakuLimitTotal",
            "FusokuYokukiKurikoshiFusokuGaku",
            "FusokuTokiRoundGaku",
            "FusokuYokukiKurikoshiGaku",
            "FusokuYokukiKurikoshiZenkiGaku",
            "FusokuYokukiKurikoshiTokiGaku",
            "MergerSpecialShokyakuFusokuGaku"
        }
        ' Ten names are listed and nothing is added, so the result has the same rows as
        ' originalTable with only these columns passed to RemoveColumns.
        RemoveColumns(convertedTable, removedColumnNames)
        Return convertedTable
    End Function

    ''' <summary>
    ''' B16-04特定寄附金を支出した場合などの特別控除額の計算に関する明細書 （明細）
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB16x04Meisai(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        '変換後テーブル作成
        Dim convertedTable As DataTable = originalTable.Copy

        '削除するカラムを登録
        Dim removedColumnNames = New RemovedColumnCollection From {
            "KubunNumber",
            "KubunNumberSub",
            "TekiyoMeisaiID",
            "TekiyoJo",
            "TekiyoJo2",
            "TekiyoKo",
            "TekiyoJoKoShokyakuRitsu",
            "SpecialShokyakuLimitSoto",
            "SpecialShokyakuLimit",
            "ZenkiFusokuGaku",
            "TokiAllShokyakuLimitTotal",
            "TokiAllShokyakuLimitTotalKbn",
            "FusokuYokukiKurikoshiFusokuGaku",
            "FusokuTokiRoundGaku",
            "FusokuYokukiKurikoshiGaku",
            "FusokuYokukiKurikoshiZenkiGaku",
            "FusokuYokukiKurikoshiTokiGaku",
            "FusokuYokukiKurikoshiTokiGakuKbn",
            "MergerSpecialShokyakuFusokuGaku"
        }
        ' The nineteen names here cover all ten from the ConvertHtsB16x04 list. They add the seven
        ' Kubun/Tekiyo columns plus the two Kbn columns TokiAllShokyakuLimitTotalKbn and
        ' FusokuYokukiKurikoshiTokiGakuKbn.
        RemoveColumns(convertedTable, removedColumnNames)
        ' Rows are kept one for one. Only the column set narrows, so row count and order match
        ' originalTable.
        Return convertedTable
    End Function

    ''' <summary>
    ''' C06-06その他の事項
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06x06(ByVal userContext As UserContextData) As DataTable
        '変換後テーブル作成
        Dim convertedTable As DataTable = AddHtsC06x06()
        ' No source table is read. The row is built entirely from userContext on the schema that
        ' AddHtsC06x06 returns.
        Dim convertedRow As DataRow = convertedTable.NewRow

        ' Only the two key columns are set. Every other column keeps the schema default, which for
        ' a DataTable column without a DefaultValue is DBNull.
        Me.SetValue(convertedRow, "JimushoID", userContext.JimushoID)
        Me.SetValue(convertedRow, "NaibuID", userContext.Komonsaki.NaibuID)

        'テーブルへ追加
        convertedTable.Rows.Add(convertedRow)

        ' The result always contains exactly one row.
        Return convertedTable
    End Function

    ''' <summary>
    ''' C06-05 別表六（一）一  所得税額の控除に関する明細書 法人税額の計算
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06x05(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        '変換後のテーブル生成
        Dim convertedTable As DataTable = originalTable.Copy

        'カラム追加
        convertedTable.Columns.Add("JigyoYoshikiKbn", GetType(String))
        ' Ten columns are added: JigyoYoshikiKbn as String and nine Boolean flag columns. The loop
        ' below fills all ten on every copied row, so none of these rows is left with DBNull in
        ' them.
        convertedTable.Columns.Add("KasanSubTotalKbn", GetType(Boolean))
        convertedTable.Columns.Add("GenzanSubTotalKbn", GetType(Boolean))
        convertedTable.Columns.Add("KariTotalKbn", GetType(Boolean))
        convertedTable.Columns.Add("ReKariTotalKbn", GetType(Boolean))
        convertedTable.Columns.Add("HikazeiSaikutsuShotokuGakuKbn", GetType(Boolean))
        convertedTable.Columns.Add("HikazeiSubTotalKbn", GetType(Boolean))
        convertedTable.Columns.Add("SahihikiShotokuTotalKbn", GetType(Boolean))
        convertedTable.Columns.Add("ReSahihikiShotokuTotalKbn", GetType(Boolean))
        convertedTable.Columns.Add("ShotokuTotalKbn", GetType(Boolean))

        ' The rows are only edited, never added, inside this For Each, so the enumeration over
        ' Rows stays valid. Adding rows is left to CreateHtsC06x05Row, which runs after the loop.
        For Each convertedRow As DataRow In convertedTable.Rows
            ' "0" is a String to match the String type of JigyoYoshikiKbn. Every row that came
            ' from originalTable gets the same value.
            SetValue(convertedRow, "JigyoYoshikiKbn", "0")
            '縦組み計用の区分を設定しておく
            SetValue(convertedRow, "KasanSubTotalKbn", False)
            SetValue(convertedRow, "GenzanSubTotalKbn", False)
            SetValue(convertedRow, "KariTotalKbn", False)
            SetValue(convertedRow, "ReKariTotalKbn", False)
            SetValue(convertedRow, "HikazeiSaikutsuShotokuGakuKbn", False)
            SetValue(convertedRow, "HikazeiSubTotalKbn", False)
            SetValue(convertedRow, "SahihikiShotokuTotalKbn", False)
            SetValue(convertedRow, "ReSahihikiShotokuTotalKbn", False)
            SetValue(convertedRow, "ShotokuTotalKbn", False)
        Next

        ' The loop has already finished when this runs, so rows that CreateHtsC06x05Row adds are
        ' not stamped by it. The helper's return value replaces convertedTable and is what the
        ' caller receives.
        convertedTable = CreateHtsC06x05Row(userContext, convertedTable)

        Return convertedTable

    End Function


    ''' <summary>
    ''' C06-06その他の
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06x06ShunyuMeisai(ByVal userContext As UserContextData) As DataTable
        '変換後テーブル作成
        Dim convertedTable As DataTable = AddHtsC06x06ShunyuMeisai()
        Dim convertedRow As DataRow

        ' "0 To 6" is inclusive, so seven detail rows are created with MeisaiID 0, 1, 2, 3, 4, 5
        ' and 6. Each carries the same JimushoID and NaibuID.
        For i As Integer = 0 To 6
            convertedRow = convertedTable.NewRow()
            Me.SetValue(convertedRow, "JimushoID", userContext.JimushoID)
            Me.SetValue(convertedRow, "NaibuID", userContext.Komonsaki.NaibuID)
            ' MeisaiID is the loop counter, so the rows are numbered from zero with no gaps, in
            ' the order they are added.
            Me.SetValue(convertedRow, "MeisaiID", i)
            convertedTable.Rows.Add(convertedRow)
        Next

        Return convertedTable
    End Function

    ''' <summary>
    ''' C06-06その他の事
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06x06KojoMeisai(ByVal userContext As UserContextData) As DataTable
        '変換後テーブル作成
        Dim convertedTable As DataTable = AddHtsC06x06KojoMeisai()
        Dim convertedRow As DataRow

        ' "0 To 4" is inclusive, giving five rows with MeisaiID 0 to 4. That is two fewer than the
        ' seven rows of ConvertHtsC06x06ShunyuMeisai.
        For i As Integer = 0 To 4
            convertedRow = convertedTable.NewRow()
            Me.SetValue(convertedRow, "JimushoID", userContext.JimushoID)
            Me.SetValue(convertedRow, "NaibuID", userContext.Komonsaki.NaibuID)
            ' The counter i doubles as MeisaiID, so it must stay an Integer range starting at zero
            ' if rows are meant to be numbered consecutively from 0.
            Me.SetValue(convertedRow, "MeisaiID", i)
            convertedTable.Rows.Add(convertedRow)
        Next

        Return convertedTable
    End Function

    ''' <summary>
    '''C06-09 別表六（四）一　租税特別措置法の準用による控除所得税額又は控除外国税額の計算に関する明細書 （その一）
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06x09(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable

        '変換後のテーブル生成
        Dim convertedTable As DataTable = originalTable.Copy

        'カラム追加
        convertedTable.Columns.Add("JigyoYoshikiKbn", GetType(String))

        ' Each row copied from originalTable is marked "0" before CreateHtsC06x09Row runs. An
        ' empty originalTable simply skips the loop and still reaches that helper.
        For Each convertedRow As DataRow In convertedTable.Rows
            SetValue(convertedRow, "JigyoYoshikiKbn", "0")
        Next

        '元付けの行を作成
        convertedTable = CreateHtsC06x09Row(userContext, convertedTable)

        ' The table returned by CreateHtsC06x09Row, not the copy made above, is what the caller
        ' gets.
        Return convertedTable

    End Function

    ''' <summary>
    '''C06-09（明細） 別表六（四）一　租税特別措置法の準用による控除所得税額又は控除外国税額の計算に関する明細書 （その一）
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06x09Meisai(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable

        '変換後のテーブル生成
        Dim convertedTable As DataTable = originalTable.Copy

        'カラム追加
        convertedTable.Columns.Add("JigyoYoshikiKbn", GetType(String))

        ' This follows the same steps as ConvertHtsC06x09 but ends in the detail helper
        ' CreateHtsC06x09MeisaiRow. The copied rows get "0" first, and rows added by the helper
        ' are not touched by this loop.
        For Each convertedRow As DataRow In convertedTable.Rows
            SetValue(convertedRow, "JigyoYoshikiKbn", "0")
        Next

        '元付けの行を作成
        convertedTable = CreateHtsC06x09MeisaiRow(userContext, convertedTable)

        ' The helper's returned table is the result, so any rows it adds are part of what the
        ' caller receives.
        Return convertedTable

    End Function

    ''' <summary>
    '''C06-11別表六（四）二　租税特別措置法の準用による控除所得税額又は控除外国税額の計算に関する明細書 （その二）
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06x11(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable

        '変換後のテーブル生成
        Dim convertedTable As DataTable = originalTable.Copy

        'カラム追加
        convertedTable.Columns.Add("JigyoYoshikiKbn", GetType(String))

        ' Copied rows are stamped with "0" while the table holds only rows from originalTable.
        ' CreateHtsC06x11Row runs only afterwards, so rows it adds are not covered by this loop.
        For Each convertedRow As DataRow In convertedTable.Rows
            SetValue(convertedRow, "JigyoYoshikiKbn", "0")
        Next

        '元付けの行を作成
        convertedTable = CreateHtsC06x11Row(userContext, convertedTable)

        ' The table returned by CreateHtsC06x11Row is the one handed back.
        Return convertedTable

    End Function

    ''' <summary>
    ''' C06-02 法人税関係特別控除額に関する明細書
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="convertedData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06Sono2(ByVal userContext As UserContextData, ByVal convertedData As DataSet) As DataTable
        '変換後テーブル作成
        Dim convertedTable As DataTable = AddHtsC06Sono2()

        ' The data set must already hold a table named M_HtsC06x2022. DataTableCollection returns
        ' Nothing for an unknown name, and .Rows would then throw. One output row is built per
        ' source row, so an empty source table yields an empty result.
        For Each originalRow As DataRow In convertedData.Tables("M_HtsC06x2022").Rows
            Dim convertedRow As DataRow = convertedTable.NewRow()

            ' Inside the With block, .Item reads from the source row by column name.
            ' DataRow.Item(String) throws ArgumentException for a name the source table lacks, so
            ' every name read here must exist in M_HtsC06x2022.
            With originalRow
                Me.SetValue(convertedRow, "JimushoID", userContext.JimushoID)
                Me.SetValue(convertedRow, "NaibuID", userContext.Komonsaki.NaibuID)
                ' Keys come from userContext and apply to every row, while the prefecture code and
                ' name come from each source row. Rows for different prefectures therefore share
                ' JimushoID and NaibuID.
                Me.SetValue(convertedRow, "TodofukenCode", .Item("TodofukenCode"))
                Me.SetValue(convertedRow, "TodofukenName", .Item("TodofukenName"))
                ' ChohyoSakuseiKbn is always False on a converted row, whatever the source holds.
                Me.SetValue(convertedRow, "ChohyoSakuseiKbn", False)
                Me.SetValue(convertedRow, "SeiriNumber", .Item("SeiriNumber"))
                Me.SetValue(convertedRow, "JimushoNumber", .Item("JimushoNumber"))
                Me.SetValue(convertedRow, "HojinNumber", .Item("HojinNumber"))
                Me.SetValue(convertedRow, "ShinokuKbn", .Item("ShinokuKbn"))
                Me.SetValue(convertedRow, "TeishutsuKenzeiName", .Item("TeishutsuKenzeiName"))
                Me.SetValue(convertedRow, "TeishutsuKenzeiNameKbn", .Item("TeishutsuKenzeiNameKbn"))
                Me.SetValue(convertedRow, "EltaxChihoKokyoCode", .Item("EltaxChihoKokyoCode"))
                Me.SetValue(convertedRow, "EltaxZeimuJimushoCode", .Item("EltaxZeimuJimushoCode"))
                Me.SetValue(convertedRow, "ShitenAddress", .Item("ShitenAddress"))
                Me.SetValue(convertedRow, "ShitenAddressJigyosyoRendo", .Item("ShitenAddressJigyosyoRendo"))
                Me.SetValue(convertedRow, "ShitenAddressKbn", .Item("ShitenAddressKbn"))
                Me.SetValue(convertedRow, "HontenAddress", .Item("HontenAddress"))
                Me.SetValue(convertedRow, "HontenAddressJigyosyoRendo", .Item("HontenAddressJigyosyoRendo"))
                Me.SetValue(convertedRow, "HontenAddressKbn", .Item("HontenAddressKbn"))
                Me.SetValue(convertedRow, "TelShigai", .Item("TelShigai"))
                Me.SetValue(convertedRow, "TelShinai", .Item("TelShinai"))
                Me.SetValue(convertedRow, "TelBango", .Item("TelBango"))
                Me.SetValue(convertedRow, "TelKbn", .Item("TelKbn"))
                Me.SetValue(convertedRow, "TelShigaiRendo", .Item("TelShigaiRendo"))
                Me.SetValue(convertedRow, "TelShinaiRendo", .Item("TelShinaiRendo"))
                Me.SetValue(convertedRow, "TelBangoRendo", .Item("TelBangoRendo"))
                Me.SetValue(convertedRow, "HojinName", .Item("HojinName"))
                Me.SetValue(convertedRow, "HojinNameKbn", .Item("HojinNameKbn"))
                Me.SetValue(convertedRow, "HojinFurigana", .Item("HojinFurigana"))
                Me.SetValue(convertedRow, "HojinFuriganaKbn", .Item("HojinFuriganaKbn"))
                Me.SetValue(convertedRow, "DaihyoshaName", .Item("DaihyoshaName"))
                Me.SetValue(convertedRow, "DaihyoshaNameKbn", .Item("DaihyoshaNameKbn"))
                Me.SetValue(convertedRow, "DaihyoshaFurigana", .Item("DaihyoshaFurigana"))
                Me.SetValue(convertedRow, "DaihyoshaFuriganaKbn", .Item("DaihyoshaFuriganaKbn"))
                Me.SetValue(convertedRow, "KeiriSekininshaName", .Item("KeiriSekininshaName"))
                Me.SetValue(convertedRow, "KeiriSekininshaNameKbn", .Item("KeiriSekininshaNameKbn"))
                Me.SetValue(convertedRow, "KeiriSekininshaFurigana", .Item("KeiriSekininshaFurigana"))
                Me.SetValue(convertedRow, "KeiriSekininshaFuriganaKbn", .Item("KeiriSekininshaFuriganaKbn"))
                Me.SetValue(convertedRow, "JigyoShumoku", .Item("JigyoShumoku"))
                Me.SetValue(convertedRow, "JigyoShumokuKbn", .Item("JigyoShumokuKbn"))
                ' From here to the tax-rate and payment flags, each Kbn column is set to False
                ' rather than copied. The copied columns resume at KanpuchukanNofuGaku.
                Me.SetValue(convertedRow, "HojinZeiwariRitsuKbn", False)
                Me.SetValue(convertedRow, "ForeignHojinKojoGakuKbn", False)
                Me.SetValue(convertedRow, "KintowariNenGakuKbn", False)
                Me.SetValue(convertedRow, "KintowariNenKintowariGakuKbn", False)
                Me.SetValue(convertedRow, "NofuDofukenminZeiKbn", False)
                Me.SetValue(convertedRow, "TokyoSpecialKazeiRitsuKbn", False)
                Me.SetValue(convertedRow, "TokyoshichosonlKazeiRitsuKbn", False)
                Me.SetValue(convertedRow, "D1Shotokuwari400UnderZeiRitsuKbn", False)
                Me.SetValue(convertedRow, "D1Shotokuwari800UnderZeiRitsuKbn", False)
                Me.SetValue(convertedRow, "D1Shotokuwari800OverZeiRitsuKbn", False)
                Me.SetValue(convertedRow, "D1ShotokuwariKeigenZeiRitsuKbn", False)
                Me.SetValue(convertedRow, "D1FukakachiZeiRitsuKbn", False)
                Me.SetValue(convertedRow, "D1ShihonZeiRitsuKbn", False)
                Me.SetValue(convertedRow, "D3ShotokuwariZeiRitsuKbn", False)
                Me.SetValue(convertedRow, "D3FukakachiZeiRitsuKbn", False)
                Me.SetValue(convertedRow, "D3ShihonZeiRitsuKbn", False)
                Me.SetValue(convertedRow, "D3ShunyuZeiRitsuKbn", False)
                Me.SetValue(convertedRow, "KakuteiToukiJigyoZeiGakuKbn", False)
                Me.SetValue(convertedRow, "D1NofuJigyoZeiShotokuwariGakuKbn", False)
                Me.SetValue(convertedRow, "D1NofuJigyoZeiFukakachiGakuKbn", False)
                Me.SetValue(convertedRow, "D1NofuJigyoZeiShihonGakuKbn", False)
                Me.SetValue(convertedRow, "D1NofuJigyoZeiShunyuGakuKbn", False)
                Me.SetValue(convertedRow, "D3NofuJigyoZeiShotokuwariGakuKbn", False)
                Me.SetValue(convertedRow, "D3NofuJigyoZeiFukakachiGakuKbn", False)
                Me.SetValue(convertedRow, "D3NofuJigyoZeiShihonGakuKbn", False)
                Me.SetValue(convertedRow, "D3NofuJigyoZeiShunyuGakuKbn", False)
                Me.SetValue(convertedRow, "ShotokuwariZeiritsuKbn", False)
                Me.SetValue(convertedRow, "ShunyuwariZeiritsuKbn", False)
                ' The refund and adviser columns are copied in pairs of a value and its Kbn,
                ' taking both from the source row unchanged.
                Me.SetValue(convertedRow, "KanpuchukanNofuGaku", .Item("KanpuchukanNofuGaku"))
                Me.SetValue(convertedRow, "KanpuchukanNofuGakuKbn", .Item("KanpuchukanNofuGakuKbn"))
                Me.SetValue(convertedRow, "KampuKinyuBankName", .Item("KampuKinyuBankName"))
                Me.SetValue(convertedRow, "KampuKinyuBankNameKbn", .Item("KampuKinyuBankNameKbn"))
                Me.SetValue(convertedRow, "KampuKinyuShitenName", .Item("KampuKinyuShitenName"))
                Me.SetValue(convertedRow, "KampuKinyuShitenNameKbn", .Item("KampuKinyuShitenNameKbn"))
                Me.SetValue(convertedRow, "KampuKinyuYokinName", .Item("KampuKinyuYokinName"))
                Me.SetValue(convertedRow, "KampuKinyuYokinNameKbn", .Item("KampuKinyuYokinNameKbn"))
                Me.SetValue(convertedRow, "KampuKinyuKozaNumber", .Item("KampuKinyuKozaNumber"))
                Me.SetValue(convertedRow, "KampuKinyuKozaNumberKbn", .Item("KampuKinyuKozaNumberKbn"))
                Me.SetValue(convertedRow, "HtsJimushoName", .Item("HtsJimushoName"))
                Me.SetValue(convertedRow, "HtsJimushoNameKbn", .Item("HtsJimushoNameKbn"))
                Me.SetValue(convertedRow, "KanyoZeirishiName", .Item("KanyoZeirishiName"))
                Me.SetValue(convertedRow, "KanyoZeirishiNameKbn", .Item("KanyoZeirishiNameKbn"))
                Me.SetValue(convertedRow, "KanyoZeirishiTel", .Item("KanyoZeirishiTel"))
                Me.SetValue(convertedRow, "KanyoZeirishiTelKbn", .Item("KanyoZeirishiTelKbn"))
                ' These nine payment Kbn columns (NofuKanriNumberKbn to
                ' NofuJigyoChihohojintokubetsuKbn) are again forced to False rather than read from
                ' the source row.
                Me.SetValue(convertedRow, "NofuKanriNumberKbn", False)
                Me.SetValue(convertedRow, "NofudofuHojinzeiKbn", False)
                Me.SetValue(convertedRow, "NofudofuKintowariKbn", False)
                Me.SetValue(convertedRow, "NofuJigyoShotokuwariKbn", False)
                Me.SetValue(convertedRow, "NofuJigyoFukakatiwariKbn", False)
                Me.SetValue(convertedRow, "NofuJigyoShihonwariKbn", False)
                Me.SetValue(convertedRow, "NofuJigyoShunyuwariKbn", False)
                Me.SetValue(convertedRow, "NofuJigyoChihohojintokubetsuKbn", False)
                Me.SetValue(convertedRow, "InyoShurui", .Item("InyoShurui"))
                Me.SetValue(convertedRow, "InyoJigyoshoName", .Item("InyoJigyoshoName"))
                Me.SetValue(convertedRow, "InyoAddress", .Item("InyoAddress"))
                Me.SetValue(convertedRow, "InyoJugyoshaTotal", .Item("InyoJugyoshaTotal"))
                Me.SetValue(convertedRow, "InyoTokyoShichosonJigyoshoName", .Item("InyoTokyoShichosonJigyoshoName"))
                Me.SetValue(convertedRow, "InyoTokyoShichosonAddress", .Item("InyoTokyoShichosonAddress"))
                Me.SetValue(convertedRow, "InyoTokyoShichosonJugyoshaTotal", .Item("InyoTokyoShichosonJugyoshaTotal"))
                Me.SetValue(convertedRow, "BunkatsuKijunJigyoZei", .Item("BunkatsuKijunJigyoZei"))
                Me.SetValue(convertedRow, "BunkatsuKijunHojinzeiwari", .Item("BunkatsuKijunHojinzeiwari"))
                Me.SetValue(convertedRow, "BunkatsuKijunTokubetsuku", .Item("BunkatsuKijunTokubetsuku"))
                Me.SetValue(convertedRow, "BunkatsuKijunShichoson", .Item("BunkatsuKijunShichoson"))
                ' NofuTodofukenCode is the last column copied. Any column of the AddHtsC06Sono2
                ' schema not named in this block keeps its schema default.
                Me.SetValue(convertedRow, "NofuTodofukenCode", .Item("NofuTodofukenCode"))
            End With
            '新しい法人税額の計算に関する明細書を追加
            convertedTable.Rows.Add(convertedRow)
        Next

        ' The returned table has as many rows as M_HtsC06x2022, in the same order, each added once
        ' inside the loop.
        Return convertedTable
    End Function


End Class

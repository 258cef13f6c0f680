' The methods here build or reshape the DataTables for the 2022 conversion, and each returns a new
' table without touching its input. Several copy a source table, add new columns and give every
' copied row "0" in "JigyoYoshikiKbn" before a Create...Row helper adds rows. Two others rebuild
' prefecture tables from the "M_HtsYoteiDofuken2022" table of an already converted DataSet, so
' that table must be converted first. The HtsWB tables start with one row keyed by the user
' context, ConvertHtsWordProcessorOutputInfo renames report class names, and AddHtsB08x01f01
' defines an empty schema.
Option Strict On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Hts.Convert.BusinessData

Partial Public Class HtsConvert2022Logic
    Inherits HtsConvertBase

#Region "Convert Methods"

#Region "Hts Convert Table"

    ''' <summary>
    ''' ÄÕ±*£«²1âŠüìr
    ''' </summary>
    ''' <param name="originalTable">³ÎÌcÄÕ±*Ì\H</param>
    ''' <returns>ÏZãÌcÄÕ±*Ì\H</returns>
    Private Function ConvertHtsC06x11Meisai(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        ' VîÌÄÕ±*Ì\H
        Dim table As DataTable = originalTable.Copy()

        ' ÄÕ±*XV
        table.Columns.Add("JigyoYoshikiKbn", GetType(String))
        ' The column is added to the schema first so this loop can fill it. Every row carried over
        ' from the original gets "0" here, before CreateHtsC06x11MeisaiRow adds its rows, so old
        ' rows never keep the DBNull that a new column would otherwise hold.
        For Each row As DataRow In table.Rows
            SetValue(row, "JigyoYoshikiKbn", "0")
        Next row

        ' f[^ÇÁ
        table = CreateHtsC06x11MeisaiRow(userContext, table)

        ' The result is whatever CreateHtsC06x11MeisaiRow returns, which need not be the same
        ' instance as the copy made above.
        Return table

    End Function

    ''' <summary>
    ''' ÄÕ±*£ÂÂÂ02âŠüìr
    ''' </summary>
    ''' <param name="originalTable">³ÎÌcÄÕ±*Ì\H</param>
    ''' <returns>ÏZãÌcÄÕ±*Ì\H</returns>
    Private Function ConvertHtsC07x02(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        ' VîÌÄÕ±*Ì\H
        Dim table As DataTable = originalTable.Copy()

        ' ÄÕ±*XV
        table.Columns.Add("ToshoShinkokuZeiJodan", GetType(Decimal))
        ' The two decimal columns are only added, with no default, so every existing row holds
        ' DBNull in both.
        table.Columns.Add("ToshoShinkokuZeiGedan", GetType(Decimal))

        ' No row-creation helper is called here, so the returned table has exactly as many rows as
        ' the input.
        Return table

    End Function

    ''' <summary>
    ''' ÄÕ±*£Â最ÃnÌA50%
    ''' </summary>
    ''' <param name="originalTable">³ÎÌcÄÕ±*Ì\H</param>
    ''' <returns>ÏZãÌcÄÕ±*Ì\H</returns>
    Private Function ConvertHtsC10(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        ' VîÌÄÕ±*Ì\H
        Dim table As DataTable = originalTable.Copy()

        ' ÄÕ±*XV
        table.Columns.Add("JigyoYoshikiKbn", GetType(String))
        ' This is the same defaulting step as in ConvertHtsC06x11Meisai: old rows get "0" before
        ' CreateHtsC10Row runs.
        For Each row As DataRow In table.Rows
            SetValue(row, "JigyoYoshikiKbn", "0")
        Next row

        ' f[^ÇÁ
        table = CreateHtsC10Row(userContext, table)

        ' The returned table is the one produced by CreateHtsC10Row.
        Return table

    End Function

    ''' <summary>
    ''' ÄÕ±*£100~nÌA50%
    ''' </summary>
    ''' <param name="originalTable">³ÎÌcÄÕ±*Ì\H</param>
    ''' <returns>ÏZãÌcÄÕ±*Ì\H</returns>
    Private Function ConvertHtsC10xSeizo(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        ' VîÌÄÕ±*Ì\H
        Dim table As DataTable = originalTable.Copy()

        ' ÄÕ±*XV
        table.Columns.Add("JigyoYoshikiKbn", GetType(String))
        ' Copied rows get "0" before CreateHtsC10xSeizoRow adds its own rows.
        For Each row As DataRow In table.Rows
            SetValue(row, "JigyoYoshikiKbn", "0")
        Next row

        ' f[^ÇÁ
        table = CreateHtsC10xSeizoRow(userContext, table)

        Return table

    End Function

    ''' <summary>
    ''' ÄÕ±*£~æèn1/3^2/3
    ''' </summary>
    ''' <param name="originalTable">³ÎÌcÄÕ±*Ì\H</param>
    ''' <returns>ÏZãÌcÄÕ±*Ì\H</returns>
    Private Function ConvertHtsC10xHiSeizo(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        ' VîÌÄÕ±*Ì\H
        Dim table As DataTable = originalTable.Copy()

        ' ÄÕ±*XV
        table.Columns.Add("JigyoYoshikiKbn", GetType(String))
        ' Copied rows get "0" before CreateHtsC10xHiSeizoRow adds its own rows.
        For Each row As DataRow In table.Rows
            SetValue(row, "JigyoYoshikiKbn", "0")
        Next row

        ' f[^ÇÁ
        table = CreateHtsC10xHiSeizoRow(userContext, table)

        Return table
    End Function

    ''' <summary>
    ''' ÄÕ±*F\z»Ì{A{Ì£ÂÂÂ
    ''' </summary>
    ''' <param name="userContext">[U[îñ</param>
    ''' <param name="convertedData">Ï·Ï£ÂÂÂ[^</param>
    ''' <returns>ÏZãÌcÄÕ±*Ìî¼üÊû¢}X^Ì\H</returns>
    Private Function ConvertHtsYoteiDofukenSono2(ByVal userContext As UserContextData, ByVal convertedData As DataSet) As DataTable
        ' AddHtsYoteiDofukenSono2 supplies an empty table, and every column named in the SetValue
        ' calls below has to exist in it.
        Dim table As DataTable = AddHtsYoteiDofukenSono2()

        ' One output row is made per row of "M_HtsYoteiDofuken2022" in convertedData, so an empty
        ' source table gives an empty result. The indexer returns Nothing if that table is
        ' missing, and reading .Rows then throws.
        For Each originalRow As DataRow In convertedData.Tables("M_HtsYoteiDofuken2022").Rows
            Dim newRow As DataRow = table.NewRow()

            With originalRow
                ' The key columns come from the user context, not from the source row, so every
                ' output row carries the current JimushoID and NaibuID whatever the source held.
                SetValue(newRow, "JimushoID", userContext.JimushoID)
                SetValue(newRow, "NaibuID", userContext.Komonsaki.NaibuID)
                SetValue(newRow, "TodofukenCode", .Item("TodofukenCode"))
                SetValue(newRow, "TodofukenName", .Item("TodofukenName"))
                SetValue(newRow, "SeiriNumber", .Item("SeiriNumber"))
                SetValue(newRow, "JimushoNumber", .Item("JimushoNumber"))
                SetValue(newRow, "HojinNumber", .Item("HojinNumber"))
                SetValue(newRow, "ShinokuKbn", .Item("ShinokuKbn"))
                SetValue(newRow, "TeishutsuKenzeiName", .Item("TeishutsuKenzeiName"))
                SetValue(newRow, "TeishutsuKenzeiNameKbn", .Item("TeishutsuKenzeiNameKbn"))
                SetValue(newRow, "EltaxChihoKokyoCode", .Item("EltaxChihoKokyoCode"))
                SetValue(newRow, "EltaxZeimuJimushoCode", .Item("EltaxZeimuJimushoCode"))
                SetValue(newRow, "SheitenAddress", .Item("SheitenAddress"))
                SetValue(newRow, "SheitenAddressJigyosyoRendo", .Item("SheitenAddressJigyosyoRendo"))
                SetValue(newRow, "ShitenAddressKbn", .Item("ShitenAddressKbn"))
                SetValue(newRow, "HontenAddress", .Item("HontenAddress"))
                SetValue(newRow, "HontenAddressJigyosyoRendo", .Item("HontenAddressJigyosyoRendo"))
                SetValue(newRow, "HontenAddressKbn", .Item("HontenAddressKbn"))
                SetValue(newRow, "NozeichiTelShigai", .Item("NozeichiTelShigai"))
                SetValue(newRow, "NozeichiTelShinai", .Item("NozeichiTelShinai"))
                SetValue(newRow, "NozeichiTelBango", .Item("NozeichiTelBango"))
                SetValue(newRow, "NozeichiTelKbn", .Item("NozeichiTelKbn"))
                SetValue(newRow, "NozeichiTelShigaiRendo", .Item("NozeichiTelShigaiRendo"))
                SetValue(newRow, "NozeichiTelShinaiRendo", .Item("NozeichiTelShinaiRendo"))
                SetValue(newRow, "NozeichiTelBangoRendo", .Item("NozeichiTelBangoRendo"))
                SetValue(newRow, "HojinName", .Item("HojinName"))
                SetValue(newRow, "HojinNameKbn", .Item("HojinNameKbn"))
                SetValue(newRow, "HojinFurigana", .Item("HojinFurigana"))
                SetValue(newRow, "HojinFuriganaKbn", .Item("HojinFuriganaKbn"))
                SetValue(newRow, "DaihyoshaName", .Item("DaihyoshaName"))
                SetValue(newRow, "DaihyoshaNameKbn", .Item("DaihyoshaNameKbn"))
                SetValue(newRow, "DaihyoshaFurigana", .Item("DaihyoshaFurigana"))
                SetValue(newRow, "DaihyoshaFuriganaKbn", .Item("DaihyoshaFuriganaKbn"))
                SetValue(newRow, "KeiriSekininshaName", .Item("KeiriSekininshaName"))
                SetValue(newRow, "KeiriSekininshaNameKbn", .Item("KeiriSekininshaNameKbn"))
                SetValue(newRow, "KeiriSekininshaFurigana", .Item("KeiriSekininshaFurigana"))
                SetValue(newRow, "KeiriSekininshaFuriganaKbn", .Item("KeiriSekininshaFuriganaKbn"))
                SetValue(newRow, "JigyoShumoku", .Item("JigyoShumoku"))
                SetValue(newRow, "JigyoShumokuKbn", .Item("JigyoShumokuKbn"))
                ' From here to TokubetsuzeigakuKbn the flag columns are set to False rather than
                ' copied. The names, addresses, phone numbers and their Kbn companions above are
                ' passed through from the source.
                SetValue(newRow, "TominzeiYoteiShinkokuKbn", False)
                SetValue(newRow, "TominzeiKintowariCalcKbn", False)
                SetValue(newRow, "D1ShotokuWarigakuKbn", False)
                SetValue(newRow, "D1FukakachiWarigakuKbn", False)
                SetValue(newRow, "D1ShihonWarigakuKbn", False)
                SetValue(newRow, "D1ShunyuWarigakuKbn", False)
                SetValue(newRow, "D3ShotokuWarigakuKbn", False)
                SetValue(newRow, "D3FukakachiWarigakuKbn", False)
                SetValue(newRow, "D3ShihonWarigakuKbn", False)
                SetValue(newRow, "D3ShunyuWarigakuKbn", False)
                SetValue(newRow, "TokubetsuzeigakuKbn", False)
                ' Copying from the source row resumes here for the remarks, office name and tax
                ' accountant fields.
                SetValue(newRow, "Bikou", .Item("Bikou"))
                SetValue(newRow, "HtsJimushoName", .Item("HtsJimushoName"))
                SetValue(newRow, "HtsJimushoNameKbn", .Item("HtsJimushoNameKbn"))
                SetValue(newRow, "KanyoZeirishiName", .Item("KanyoZeirishiName"))
                SetValue(newRow, "KanyoZeirishiNameKbn", .Item("KanyoZeirishiNameKbn"))
                SetValue(newRow, "KanyoZeirishiTel", .Item("KanyoZeirishiTel"))
                SetValue(newRow, "KanyoZeirishiTelKbn", .Item("KanyoZeirishiTelKbn"))
                SetValue(newRow, "NofuTodofukenNumber", .Item("NofuTodofukenNumber"))
                ' NofuTodofukenNumber is copied just above, but every Nofu flag that follows
                ' starts as False and is not read from the source.
                SetValue(newRow, "NofuKanriNumberKbn", False)
                SetValue(newRow, "NofudofuHojinzeiKbn", False)
                SetValue(newRow, "NofudofuKintowariKbn", False)
                SetValue(newRow, "NofuJigyoShotokuwariKbn", False)
                SetValue(newRow, "NofuJigyoFukakatiwariKbn", False)
                SetValue(newRow, "NofuJigyoShihonwariKbn", False)
                SetValue(newRow, "NofuJigyoShunyuwariKbn", False)
                SetValue(newRow, "NofuJigyoChihohojintokubetsuKbn", False)
            End With

            ' Rows are added in the order the source rows are enumerated, so the output keeps the
            ' source prefecture order.
            table.Rows.Add(newRow)

        Next originalRow

        Return table

    End Function

    ''' <summary>
    ''' ÄÕ±*F\z»Ì{A{Ì£ÂÂÂ{x
    ''' </summary>
    ''' <param name="userContext">[U[îñ</param>
    ''' <param name="convertedData">Ï·Ï£ÂÂÂ[^</param>
    ''' <returns>ÏZãÌcÄÕ±*Ìî¼üÊû¢}X^Ì\H</returns>
    Private Function ConvertHtsYoteiDofukenSono2Jiyo(ByVal userContext As UserContextData, ByVal convertedData As DataSet) As DataTable
        ' The same source table as in ConvertHtsYoteiDofukenSono2 drives this one, and it also
        ' yields one row per source prefecture. Only the code and name are copied, and every
        ' prior-year flag is set to False.
        Dim table As DataTable = AddHtsYoteiDofukenSono2Jiyo()

        For Each originalRow As DataRow In convertedData.Tables("M_HtsYoteiDofuken2022").Rows
            Dim newRow As DataRow = table.NewRow()

            With originalRow
                SetValue(newRow, "JimushoID", userContext.JimushoID)
                SetValue(newRow, "NaibuID", userContext.Komonsaki.NaibuID)
                SetValue(newRow, "TodofukenCode", .Item("TodofukenCode"))
                SetValue(newRow, "TodofukenName", .Item("TodofukenName"))
                ' None of these flags are read from the source row, so each output row starts with
                ' all of them False.
                SetValue(newRow, "ZennenMeisaiNoufuHojinzeiKbn", False)
                SetValue(newRow, "D1ZennenFukakachiwariZeigakuKbn", False)
                SetValue(newRow, "D1ZennenShihonwariZeigakuKbn", False)
                SetValue(newRow, "D3ZennenShotokuwariShotokuZeigakuKbn", False)
                SetValue(newRow, "D3ZennenFukakachiwariZeigakuKbn", False)
                SetValue(newRow, "D3ZennenShihonwariZeigakuKbn", False)
                SetValue(newRow, "D3ZennenShunyuwariZeigakuKbn", False)
            End With

            ' Each new row is added as soon as it is filled, so the output row count equals the
            ' source row count.
            table.Rows.Add(newRow)
        Next originalRow

        Return table

    End Function


    '2020Nêx ­ÈA^@\®ÌIæðÎ 
    ''' <summary>
    ''' ÄÕ±*W{éæxõîñ
    ''' </summary>
    ''' <param name="originalTable">³ÎÌcÄÕ±*Ì\H</param>
    ''' <returns>ÏZãÌcÄÕ±*Ì\H</returns>
    Private Function ConvertHtsWordProcessorOutputInfo(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        ' VîÌÄÕ±*Ì\H
        Dim table As DataTable = originalTable.Copy()

        ' Every row whose ReportClassName is in this array is renamed to "HtsWB16x09AtoEdit" in
        ' the first pass below.
        Dim ConvertRows() As String = {"HtsWB16x09Edit"}
        ' These old-to-new pairs are applied after the first pass, and each pair renames at most
        ' one row.
        Dim ConvertDict As New Dictionary(Of String, String)
        ConvertDict.Add("HtsWB06x21Edit", "HtsWB06x25Edit")
        ConvertDict.Add("HtsWB16x09AtoEdit", "HtsWB16x09Edit")

        '¬ïªÌXV
        'í®ì Ü
        Dim RowList As New List(Of DataRow)
        ' ReportClassName is compared through ToString, so a DBNull value becomes an empty string
        ' and never matches. ToList fixes the matching set before any row is changed.
        RowList = (From row In table Where ConvertRows.Contains(row.Item("ReportClassName").ToString)).ToList()
        ' The passes interact. With one "HtsWB16x09Edit" row and one "HtsWB16x09AtoEdit" row, this
        ' pass makes both "HtsWB16x09AtoEdit". The dictionary pass then renames only the first of
        ' them, in row order, back to "HtsWB16x09Edit".
        RowList.ForEach(Sub(row)
                            SetValue(row, "ReportClassName", "HtsWB16x09AtoEdit")
                        End Sub)

        For Each Column As KeyValuePair(Of String, String) In ConvertDict
            ' The loop variable is copied into a local before the query captures it in its Where
            ' clause.
            Dim Col As KeyValuePair(Of String, String) = Column
            '¬ïªÌXV
            '20200429 Ì±ì Ü
            Dim row As DataRow = (From row2 In table Where row2.Item("ReportClassName").ToString = Col.Key).FirstOrDefault

            ' If no row has the old name, this pair is skipped and the table keeps its existing
            ' names.
            If row IsNot Nothing Then
                SetValue(row, "ReportClassName", Col.Value)
            End If
        Next

        ' The rows of the copy are changed in place, and the original table passed in keeps its
        ' names.
        Return table


    End Function

    ''' <summary>
    ''' HtsWB06x25 ÆÇe[uÖÌAÄÕ±
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks>20201026 Å~</remarks>
    Private Function ConvertHtsWB06x25(userContext As UserContextData) As DataTable
        ' AddHtsWB06x25 defines the schema, and this method adds exactly one seed row. PageNumber
        ' is passed as the string "1", and how it is stored depends on the column type that helper
        ' defines.
        Dim table As DataTable = AddHtsWB06x25()
        Dim row As DataRow = table.NewRow

        SetValue(row, "JimushoID", userContext.JimushoID)
        SetValue(row, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(row, "PageNumber", "1")

        ' The row must be added explicitly, because NewRow only creates a detached row with the
        ' table's schema.
        table.Rows.Add(row)

        Return table
    End Function

    ''' <summary>
    ''' HtsWB13x01 ÆÇe[uÖÌAÄÕ±
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsWB13x01(userContext As UserContextData) As DataTable
        ' This follows the same pattern as ConvertHtsWB06x25: one row with the context keys and
        ' PageNumber "1" in the table from AddHtsWB13x01.
        Dim table As DataTable = AddHtsWB13x01()
        Dim row As DataRow = table.NewRow

        SetValue(row, "JimushoID", userContext.JimushoID)
        SetValue(row, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(row, "PageNumber", "1")

        table.Rows.Add(row)

        Return table
    End Function

    ''' <summary>
    ''' HtsWB13x02 ÆÇe[uÖÌAÄÕ±
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsWB13x02(userContext As UserContextData) As DataTable
        ' A single seed row goes into the table from AddHtsWB13x02, keyed by the user context, for
        ' page 1.
        Dim table As DataTable = AddHtsWB13x02()
        Dim row As DataRow = table.NewRow

        SetValue(row, "JimushoID", userContext.JimushoID)
        SetValue(row, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(row, "PageNumber", "1")

        table.Rows.Add(row)

        Return table
    End Function

    ''' <summary>
    ''' HtsWB13x04 ÆÇe[uÖÌAÄÕ±
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsWB13x04(userContext As UserContextData) As DataTable
        ' A single seed row goes into the table from AddHtsWB13x04, keyed by the user context, for
        ' page 1.
        Dim table As DataTable = AddHtsWB13x04()
        Dim row As DataRow = table.NewRow

        SetValue(row, "JimushoID", userContext.JimushoID)
        SetValue(row, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(row, "PageNumber", "1")

        table.Rows.Add(row)

        Return table
    End Function

    ''' <summary>
    ''' HtsWB13x05 ÆÇe[uÖÌAÄÕ±
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsWB13x05(userContext As UserContextData) As DataTable
        ' A single seed row goes into the table from AddHtsWB13x05, keyed by the user context, for
        ' page 1.
        Dim table As DataTable = AddHtsWB13x05()
        Dim row As DataRow = table.NewRow

        SetValue(row, "JimushoID", userContext.JimushoID)
        SetValue(row, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(row, "PageNumber", "1")

        table.Rows.Add(row)

        Return table
    End Function

    ''' <summary>
    ''' HtsWB16x09 ÆÇe[uÖÌAÄÕ±
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsWB16x09(userContext As UserContextData) As DataTable
        ' A single seed row goes into the table from AddHtsWB16x09, keyed by the user context, for
        ' page 1.
        Dim table As DataTable = AddHtsWB16x09()
        Dim row As DataRow = table.NewRow

        SetValue(row, "JimushoID", userContext.JimushoID)
        SetValue(row, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(row, "PageNumber", "1")

        table.Rows.Add(row)

        Return table
    End Function

    ''' <summary>
    ''' M_HtsB08x01f01x2022¨v}úAèATpÌoXè­Ë+Y¸
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function AddHtsB08x01f01() As DataTable
        ' This method returns only the schema, with no rows. The table name "M_HtsB08x01f01x2022"
        ' is set here, so callers that look the table up by name in a DataSet depend on it.
        Dim table As DataTable = New DataTable("M_HtsB08x01f01x2022")

        table.Columns.Add("JimushoID", GetType(String))
        ' NaibuID is typed Integer here, while JimushoID is a String, so values written to them
        ' must convert to those types.
        table.Columns.Add("NaibuID", GetType(Integer))
        table.Columns.Add("RishiKojoGakuCalcKbn", GetType(Boolean))
        table.Columns.Add("TokiShiharaiRishiGaku", GetType(Decimal))
        table.Columns.Add("FusaiSonkinSannyuGaku", GetType(Decimal))
        table.Columns.Add("ChokaSonkinSannyuGaku", GetType(Decimal))
        table.Columns.Add("ShiharaiRishiTotal", GetType(Decimal))
        ' RowVersion is a byte-array column, and it sits with LastUpdateUserID and LastUpdateTime
        ' as record bookkeeping columns.
        table.Columns.Add("RowVersion", GetType(Byte()))
        table.Columns.Add("LastUpdateUserID", GetType(System.String))
        table.Columns.Add("LastUpdateTime", GetType(DateTime))

        Return table

    End Function

#End Region

#End Region

End Class

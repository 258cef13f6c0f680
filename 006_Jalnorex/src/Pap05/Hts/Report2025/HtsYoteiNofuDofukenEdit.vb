' Prints prefectural scheduled-payment slips, one form per row of the selected table, with three
' copies of the slip filled on each form. OutputEdit picks the table, opens the form and sets its
' layers. It then calls EditDataSet and the base PositionSetting before closing the form. The two
' methods share the row index CurrentPage and the table name SelectedTableName as instance fields,
' so OutputEdit sets both before EditDataSet runs. EditDataSet reads that row plus the basic-info,
' adviser-client and local basic-info tables, and writes text and visibility into fields whose
' names end in (01), (02) or (03), one suffix per copy.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI2025

Imports Jalnorex.Pap05.Framework.Library.Attribute


Namespace Pap05.Hts.Report2025

    ''' <summary>
    ''' 【帳票クラス】予定納付書（道府県分）
    ''' </summary>
    <ClassVersion("11.4.0")> _
    Public Class HtsYoteiNofuDofukenEdit
        Inherits HtsEditBase

        ''' <summary>
        ''' Zero-based index of the row in the selected table that EditDataSet prints. OutputEdit
        ''' sets it to the loop counter before each form is filled, and every read of the selected
        ''' table in EditDataSet goes through it.
        ''' </summary>
        Private CurrentPage As Integer = 0
        Private PrintShinkokuNenKbn As Boolean = True
        ''' <summary>
        ''' Name of the table whose rows drive the page loop and supply the per-slip values.
        ''' OutputEdit replaces it with the Sono2 table when JigyoYoshikiKbn is "1"; as an instance
        ''' field, that replacement stays for any later call on the same object.
        ''' </summary>
        Private SelectedTableName As String = "M_HtsYoteiDofuken"

        ''' <summary>
        ''' 出力をアセンブリ化するメソッド
        ''' </summary>
        ''' <param name="Report">レポートエンジン</param>
        ''' <param name="info">帳票出力情報</param>
        Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
            Try
                Dim ds As DataSet = info.Data

                '法人基本Infoデータクラス(M_HtsChihoBasicInfo)
                Dim htsChihoBasicInfoData As New Jalnorex.Pap05.Hts.Data2025.HtsChihoBasicInfoData()
                ' Copies the local basic-info table into a typed data set so its first row can be
                ' read through a typed property; reading row 0 assumes the table holds at least
                ' one row.
                htsChihoBasicInfoData.Merge(info.Data.Tables("M_HtsChihoBasicInfo"))

                Dim ynfj As Boolean

                '新様式出力オプション 0:新様式　1:旧様式
                ynfj = htsChihoBasicInfoData.M_HtsChihoBasicInfo(0).YoteiNewYoshikiSelectKbn

                ' Only the first basic-info row decides the table; any value other than "1" keeps
                ' the default table.
                If NStr(info.Data.Tables("M_HtsBasicInfo").Rows(0)("JigyoYoshikiKbn")) = "1" Then
                    SelectedTableName = "M_HtsYoteiDofukenSono2"
                End If

                ' One form per row: with three rows the loop opens, fills and closes the form
                ' three times, with CurrentPage taking 0, 1 and 2. An empty table produces no
                ' output and EditDataSet is never called.
                For i As Integer = 0 To ds.Tables(Me.SelectedTableName).Rows.Count - 1
                    CurrentPage = i
                    ' Each iteration opens a fresh form, so the FormClose at the end of the loop
                    ' body has to run before the next FormOpen.
                    Report.FormOpen("CORHtsDoufukenStd", False)
                    With info.Data.Tables("M_HtsChihoBasicInfo").Rows(0)
                        ' NofuFormKbn "0" turns on layers A, B, C and E, and "1" leaves out layer
                        ' C; any other value sets no layers here and keeps the form as it opened.
                        If NStr(.Item("NofuFormKbn")) = "0" Then
                            Report.LayerSet("A,B,C,E")
                        ElseIf NStr(.Item("NofuFormKbn")) = "1" Then
                            Report.LayerSet("A,B,E")
                        End If
                    End With

                    ' Fields are filled first and positions applied afterwards by the base class,
                    ' both while this row's form is still open.
                    Me.EditDataSet(Report, info)

                    MyBase.PositionSetting(Report, info)

                    Try
                        ' An exception from closing propagates out of OutputEdit, so the remaining
                        ' rows are not printed.
                        Report.FormClose()
                    Catch ex As Exception
                        Throw ex
                    End Try
                Next
            Catch ex As Exception
                Throw ex
            End Try
        End Sub

        ''' <summary>
        ''' データセットの編集を行います。
        ''' </summary>
        ''' <param name="Report">レポートエンジン</param>
        ''' <param name="info">帳票出力情報</param>
        Public Overrides Sub EditDataSet(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
            Dim data As DataSet
            Dim reportData As HtsReportDataHolder

            data = info.Data
            If Not IsNothing(info.Customize) Then
                reportData = info.Customize
            End If

            If IsDBNull(data.Tables(Me.SelectedTableName)) Or IsDBNull(data.Tables("M_HtsBasicInfo")) Or IsDBNull(data.Tables("M_HtsJigyoshoInfo")) Or IsDBNull(data.Tables("M_HtsChihoBasicInfo")) Then
                Return
            End If


            ' The conditions are joined with And, so the method returns early only when all four
            ' tables are empty; if only some are empty the loop still runs and the row-count
            ' checks below decide which sections are written.
            If data.Tables(Me.SelectedTableName).Rows.Count < 1 And data.Tables("M_HtsBasicInfo").Rows.Count < 1 And _
            data.Tables("M_HtsJigyoshoInfo").Rows.Count < 1 And data.Tables("M_HtsChihoBasicInfo").Rows.Count < 1 Then
                Return
            End If


            Dim cnt As Integer = 0

            Dim wareki As New DateUtil()
            ' w1 is reused for the fiscal year, the deadline and the start date, and each use
            ' reassigns it before reading.
            Dim w1, w2 As JapaneseEra

            Dim from, til, from_full, til_full, addressFieldName As String


            ' Three passes fill three copies of the same slip on one form. Pass cnt writes to
            ' fields suffixed "(0" plus cnt+1 plus ")", so cnt 0 targets names ending in (01) and
            ' cnt 2 those ending in (03).
            For cnt = 0 To 2
                Dim rtn As String

                '共通'
                If data.Tables(Me.SelectedTableName).Rows.Count > 0 Then
                    Dim dr_DFhouhuken As DataRow
                    ' All three copies read the same row, the one OutputEdit chose through
                    ' CurrentPage.
                    dr_DFhouhuken = data.Tables(Me.SelectedTableName).Rows(Me.CurrentPage)

                    Dim sTodofuCodeTax As String
                    Dim sTodofuNameTax As String
                    Dim sNofuKozaNumber As String
                    Dim sNofuKanyusha As String
                    Dim sNofushoZeimushoName As String
                    Dim sHozinNumber As String

                    sTodofuCodeTax = NStr(dr_DFhouhuken("NofuTodofukenNumber"))

                    ' The suffix is built by concatenating "(0" with the copy number; it stays two
                    ' digits only while cnt+1 is below 10, which the 0 to 2 loop range keeps.
                    Report.Text("TodofukenCode(0" & (cnt + 1).ToString() & ")", sTodofuCodeTax)

                    sTodofuNameTax = NStr(dr_DFhouhuken("TodofukenName"))

                    Report.Text("TodofukenName(0" & (cnt + 1).ToString() & ")", sTodofuNameTax)

                    sNofuKozaNumber = NStr(dr_DFhouhuken("NofuKozaNumber"))

                    Report.Text("NofuKozaNumber(0" & (cnt + 1).ToString() & ")", sNofuKozaNumber)

                    sNofuKanyusha = NStr(dr_DFhouhuken("NofuKanyusha"))

                    Report.Text("NofushoZeimokuNumber(0" & (cnt + 1).ToString() & ")", sNofuKanyusha)

                    Dim tmpStr As String
                    Dim fieldName As String
                    tmpStr = ""
                    fieldName = ""

                    ' The printed name is the first adviser-client row's KomonsakiName when
                    ' HojinNameKbn is false, otherwise the row's own HojinName; whichever is
                    ' picked is then routed to one of two fields below.
                    If Not NBool(dr_DFhouhuken("HojinNameKbn")) Then
                        tmpStr = NStr(data.Tables("M_CmmKomonsakiInfo").Rows(0)("KomonsakiName"))
                    Else
                        tmpStr = NStr(dr_DFhouhuken("HojinName"))
                    End If


                    ' This only decides which field receives the name: with NofuAddressKbn "3" and
                    ' differing HontenAddress and SheitenAddress the name goes to HojinName, and
                    ' in every other case to KomonsakiName.
                    If NStr(data.Tables("M_HtsChihoBasicInfo").Rows(0)("NofuAddressKbn")) = "3" Then
                        '本店所在地＝支店所在地の場合は顧問先名とする
                        If NStr(dr_DFhouhuken("HontenAddress")) = NStr(dr_DFhouhuken("SheitenAddress")) Then
                            fieldName = "KomonsakiName(0" & (cnt + 1).ToString() & ")"
                            Report.Text(fieldName, tmpStr)
                        Else
                            '本店所在地≠支店所在地の場合は法人名を編集
                            fieldName = "HojinName(0" & (cnt + 1).ToString() & ")"
                            Report.Text(fieldName, tmpStr)
                        End If
                    Else
                        fieldName = "KomonsakiName(0" & (cnt + 1).ToString() & ")"
                        Report.Text(fieldName, tmpStr)
                    End If


                    sNofushoZeimushoName = NStr(dr_DFhouhuken("NofuShoriJiko"))

                    Report.Text("NofushoZeimushoName(0" & (cnt + 1).ToString() & ")", sNofushoZeimushoName)

                    sHozinNumber = NStr(dr_DFhouhuken("HojinNumber"))

                    ' When NofuKanriNumberKbn is true, the row's NofuKanriNumber is written into
                    ' the HojinNumber field in place of the corporate number.
                    If Not NBool(dr_DFhouhuken("NofuKanriNumberKbn")) Then
                        Report.Text("HojinNumber(0" & (cnt + 1).ToString() & ")", sHozinNumber)
                    Else
                        Report.Text("HojinNumber(0" & (cnt + 1).ToString() & ")", NStr(dr_DFhouhuken("NofuKanriNumber")))
                    End If


                    ' Decimal.Compare(0, x) < 0 holds only when x is above zero, so each itemised
                    ' amount is printed only when positive; zero or negative amounts leave their
                    ' field unwritten. RSetFormat receives the value, a mask and a width of 11.
                    If Decimal.Compare(0, NDec(dr_DFhouhuken("NofudofuHojinzei"))) < 0 Then
                        Report.Text("NofudofuHojinzei(0" & (cnt + 1).ToString() & ")", (RSetFormat(NDec(dr_DFhouhuken("NofudofuHojinzei")), "##########", 11)))
                    End If
                    If Decimal.Compare(0, NDec(dr_DFhouhuken("NofudofuKintowari"))) < 0 Then
                        Report.Text("NofudofuKintouwari(0" & (cnt + 1).ToString() & ")", RSetFormat(NDec(dr_DFhouhuken("NofudofuKintowari")), "##########", 11))
                    End If
                    If Decimal.Compare(0, NDec(dr_DFhouhuken("NofudofuEntaikin"))) < 0 Then
                        Report.Text("NofudofuEntaikin(0" & (cnt + 1).ToString() & ")", RSetFormat(NDec(dr_DFhouhuken("NofudofuEntaikin")), "##########", 11))
                    End If

                    ' Totals use <= 0 instead, so a total of zero is still written, with a mask
                    ' whose last placeholder is 0 rather than #; a zero item amount prints nothing
                    ' while a zero total reaches the form.
                    If Decimal.Compare(0, NDec(dr_DFhouhuken("NofudofuTotal"))) <= 0 Then
                        Report.Text("NofudofuTotal(0" & (cnt + 1).ToString() & ")", RSetFormat(NDec(dr_DFhouhuken("NofudofuTotal")), "#########0", 11))
                    End If

                    If Decimal.Compare(0, NDec(dr_DFhouhuken("NofuJigyoShotokuwari"))) < 0 Then
                        Report.Text("NofuJigyoShotokuwari(0" & (cnt + 1).ToString() & ")", RSetFormat(NDec(dr_DFhouhuken("NofuJigyoShotokuwari")), "##########", 11))
                    End If
                    If Decimal.Compare(0, NDec(dr_DFhouhuken("NofuJigyoFukakatiwari"))) < 0 Then
                        Report.Text("NofuJigyoFukakatiwari(0" & (cnt + 1).ToString() & ")", RSetFormat(NDec(dr_DFhouhuken("NofuJigyoFukakatiwari")), "##########", 11))
                    End If
                    If Decimal.Compare(0, NDec(dr_DFhouhuken("NofuJigyoShihonwari"))) < 0 Then
                        Report.Text("NofuJigyoShihonwari(0" & (cnt + 1).ToString() & ")", RSetFormat(NDec(dr_DFhouhuken("NofuJigyoShihonwari")), "##########", 11))
                    End If
                    If Decimal.Compare(0, NDec(dr_DFhouhuken("NofuJigyoShunyuwari"))) < 0 Then
                        Report.Text("NofuJigyoShunyuwari(0" & (cnt + 1).ToString() & ")", RSetFormat(NDec(dr_DFhouhuken("NofuJigyoShunyuwari")), "###########", 11))
                    End If
                    If Decimal.Compare(0, NDec(dr_DFhouhuken("NofuJigyoChihohojintokubetsu"))) < 0 Then
                        Report.Text("NofuJigyoChihohojintokubetu(0" & (cnt + 1).ToString() & ")", RSetFormat(NDec(dr_DFhouhuken("NofuJigyoChihohojintokubetsu")), "##########", 11))
                    End If
                    ' Same rule as the other totals: this total is written even when it is zero.
                    If Decimal.Compare(0, NDec(dr_DFhouhuken("NofuJigyoChihohojintokubetsuTotal"))) <= 0 Then
                        Report.Text("NofuJigyoChihohojintokubetuTotal(0" & (cnt + 1).ToString() & ")", RSetFormat(NDec(dr_DFhouhuken("NofuJigyoChihohojintokubetsuTotal")), "#########0", 11))
                    End If

                    If Decimal.Compare(0, NDec(dr_DFhouhuken("NofuJigyoEntaikin"))) < 0 Then
                        Report.Text("NofuJigyoEntaikin(0" & (cnt + 1).ToString() & ")", RSetFormat(NDec(dr_DFhouhuken("NofuJigyoEntaikin")), "###########", 11))
                    End If
                    If Decimal.Compare(0, NDec(dr_DFhouhuken("NofuJigyoKashoshinkokuKasan"))) < 0 Then
                        Report.Text("NofuJigyoKashoshinkokuKasan(0" & (cnt + 1).ToString() & ")", RSetFormat(NDec(dr_DFhouhuken("NofuJigyoKashoshinkokuKasan")), "###########", 11))
                    End If
                    If Decimal.Compare(0, NDec(dr_DFhouhuken("NofuJigyoFushinkokuKasan"))) < 0 Then
                        Report.Text("NofuJigyoFushinkokuKasan(0" & (cnt + 1).ToString() & ")", RSetFormat(NDec(dr_DFhouhuken("NofuJigyoFushinkokuKasan")), "###########", 11))
                    End If
                    If Decimal.Compare(0, NDec(dr_DFhouhuken("NofuJigyoJukasan"))) < 0 Then
                        Report.Text("NofuJigyoJukasan(0" & (cnt + 1).ToString() & ")", RSetFormat(NDec(dr_DFhouhuken("NofuJigyoJukasan")), "###########", 11))
                    End If

                    ' The business-tax total is likewise written at zero, with a mask one place
                    ' longer than the prefectural total's.
                    If Decimal.Compare(0, NDec(dr_DFhouhuken("NofuJigyoTotal"))) <= 0 Then
                        Report.Text("NofuJigyoTotal(0" & (cnt + 1).ToString() & ")", RSetFormat(NDec(dr_DFhouhuken("NofuJigyoTotal")), "##########0", 11))
                    End If
                    ' Total is printed only when positive and, unlike the other amounts, is
                    ' formatted directly with ToString and given a backslash prefix instead of
                    ' going through RSetFormat.
                    If Decimal.Compare(0, NDec(dr_DFhouhuken("Total"))) < 0 Then
                        Report.Text("Total(0" & (cnt + 1).ToString() & ")", "\" & NDec(dr_DFhouhuken("Total")).ToString("##########"))
                    End If

                    Report.Text("KazeiJimusho(0" & (cnt + 1).ToString() & ")", NStr(dr_DFhouhuken("KazeiJimusho")))

                    '納付書（道府県分）
                    If cnt = 0 Then
                        ' Bank, branch and consolidation details are written only for the first
                        ' copy, the fields ending in (01); the second and third copies do not
                        ' receive them.
                        Report.Text("NofuBankName(0" & (cnt + 1).ToString() & ")", NStr(dr_DFhouhuken("NofuBankName")))
                        Report.Text("NofuShitenName(0" & (cnt + 1).ToString() & ")", NStr(dr_DFhouhuken("NofuShitenName")))
                        Report.Text("NofuTorimatomeZipCode(0" & (cnt + 1).ToString() & ")", NStr(dr_DFhouhuken("NofuTorimatomeZipCode")))
                        Report.Text("NofuTorimatome(0" & (cnt + 1).ToString() & ")", NStr(dr_DFhouhuken("NofuTorimatome")))
                    End If
                    dr_DFhouhuken = Nothing
                End If
                '住所'
                addressFieldName = "Address(0" & (cnt + 1).ToString() & ")"

                With data.Tables("M_HtsChihoBasicInfo").Rows(0)
                    ' Picks the address text by NofuAddressKbn: "0" joins the adviser-client
                    ' Address1 and Address2 with a CR LF, "1" and "3" take HontenAddress, and "2"
                    ' takes SheitenAddress. For "0" with no adviser-client rows, or for any other
                    ' value, nothing is assigned to rtn here.
                    If NStr(.Item("NofuAddressKbn")) = "0" Then
                        '納付書送付先区分が「0」の場合、顧問先のCmmKomonsakiInfo.Address1/Address2を'
                        '設定する'
                        If data.Tables("M_CmmKomonsakiInfo").Rows.Count > 0 Then
                            rtn = NStr(data.Tables("M_CmmKomonsakiInfo").Rows(0)("Address1"))
                            rtn &= Chr(13) & Chr(10)
                            rtn &= NStr(data.Tables("M_CmmKomonsakiInfo").Rows(0)("Address2"))
                        End If
                    ElseIf NStr(.Item("NofuAddressKbn")) = "1" Then
                        rtn = NStr(data.Tables(Me.SelectedTableName).Rows(Me.CurrentPage)("HontenAddress"))
                    ElseIf NStr(.Item("NofuAddressKbn")) = "2" Then
                        rtn = NStr(data.Tables(Me.SelectedTableName).Rows(Me.CurrentPage)("SheitenAddress"))
                    ElseIf NStr(.Item("NofuAddressKbn")) = "3" Then
                        rtn = NStr(data.Tables(Me.SelectedTableName).Rows(Me.CurrentPage)("HontenAddress"))
                    End If

                    '※以下の条件を全て満たす場合、支店所在地を住所とする
                    '1.納付書送付先区分≠0
                    '2.事業年度の開始日が2025/04/01以降である
                    '3.本店と支店の事業所連動住所が同一である
                    If NStr(.Item("NofuAddressKbn")) <> "0" AndAlso _
                       DateValue("2025/04/01") <= MyBase.UserContext.Komonsaki.FromJigyoNendo AndAlso _
                       NStr(data.Tables(Me.SelectedTableName).Rows(Me.CurrentPage)("HontenAddressJigyosyoRendo")) = _
                       NStr(data.Tables(Me.SelectedTableName).Rows(Me.CurrentPage)("SheitenAddressJigyosyoRendo")) Then
                        ' Replaces the choice above with the branch address when the address kind
                        ' is not "0", the adviser-client fiscal year begins on or after the fixed
                        ' cutoff date, and the two jigyosho-linked address values are equal. With
                        ' kind "1" this turns a head-office address into the branch address.
                        rtn = NStr(data.Tables(Me.SelectedTableName).Rows(Me.CurrentPage)("SheitenAddress"))
                    End If


                    ' Kind "3" with differing linked addresses prints both addresses: the branch
                    ' in ShitenAddress and the head office in HontenAddresss beside a head-office
                    ' label. The single Address field is then skipped, and every other case writes
                    ' rtn to Address. The override above needs equal linked addresses, so it never
                    ' applies on this two-address path.
                    If NStr(.Item("NofuAddressKbn")) = "3" AndAlso _
                       NStr(data.Tables(Me.SelectedTableName).Rows(Me.CurrentPage)("HontenAddressJigyosyoRendo")) <> NStr(data.Tables(Me.SelectedTableName).Rows(Me.CurrentPage)("SheitenAddressJigyosyoRendo")) Then
                        Report.Text("ShitenAddress(0" & (cnt + 1).ToString() & ")", NStr(data.Tables(Me.SelectedTableName).Rows(Me.CurrentPage)("SheitenAddress")))
                        Report.Text("HonshyaHyoji(0" & (cnt + 1).ToString() & ")", "（本社）")
                        Report.Text("HontenAddresss(0" & (cnt + 1).ToString() & ")", NStr(data.Tables(Me.SelectedTableName).Rows(Me.CurrentPage)("HontenAddress")))
                    Else
                        '単一'
                        Report.Text(addressFieldName, rtn)
                    End If
                End With
                '申告年度／自・至事業年度／開始事業年度・終了事業年度／和暦YY.MM.DDの形すべて'

                If data.Tables("M_HtsBasicInfo").Rows.Count > 0 Then

                    Dim dr_DFhouhuken As DataRow
                    Dim NofushoNendoName, NofushoNendoEra, NofushoNendo, NofushoShinkokuName As String

                    ' Only the first basic-info row is read, so fiscal year, filing kind and
                    ' deadline are the same on all three copies.
                    dr_DFhouhuken = data.Tables("M_HtsBasicInfo").Rows(0)
                    NofushoNendoName = String.Empty
                    NofushoNendo = "NofushoNendo(0" & (cnt + 1).ToString() & ")"
                    ' When NofuNendoKbn is false the year comes from the adviser-client
                    ' ToJigyoNendo converted to era and two-digit year; otherwise it comes from
                    ' the stored era number and year. If the conversion returns Nothing, the era
                    ' name stays empty.
                    If NBool(dr_DFhouhuken("NofuNendoKbn")) = False Then
                        w1 = wareki.ToJapaneseEra(data.Tables("M_CmmKomonsakiInfo").Rows(0).Item("ToJigyoNendo"))
                        If Not IsNothing(w1) Then
                            NofushoNendoName = w1.Era
                            NofushoNendoEra = RSetFormat(w1.Year, "00", 2)
                        End If
                    Else
                        NofushoNendoName = HtsReportCommon.ConvertEraNumbertToEra(NInt(dr_DFhouhuken("NofuNendoEra")))
                        NofushoNendoEra = RSetFormat(NDec(dr_DFhouhuken("NofuNendo")), "00", 2)
                    End If
                    ' String.Format with D2 builds the same (01) to (03) suffix as the
                    ' concatenations elsewhere.
                    Report.Text(String.Format("NofushoNendoEra({0:D2})", cnt + 1), NofushoNendoName)
                    ' A year of 1, formatted to two digits, reads back as 1 and is printed as 元
                    ' instead of the digits.
                    If NInt(NofushoNendoEra) = 1 Then
                        NofushoNendoEra = "元"
                    End If
                    Report.Text(NofushoNendo, NofushoNendoEra)

                    Dim NofushoShinkokuKbn0, NofushoShinkokuKbn1, NofushoShinkokuKbn2, NofushoShinkokuKbn3, NofushoShinkokuKbn4, NofushoShinkokuKbn5, NofushoShinkokuKbn6 As String

                    NofushoShinkokuKbn0 = "NofushoShinkokuKbn0(0" & (cnt + 1).ToString() & ")"
                    NofushoShinkokuKbn1 = "NofushoShinkokuKbn1(0" & (cnt + 1).ToString() & ")"
                    NofushoShinkokuKbn2 = "NofushoShinkokuKbn2(0" & (cnt + 1).ToString() & ")"
                    NofushoShinkokuKbn3 = "NofushoShinkokuKbn3(0" & (cnt + 1).ToString() & ")"
                    NofushoShinkokuKbn4 = "NofushoShinkokuKbn4(0" & (cnt + 1).ToString() & ")"
                    NofushoShinkokuKbn5 = "NofushoShinkokuKbn5(0" & (cnt + 1).ToString() & ")"
                    NofushoShinkokuKbn6 = "NofushoShinkokuKbn6(0" & (cnt + 1).ToString() & ")"

                    NofushoShinkokuName = "NofuShinkokuName(0" & (cnt + 1).ToString() & ")"

                    Dim NofuShinkokuKbn As String = NStr(dr_DFhouhuken("NofuShinkokuKbn"))

                    '納付書種類区分
                    Report.Visible(NofushoShinkokuKbn0, False)
                    Report.Visible(NofushoShinkokuKbn1, False)
                    Report.Visible(NofushoShinkokuKbn2, False)
                    Report.Visible(NofushoShinkokuKbn3, False)
                    Report.Visible(NofushoShinkokuKbn4, False)
                    Report.Visible(NofushoShinkokuKbn5, False)
                    Report.Visible(NofushoShinkokuKbn6, False)
                    ' All seven filing-kind markers for this copy were hidden just above, and at
                    ' most one is shown again: the one whose digit equals NofuShinkokuKbn. A value
                    ' outside "0" to "6" leaves all seven hidden.
                    Select Case NofuShinkokuKbn
                        Case "0"
                            Report.Visible(NofushoShinkokuKbn0, True)
                        Case "1"
                            Report.Visible(NofushoShinkokuKbn1, True)
                        Case "2"
                            Report.Visible(NofushoShinkokuKbn2, True)
                        Case "3"
                            Report.Visible(NofushoShinkokuKbn3, True)
                        Case "4"
                            Report.Visible(NofushoShinkokuKbn4, True)
                        Case "5"
                            Report.Visible(NofushoShinkokuKbn5, True)
                        Case "6"
                            Report.Visible(NofushoShinkokuKbn6, True)
                            ' Only kind "6" also prints the free-text NofuShinkokuName.
                            Report.Text(NofushoShinkokuName, NStr(dr_DFhouhuken("NofuShinkokuName")))
                    End Select

                    Dim Nokigen As String
                    Dim NokigenDay
                    ' The deadline is written only when NokigenNyuryokushinai is false.
                    If Not NBool(dr_DFhouhuken("NokigenNyuryokushinai")) Then

                        Nokigen = "Nokigen(0" & (cnt + 1).ToString() & ")"

                        ' The deadline column depends on the filing kind: "0" and "1" share the
                        ' interim column, "2" has its own, "3" to "5" share another, and "6" uses
                        ' NokigenOther.
                        Select Case NStr(dr_DFhouhuken("NofuShinkokuKbn"))
                            Case "0", "1"
                                NokigenDay = dr_DFhouhuken("NokigenChukanYotei")
                            Case "2"
                                NokigenDay = dr_DFhouhuken("NokigenKakutei")
                            Case "3", "4", "5"
                                NokigenDay = dr_DFhouhuken("NokigenShuseiKoseiKettei")
                            Case "6"
                                NokigenDay = dr_DFhouhuken("NokigenOther")
                        End Select
                        ' A DBNull deadline writes nothing; otherwise the date is converted to the
                        ' Japanese era and formatted.
                        If Not IsDBNull(NokigenDay) Then
                            w1 = wareki.ToJapaneseEra(NokigenDay)
                            Dim NokigenYY As String
                            If Not IsNothing(w1) Then
                                ' The display is the era's first character, then the two-digit
                                ' year (元 for year 1), month and day joined by dots; single-digit
                                ' parts gain a leading zero, so month 4 prints as 04.
                                NokigenYY = w1.Era.Substring(0, 1)
                            End If
                            If w1.Year = 1 Then
                                NokigenYY &= "元" & "."
                            Else
                                NokigenYY &= w1.Year.ToString("00") & "."
                            End If

                            NokigenYY &= (w1.Month.ToString("00") & ".")

                            NokigenYY &= w1.Day.ToString("00")

                            'ワークファイルへコピー'
                            Report.Text(Nokigen, NokigenYY)
                        End If

                    End If

                    dr_DFhouhuken = Nothing
                End If


                ' The fiscal-year start and end come from the user context rather than the data
                ' set, use the same era format as the deadline and are written to every copy.
                from = "FromJigyoNendo(0" & (cnt + 1).ToString() & ")"
                'JigyoNendom.To JigyoNendoを和暦yyyy.mm.dd＝西暦yyyy/mm/ddにし、'
                'コピーする'
                If Not IsDBNull(Me.UserContext.Komonsaki.FromJigyoNendo) AndAlso Not IsNothing(Me.UserContext.Komonsaki.FromJigyoNendo) Then

                    w1 = wareki.ToJapaneseEra(Me.UserContext.Komonsaki.FromJigyoNendo)
                    If Not IsNothing(w1) Then
                        from_full = w1.Era.Substring(0, 1)
                    End If
                    If w1.Year = 1 Then
                        from_full &= "元" & "."
                    Else
                        from_full &= w1.Year.ToString("00") & "."
                    End If

                    from_full &= (w1.Month.ToString("00") & ".")

                    from_full &= w1.Day.ToString("00")

                    '    'ワークファイルへコピー'
                    Report.Text(from, from_full)

                End If

                ' The end date is handled independently of the start, so either one can be printed
                ' while the other's value is missing.
                til = "ToJigyoNendo(0" & (cnt + 1).ToString() & ")"

                'JigyoNendom.To JigyoNendoを和暦yyyy.mm.dd＝西暦yyyy/mm/ddにし、'
                'コピーする'
                If Not IsDBNull(Me.UserContext.Komonsaki.ToJigyoNendo) AndAlso Not IsNothing(Me.UserContext.Komonsaki.ToJigyoNendo) Then

                    w2 = wareki.ToJapaneseEra(Me.UserContext.Komonsaki.ToJigyoNendo)
                    If Not IsNothing(w2) Then
                        til_full = w2.Era.Substring(0, 1)
                    End If
                    If w2.Year = 1 Then
                        til_full &= "元" & "."
                    Else
                        til_full &= w2.Year.ToString("00") & "."
                    End If

                    til_full &= (w2.Month.ToString("00") & ".")

                    til_full &= w2.Day.ToString("00")

                    ''ワークファイルへコピー'
                    Report.Text(til, til_full)

                End If
            Next

        End Sub
    End Class


End Namespace

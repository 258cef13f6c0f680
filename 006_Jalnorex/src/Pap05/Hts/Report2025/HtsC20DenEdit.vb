' Fills the form fields of a municipal corporate inhabitant tax return for electronic filing,
' producing one form for each row of the C20 detail table. OutputEdit first calls EditDataSet,
' which merges the source tables from the output info into typed datasets kept in fields and adds
' a placeholder row to any checked table that arrived empty. It then loops over the detail rows.
' In e-tax mode each pass opens form HTCK0000 with layers A, B and D, sets positions and calls
' EditDataSetC20 with the row index, and a Finally block closes the form. EditDataSetC20 reads the
' indexed detail row and the first row of the company, basic, local-basic, B010 and B05x01 tables,
' so it relies on EditDataSet having run first. The cached print-item settings and the advisor
' phone flag sit in fields and carry over from one row to the next.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI


Namespace Pap05.Hts.Report2025
<Jalnorex.Pap05.Framework.Library.Attribute.ClassVersion("11.4.0")> _
Public Class HtsC20DenEdit
    Inherits EditBase

    ''' <summary>
    ''' Passed as the class key to every PrintUmu lookup, so changing this value changes which
    ''' print-item settings are read, even if the class itself keeps its name.
    ''' </summary>
    Private Const ClassName As String = "HtsC20DenEdit" '自身のクラス名
    ''' <summary>
    ''' Tax-item code passed to GetOneEltaxTeishutsusaki to pick the taxpayer tax-item record for
    ''' the submission municipality.
    ''' </summary>
    Private Const ZeimokuKbn As String = "504"      '税目区分コード

    '電子用データセットを作成
    Private htsC20Meisai As New Hts.Data2025.HtsC20MeisaiData
    ''' <summary>
    ''' Only its first row is read: it supplies the company name, furigana, representative,
    ''' addresses, Tel1, capital check, corporate number, blue-return flag and, when the detail
    ''' row's flag is False, the advisor phone.
    ''' </summary>
    Private common As New Hts.Data2025.CmmKomonsakiInfoData
    ''' <summary>
    ''' First row gives the accounting manager's name and furigana whenever the detail row's own
    ''' flags are False.
    ''' </summary>
    Private cmmKomonsakiKeiriTantosha As New Hts.Data2025.CmmKomonsakiKeiriTantoshaData
    ''' <summary>
    ''' Its first row's ShinkokuKbn decides intermediate ("2") versus other handling in several
    ''' amount fields and the return-type label, and also the amended ("1") branches.
    ''' </summary>
    Private htsBasic As New Hts.Data2025.HtsBasicInfoData
    ''' <summary>
    ''' Searched with LINQ by ShichosonCode to find the office whose address and phone are printed
    ''' for the submission municipality.
    ''' </summary>
    Private htsjigyosho As New Hts.Data2025.HtsJigyoshoInfoData
    ''' <summary>
    ''' First row holds the print-control codes (AddressOutputKbn, ShichosonBunkatukbn), refund bank
    ''' defaults, the base-date fields for amended returns and several tax base amounts.
    ''' </summary>
    Private htsChihoBasicInfo As New Hts.Data2025.HtsChihoBasicInfoData
    ''' <summary>
    ''' Filled from the same source table as htsjigyosho, and used only through a filtered DataView
    ''' to list every office in the submission municipality.
    ''' </summary>
    Private htsJigyoshoInfo As New Hts.Data2025.HtsJigyoshoInfoData
    ''' <summary>
    ''' Ward-level office details, matched to the current detail row by municipality code after
    ''' trimming both sides.
    ''' </summary>
    Private htsC20JigyoshoMeisai As New Hts.Data2025.HtsC20JigyoshoMeisaiData
    ''' <summary>
    ''' First row supplies the settlement, dissolution and residual-asset distribution dates.
    ''' </summary>
    Private htsB010Common As New Hts.Data2025.HtsB010CommonData
    ''' <summary>
    ''' First row supplies the capital amounts printed in the header.
    ''' </summary>
    Private htsB05x01 As New Hts.Data2025.HtsB05x01Data
    Private kanyozeirishikbn As Boolean = True
    ''' <summary>
    ''' Starts True and is assigned only False, in EditDataSetC20, so once a print-item check turns
    ''' it off, the advisor phone stays blank for every later row handled by this instance.
    ''' </summary>
    Private kanyozeirishiTelkbn As Boolean = True
    ''' <summary>
    ''' Nothing until the first EditDataSetC20 call fetches the settings for "HtsChihoC20"; later
    ''' rows reuse the same result without another service call.
    ''' </summary>
    Private printItemResult As PrintItemSettingResultData = Nothing

    'eLTAXデータセットを作成
    Private seimokuData As New Hts.Data2025.DssELtaxNozeishaZeimokuInfoData
    Private kanriData As New Hts.Data2025.DssELtaxZeimuJimushoData

    ''' <summary>
    ''' Copies each source table from info.Data into its typed dataset, then makes sure ten of the
    ''' tables have at least one row; the two eLTAX sets are not padded. The padding is what lets
    ''' EditDataSetC20 read Item(0) on each of those tables without a count check.
    ''' </summary>
    Public Sub EditDataSet(ByVal Report As EngineBase, ByVal info As OutputInfoItem)


        ' Tables are looked up by name, so each name here must match the table name in the
        ' incoming DataSet and in the typed dataset for Merge to fill the expected table.
        common.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
        htsBasic.Merge(info.Data.Tables("M_HtsBasicInfo"))
        htsC20Meisai.Merge(info.Data.Tables("M_HtsC20Meisai"))
        htsChihoBasicInfo.Merge(info.Data.Tables("M_HtsChihoBasicInfo"))
        htsjigyosho.Merge(info.Data.Tables("M_HtsJigyoshoInfo"))
        ' Loads the same source table as the line above into a second dataset; the two copies are
        ' read by different parts of EditDataSetC20.
        htsJigyoshoInfo.Merge(info.Data.Tables("M_HtsJigyoshoInfo"))
        htsC20JigyoshoMeisai.Merge(info.Data.Tables("M_HtsC20JigyoshoMeisai"))
        htsB010Common.Merge(info.Data.Tables("M_HtsB010Common"))
        htsB05x01.Merge(info.Data.Tables("M_HtsB05x01"))
        cmmKomonsakiKeiriTantosha.Merge(info.Data.Tables("M_CmmKomonsakiKeiriTantosha"))

        ' These two sets get no placeholder row; when no record matches, the lookup yields no
        ' single row and the detail row's own codes are printed instead.
        seimokuData.Merge(info.Data.Tables("M_DssELtaxNozeishaZeimokuInfo"))
        kanriData.Merge(info.Data.Tables("M_DssELtaxZeimuJimusho"))

        ' A placeholder row keyed to the current office and client is added only when nothing was
        ' loaded; its other columns keep their defaults, so the form prints those defaults rather
        ' than failing on an empty table.
        If common.M_CmmKomonsakiInfo.Count = 0 Then
            Dim commonRow = common.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow
            commonRow.JimushoID = UserContext.JimushoID
            commonRow.NaibuID = UserContext.Komonsaki.NaibuID
            common.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(commonRow)
        End If
        If cmmKomonsakiKeiriTantosha.M_CmmKomonsakiKeiriTantosha.Count = 0 Then
            Dim cmmKomonsakiKeiriTantoshaRow = cmmKomonsakiKeiriTantosha.M_CmmKomonsakiKeiriTantosha.NewM_CmmKomonsakiKeiriTantoshaRow
            cmmKomonsakiKeiriTantoshaRow.JimushoID = UserContext.JimushoID
            cmmKomonsakiKeiriTantoshaRow.NaibuID = UserContext.Komonsaki.NaibuID
            ' The placeholder accounting-manager row also gets its ID column filled, with zero.
            cmmKomonsakiKeiriTantoshaRow.KeiriTantoshaID = 0
            cmmKomonsakiKeiriTantosha.M_CmmKomonsakiKeiriTantosha.AddM_CmmKomonsakiKeiriTantoshaRow(cmmKomonsakiKeiriTantoshaRow)
        End If
        If htsBasic.M_HtsBasicInfo.Count = 0 Then
            Dim row = htsBasic.M_HtsBasicInfo.NewM_HtsBasicInfoRow
            row.JimushoID = UserContext.JimushoID
            row.NaibuID = UserContext.Komonsaki.NaibuID
            htsBasic.M_HtsBasicInfo.AddM_HtsBasicInfoRow(row)
        End If
        ' With no detail rows loaded, this placeholder makes the OutputEdit loop run once,
        ' producing a single form for municipality code "0".
        If htsC20Meisai.M_HtsC20Meisai.Count = 0 Then
            Dim row = htsC20Meisai.M_HtsC20Meisai.NewM_HtsC20MeisaiRow
            row.JimushoID = UserContext.JimushoID
            row.NaibuID = UserContext.Komonsaki.NaibuID
            row.ShikuchosonCode = "0"
            htsC20Meisai.M_HtsC20Meisai.AddM_HtsC20MeisaiRow(row)
        End If
        If htsjigyosho.M_HtsJigyoshoInfo.Count = 0 Then
            Dim row = htsjigyosho.M_HtsJigyoshoInfo.NewM_HtsJigyoshoInfoRow
            row.JimushoID = UserContext.JimushoID
            row.NaibuID = UserContext.Komonsaki.NaibuID
            ' Office placeholders carry office number zero; the ShichosonCode column is left
            ' unset, so a filter on a real municipality code will not match this row.
            row.JigyoshoNumber = 0
            htsjigyosho.M_HtsJigyoshoInfo.AddM_HtsJigyoshoInfoRow(row)
        End If
        If htsChihoBasicInfo.M_HtsChihoBasicInfo.Count = 0 Then
            Dim row = htsChihoBasicInfo.M_HtsChihoBasicInfo.NewM_HtsChihoBasicInfoRow
            row.JimushoID = UserContext.JimushoID
            row.NaibuID = UserContext.Komonsaki.NaibuID
            htsChihoBasicInfo.M_HtsChihoBasicInfo.AddM_HtsChihoBasicInfoRow(row)
        End If
        If htsJigyoshoInfo.M_HtsJigyoshoInfo.Count = 0 Then
            Dim row = htsJigyoshoInfo.M_HtsJigyoshoInfo.NewM_HtsJigyoshoInfoRow
            row.JimushoID = UserContext.JimushoID
            row.NaibuID = UserContext.Komonsaki.NaibuID
            row.JigyoshoNumber = 0
            htsJigyoshoInfo.M_HtsJigyoshoInfo.AddM_HtsJigyoshoInfoRow(row)
        End If
        ' The ward-detail placeholder uses code "0" and detail ID zero, so it matches only a
        ' detail row whose municipality code is also "0".
        If htsC20JigyoshoMeisai.M_HtsC20JigyoshoMeisai.Count = 0 Then
            Dim row = htsC20JigyoshoMeisai.M_HtsC20JigyoshoMeisai.NewM_HtsC20JigyoshoMeisaiRow
            row.JimushoID = UserContext.JimushoID
            row.NaibuID = UserContext.Komonsaki.NaibuID
            row.ShikuchosonCode = "0"
            row.MeisaiID = 0
            htsC20JigyoshoMeisai.M_HtsC20JigyoshoMeisai.AddM_HtsC20JigyoshoMeisaiRow(row)
        End If
        If htsB010Common.M_HtsB010Common.Count = 0 Then
            Dim row = htsB010Common.M_HtsB010Common.NewM_HtsB010CommonRow
            row.JimushoID = UserContext.JimushoID
            row.NaibuID = UserContext.Komonsaki.NaibuID
            htsB010Common.M_HtsB010Common.AddM_HtsB010CommonRow(row)
        End If
        If htsB05x01.M_HtsB05x01.Count = 0 Then
            Dim row = htsB05x01.M_HtsB05x01.NewM_HtsB05x01Row
            row.JimushoID = UserContext.JimushoID
            row.NaibuID = UserContext.Komonsaki.NaibuID
            htsB05x01.M_HtsB05x01.AddM_HtsB05x01Row(row)
        End If
    End Sub

    ''' <summary>
    ''' Writes every field of one form for the detail row at outputRow, using report.Text for values
    ''' and report.Visible for circle marks. The field names must match the form layout exactly.
    ''' Most values come from either the detail row or a master table, and a per-field Kbn flag on
    ''' the detail row picks between them: False means the master value, True means the value kept
    ''' on the detail row.
    ''' </summary>
    Private Sub EditDataSetC20(ByVal outputRow As Integer, ByVal report As EngineBase, ByVal info As OutputInfoItem)

        Dim konkai As Hts.Data2025.HtsReportDataHolderData
        Dim honsya As String = "(本社)"
        Dim boolHonShitenSame As Boolean
        Dim shikuchosonCode As String
        Dim todouhukenName As String

        ' Fetched lazily on the first call, so later rows and forms in the same run share one
        ' settings result.
        If printItemResult Is Nothing Then
            Dim printItemNames As New ArrayList
            Dim printItemSettingGW As New Framework.UI.ServiceGateway.FwkPrintItemSettingLogicGW
            printItemNames.Add("HtsChihoC20")
            printItemResult = printItemSettingGW.GetPrintItemSetting(Me.UserContext, printItemNames)
        End If


        ' Customize carries the submission date and print flag. When it is Nothing, the submission
        ' date fields stay blank and the advisor flags keep their current values; a value of
        ' another type makes CType throw.
        If Not (IsNothing(info.Customize)) Then

            ' The cast assumes the caller stored an HtsReportDataHolderData here.
            konkai = CType(info.Customize, Hts.Data2025.HtsReportDataHolderData)

            '送信用ファイル作成日付(元号)
            Dim dssTeishutsuEra As String = konkai.TeishutsuEra
            ' A blank or null era falls back to the default submission era, so the era field is
            ' never left empty when Customize is present.
            If String.IsNullOrEmpty(dssTeishutsuEra) Then
                dssTeishutsuEra = HtsReportCommon.GetDefaultTeishutsuEra()
            End If
            report.Text("WA-B000-000-TGG", dssTeishutsuEra)

            '送信用ファイル作成日付(年)
            If konkai.TeishutsuYear = 1 Then
                ' Year 1 of an era is printed as the first-year character instead of a number.
                report.Text("WA-B000-000-TYY", "元")
            Else
                ' The "##" pattern drops leading zeros and RSet right-aligns to two characters, so
                ' year 7 prints " 7", year 12 prints "12", and zero prints two spaces.
                report.Text("WA-B000-000-TYY", RSet(Format(konkai.TeishutsuYear, "##"), 2))
            End If
            '送信用ファイル作成日付(月)
            report.Text("WA-B000-000-TMM", RSet(Format(konkai.TeishutsuMonth, "##"), 2))
            '送信用ファイル作成日付(日)
            report.Text("WA-B000-000-TDD", RSet(Format(konkai.TeishutsuDay, "##"), 2))
            ' The print-item checks run only when the holder's PrintKbn is True; otherwise both
            ' advisor flags keep their previous values.
            If konkai.PrintKbn = True Then
                Dim contentPrint As Boolean = True

                ' The draft and office-copy report kinds pass False to PrintUmu, and every other
                ' kind passes True.
                If info.ReportSyurui = ReportSyurui.Draft OrElse _
                     info.ReportSyurui = ReportSyurui.Jimusho Then
                    contentPrint = False
                End If
                ' This flag is only ever set False here.
                If printItemResult.PrintUmu(ClassName, "KanyoZeirishi", contentPrint) = False Then
                    kanyozeirishikbn = False
                End If
                ' Once False, the advisor phone block after the main With block is skipped for
                ' this and every later row in this instance.
                If printItemResult.PrintUmu(ClassName, "KanyoZeirishiTel", contentPrint) = False Then
                    kanyozeirishiTelkbn = False
                End If
            End If
        End If

        '用途を印字
        Select Case info.ReportSyurui
            ' Each of the four report kinds gets its own usage label; any other kind leaves
            ' WR-YOUTO unset.
            Case ReportSyurui.Draft
                report.Text("WR-YOUTO", "控用")
            Case ReportSyurui.Jimusho
                report.Text("WR-YOUTO", "事務所控用")
            Case ReportSyurui.TeishutsuyouKaki
                report.Text("WR-YOUTO", "提出用写")
            Case ReportSyurui.Teishutsuyou
                report.Text("WR-YOUTO", "提出用")
        End Select


        ' outputRow is the loop index from OutputEdit, so it always refers to an existing detail
        ' row.
        With htsC20Meisai.M_HtsC20Meisai.Item(outputRow)

            ' Compares the linked head-office and branch address values; the result gates the
            ' address, phone and head-office label branches below. When the two are equal, none of
            ' those e-tax address or phone fields and no head-office label is printed.
            If (.HontenAddressJigyosyoRendo = .ShitenAddressJigyosyoRendo) Then
                boolHonShitenSame = True
            Else
                boolHonShitenSame = False
            End If

            ' Copied out because the ward-detail loop after this With block needs it to match
            ' office detail rows.
            shikuchosonCode = .ShikuchosonCode

            '帳票に使用する都道府県を格納
            todouhukenName = .TodofukenName

            'ヘッダー左上
            '整理番号
            report.Text("WA-C200-000-Z-SEIRI-BAN", .SeiriNumber)
            '事務所コード
            report.Text("WA-C200-000-Z-ZIMUSYO", .JimushoCode)
            '法人番号
            report.Text("WA-C200-000-Z-HOZIN-BAN", .HojinNumber)
            '申告区分
            report.Text("WA-C200-000-Z-SHINKOKU", .ShinkokuKbn)
            '提出先名
            report.Text("WA-C200-000-ZEI-MEI", .TeishutsusakiName)


            '電子納税者税目データを一件取得
            Dim seimokuDataSet As DataSet = HtsReportCommon.GetOneEltaxTeishutsusaki(seimokuData, kanriData, ZeimokuKbn, MidB(.ShikuchosonCode, 1, 5))

            'EltaxChihoKokyoCodeがブランクでかつ取得件数が１件のとき、税目情報の値を印字
            '地方公共団体コード

            If .EltaxChihoKokyoCode = "" AndAlso seimokuDataSet.Tables(0).Rows.Count = 1 Then
                ' The tax-item lookup is keyed on the first five bytes of the municipality code
                ' (MidB). Only when the row's own code is blank and exactly one record came back
                ' is the record's Code printed; zero or several records fall back to
                ' NEltaxChihoKokyoCode.
                report.Text("EltaxChihoKokyoCode", seimokuDataSet.Tables(0).Rows(0)("Code"))
            Else
                ' Also reached when the row already has a code, so a code typed on the row takes
                ' priority over the looked-up record.
                report.Text("EltaxChihoKokyoCode", .NEltaxChihoKokyoCode)
            End If

            'EltaxZeimuJimushoCodeがブランクでかつ取得件数が１件のとき、税目情報の値を印字
            '税務事務所コード
            If .EltaxZeimuJimushoCode = "" AndAlso seimokuDataSet.Tables(0).Rows.Count = 1 Then
                ' Same rule as the local-government code, using the record's NarrowCode column.
                report.Text("EltaxZeimuJimushoCode", seimokuDataSet.Tables(0).Rows(0)("NarrowCode"))
            Else
                ' Falls back to NEltaxZeimuJimushoCode on the row when the lookup is not a single
                ' match.
                report.Text("EltaxZeimuJimushoCode", .NEltaxZeimuJimushoCode)
            End If

            '（地方公共団体情報）市区町村コード
            report.Text("DEN-ZEI-SHICHOSON-CD", .ShikuchosonCode)

            '都道府県名
            report.Text("DEN-ZEI-TODOFUKEN-NM", .TodofukenName)

            '市区町村名
            'Eltax対応
            report.Text("DEN-ZEI-SHICHOSON-NM", .ShichosonName)


            '提出先市区町村の所在地を印字（印字区分で場合分け）
            If ReportCommonInfo.Instance.Etax AndAlso boolHonShitenSame = False Then
                '印字区分が「0：全事業所」の場合
                If (htsChihoBasicInfo.M_HtsChihoBasicInfo.Item(0).AddressOutputKbn = "0") Then
                    ' Reached only in e-tax mode with differing head and branch addresses and
                    ' print code "0" (all offices). It takes the first office row whose
                    ' ShichosonCode equals the detail row's code, after NStr normalizes both
                    ' values.
                    Dim row2 As DataRow = (From row1 As DataRow In htsjigyosho.M_HtsJigyoshoInfo _
                           Where NullReplace.NStr(row1("ShichosonCode")) = NullReplace.NStr(.ShikuchosonCode) _
                           Select row1).FirstOrDefault

                    ' Prefecture, city and street are concatenated with no separator into a single
                    ' address field.
                    report.Text("WA-C000-001-SYOZAICHI", NullReplace.NStr(row2.Item("Todoufuken")) +
                                                         NullReplace.NStr(row2.Item("Shichoson")) +
                                                         NullReplace.NStr(row2.Item("Address")))

                Else
                    '印字区分が「0：全事業所」以外なら支店所在地を印字
                    report.Text("WA-C000-001-SYOZAICHI", .ShitenAddress)


                End If


            End If

            '印字区分が「1：本社のみ」かつ台帳住所の本支店同じ値でない場合には、本社の表示値を印字
            If (htsChihoBasicInfo.M_HtsChihoBasicInfo.Item(0).AddressOutputKbn = "1") Then
                ' The "(本社)" label appears only when print code "1" (head office only) is set and
                ' the head and branch addresses differ.
                If (boolHonShitenSame = False) Then
                    ' The head-office address is printed under the same condition just below.
                    report.Text("WR-HONSYA", honsya)
                End If
            End If

            '印字区分が「1：本社のみ」かつ台帳住所の本支店同じ値でない場合には、本社所在地を印字
            If (htsChihoBasicInfo.M_HtsChihoBasicInfo.Item(0).AddressOutputKbn = "1") AndAlso _
                                               Not boolHonShitenSame Then
                ' Needs the same two conditions as the label above, so label and address always
                ' appear together.
                report.Text("WA-C000-000-HONSYA-ADR", .HontenAddress)
            End If


            '法人の納税地
            '2025.04.01以降、かつ印字区分が「0：全事業所」の場合のみ印字
            If (System.DateTime.Compare(DateValue("2025/04/01"), UserContext.Komonsaki.FromJigyoNendo) <= 0) Then
                If (htsChihoBasicInfo.M_HtsChihoBasicInfo.Item(0).AddressOutputKbn = "0") Then
                    ' With the flag False, Address1 and Address2 from the company row are joined
                    ' directly; with it True, the separately stored HojinNozeichiAddress2 is used.
                    If (htsChihoBasicInfo.M_HtsChihoBasicInfo.Item(0).HojinNozeichiAddress2Kbn = False) Then
                        report.Text("HojinNozeichiAddress", common.M_CmmKomonsakiInfo.Item(0).Address1 & common.M_CmmKomonsakiInfo.Item(0).Address2)
                    Else
                        report.Text("HojinNozeichiAddress", htsChihoBasicInfo.M_HtsChihoBasicInfo.Item(0).HojinNozeichiAddress2)
                    End If
                End If
            End If


            '◇提出先の電話番号
            If (ReportCommonInfo.Instance.Etax AndAlso boolHonShitenSame = False) Then
                '印字区分が「0：全事業所」の場合
                If (htsChihoBasicInfo.M_HtsChihoBasicInfo.Item(0).AddressOutputKbn = "0") Then
                    ' The same first-match office lookup as the address block, here used for the
                    ' office phone in e-tax mode with print code "0".
                    Dim row2 As DataRow = (From row1 As DataRow In htsjigyosho.M_HtsJigyoshoInfo _
                           Where NullReplace.NStr(row1("ShichosonCode")) = NullReplace.NStr(.ShikuchosonCode) _
                           Select row1).FirstOrDefault

                    '電話番号
                    report.Text("WR-TEL-02", NullReplace.NStr(row2.Item("Tel")))

                Else
                    ' With print code other than "0", the flag picks between the linked phone
                    ' parts (False) and the parts stored on the row (True).
                    If (.NozeichiTelKbn = False) Then
                        ' A phone is printed only when the area part has at least 2 characters,
                        ' the local part at least 1 and the number part at least 4; otherwise
                        ' WR-TEL-02 stays blank.
                        If (.NozeichiTelShigaiRendo.Length > 1 AndAlso .NozeichiTelShinaiRendo.Length > 0 AndAlso .NozeichiTelBangoRendo.Length > 3) Then
                            ' For example, parts "03", "1234" and "5678" print as "03-1234-5678",
                            ' while "03", "1234" and "567" print nothing.
                            Dim tel As String = .NozeichiTelShigaiRendo & "-" & .NozeichiTelShinaiRendo & "-" & .NozeichiTelBangoRendo
                            report.Text("WR-TEL-02", tel)
                        End If
                    Else
                        ' Same length rule applied to the parts stored on the row.
                        If (.NozeichiTelShigai.Length > 1 AndAlso .NozeichiTelShinai.Length > 0 AndAlso .NozeichiTelBango.Length > 3) Then
                            Dim tel As String = .NozeichiTelShigai & "-" & .NozeichiTelShinai & "-" & .NozeichiTelBango
                            report.Text("WR-TEL-02", tel)
                        End If
                    End If
                End If
            End If

            '法人ふりがな
            Dim dspFuriHojin As String
            If (.HojinFuriganaKbn = False) Then '区分がFALSEの場合顧問先データから作成
                ' The two StrConv steps turn half-width katakana into full-width and then into
                ' hiragana; for example "ｶﾌﾞｼｷ" becomes "カブシキ" and then "かぶしき".
                dspFuriHojin = StrConv(common.M_CmmKomonsakiInfo.Item(0).KomonsakiNameFurigana, VbStrConv.Wide)
                dspFuriHojin = StrConv(dspFuriHojin, VbStrConv.Hiragana)
            Else
                ' Row-entered furigana goes through the same two-step conversion, so both sources
                ' print as full-width hiragana.
                dspFuriHojin = StrConv(.HojinFurigana, VbStrConv.Wide)
                dspFuriHojin = StrConv(dspFuriHojin, VbStrConv.Hiragana)
            End If
            ' The field name contains half-width katakana and must match the form exactly.
            report.Text("WA-B000-000-H-ﾌﾘｶﾞﾅ", dspFuriHojin)

            '法人名　値反映
            If (.HojinNameKbn = False) Then
                ' The company name comes from the master row when the flag is False.
                report.Text("WA-B000-000-H-MEI", common.M_CmmKomonsakiInfo.Item(0).KomonsakiName)
            Else
                report.Text("WA-B000-000-H-MEI", .HojinName)
            End If

            '代表者ふりがな
            Dim dspFuriDaihyosha As String
            ' Same rule as the corporate furigana: False takes the master value, True takes the
            ' row value, and both end up as full-width hiragana.
            If (.DaihyoshaFuriganaKbn = False) Then 'データから作成
                dspFuriDaihyosha = StrConv(common.M_CmmKomonsakiInfo.Item(0).DaihyoshaNameFurigana, VbStrConv.Wide)
                dspFuriDaihyosha = StrConv(dspFuriDaihyosha, VbStrConv.Hiragana)
            Else
                dspFuriDaihyosha = StrConv(.DaihyoshaFurigana, VbStrConv.Wide)
                dspFuriDaihyosha = StrConv(dspFuriDaihyosha, VbStrConv.Hiragana)
            End If
            report.Text("WA-B000-000-DC-ﾌﾘｶﾞﾅ", dspFuriDaihyosha)


            '代表者名　値反映
            If (.DaihyoshaNameKbn = False) Then
                ' The representative name uses the master row when its flag is False.
                report.Text("WA-B000-000-DC-SHIMEI", common.M_CmmKomonsakiInfo.Item(0).DaihyoshaName)
            Else
                report.Text("WA-B000-000-DC-SHIMEI", .DaihyoshaName)
            End If

            '事業種目　値反映
            If (.JigyoShumokuKbn = False) Then
                ' The business type uses the same master-or-row switch.
                report.Text("WA-B000-000-GYOSYU", common.M_CmmKomonsakiInfo.Item(0).JigyoShumoku)
            Else
                report.Text("WA-B000-000-GYOSYU", .JigyoShumoku)
            End If


            '経理責任者ふりがな
            Dim keirisekininshaFurigana As String
            ' The accounting-manager furigana follows the opposite test order from the fields
            ' above: True takes the row value and False falls back to the accounting-manager
            ' table.
            If (.KeiriSekininshaFuriganaKbn) Then
                ' Wide and Hiragana are combined in one StrConv call, which gives the same
                ' full-width hiragana as the two-step form above.
                keirisekininshaFurigana = StrConv(.KeiriSekininshaFurigana, VbStrConv.Wide Or VbStrConv.Hiragana)
            Else
                ' EditDataSet always leaves at least one row here, so the fallback reads the
                ' loaded or placeholder accounting-manager row.
                If (cmmKomonsakiKeiriTantosha.M_CmmKomonsakiKeiriTantosha.Rows.Count > 0) Then
                    keirisekininshaFurigana = StrConv(cmmKomonsakiKeiriTantosha.M_CmmKomonsakiKeiriTantosha.Item(0).KeiriTantoshaNameFurigana, VbStrConv.Wide Or VbStrConv.Hiragana)
                End If
            End If
            report.Text("KeiriSekininshaFurigana", keirisekininshaFurigana)

            '経理責任者氏名
            Dim keiriSekininshaName As String
            ' The flag is copied to a local before branching; True prints the row's own name.
            Dim bKeiriSekininshaNameKbn As Boolean = .KeiriSekininshaNameKbn
            If bKeiriSekininshaNameKbn Then
                keiriSekininshaName = .KeiriSekininshaName
            Else
                '経理担当者から印字
                If (cmmKomonsakiKeiriTantosha.M_CmmKomonsakiKeiriTantosha.Rows.Count > 0) Then
                    ' Otherwise the first accounting-manager row's name is used.
                    keiriSekininshaName = cmmKomonsakiKeiriTantosha.M_CmmKomonsakiKeiriTantosha.Item(0).KeiriTantoshaName
                End If
            End If
            report.Text("WA-B000-000-C-KEIRI", keiriSekininshaName)

            'ここから課税標準額に対する税額の計算
            '「課税標準となる法人税額」
            report.Text("WA-C200-000-KAZEI-06", HtsReportCommon.NRSetFormat((.KazeiStandardHojinZei), "########000", 13, True))


            '課税標準額に対する税額の計算
            '「法人税割額」
            If (htsChihoBasicInfo.M_HtsChihoBasicInfo.Item(0).ShichosonBunkatukbn = "1") OrElse _
                   (htsChihoBasicInfo.M_HtsChihoBasicInfo.Item(0).ShichosonBunkatukbn <> "1" AndAlso .KazeiStandardHojinZeiwariGakuMultiKbn = True) Then
                ' The condition simplifies to split code "1" or MultiKbn True. In that case the
                ' multi-rate amounts go to the 07 fields; otherwise the single-rate amounts go to
                ' the 06 fields, and only one of the two field sets is filled.
                report.Text("WA-C200-000-KAZEI-07", HtsReportCommon.NRSetFormat((.KazeiStandardHojinZeiMulti), "########000", 13, True))

                ' A zero rate prints as an empty field instead of a formatted zero.
                If (.KazeiStandardHojinZeiritsuMulti = 0) Then
                    report.Text("WA-C200-000-RITU-07", "")
                Else
                    ' The "#0.000" pattern shows three decimals, so a rate of 6 renders as 6.000
                    ' in a six-character field.
                    report.Text("WA-C200-000-RITU-07", HtsReportCommon.NRSetFormat((.KazeiStandardHojinZeiritsuMulti), "#0.000", 6, False))
                End If

                ' The "###########" pattern prints zero as blank, unlike the patterns ending in 0
                ' used for the base amounts.
                report.Text("WA-C200-000-ZEI-07", HtsReportCommon.NRSetFormat((.NKazeiStandardHojinZeiwariGakuMulti), "###########", 13, True))

            Else
                ' Single-rate path: the same blank-on-zero rule applies to the 06 rate field.
                If (.KazeiStandardHojinZeiritsu = 0) Then
                    report.Text("WA-C200-000-RITU-06", "")
                Else
                    report.Text("WA-C200-000-RITU-06", HtsReportCommon.NRSetFormat((.KazeiStandardHojinZeiritsu), "#0.000", 6, False))
                End If

                ' The single-rate tax amount also prints blank for zero.
                report.Text("WA-C200-000-06", HtsReportCommon.NRSetFormat((.NKazeiStandardHojinZeiwariGaku), "###########", 13, True))
            End If


            '「特定寄附金税額控除額」
            report.Text("ShichosonTokuteiKifuKojoGaku", HtsReportCommon.NRSetFormat(.NShichosonTokuteiKifuKojoGaku, "###########", 13, True))

            '課税標準額に対する税額の計算
            '「外国税額控除額」
            report.Text("ForeignShotokuKojoGaku", HtsReportCommon.NRSetFormat(.NForeignShotokuKojoGaku, "###########", 13, True))

            '課税標準額に対する税額の計算
            '「外国関係会社等に係る控除対象所得税額等相当額の控除額」
            report.Text("WA-C200-000-08", HtsReportCommon.NRSetFormat(.NForeignHojinKojoGaku, "###########", 13, True))

            '課税標準額に対する税額の計算
            '「仮装経理に基づく法人税割額の控除額」
            report.Text("WA-C200-000-09", HtsReportCommon.NRSetFormat(.NKasoKeiriHojinZeiwariKojoGaku, "###########", 13, True))

            '課税標準額に対する税額の計算
            '「差引法人税割額」
            report.Text("WA-C200-000-10", HtsReportCommon.NRSetFormat(.SashihikiHojinZeiwariGaku, "#########00", 13, True))

            '課税標準額に対する税額の計算
            '「既に納付の確定した当期分の法人税割額」
            Select Case htsBasic.M_HtsBasicInfo.Item(0).ShinkokuKbn
                ' For an intermediate return (code "2") the "Uchi" variant of the already-fixed
                ' amount is printed.
                Case "2"    '中間の場合
                    report.Text("WA-C200-000-11-U", HtsReportCommon.NRSetFormat(.NKakuteiToukiHojinZeiwariGakuUchi, "#########00", 13, True))
                ' Every other code, including amended returns, uses the plain already-fixed
                ' amount.
                Case Else   '確定の場合
                    report.Text("WA-C200-000-11-U", HtsReportCommon.NRSetFormat(.NKakuteiToukiHojinZeiwariGaku, "#########00", 13, True))
            End Select

            '課税標準額に対する税額の計算
            '「租税条約の実施に係る法人税割額の控除額」
            report.Text("WA-C200-000-12", HtsReportCommon.NRSetFormat(.NSozeiJoyakuHojinKojoGaku, "###########", 13, True))

            '課税標準額に対する税額の計算
            '「この申告により納付すべき法人税割額」
            report.Text("WA-C200-000-13", HtsReportCommon.NRSetFormat(.NofuHojinZeiwariGaku, "#########00", 13, True))
            '月数
            '金額
            report.Text("WA-C200-000-TUKI-14", HtsReportCommon.NRSetFormat(.NKintoJimushoShoyuTsuki, "##", 2, False))
            ' The grouping pattern adds thousands separators, so this field is sixteen characters
            ' wide instead of thirteen.
            report.Text("WA-C200-000-KIN-15", HtsReportCommon.NRSetFormat(.NKintoGaku, "##,###,###,###", 16, True))

            '｢月数按分による均等割額｣
            report.Text("WA-C200-000-15", HtsReportCommon.NRSetFormat(.KintoTsukiwariGaku, "#########00", 13, True))

            '「既に納付の確定した当期分の均等割額」
            Select Case htsBasic.M_HtsBasicInfo.Item(0).ShinkokuKbn
                ' The already-fixed per-capita amount follows the same intermediate-versus-other
                ' split as the corporate-tax portion.
                Case "2"    '中間の場合
                    report.Text("WA-C200-000-16-U", HtsReportCommon.NRSetFormat(.NKintoKakuteiToukiHojinZeiwariGakuUchi, "#########00", 13, True))
                Case Else   '確定の場合
                    report.Text("WA-C200-000-16-U", HtsReportCommon.NRSetFormat(.NKintoKakuteiToukiHojinZeiwariGaku, "#########00", 13, True))
            End Select

            '課税標準額に対する税額の計算
            '「この申告により納付すべき均等割額」
            report.Text("WA-C200-000-17", HtsReportCommon.NRSetFormat(.KintoNofuHojinZeiwariGaku, "#########00", 13, True))

            '課税標準額に対する税額の計算
            '「この申告により納付すべき市町村民税額」
            report.Text("WA-C200-000-18", HtsReportCommon.NRSetFormat(.NofuShichosonZei, "#########00", 13, True))
            '課税標準額に対する税額の計算
            report.Text("WA-C200-000-19", HtsReportCommon.NRSetFormat(.NNofuShichosonMikomiZei, "###########", 13, True))

            '課税標準額に対する税額の計算
            '「差引市町村民税額」
            report.Text("WA-C200-000-20", HtsReportCommon.NRSetFormat(.NSashihikiiShichosonZei, "###########", 13, True))

            '提出先市区町村の事業所を印字対象とします。
            Dim dv0 As New DataView(htsJigyoshoInfo.M_HtsJigyoshoInfo)
            ' Builds the list of offices located in the submission municipality; the code is
            ' embedded as a quoted string literal in the filter expression.
            dv0.RowFilter = "ShichosonCode = '" & .ShikuchosonCode & "'"

            '上のデータ数分つくる
            For ix As Integer = 0 To dv0.Count - 1
                ' Field indexes start at 01: view position 0 fills "(01)" and position 9 fills
                ' "(10)", so the form's repeated fields must exist for as many offices as the view
                ' returns.
                report.Text("WA-C200-000-S-MEISYO2(" & (ix + 1).ToString("00") & ")", dv0(ix).Item("JigyoshoName"))
                report.Text("WA-C200-000-S-SYOZAI2(" & (ix + 1).ToString("00") & ")", dv0(ix).Item("Address"))
                ' The per-office inhabitant tax column is filled only when the split code is not
                ' "0"; the employee count below is printed for every office.
                If (Not (htsChihoBasicInfo.M_HtsChihoBasicInfo.Item(0).ShichosonBunkatukbn = "0")) Then
                    report.Text("WA-C200-000-22(" & (ix + 1).ToString("00") & ")", HtsReportCommon.NRSetFormat(dv0(ix).Item("Juminzei"), "######", 8, True))

                End If
                report.Text("WA-C200-000-23(" & (ix + 1).ToString("00") & ")", HtsReportCommon.NRSetFormat(dv0(ix).Item("Jugyoshasu"), "######", 8, True))
            Next

            '従業者数の合計
            If (Not (htsChihoBasicInfo.M_HtsChihoBasicInfo.Item(0).ShichosonBunkatukbn = "0")) Then
                ' The total and municipal employee counts are also printed only when the split
                ' code is not "0".
                report.Text("WA-C200-000-21", HtsReportCommon.NRSetFormat(.NAllJugyoTotal, "######", 8, True))

                '「市町村」従業者数
                report.Text("DEN-C200-000-22", HtsReportCommon.NRSetFormat(.NShichosonJugyoTotal, "######", 8, True))
            End If

            '｢均等割の従業者数｣
            report.Text("DEN-C200-000-23", HtsReportCommon.NRSetFormat(.NKintowariJugyoTotal, "######", 8, True))

            '還付金受取金融機関
            Dim kampuKbn As Boolean = False
            '還付請求税額が0で差引市町村民税額が-1より大きい場合
            If (.KampuSeikyuZei = 0 AndAlso .SashihikiiShichosonZei > -1) Then
                kampuKbn = True
            End If

            ' The bank block prints whenever a refund is claimed or the net tax is negative
            ' (kampuKbn False), and otherwise only when the output flag on the local basic row
            ' forces it.
            If htsChihoBasicInfo.M_HtsChihoBasicInfo.Item(0).KampuKinyuOutputKbn = True OrElse kampuKbn = False Then
                '区分がFALSEの場合　地方基本情報から作成
                If (.KampuKinyuBankNameKbn = False) Then
                    ' The bank name comes from the local basic row when the flag is False.
                    report.Text("WA-C000-000-G-NAME", htsChihoBasicInfo.M_HtsChihoBasicInfo.Item(0).KampuKinyuBankName)

                Else
                    report.Text("WA-C000-000-G-NAME", .KampuKinyuBankName)
                End If
                '銀行支店名印字
                If (.KampuKinyuShitenNameKbn = False) Then
                    ' The branch name follows the same master-or-row rule.
                    report.Text("WA-C000-000-G-SHITEN", htsChihoBasicInfo.M_HtsChihoBasicInfo.Item(0).KampuKinyuShitenName)
                Else
                    report.Text("WA-C000-000-G-SHITEN", .KampuKinyuShitenName)
                End If

                '預金種別
                If (.KampuKinyuYokinNameKbn = False) Then
                    ' The account type is matched as text: "普通" circles 01, "当座" circles 02, and
                    ' anything else hides both, so at most one mark is visible.
                    Select Case htsChihoBasicInfo.M_HtsChihoBasicInfo.Item(0).KampuKinyuYokinName
                        Case "普通"
                            report.Visible("CIRCLE-KOUZA-01", True)
                            report.Visible("CIRCLE-KOUZA-02", False)
                        Case "当座"
                            report.Visible("CIRCLE-KOUZA-02", True)
                            report.Visible("CIRCLE-KOUZA-01", False)
                        Case Else
                            report.Visible("CIRCLE-KOUZA-01", False)
                            report.Visible("CIRCLE-KOUZA-02", False)
                    End Select

                Else
                    ' Same mapping, applied to the account type stored on the detail row.
                    Select Case .KampuKinyuYokinName
                        Case "普通"
                            report.Visible("CIRCLE-KOUZA-01", True)
                            report.Visible("CIRCLE-KOUZA-02", False)
                        Case "当座"
                            report.Visible("CIRCLE-KOUZA-02", True)
                            report.Visible("CIRCLE-KOUZA-01", False)
                        Case Else
                            report.Visible("CIRCLE-KOUZA-01", False)
                            report.Visible("CIRCLE-KOUZA-02", False)
                    End Select

                End If

                '口座番号印字
                If (.KampuKinyuKozaNumberKbn = False) Then
                    ' The account number follows the same master-or-row rule.
                    report.Text("WA-C000-000-G-KOZA", htsChihoBasicInfo.M_HtsChihoBasicInfo.Item(0).KampuKinyuKozaNumber)
                Else
                    report.Text("WA-C000-000-G-KOZA", .KampuKinyuKozaNumber)
                End If
            End If


            '還付請求税額
            report.Text("WA-C200-000-KANPU", HtsReportCommon.NRSetFormat(.KampuSeikyuZei, "###########", 13, True))


            '徴収猶予を受けようとする税額
            report.Text("WA-C200-000-YUUYO", HtsReportCommon.NRSetFormat(.ChoshuYuyoZei, "###########", 13, True))

            '提出先税理士名
            report.Text("DEN-ZEIRISHIMEI", FwkKomonsakiUtil.GetKomonsakiDssZeirishiName(Me.UserContext))

        End With
        '顧問先情報
        With common.M_CmmKomonsakiInfo(0)
            '電子用ヘッダー:法人番号 2016.1提出より
            If System.DateTime.Compare(DateValue("2016/1/1"), UserContext.Komonsaki.FromJigyoNendo) <= 0 Then
                ' The corporate number prints only when the fiscal year starts on or after this
                ' threshold date; earlier fiscal years leave the field blank.
                report.Text("HojinNumber", .HojinNumber)
            End If
            '電子用ヘッダー:本店又は主たる事務所の所在地
            If (htsChihoBasicInfo.M_HtsChihoBasicInfo.Item(0).AddressOutputKbn = "0") AndAlso _
               System.DateTime.Compare(UserContext.Komonsaki.FromJigyoNendo, DateValue("2025/03/31")) <= 0 Then
                ' The two address lines print only with print code "0" and a fiscal start on or
                ' before the earlier threshold, which is one day before the threshold used for the
                ' taxpayer-address field above.
                report.Text("WA-B000-000-N-ZYUSYO-O", .Address1)
                report.Text("WA-B000-000-N-ZYUSYO-U", .Address2)
            End If

            ' In e-tax mode WR-TEL-01 is always written. A fiscal start on or before the earlier
            ' threshold prints Tel1; a start from the next day on prints Tel1 when Tel2Kbn is
            ' False and HojinNozeichiTel2 when it is True.
            If ReportCommonInfo.Instance.Etax Then
                ' Because the two thresholds are one day apart, a date-only fiscal start that
                ' fails this test always passes the first half of the ElseIf, so in practice
                ' Tel2Kbn alone decides.
                If System.DateTime.Compare(UserContext.Komonsaki.FromJigyoNendo, DateValue("2025/03/31")) <= 0 Then
                    '2025.03.31以前はTel1を印字
                    report.Text("WR-TEL-01", .Tel1)
                ElseIf _
                 (System.DateTime.Compare(DateValue("2025/04/01"), UserContext.Komonsaki.FromJigyoNendo) <= 0 AndAlso _
                        htsChihoBasicInfo.M_HtsChihoBasicInfo.Item(0).HojinNozeichiTel2Kbn = False) Then
                    report.Text("WR-TEL-01", .Tel1)
                Else
                    ' Reached when the fiscal start is on or after the later threshold and Tel2Kbn
                    ' is True.
                    report.Text("WR-TEL-01", htsChihoBasicInfo.M_HtsChihoBasicInfo.Item(0).HojinNozeichiTel2)
                End If
            Else
                ' Outside e-tax mode the same phone choice applies, but only with print code "0";
                ' any other code leaves WR-TEL-01 blank.
                If (htsChihoBasicInfo.M_HtsChihoBasicInfo.Item(0).AddressOutputKbn = "0") Then
                    ' The same two-threshold test as the e-tax branch.
                    If System.DateTime.Compare(UserContext.Komonsaki.FromJigyoNendo, DateValue("2025/03/31")) <= 0 Then
                        '2025.03.31以前のみTel1印字対応
                        report.Text("WR-TEL-01", .Tel1)
                    ElseIf _
                   (System.DateTime.Compare(DateValue("2025/04/01"), UserContext.Komonsaki.FromJigyoNendo) <= 0 AndAlso _
                            htsChihoBasicInfo.M_HtsChihoBasicInfo.Item(0).HojinNozeichiTel2Kbn = False) Then
                        report.Text("WR-TEL-01", .Tel1)
                    Else
                        ' The alternative phone from the local basic row.
                        report.Text("WR-TEL-01", htsChihoBasicInfo.M_HtsChihoBasicInfo.Item(0).HojinNozeichiTel2)
                    End If
                End If
            End If
            '事業年度  期間(自)
            report.Text("WA-B000-000-ZGYO-ZGG", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "g"))
            ' CreateDateStringYmd is called with "g", "y", "m" or "d" to return one part of the
            ' date per field.
            report.Text("WA-B000-000-ZGYO-ZYY", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "y"))
            report.Text("WA-B000-000-ZGYO-ZMM", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
            report.Text("WA-B000-000-ZGYO-ZDD", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))
            '事業年度  期間(至)
            report.Text("WA-B000-000-ZGYO-IGG", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "g"))
            ' The fiscal end date is split into parts the same way as the start date.
            report.Text("WA-B000-000-ZGYO-IYY", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "y"))
            report.Text("WA-B000-000-ZGYO-IMM", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
            report.Text("WA-B000-000-ZGYO-IDD", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))

            '青色申告
            If (.AoiroShinkokuKbn = True) Then
                ' The blue-return flag circles mark 01 and hides 02, or the reverse, so exactly
                ' one is always shown.
                report.Visible("CIRCLE-SYURUI-01", True)
                report.Visible("CIRCLE-SYURUI-02", False)
            Else
                report.Visible("CIRCLE-SYURUI-02", True)
                report.Visible("CIRCLE-SYURUI-01", False)
            End If

        End With

        ' After EditDataSet the count is never zero, so in practice the print-item flag alone
        ' decides whether the advisor phone prints.
        If htsC20Meisai.M_HtsC20Meisai.Count > 0 AndAlso kanyozeirishiTelkbn = True Then
            ' The phone text comes from the company master or the detail row, depending on
            ' KanyoZeirishiTelKbn, and is normalized by FormatTel.
            Dim kanyodenwa As String
            '関与税理士電話番号
            If (htsC20Meisai.M_HtsC20Meisai.Item(outputRow).KanyoZeirishiTelKbn = False) Then
                'データから作成
                kanyodenwa = HtsReportCommon.FormatTel(common.M_CmmKomonsakiInfo(0).KanyoZeirishiTel)
            Else
                '画面の値を反映
                kanyodenwa = HtsReportCommon.FormatTel(htsC20Meisai.M_HtsC20Meisai.Item(outputRow).KanyoZeirishiTel)
            End If
            ' MidB cuts by byte position into 5, 4 and 4 bytes, and PadLeft right-aligns each
            ' part. For example, "0312345678901" prints as "03123-4567-8901", and a 10-byte result
            ' leaves the last part as four spaces.
            report.Text("WA-TEL", MidB(kanyodenwa, 1, 5).PadLeft(5) + "-" + MidB(kanyodenwa, 6, 4).PadLeft(4) + "-" + MidB(kanyodenwa, 10, 4).PadLeft(4))

        End If

        '基本情報
        With htsBasic.M_HtsBasicInfo.Item(0)

            '申告区分
            Dim shinkokuKbn As String = String.Empty
            ' Return-type label: "0" is final, "1" is amended final and "2" is intermediate; any
            ' other code prints an empty label.
            Select Case .ShinkokuKbn
                Case "0"
                    shinkokuKbn = "確　定"
                Case "1"
                    shinkokuKbn = "修正確定"
                Case "2"
                    shinkokuKbn = "中　間"
            End Select
            report.Text("WR-SHINKOKU", shinkokuKbn)

            ' The intermediate calculation period is filled only for code "2".
            If (.ShinkokuKbn.Equals("2")) Then
                '中間計算期間(自)
                report.Text("WA-B000-000-C-ZGG", HtsReportCommon.GetEra(.NChukanCalcDateFrom, UserContext))
                ' The era part comes from GetEra with the user context; year, month and day come
                ' from CreateDateStringYmd.
                report.Text("WA-B000-000-C-ZYY", HtsReportCommon.CreateDateStringYmd(.NChukanCalcDateFrom, "y"))
                report.Text("WA-B000-000-C-ZMM", HtsReportCommon.CreateDateStringYmd(.NChukanCalcDateFrom, "m"))
                report.Text("WA-B000-000-C-ZDD", HtsReportCommon.CreateDateStringYmd(.NChukanCalcDateFrom, "d"))
                '中間計算期間(至)
                report.Text("WA-B000-000-C-IGG", HtsReportCommon.GetEra(.NChukanCalcDateTo, UserContext))
                ' The end of the intermediate period follows the same split.
                report.Text("WA-B000-000-C-IYY", HtsReportCommon.CreateDateStringYmd(.NChukanCalcDateTo, "y"))
                report.Text("WA-B000-000-C-IMM", HtsReportCommon.CreateDateStringYmd(.NChukanCalcDateTo, "m"))
                report.Text("WA-B000-000-C-IDD", HtsReportCommon.CreateDateStringYmd(.NChukanCalcDateTo, "d"))
            End If
        End With

        ' Both eras start as the default era, so each era field prints the default unless the
        ' matching base-date branch below replaces it.
        Dim kisokoseieralist As String = HtsReportCommon.GetDefaultEra(UserContext)
        ' A separate default is kept for the amended-base era field, so only one of the two eras
        ' is changed.
        Dim kisoshuseieralist As String = HtsReportCommon.GetDefaultEra(UserContext)
        ' Every read in this block uses the first local basic row.
        With htsChihoBasicInfo.M_HtsChihoBasicInfo.Item(0)

            '修正の場合
            If htsBasic.M_HtsBasicInfo.Item(0).ShinkokuKbn = "1" Then
                '基礎区分が「0」「1」以外の場合に更正・決定の年月日を印字
                If (.ShinkokuKisoKbn <> "0" AndAlso .ShinkokuKisoKbn <> "1") Then
                    ' The era is replaced only when a stored era exists, while year, month and day
                    ' print regardless, so a missing era leaves the default era beside the stored
                    ' numbers.
                    If (Not .IsShinkokuKisoEraNull) Then
                        '国税確定～作成年月日（元号）
                        kisokoseieralist = HtsReportCommon.ConvertEraNumbertToEra(NullReplace.NInt(.NShinkokuKisoEra))
                    End If
                    '国税確定～作成年月日（年）
                    report.Text("ShinkokuKisoKoseiDate-Year", HtsReportCommon.NRSetFormat(.NShinkokuKisoYear, "##", 2, True))
                    '国税確定～作成年月日（月） 
                    report.Text("ShinkokuKisoKoseiDate-Month", HtsReportCommon.NRSetFormat(.NShinkokuKisoMonth, "##", 2, True))
                    '国税確定～作成年月日（日）
                    report.Text("ShinkokuKisoKoseiDate-Day", HtsReportCommon.NRSetFormat(.NShinkokuKisoDay, "##", 2, True))

                    '国税の基礎区分 SelectCase
                    Select Case .ShinkokuKisoKbn
                        ' Base codes "2", "3" and "4" each show one of the three marks and hide
                        ' the others; any other code hides all three.
                        Case "2"
                            report.Visible("ShinkokuKisoKbn-01", True)
                            report.Visible("ShinkokuKisoKbn-02", False)
                            report.Visible("ShinkokuKisoKbn-03", False)
                        Case "3"
                            report.Visible("ShinkokuKisoKbn-01", False)
                            report.Visible("ShinkokuKisoKbn-02", True)
                            report.Visible("ShinkokuKisoKbn-03", False)
                        Case "4"
                            report.Visible("ShinkokuKisoKbn-01", False)
                            report.Visible("ShinkokuKisoKbn-02", False)
                            report.Visible("ShinkokuKisoKbn-03", True)
                        Case Else
                            report.Visible("ShinkokuKisoKbn-01", False)
                            report.Visible("ShinkokuKisoKbn-02", False)
                            report.Visible("ShinkokuKisoKbn-03", False)
                    End Select
                Else
                    ' Code "1" fills the amended-report date fields; code "0" fills no date.
                    If (.ShinkokuKisoKbn = "1") Then
                        If (Not .IsShinkokuKisoEraNull) Then
                            '国税確定～修正確定報告書作成年月日（元号）
                            kisoshuseieralist = HtsReportCommon.ConvertEraNumbertToEra(NullReplace.NInt(.NShinkokuKisoEra))
                        End If
                        '国税確定～修正確定報告書作成年月日(年)
                        report.Text("ShinkokuKisoShuseiDate-Year", HtsReportCommon.NRSetFormat(.NShinkokuKisoYear, "##", 2, True))
                        '国税確定～修正確定報告書作成年月日(月)
                        report.Text("ShinkokuKisoShuseiDate-Month", HtsReportCommon.NRSetFormat(.NShinkokuKisoMonth, "##", 2, True))
                        '国税確定～修正確定報告書作成年月日(日)
                        report.Text("ShinkokuKisoShuseiDate-Day", HtsReportCommon.NRSetFormat(.NShinkokuKisoDay, "##", 2, True))
                    End If
                    '国税の基礎区分 SelectCase
                    report.Visible("ShinkokuKisoKbn-01", False)
                    ' Base codes "0" and "1" show none of the three base marks.
                    report.Visible("ShinkokuKisoKbn-02", False)
                    report.Visible("ShinkokuKisoKbn-03", False)
                End If

            Else
                '国税の基礎区分 SelectCase
                report.Visible("ShinkokuKisoKbn-01", False)
                ' The three base marks stay hidden on any return that is not amended.
                report.Visible("ShinkokuKisoKbn-02", False)
                report.Visible("ShinkokuKisoKbn-03", False)
            End If

            '国税確定～作成年月日（元号）
            report.Text("ShinkokuKisoKoseiDate-Era", kisokoseieralist)


            '国税確定～修正確定報告書作成（元号）
            report.Text("ShinkokuKisoShuseiDate-Era", kisoshuseieralist)

            '課税標準額に対する税額の計算
            '法人税額の計算
            report.Text("WA-C200-000-01-O", HtsReportCommon.NRSetFormat(.NKazeiStandardShitohitokuZeigaku, "###########", 13, True))
            '課税標準額に対する税額の計算
            '法人税額の計算 「課税標準となる法人税額」
            report.Text("WA-C200-000-01-U", HtsReportCommon.NRSetFormat(.NKazeiStandardZeigaku, "##########0", 13, True))

            '課税標準額に対する税額の計算
            '法人税額の計算 特別控除額
            report.Text("KazeiStandardSpecialKojoGaku", HtsReportCommon.NRSetFormat(.NKazeiStandardSpecialKojoGaku, "###########", 13, True))

            '課税標準額に対する税額の計算
            '法人税額の計算 還付法人税額等の控除額
            report.Text("WA-C200-000-04", HtsReportCommon.NRSetFormat(.NKazeiStandardKampuKojoGaku, "###########", 13, True))

            '課税標準額に対する税額の計算
            '法人税額の計算 退職年金等積立金に係る法人税額
            report.Text("WA-C200-000-05", HtsReportCommon.NRSetFormat(.NKazeiStandardTaishokuNenkinHojinZei, "###########", 13, True))

            '翌期の中間申告の要否
            If (htsC20Meisai.M_HtsC20Meisai.Item(outputRow).YokukiChukanShinkokuYouhi) Then
                ' The next-period intermediate-return flag is read from the current detail row,
                ' not the local basic row; one of the two marks is always shown.
                report.Visible("CIRCLE-YOUHI-01", True)
                report.Visible("CIRCLE-YOUHI-02", False)
            Else
                report.Visible("CIRCLE-YOUHI-02", True)
                report.Visible("CIRCLE-YOUHI-01", False)
            End If

            '申告期限の延長
            '適用がある場合丸印
            If (.ShinkokuEnchoHojinKbn) Then
                ' The filing-extension flag picks mark 01 when it applies and 02 otherwise.
                report.Visible("CIRCLE-UMU-01", True)
                report.Visible("CIRCLE-UMU-02", False)
            Else
                report.Visible("CIRCLE-UMU-02", True)
                report.Visible("CIRCLE-UMU-01", False)
            End If
        End With

        ' Dates come from the first B010 row.
        With htsB010Common.M_HtsB010Common.Item(0)
            '決算確定の日
            report.Text("WA-B000-000-KGG", HtsReportCommon.GetEra(.NKessanKakuteiDate, UserContext))
            ' Each of the three dates is split into era, year, month and day with the same helpers
            ' used for the fiscal period.
            report.Text("WA-B000-000-KYY", HtsReportCommon.CreateDateStringYmd(.NKessanKakuteiDate, "y"))
            report.Text("WA-B000-000-KMM", HtsReportCommon.CreateDateStringYmd(.NKessanKakuteiDate, "m"))
            report.Text("WA-B000-000-KDD", HtsReportCommon.CreateDateStringYmd(.NKessanKakuteiDate, "d"))
            '解散した日
            report.Text("KaisanDate-Era", HtsReportCommon.GetEra(.NKaisaniDate, UserContext))
            ' The dissolution date uses the same four-part split.
            report.Text("KaisanDate-Year", HtsReportCommon.CreateDateStringYmd(.NKaisaniDate, "y"))
            report.Text("KaisanDate-Month", HtsReportCommon.CreateDateStringYmd(.NKaisaniDate, "m"))
            report.Text("KaisanDate-Day", HtsReportCommon.CreateDateStringYmd(.NKaisaniDate, "d"))

            '残余財産の分配日
            report.Text("ZanyoZaisamBumpaiDate-Era", HtsReportCommon.GetEra(.NZanyoZaisamBumpaiDate, UserContext))
            ' The residual-asset distribution date uses the same split.
            report.Text("ZanyoZaisamBumpaiDate-Year", HtsReportCommon.CreateDateStringYmd(.NZanyoZaisamBumpaiDate, "y"))
            report.Text("ZanyoZaisamBumpaiDate-Month", HtsReportCommon.CreateDateStringYmd(.NZanyoZaisamBumpaiDate, "m"))
            report.Text("ZanyoZaisamBumpaiDate-Day", HtsReportCommon.CreateDateStringYmd(.NZanyoZaisamBumpaiDate, "d"))

        End With

        ' Capital fields come from the first B05x01 row.
        With htsB05x01.M_HtsB05x01.Item(0)
            '資本金の額又は出資金の額
            report.Text("WA-B000-000-SHIHONKIN", HtsReportCommon.NRSetFormat((.NShihonShusshiSashihikiTsumitate), "#############", 15, True))
            '資本金等の額
            If common.M_CmmKomonsakiInfo(0).Shihonkin = 0 Then
                ' When the company's capital is zero, the N-prefixed value is printed with a
                ' pattern that leaves zero blank. Otherwise the plain value is printed with a
                ' pattern ending in 0, so a zero amount prints as "0".
                report.Text("WA-B000-000-SHIHON-ETC", HtsReportCommon.NRSetFormat(.NShihonSashihikiTsumitate, "#,###,###,###,###", 15, True))

            Else
                ' The trailing 0 in this pattern is the only difference from the zero-capital
                ' branch's pattern.
                report.Text("WA-B000-000-SHIHON-ETC", HtsReportCommon.NRSetFormat(.ShihonSashihikiTsumitate, "#,###,###,###,##0", 15, True))

            End If
        End With

        '期末資本金の額と資本準備金の額の合算額
        report.Text("KimatsuShihonGassan", HtsReportCommon.NRSetFormat((htsBasic.M_HtsBasicInfo.Item(0).NKimatsuShihonGassan), "#############", 15, True))

        '期末現在の資本金等の額
        If common.M_CmmKomonsakiInfo(0).Shihonkin = 0 Then
            ' The same capital test chooses between the N-prefixed amount and the plain amount,
            ' with the blank-on-zero and print-zero patterns respectively.
            report.Text("KimatsuShihonto", HtsReportCommon.NRSetFormat(htsChihoBasicInfo.M_HtsChihoBasicInfo.Item(0).NKimatsuShihonto, "#############", 15, True))

        Else
            ' The trailing 0 makes a zero amount print as "0".
            report.Text("KimatsuShihonto", HtsReportCommon.NRSetFormat(htsChihoBasicInfo.M_HtsChihoBasicInfo.Item(0).KimatsuShihonto, "############0", 15, True))

        End If


        '事業所明細が1件以上存在した場合
        Dim iJCount As Integer = 0
        ' Lists the ward-level details for the current municipality. The count check guards the
        ' loop, although EditDataSet always leaves at least one row.
        If htsC20JigyoshoMeisai.M_HtsC20JigyoshoMeisai.Count > 0 Then
            ' Every ward-detail row is scanned and filtered by code, not by position.
            For ix As Integer = 0 To htsC20JigyoshoMeisai.M_HtsC20JigyoshoMeisai.Count - 1
                ' Each row in the loop is compared by its trimmed municipality code.
                With htsC20JigyoshoMeisai.M_HtsC20JigyoshoMeisai.Item(ix)
                    '市町村コードが一致する場合
                    If Trim(shikuchosonCode) = Trim(.ShikuchosonCode) Then
                        ' iJCount counts only matching rows, so the printed indexes are
                        ' consecutive. For example, with rows for codes A, B, A and a current code
                        ' A, rows 0 and 2 fill "(01)" and "(02)".
                        iJCount = iJCount + 1

                        '区ごとの明細
                        report.Text("WA-C200-000-KUMEI(" & iJCount.ToString("0#") & ")", htsC20JigyoshoMeisai.M_HtsC20JigyoshoMeisai.Item(ix).KuName)
                        ' The "0#" format pads the counter to two digits, so 5 becomes "05" and 12
                        ' stays "12".
                        report.Text("WA-C200-000-CODE(" & iJCount.ToString("0#") & ")", htsC20JigyoshoMeisai.M_HtsC20JigyoshoMeisai.Item(ix).NKuCode)
                        report.Text("WA-C200-000-TUKI(" & iJCount.ToString("0#") & ")", HtsReportCommon.NRSetFormat(htsC20JigyoshoMeisai.M_HtsC20JigyoshoMeisai.Item(ix).NTsuki, "##", 2, False))
                        report.Text("WA-C200-000-NIN(" & iJCount.ToString("0#") & ")", HtsReportCommon.NRSetFormat(htsC20JigyoshoMeisai.M_HtsC20JigyoshoMeisai.Item(ix).NJugyosha, "####", 6, True))
                        ' The per-capita amount uses a pattern ending in "00", so small values
                        ' print with at least two digits.
                        report.Text("WA-C200-000-KINTO(" & iJCount.ToString("0#") & ")", HtsReportCommon.NRSetFormat(htsC20JigyoshoMeisai.M_HtsC20JigyoshoMeisai.Item(ix).KintowariGaku, "#####00", 7, False))
                    End If
                End With
            Next
        End If

        '電子用ヘッダー:事業年度(自) 年月日
        report.Text("DEN-SEIREKI-ZGYMD", HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Year, "####", 4, False) & _
                                  HtsReportCommon.NRSetFormat((UserContext.Komonsaki.FromJigyoNendo).Month, "00", 2, False) & _
                                  HtsReportCommon.NRSetFormat((UserContext.Komonsaki.FromJigyoNendo).Day, "00", 2, False))

        '電子用ヘッダー:事業年度(至) 年月日
        report.Text("DEN-SEIREKI-IGYMD", HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Year, "####", 4, False) & _
                                  HtsReportCommon.NRSetFormat((UserContext.Komonsaki.ToJigyoNendo).Month, "00", 2, False) & _
                                  HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Day, "00", 2, False))

        '基礎年月日

        If htsBasic.M_HtsBasicInfo.Item(0).ShinkokuKbn.Equals("1") AndAlso _
                                                  Not IsDBNull(htsChihoBasicInfo.M_HtsChihoBasicInfo.Item(0).NShinkokuKisoEra) AndAlso _
                                                  Not IsDBNull(htsChihoBasicInfo.M_HtsChihoBasicInfo.Item(0).NShinkokuKisoYear) AndAlso _
                                                  Not IsDBNull(htsChihoBasicInfo.M_HtsChihoBasicInfo.Item(0).NShinkokuKisoMonth) AndAlso _
                                                  Not IsDBNull(htsChihoBasicInfo.M_HtsChihoBasicInfo.Item(0).NShinkokuKisoDay) Then
            '和暦年月日を日付型に変換
            Dim dtShinkokuKisoEra As Date = HtsReportCommon.ConvertToChristianEra( _
                                                NullReplace.NInt(htsChihoBasicInfo.M_HtsChihoBasicInfo.Item(0).NShinkokuKisoEra), _
                                                 htsChihoBasicInfo.M_HtsChihoBasicInfo.Item(0).ShinkokuKisoYear, _
                                                 htsChihoBasicInfo.M_HtsChihoBasicInfo.Item(0).ShinkokuKisoMonth, _
                                                 htsChihoBasicInfo.M_HtsChihoBasicInfo.Item(0).ShinkokuKisoDay)

            '日付型をYYYYMMDDフォーマットに変換
            Dim strShinkokuKisoEra = HtsReportCommon.NRSetFormat(dtShinkokuKisoEra.Year, "####", 4, False) & _
                                            HtsReportCommon.NRSetFormat(dtShinkokuKisoEra.Month, "00", 2, False) & _
                                            HtsReportCommon.NRSetFormat(dtShinkokuKisoEra.Day, "00", 2, False)

            ' Inside the amended-return branch with all four base-date parts present, the date is
            ' converted to the Western calendar and written as a four-digit year with two-digit
            ' month and day. It goes to the KOSEI field for base codes other than "0" and "1" and
            ' to the SHUSEI field for code "1"; code "0" writes neither.
            If (Not (htsChihoBasicInfo.M_HtsChihoBasicInfo.Item(0).ShinkokuKisoKbn = "0") AndAlso _
                    Not (htsChihoBasicInfo.M_HtsChihoBasicInfo.Item(0).ShinkokuKisoKbn = "1")) Then

                ' The year is formatted to four digits and the month and day are zero-padded, so
                ' month 3 becomes "03".
                report.Text("DEN-SEIREKI-KISO-KOSEI-GYMD", strShinkokuKisoEra)

            ElseIf htsChihoBasicInfo.M_HtsChihoBasicInfo.Item(0).ShinkokuKisoKbn.Equals("1") Then

                ' The amended-report date gets the same eight-digit form.
                report.Text("DEN-SEIREKI-KISO-SHUSEI-GYMD", strShinkokuKisoEra)
            End If

        End If

        '修正確定の場合の基礎区分
        If htsBasic.M_HtsBasicInfo.Item(0).ShinkokuKbn.Equals("1") AndAlso _
         htsChihoBasicInfo.M_HtsChihoBasicInfo.Item(0).ShinkokuKisoKbn.Equals("1") Then

            ' The electronic amended-base mark is turned on only for an amended return with base
            ' code "1"; it is never explicitly hidden otherwise.
            report.Visible("DEN-ShinkokuKisoKbn-SHUSEI", True)

        End If

    End Sub
    ''' ----------------------------------------------------------------------
    ''' <summary>
    ''' 指定された日付から和暦形式文字列を生成します.
    ''' </summary>
    ''' <param name="dt">日付</param>
    ''' <returns>和暦形式文字列</returns>
    ''' <remarks></remarks>
    Private Function CreateDateString(ByVal dt As Date) As String

        ' Converts a date to its Japanese era parts through DateUtil and builds dotted era text.
        Dim du As New DateUtil
        Dim jd As New JapaneseEra

        ' ToJapaneseEra replaces the JapaneseEra created above, so that first instance is not
        ' used.
        jd = du.ToJapaneseEra(dt)

        ' Year 1 prints the first-year character instead of a number.
        If jd.Year = 1 Then
            ' Month and day are right-aligned to two characters, so month 4 and day 1 give " 4.
            ' 1".
            Return jd.Era & "元." & RSet(jd.Month.ToString("##"), 2) & "." & RSet(jd.Day.ToString("##"), 2)
        Else
            ' For example, year 5, month 4 and day 1 produce the era text followed by " 5. 4. 1".
            Return jd.Era & RSet(jd.Year.ToString("##"), 2) & "." & RSet(jd.Month.ToString("##"), 2) & "." & RSet(jd.Day.ToString("##"), 2)
        End If

    End Function

    ''' <summary>
    ''' Entry point for one output job: prepares the datasets once, then produces one form per
    ''' detail row in table order.
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

        'データの編集
        EditDataSet(Report, info)
        '市区町村単位の帳票ループ
        For ix As Integer = 0 To htsC20Meisai.M_HtsC20Meisai.Count - 1
            ' Try/Finally makes sure FormClose runs even when editing a row throws, so the
            ' exception leaves the loop with the form closed.
            Try

                ' Only e-tax mode opens the electronic form here; both helpers below run in either
                ' mode.
                If ReportCommonInfo.Instance.Etax = True Then
                    'Eltax対応
                    Report.FormOpen("HTCK0000", False)
                    ' The layer list is set after FormOpen because it applies to the form just
                    ' opened.
                    Report.LayerSet("A,B,D")

                Else

                    Select Case ReportCommonInfo.Instance.PrintSyurui
                        Case PrintSyurui.KariShutturyoku
                        Case Else

                    End Select
                End If


                'ポジションセット
                PositionSetting(Report, info)

                '送信用データ
                EditDataSetC20(ix, Report, info)

            Finally
                ' Called on every iteration, including one where editing threw, so each pass
                ' starts with the previous form closed.
                Report.FormClose()
            End Try
        Next

        ' Disposal follows the loop, so all rows have been written before these datasets are
        ' released.
        common.Dispose()
        htsBasic.Dispose()
        htsC20Meisai.Dispose()
        htsChihoBasicInfo.Dispose()
        htsJigyoshoInfo.Dispose()
        htsC20JigyoshoMeisai.Dispose()
        htsB010Common.Dispose()

        ' The eLTAX lookup sets are released after the last form as well.
        seimokuData.Dispose()
        kanriData.Dispose()
    End Sub

End Class
End Namespace

' Fills the payment-amount list form (納付税額一覧表) with the client's address, fiscal period, per-tax
' amounts, totals and deadlines. OutputEdit is the entry point: it opens the CorhtNofuZeigaku
' form, selects layers, calls PositionSetting and then EditDataSet, and closes the form, so every
' report.Text call lands while the form is open. EditDataSet merges the needed tables out of
' info.Data into typed datasets and adds a default row to the basic-info and B04 tables when they
' are empty. Each amount or text value is then written into a named report field. Detail amounts
' come from M_HtsNoufuListMeisai rows found by office ID, client internal ID and a two-digit
' MeisaiID, while subtotals, totals, free text and deadlines come from the first M_HtsNoufuList
' row; nothing is summed here, and every figure is printed as stored.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI.Component
Imports Jalnorex.Pap05.Framework.UI.Form
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025

    ''' <summary>
    ''' 令和７年度申告用 納付税額一覧表の帳票クラス
    ''' </summary>
    ''' <remarks></remarks>
    <ClassVersionAttribute("10.0.1")>
    Public Class HtsNoufuListEdit
        Inherits HtsEditBase

        ''' <summary>
        ''' データセットを編集します。
        ''' </summary>
        Public Overrides Sub EditDataSet(report As EngineBase, info As OutputInfoItem)
            'データセットのコピーを作る
            Dim komonsakiInfo As New CmmKomonsakiInfoData()
            Dim basicInfo As New HtsBasicInfoData
            Dim B04 As New HtsB04Data
            Dim noufuList As New HtsNoufuListData
            Dim noufuListMeisai As New HtsNoufuListMeisaiData
            Dim b05x01 As New HtsB05x01Data

            ' DataSet.Merge with a DataTable adds that table's rows into the typed table of the
            ' same name, so each string here must name a table actually present in info.Data for
            ' the matching typed table to receive rows.
            komonsakiInfo.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
            basicInfo.Merge(info.Data.Tables("M_HtsBasicInfo"))
            B04.Merge(info.Data.Tables("M_HtsB04"))
            ' M_HtsNoufuList supplies a single header row read at index 0 (subtotals, totals, free
            ' text, deadlines), while M_HtsNoufuListMeisai holds one row per tax line, looked up
            ' later by MeisaiID.
            noufuList.Merge(info.Data.Tables("M_HtsNoufuList"))
            noufuListMeisai.Merge(info.Data.Tables("M_HtsNoufuListMeisai"))
            ' b05x01 is read once, for the capital figure printed in the header area.
            b05x01.Merge(info.Data.Tables("M_HtsB05x01"))

            'データが無い場合、初期値設定
            If basicInfo.M_HtsBasicInfo.Count = 0 Then
                ' An empty basic-info table gets one row keyed to the current office and client,
                ' so the later index-0 reads of JigyoNendoTsukiRoundUp and ShinkokuKbn find a row.
                Dim basicInfoItem = basicInfo.M_HtsBasicInfo.NewM_HtsBasicInfoRow
                ' JimushoID and NaibuID are the same key values later passed to
                ' FindByJimushoIDNaibuIDMeisaiID for every detail lookup.
                basicInfoItem.JimushoID = UserContext.JimushoID
                basicInfoItem.NaibuID = UserContext.Komonsaki.NaibuID
                basicInfo.M_HtsBasicInfo.AddM_HtsBasicInfoRow(basicInfoItem)
            End If
            ' B04 gets the same padding, because its first row feeds the two income amounts
            ' printed in the header.
            If B04.M_HtsB04.Count = 0 Then
                Dim B04Info = B04.M_HtsB04.NewM_HtsB04Row
                B04Info.JimushoID = UserContext.JimushoID
                B04Info.NaibuID = UserContext.Komonsaki.NaibuID
                B04.M_HtsB04.AddM_HtsB04Row(B04Info)
            End If

            ' komonsakiInfo, b05x01 and noufuList get no default row, so their tables must already
            ' hold at least one row when this runs; index 0 is read directly.
            report.Text("WA-B000-000-N-ZYUSYO-O", komonsakiInfo.M_CmmKomonsakiInfo(0).Address1)
            report.Text("WA-B000-000-N-ZYUSYO-U", komonsakiInfo.M_CmmKomonsakiInfo(0).Address2)
            ' The client name is taken from UserContext, while the two address lines above come
            ' from the merged komonsakiInfo table.
            report.Text("WA-B000-000-H-MEI", UserContext.Komonsaki.Name)
            ' The fiscal-year start date is split across three fields: CreateDateStringYmd with
            ' "ggy" fills the era-year field and "m" the month field.
            report.Text("WR-B000-000-ZGYO-ZGY", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "ggy"))
            report.Text("WA-B000-000-ZGYO-ZMM", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
            ' The start day is formatted from the numeric Day with pattern "#0" and a span of 2,
            ' whereas the end-day field below goes through CreateDateStringYmd with "d"; both take
            ' the day of the month.
            report.Text("WA-B000-000-ZGYO-ZDD", Strings.RSetFormat(UserContext.Komonsaki.FromJigyoNendo.Day, "#0", 2))
            ' The fiscal-year end date is split the same way into era-year, month and day fields.
            report.Text("WR-B000-000-ZGYO-IGY", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "ggy"))
            report.Text("WA-B000-000-ZGYO-IMM", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
            report.Text("WA-B000-000-ZGYO-IDD", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))
            ' The month count comes from the basic-info row, which exists here even for empty
            ' input because of the padding above.
            report.Text("WA-B000-000-TUKI-1", Strings.RSetFormat(basicInfo.M_HtsBasicInfo(0).JigyoNendoTsukiRoundUp, "##", 2))
            ' If RSetFormat applies these patterns as .NET custom numeric formats, a pattern
            ' ending in ##0 has a required digit and prints a zero amount as 0, while the all-#
            ' pattern used for several columns below has none and prints nothing for zero.
            report.Text("WA-B000-000-SHIHON-KEI", Strings.RSetFormat(b05x01.M_HtsB05x01(0).ShihonSashihikiTsumitate, "#,###,###,###,##0", 19, True))
            ' Both income figures come from the B04 row, which the padding above guarantees.
            report.Text("WA-B040-000-01-01", Strings.RSetFormat(B04.M_HtsB04(0).TokiriekiSogaku, "#,###,###,###,##0", 19, True))
            report.Text("WA-B040-000-38-01", Strings.RSetFormat(B04.M_HtsB04(0).ShotokuKingakuSogaku, "#,###,###,###,##0", 19, True))

            ''法人
            Dim horei01 = noufuListMeisai _
                .M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "01")
            ' Row 01 and every other fixed MeisaiID below are used without a Nothing check, so
            ' each must exist in M_HtsNoufuListMeisai. The bracketed field suffixes map to
            ' columns: (01) Nenzei, (02) YoteichukanNofu, (03) ShinkokuNofuUp, (04)
            ' ShinkokuNofuDown, (05) MikomiNofu, (06) SashihikiNofuUp, (07) SashihikiNofuDown,
            ' (08) RaikiyoteiNofu.
            report.Text("WA-B00A-000-HOJN(01)", Strings.RSetFormat(horei01.Nenzei, "#,###,###,###,##0", 19, True))
            ' The interim payment uses the all-# pattern, so a zero interim amount leaves the
            ' field blank, unlike the annual tax in (01), which shows 0.
            report.Text("WA-B00A-000-HOJN(02)", Strings.RSetFormat(horei01.YoteichukanNofu, "#,###,###,###,###", 19, True))
            report.Text("WA-B00A-000-HOJN(04)", Strings.RSetFormat(horei01.ShinkokuNofuDown, "#,###,###,###,##0", 19, True))
            report.Text("WA-B00A-000-HOJN(05)", Strings.RSetFormat(horei01.MikomiNofu, "#,###,###,###,###", 19, True))
            report.Text("WA-B00A-000-HOJN(07)", Strings.RSetFormat(horei01.SashihikiNofuDown, "#,###,###,###,##0", 19, True))
            report.Text("WA-B00A-000-HOJN(08)", Strings.RSetFormat(horei01.RaikiyoteiNofu, "#,###,###,###,##0", 19, True))

            ' Row 02 fills only the (01), (02), (04), (06) and (07) fields; it has no (05) or (08)
            ' field.
            Dim horei02 = noufuListMeisai _
                .M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "02")
            report.Text("WA-B00A-000-KOJO(01)", Strings.RSetFormat(horei02.Nenzei, "#,###,###,###,##0", 19, True))
            report.Text("WA-B00A-000-KOJO(02)", Strings.RSetFormat(horei02.YoteichukanNofu, "#,###,###,###,###", 19, True))
            report.Text("WA-B00A-000-KOJO(04)", Strings.RSetFormat(horei02.ShinkokuNofuUp, "#,###,###,###,##0", 19, True))
            report.Text("WA-B00A-000-KOJO(06)", Strings.RSetFormat(horei02.SashihikiNofuUp, "#,###,###,###,###", 19, True))
            report.Text("WA-B00A-000-KOJO(07)", Strings.RSetFormat(horei02.SashihikiNofuDown, "#,###,###,###,##0", 19, True))
            ' Rows 19 and 20 are printed only when the client's fiscal year starts strictly after
            ' the date literal; a year starting on that date or earlier leaves their fields
            ' unwritten.
            If UserContext.Komonsaki.FromJigyoNendo > #9/30/2014# Then
                ' Rows 19, 20 and 21 may be absent, so each lookup result is checked for Nothing,
                ' and a missing row simply leaves its fields unwritten.
                Dim horei19 = noufuListMeisai _
                .M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "19")
                If horei19 IsNot Nothing Then
                    ' Rows 19, 20 and 21 write to fields named after the column with the MeisaiID
                    ' in brackets, rather than the WA- codes used by the fixed rows.
                    report.Text("Nenzei(19)", Strings.RSetFormat(horei19.Nenzei, "#,###,###,###,##0", 19, True))
                    report.Text("YoteichukanNofu(19)", Strings.RSetFormat(horei19.YoteichukanNofu, "#,###,###,###,###", 19, True))
                    ' The down-side filing field shows ShinkokuNofuUp only when the row's down
                    ' flag is set and the up amount is non-zero. For example, flag True, Up 5,000
                    ' and Down 0 prints 5,000; flag True with Up 0, or flag False, prints
                    ' ShinkokuNofuDown.
                    If horei19.ShinkokuNofuDownKbn = True AndAlso horei19.ShinkokuNofuUp <> 0 Then
                        report.Text("ShinkokuNofuDown(19)", Strings.RSetFormat(horei19.ShinkokuNofuUp, "#,###,###,###,##0", 19, True))
                    Else
                        report.Text("ShinkokuNofuDown(19)", Strings.RSetFormat(horei19.ShinkokuNofuDown, "#,###,###,###,##0", 19, True))
                    End If
                    report.Text("MikomiNofu(19)", Strings.RSetFormat(horei19.MikomiNofu, "#,###,###,###,###", 19, True))
                    ' Net payment follows the same rule with SashihikiNofuDownKbn: a set flag and
                    ' a non-zero SashihikiNofuUp put the up amount in the down field; otherwise
                    ' SashihikiNofuDown is printed.
                    If horei19.SashihikiNofuDownKbn = True AndAlso horei19.SashihikiNofuUp <> 0 Then
                        report.Text("SashihikiNofuDown(19)", Strings.RSetFormat(horei19.SashihikiNofuUp, "#,###,###,###,##0", 19, True))
                    Else
                        report.Text("SashihikiNofuDown(19)", Strings.RSetFormat(horei19.SashihikiNofuDown, "#,###,###,###,##0", 19, True))
                    End If
                    report.Text("RaikiyoteiNofu(19)", Strings.RSetFormat(horei19.RaikiyoteiNofu, "#,###,###,###,##0", 19, True))
                End If

                ' Row 20 fills (01), (02), the down-side filing field and both net payment fields,
                ' but has no estimated or next-period field.
                Dim horei20 = noufuListMeisai _
               .M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "20")
                If horei20 IsNot Nothing Then
                    report.Text("Nenzei(20)", Strings.RSetFormat(horei20.Nenzei, "#,###,###,###,##0", 19, True))
                    report.Text("YoteichukanNofu(20)", Strings.RSetFormat(horei20.YoteichukanNofu, "#,###,###,###,###", 19, True))
                    ' For row 20 the choice also depends on the basic-info ShinkokuKbn. Any value
                    ' other than "1", or a set down flag, lets a non-zero ShinkokuNofuUp replace
                    ' the down amount; with ShinkokuKbn "1" and the flag clear, ShinkokuNofuDown
                    ' is printed even when Up is, say, 300.
                    If basicInfo.M_HtsBasicInfo(0).ShinkokuKbn <> "1" OrElse horei20.ShinkokuNofuDownKbn = True Then
                        ' Within that branch a zero ShinkokuNofuUp still falls back to
                        ' ShinkokuNofuDown, so the field never shows a zero up amount in place of
                        ' a non-zero down amount.
                        If horei20.ShinkokuNofuUp <> 0 Then
                            report.Text("ShinkokuNofuDown(20)", Strings.RSetFormat(horei20.ShinkokuNofuUp, "#,###,###,###,##0", 19, True))
                        Else
                            report.Text("ShinkokuNofuDown(20)", Strings.RSetFormat(horei20.ShinkokuNofuDown, "#,###,###,###,##0", 19, True))
                        End If
                    Else
                        report.Text("ShinkokuNofuDown(20)", Strings.RSetFormat(horei20.ShinkokuNofuDown, "#,###,###,###,##0", 19, True))
                    End If
                    ' Row 20 prints both sides of the net payment in separate fields instead of
                    ' choosing one by flag, as row 19 does.
                    report.Text("SashihikiNofuUp(20)", Strings.RSetFormat(horei20.SashihikiNofuUp, "#,###,###,###,###", 19, True))
                    report.Text("SashihikiNofuDown(20)", Strings.RSetFormat(horei20.SashihikiNofuDown, "#,###,###,###,##0", 19, True))
                End If
            End If

            ' Row 21 sits outside the fiscal-year condition, so it is looked up for every client
            ' and printed whenever it exists.
            Dim horei21 = noufuListMeisai _
               .M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "21")
            If horei21 IsNot Nothing Then
                report.Text("Nenzei(21)", Strings.RSetFormat(horei21.Nenzei, "#,###,###,###,##0", 19, True))
                report.Text("YoteichukanNofu(21)", Strings.RSetFormat(horei21.YoteichukanNofu, "#,###,###,###,###", 19, True))
                ' Unlike rows 19 and 20, row 21 prints the up and down sides of both filing and
                ' net payment into separate fields, with no flag check.
                report.Text("ShinkokuNofuUp(21)", Strings.RSetFormat(horei21.ShinkokuNofuUp, "#,###,###,###,##0", 19, True))
                report.Text("ShinkokuNofuDown(21)", Strings.RSetFormat(horei21.ShinkokuNofuDown, "#,###,###,###,##0", 19, True))
                report.Text("MikomiNofu(21)", Strings.RSetFormat(horei21.MikomiNofu, "#,###,###,###,###", 19, True))
                report.Text("SashihikiNofuUp(21)", Strings.RSetFormat(horei21.SashihikiNofuUp, "#,###,###,###,###", 19, True))
                report.Text("SashihikiNofuDown(21)", Strings.RSetFormat(horei21.SashihikiNofuDown, "#,###,###,###,##0", 19, True))
                report.Text("RaikiyoteiNofu(21)", Strings.RSetFormat(horei21.RaikiyoteiNofu, "#,###,###,###,##0", 19, True))
            End If

            ''事業
            Dim horei03 = noufuListMeisai _
                .M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "03")
            ' Row 03 uses the same column set as row 01: (01), (02), (04), (05), (07) and (08).
            report.Text("WA-B00A-000-JIGYO(01)", Strings.RSetFormat(horei03.Nenzei, "#,###,###,###,##0", 19, True))
            report.Text("WA-B00A-000-JIGYO(02)", Strings.RSetFormat(horei03.YoteichukanNofu, "#,###,###,###,###", 19, True))
            report.Text("WA-B00A-000-JIGYO(04)", Strings.RSetFormat(horei03.ShinkokuNofuDown, "#,###,###,###,##0", 19, True))
            report.Text("WA-B00A-000-JIGYO(05)", Strings.RSetFormat(horei03.MikomiNofu, "#,###,###,###,###", 19, True))
            report.Text("WA-B00A-000-JIGYO(07)", Strings.RSetFormat(horei03.SashihikiNofuDown, "#,###,###,###,##0", 19, True))
            report.Text("WA-B00A-000-JIGYO(08)", Strings.RSetFormat(horei03.RaikiyoteiNofu, "#,###,###,###,##0", 19, True))

            ''地方法人特別税
            Dim horei16 = noufuListMeisai _
                .M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "16")
            ' Row 16 again uses the row-01 column set, and like the other fixed rows it must
            ' exist.
            report.Text("WA-B00A-000-CHIHOU(01)", Strings.RSetFormat(horei16.Nenzei, "#,###,###,###,##0", 19, True))
            report.Text("WA-B00A-000-CHIHOU(02)", Strings.RSetFormat(horei16.YoteichukanNofu, "#,###,###,###,###", 19, True))
            report.Text("WA-B00A-000-CHIHOU(04)", Strings.RSetFormat(horei16.ShinkokuNofuDown, "#,###,###,###,##0", 19, True))
            report.Text("WA-B00A-000-CHIHOU(05)", Strings.RSetFormat(horei16.MikomiNofu, "#,###,###,###,###", 19, True))
            report.Text("WA-B00A-000-CHIHOU(07)", Strings.RSetFormat(horei16.SashihikiNofuDown, "#,###,###,###,##0", 19, True))
            report.Text("WA-B00A-000-CHIHOU(08)", Strings.RSetFormat(horei16.RaikiyoteiNofu, "#,###,###,###,##0", 19, True))

            ''県民税（法人分）
            Dim horei05 = noufuListMeisai _
                .M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "05")
            ' Rows 05 and 06 fill only (01), (02), (04) and (08); row 07 after them is the first
            ' detail row to fill all eight columns.
            report.Text("WA-B00A-000-KEN-HOJN(01)", Strings.RSetFormat(horei05.Nenzei, "#,###,###,###,##0", 19, True))
            report.Text("WA-B00A-000-KEN-HOJN(02)", Strings.RSetFormat(horei05.YoteichukanNofu, "#,###,###,###,###", 19, True))
            report.Text("WA-B00A-000-KEN-HOJN(04)", Strings.RSetFormat(horei05.ShinkokuNofuDown, "#,###,###,###,##0", 19, True))
            report.Text("WA-B00A-000-KEN-HOJN(08)", Strings.RSetFormat(horei05.RaikiyoteiNofu, "#,###,###,###,##0", 19, True))
            ''県民税（均等割）
            Dim horei06 = noufuListMeisai _
                .M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "06")
            report.Text("WA-B00A-000-KEN-KINTO(01)", Strings.RSetFormat(horei06.Nenzei, "#,###,###,###,##0", 19, True))
            report.Text("WA-B00A-000-KEN-KINTO(02)", Strings.RSetFormat(horei06.YoteichukanNofu, "#,###,###,###,###", 19, True))
            report.Text("WA-B00A-000-KEN-KINTO(04)", Strings.RSetFormat(horei06.ShinkokuNofuDown, "#,###,###,###,##0", 19, True))
            report.Text("WA-B00A-000-KEN-KINTO(08)", Strings.RSetFormat(horei06.RaikiyoteiNofu, "#,###,###,###,##0", 19, True))
            ''県民計
            Dim horei07 = noufuListMeisai _
                .M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "07")
            ' Row 07, marked by its section comment as the prefectural total, is printed from its
            ' own stored values rather than added up from rows 05 and 06.
            report.Text("WA-B00A-000-KEN-KEI(01)", Strings.RSetFormat(horei07.Nenzei, "#,###,###,###,##0", 19, True))
            report.Text("WA-B00A-000-KEN-KEI(02)", Strings.RSetFormat(horei07.YoteichukanNofu, "#,###,###,###,###", 19, True))
            ' The up-side columns (03) and (06) use the all-# pattern, so they stay blank when the
            ' up amount is zero.
            report.Text("WA-B00A-000-KEN-KEI(03)", Strings.RSetFormat(horei07.ShinkokuNofuUp, "#,###,###,###,###", 19, True))
            report.Text("WA-B00A-000-KEN-KEI(04)", Strings.RSetFormat(horei07.ShinkokuNofuDown, "#,###,###,###,##0", 19, True))
            report.Text("WA-B00A-000-KEN-KEI(05)", Strings.RSetFormat(horei07.MikomiNofu, "#,###,###,###,###", 19, True))
            report.Text("WA-B00A-000-KEN-KEI(06)", Strings.RSetFormat(horei07.SashihikiNofuUp, "#,###,###,###,###", 19, True))
            report.Text("WA-B00A-000-KEN-KEI(07)", Strings.RSetFormat(horei07.SashihikiNofuDown, "#,###,###,###,##0", 19, True))
            report.Text("WA-B00A-000-KEN-KEI(08)", Strings.RSetFormat(horei07.RaikiyoteiNofu, "#,###,###,###,##0", 19, True))

            Dim horei08 = noufuListMeisai _
                .M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "08")
            ' Row 08 also fills all eight columns, writing them into the KENJI-KEI fields.
            report.Text("WA-B00A-000-KENJI-KEI(01)", Strings.RSetFormat(horei08.Nenzei, "#,###,###,###,##0", 19, True))
            report.Text("WA-B00A-000-KENJI-KEI(02)", Strings.RSetFormat(horei08.YoteichukanNofu, "#,###,###,###,###", 19, True))
            report.Text("WA-B00A-000-KENJI-KEI(03)", Strings.RSetFormat(horei08.ShinkokuNofuUp, "#,###,###,###,###", 19, True))
            report.Text("WA-B00A-000-KENJI-KEI(04)", Strings.RSetFormat(horei08.ShinkokuNofuDown, "#,###,###,###,##0", 19, True))
            report.Text("WA-B00A-000-KENJI-KEI(05)", Strings.RSetFormat(horei08.MikomiNofu, "#,###,###,###,###", 19, True))
            report.Text("WA-B00A-000-KENJI-KEI(06)", Strings.RSetFormat(horei08.SashihikiNofuUp, "#,###,###,###,###", 19, True))
            report.Text("WA-B00A-000-KENJI-KEI(07)", Strings.RSetFormat(horei08.SashihikiNofuDown, "#,###,###,###,##0", 19, True))
            report.Text("WA-B00A-000-KENJI-KEI(08)", Strings.RSetFormat(horei08.RaikiyoteiNofu, "#,###,###,###,##0", 19, True))

            ''市民税（法人分）
            Dim horei09 = noufuListMeisai _
                .M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "09")
            ' Rows 09 and 10 follow the same four-column pattern as rows 05 and 06, using SHI
            ' fields.
            report.Text("WA-B00A-000-SHI-HOJN(01)", Strings.RSetFormat(horei09.Nenzei, "#,###,###,###,##0", 19, True))
            report.Text("WA-B00A-000-SHI-HOJN(02)", Strings.RSetFormat(horei09.YoteichukanNofu, "#,###,###,###,###", 19, True))
            report.Text("WA-B00A-000-SHI-HOJN(04)", Strings.RSetFormat(horei09.ShinkokuNofuDown, "#,###,###,###,##0", 19, True))
            report.Text("WA-B00A-000-SHI-HOJN(08)", Strings.RSetFormat(horei09.RaikiyoteiNofu, "#,###,###,###,##0", 19, True))
            ''市民税（均等割）
            Dim horei10 = noufuListMeisai _
                .M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "10")
            report.Text("WA-B00A-000-SHI-KINTO(01)", Strings.RSetFormat(horei10.Nenzei, "#,###,###,###,##0", 19, True))
            report.Text("WA-B00A-000-SHI-KINTO(02)", Strings.RSetFormat(horei10.YoteichukanNofu, "#,###,###,###,###", 19, True))
            report.Text("WA-B00A-000-SHI-KINTO(04)", Strings.RSetFormat(horei10.ShinkokuNofuDown, "#,###,###,###,##0", 19, True))
            report.Text("WA-B00A-000-SHI-KINTO(08)", Strings.RSetFormat(horei10.RaikiyoteiNofu, "#,###,###,###,##0", 19, True))
            ''市民計
            Dim horei11 = noufuListMeisai _
                .M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "11")
            ' Row 11 is the municipal counterpart of row 07 and fills all eight columns from its
            ' stored values.
            report.Text("WA-B00A-000-SHI-KEI(01)", Strings.RSetFormat(horei11.Nenzei, "#,###,###,###,##0", 19, True))
            report.Text("WA-B00A-000-SHI-KEI(02)", Strings.RSetFormat(horei11.YoteichukanNofu, "#,###,###,###,###", 19, True))
            report.Text("WA-B00A-000-SHI-KEI(03)", Strings.RSetFormat(horei11.ShinkokuNofuUp, "#,###,###,###,###", 19, True))
            report.Text("WA-B00A-000-SHI-KEI(04)", Strings.RSetFormat(horei11.ShinkokuNofuDown, "#,###,###,###,##0", 19, True))
            report.Text("WA-B00A-000-SHI-KEI(05)", Strings.RSetFormat(horei11.MikomiNofu, "#,###,###,###,###", 19, True))
            report.Text("WA-B00A-000-SHI-KEI(06)", Strings.RSetFormat(horei11.SashihikiNofuUp, "#,###,###,###,###", 19, True))
            report.Text("WA-B00A-000-SHI-KEI(07)", Strings.RSetFormat(horei11.SashihikiNofuDown, "#,###,###,###,##0", 19, True))
            report.Text("WA-B00A-000-SHI-KEI(08)", Strings.RSetFormat(horei11.RaikiyoteiNofu, "#,###,###,###,##0", 19, True))

            ''小計
            report.Text("WA-B00A-000-SYOKEI(01)", Strings.RSetFormat(noufuList.M_HtsNoufuList(0).NenzeiShokei, "#,###,###,###,##0", 19, True))
            ' Subtotals come from the header row as stored; nothing here adds up the detail rows
            ' printed above, so a mismatch must be resolved where M_HtsNoufuList is filled.
            report.Text("WA-B00A-000-SYOKEI(02)", Strings.RSetFormat(noufuList.M_HtsNoufuList(0).YoteiChukanNofuShokei, "#,###,###,###,###", 19, True))
            report.Text("WA-B00A-000-SYOKEI(03)", Strings.RSetFormat(noufuList.M_HtsNoufuList(0).ShinkokuNofuShokeiUp, "#,###,###,###,###", 19, True))
            report.Text("WA-B00A-000-SYOKEI(04)", Strings.RSetFormat(noufuList.M_HtsNoufuList(0).ShinkokuNofuShokeiDown, "#,###,###,###,##0", 19, True))
            report.Text("WA-B00A-000-SYOKEI(05)", Strings.RSetFormat(noufuList.M_HtsNoufuList(0).MikomiNofuShokei, "#,###,###,###,###", 19, True))
            report.Text("WA-B00A-000-SYOKEI(06)", Strings.RSetFormat(noufuList.M_HtsNoufuList(0).SashihikiNofuShokeiUp, "#,###,###,###,###", 19, True))
            report.Text("WA-B00A-000-SYOKEI(07)", Strings.RSetFormat(noufuList.M_HtsNoufuList(0).SashihikiNofuShokeiDown, "#,###,###,###,##0", 19, True))
            report.Text("WA-B00A-000-SYOKEI(08)", Strings.RSetFormat(noufuList.M_HtsNoufuList(0).RaikiyoteiNofuShokei, "#,###,###,###,##0", 19, True))

            ''消費税
            Dim horei12 = noufuListMeisai _
                .M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "12")
            ' Consumption tax rows 12, 13 and 14 print (01), (02), (04), (07) and (08) into WA-
            ' fields, but their MikomiNofu goes to separately named fields such as
            ' ShohizeiMikomiNofu instead of a (05) code.
            report.Text("WA-B00A-000-SYOHI(01)", Strings.RSetFormat(horei12.Nenzei, "#,###,###,###,##0", 19, True))
            report.Text("WA-B00A-000-SYOHI(02)", Strings.RSetFormat(horei12.YoteichukanNofu, "#,###,###,###,###", 19, True))
            report.Text("WA-B00A-000-SYOHI(04)", Strings.RSetFormat(horei12.ShinkokuNofuDown, "#,###,###,###,##0", 19, True))
            report.Text("ShohizeiMikomiNofu", Strings.RSetFormat(horei12.MikomiNofu, "#,###,###,###,###", 19, True))
            report.Text("WA-B00A-000-SYOHI(07)", Strings.RSetFormat(horei12.SashihikiNofuDown, "#,###,###,###,##0", 19, True))
            report.Text("WA-B00A-000-SYOHI(08)", Strings.RSetFormat(horei12.RaikiyoteiNofu, "#,###,###,###,##0", 19, True))

            ''地方消費税
            Dim horei13 = noufuListMeisai _
                .M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "13")
            ' Row 13 follows the same layout as row 12, with its estimated payment in
            ' ChihoShohizeiMikomiNofu.
            report.Text("WA-B00A-000-CHI-SYOHI(01)", Strings.RSetFormat(horei13.Nenzei, "#,###,###,###,##0", 19, True))
            report.Text("WA-B00A-000-CHI-SYOHI(02)", Strings.RSetFormat(horei13.YoteichukanNofu, "#,###,###,###,###", 19, True))
            report.Text("WA-B00A-000-CHI-SYOHI(04)", Strings.RSetFormat(horei13.ShinkokuNofuDown, "#,###,###,###,##0", 19, True))
            report.Text("ChihoShohizeiMikomiNofu", Strings.RSetFormat(horei13.MikomiNofu, "#,###,###,###,###", 19, True))
            report.Text("WA-B00A-000-CHI-SYOHI(07)", Strings.RSetFormat(horei13.SashihikiNofuDown, "#,###,###,###,##0", 19, True))
            report.Text("WA-B00A-000-CHI-SYOHI(08)", Strings.RSetFormat(horei13.RaikiyoteiNofu, "#,###,###,###,##0", 19, True))

            ''計
            Dim horei14 = noufuListMeisai _
                .M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "14")
            ' Row 14, labelled as the consumption tax total, is likewise printed as stored, with
            ' its estimated payment in ShohizeiTotalMikomiNofu.
            report.Text("WA-B00A-000-SYOHI-KEI(01)", Strings.RSetFormat(horei14.Nenzei, "#,###,###,###,##0", 19, True))
            report.Text("WA-B00A-000-SYOHI-KEI(02)", Strings.RSetFormat(horei14.YoteichukanNofu, "#,###,###,###,###", 19, True))
            report.Text("WA-B00A-000-SYOHI-KEI(04)", Strings.RSetFormat(horei14.ShinkokuNofuDown, "#,###,###,###,##0", 19, True))
            report.Text("ShohizeiTotalMikomiNofu", Strings.RSetFormat(horei14.MikomiNofu, "#,###,###,###,###", 19, True))
            report.Text("WA-B00A-000-SYOHI-KEI(07)", Strings.RSetFormat(horei14.SashihikiNofuDown, "#,###,###,###,##0", 19, True))
            report.Text("WA-B00A-000-SYOHI-KEI(08)", Strings.RSetFormat(horei14.RaikiyoteiNofu, "#,###,###,###,##0", 19, True))

            ''入力欄
            Dim horei15 = noufuListMeisai _
                .M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "15")

            ''入力欄　税目
            report.Text("WA-B00A-000-ZEIMOKU", noufuList.M_HtsNoufuList(0).MeisaiZeimoku)

            ' Row 15 is the input line: its tax name comes from the header row's MeisaiZeimoku,
            ' written just above, and its amounts fill the same column set as row 01.
            report.Text("WA-B00A-000-INPUT(01)", Strings.RSetFormat(horei15.Nenzei, "#,###,###,###,##0", 19, True))
            report.Text("WA-B00A-000-INPUT(02)", Strings.RSetFormat(horei15.YoteichukanNofu, "#,###,###,###,###", 19, True))
            report.Text("WA-B00A-000-INPUT(04)", Strings.RSetFormat(horei15.ShinkokuNofuDown, "#,###,###,###,##0", 19, True))
            report.Text("WA-B00A-000-INPUT(05)", Strings.RSetFormat(horei15.MikomiNofu, "#,###,###,###,###", 19, True))
            report.Text("WA-B00A-000-INPUT(07)", Strings.RSetFormat(horei15.SashihikiNofuDown, "#,###,###,###,##0", 19, True))
            report.Text("WA-B00A-000-INPUT(08)", Strings.RSetFormat(horei15.RaikiyoteiNofu, "#,###,###,###,##0", 19, True))

            ''計
            report.Text("WA-B00A-000-KEI(01)", Strings.RSetFormat(noufuList.M_HtsNoufuList(0).NenzeiTotal, "#,###,###,###,##0", 19, True))
            ' Grand totals also come straight from the header row with all eight columns filled;
            ' the interim, estimated and up-side columns use the blank-on-zero pattern.
            report.Text("WA-B00A-000-KEI(02)", Strings.RSetFormat(noufuList.M_HtsNoufuList(0).YoteichukanNofuTotal, "#,###,###,###,###", 19, True))
            report.Text("WA-B00A-000-KEI(03)", Strings.RSetFormat(noufuList.M_HtsNoufuList(0).ShinkokuNofuTotalUp, "#,###,###,###,###", 19, True))
            report.Text("WA-B00A-000-KEI(04)", Strings.RSetFormat(noufuList.M_HtsNoufuList(0).ShinkokuNofuTotalDown, "#,###,###,###,##0", 19, True))
            report.Text("WA-B00A-000-KEI(05)", Strings.RSetFormat(noufuList.M_HtsNoufuList(0).MikomiNofuTotal, "#,###,###,###,###", 19, True))
            report.Text("WA-B00A-000-KEI(06)", Strings.RSetFormat(noufuList.M_HtsNoufuList(0).SashihikiNofuTotalUp, "#,###,###,###,###", 19, True))
            report.Text("WA-B00A-000-KEI(07)", Strings.RSetFormat(noufuList.M_HtsNoufuList(0).SashihikiNofuTotalDown, "#,###,###,###,##0", 19, True))
            report.Text("WA-B00A-000-KEI(08)", Strings.RSetFormat(noufuList.M_HtsNoufuList(0).RaikiyoteiNofuTotal, "#,###,###,###,##0", 19, True))

            ''文字欄
            report.Text("WA-B00A-000-MOJI", noufuList.M_HtsNoufuList(0).RangaiNofu)
            ' Three header-row deadlines are each split into era-year, month and day fields with
            ' the same CreateDateStringYmd patterns as the fiscal period. In order, (01), (02) and
            ' (03) take NKakuteishinkokuNofukigen, NRaikiYoteishinkokuNofukigen and
            ' NRaikiYoteishinkokuNofukigenShohizei.
            report.Text("WR-B00A-000-GY(01)", HtsReportCommon.CreateDateStringYmd(noufuList.M_HtsNoufuList(0).NKakuteishinkokuNofukigen, "ggy"))
            report.Text("WA-B00A-000-MM(01)", HtsReportCommon.CreateDateStringYmd(noufuList.M_HtsNoufuList(0).NKakuteishinkokuNofukigen, "m"))
            report.Text("WA-B00A-000-DD(01)", HtsReportCommon.CreateDateStringYmd(noufuList.M_HtsNoufuList(0).NKakuteishinkokuNofukigen, "d"))
            report.Text("WR-B00A-000-GY(02)", HtsReportCommon.CreateDateStringYmd(noufuList.M_HtsNoufuList(0).NRaikiYoteishinkokuNofukigen, "ggy"))
            report.Text("WA-B00A-000-MM(02)", HtsReportCommon.CreateDateStringYmd(noufuList.M_HtsNoufuList(0).NRaikiYoteishinkokuNofukigen, "m"))
            report.Text("WA-B00A-000-DD(02)", HtsReportCommon.CreateDateStringYmd(noufuList.M_HtsNoufuList(0).NRaikiYoteishinkokuNofukigen, "d"))
            report.Text("WR-B00A-000-GY(03)", HtsReportCommon.CreateDateStringYmd(noufuList.M_HtsNoufuList(0).NRaikiYoteishinkokuNofukigenShohizei, "ggy"))
            report.Text("WA-B00A-000-MM(03)", HtsReportCommon.CreateDateStringYmd(noufuList.M_HtsNoufuList(0).NRaikiYoteishinkokuNofukigenShohizei, "m"))
            report.Text("WA-B00A-000-DD(03)", HtsReportCommon.CreateDateStringYmd(noufuList.M_HtsNoufuList(0).NRaikiYoteishinkokuNofukigenShohizei, "d"))
            ' The merged datasets are disposed only after the last report.Text call, since every
            ' field above reads from them.
            komonsakiInfo.Dispose()
            basicInfo.Dispose()
            B04.Dispose()
            noufuList.Dispose()
            noufuListMeisai.Dispose()

        End Sub
        ''' <summary>
        ''' 納付税額一覧表を出力します。
        ''' </summary>
        ''' <param name="report"></param>
        ''' <param name="info"></param>
        ''' <remarks></remarks>
        Public Overrides Sub OutputEdit(report As EngineBase, info As OutputInfoItem)
            ' syncPartFlag is True only between a successful FormOpen and the normal FormClose,
            ' which lets the Catch block close the form only when it was actually opened.
            Dim syncPartFlag = False
            Try
                '出力種類が審査用紙の場合は処理を行わない
                If ReportCommonInfo.Instance.OutputSyurui = OutputSyurui.ShinsaYou Then
                    ' This return happens before FormOpen, so the flag is still False and nothing
                    ' needs closing; in this output mode no form is produced by this method.
                    Return
                End If

                ' The form is opened first because layer selection, PositionSetting and every
                ' report.Text call in EditDataSet must run against it before FormClose.
                report.FormOpen("CorhtNofuZeigaku", False)
                ' The flag is set only after FormOpen returns, so a failing FormOpen leaves it
                ' False and the Catch block does not try to close an unopened form.
                syncPartFlag = True

                report.LayerSet("A,B")

                'レイアウトを設定
                PositionSetting(report, info)
                'データセットを編集
                EditDataSet(report, info)

                ' On the normal path the form is closed here, after all fields have been written.
                report.FormClose()
                syncPartFlag = False
            Catch ex As Exception
                ' A failure anywhere after FormOpen, such as a missing fixed MeisaiID row inside
                ' EditDataSet, reaches this point with the flag set, and the form is closed before
                ' the exception leaves.
                If syncPartFlag Then
                    report.FormClose()
                End If
                ' The exception is then rethrown, so the caller still sees the failure after the
                ' form has been closed.
                Throw ex
            End Try

        End Sub
    End Class

End Namespace

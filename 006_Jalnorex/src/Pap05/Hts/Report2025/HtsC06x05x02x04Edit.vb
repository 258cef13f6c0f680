' Fills report form HTC65240 with a two-period schedule: a header block of period dates, totals
' and a ratio, then numbered detail rows (name, address, share counts, ratio, amounts) for the
' current period and for the prior period. OutputEdit opens the form, picks which layers print,
' sets the print position, calls EditDataSet, and closes the form in its Finally block.
' EditDataSet copies four tables out of the OutputInfoItem's data set, gives any empty table one
' placeholder row, and passes them to three writer methods. IsShukushoLayer reads the same tables
' again to decide whether a full-page print uses layer B or layer A.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine.EngineBase

Namespace Pap05.Hts.Report2025

    ''' <summary>帳票編集クラス</summary>
    ''' <remarks></remarks>
    <ClassVersion("11.2.0")>
    Public Class HtsC06x05x02x04Edit : Inherits EditBase
        Private Const ClassName As String = "HtsC06x05x02x04Edit"

#Region "帳票レイアウト設定"
        ''' <summary>帳票レイアウト設定</summary>
        ''' <param name="Report">レポートエンジン</param>
        ''' <returns>なし</returns>
        ''' <remarks></remarks>
        Public Overloads Sub EditDataSet(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
            'DBデータアダプタ設定
            Dim dtcmm As CmmKomonsakiInfoData = New CmmKomonsakiInfoData
            ' Each typed data set is a local working copy for this one output and is disposed at
            ' the end of the method.
            Dim dtZenki As HtsC06x05x02x04Data = New HtsC06x05x02x04Data
            Dim dtToukiMeisai As HtsC06x05x02x04ToukiMeisaiData = New HtsC06x05x02x04ToukiMeisaiData
            Dim dtZenkiMeisai As HtsC06x05x02x04ZenkiMeisaiData = New HtsC06x05x02x04ZenkiMeisaiData
            ' Each Merge copies the table of that name from the incoming data set into the typed
            ' copy, so the writer methods can use typed rows and properties.
            dtcmm.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
            dtZenki.Merge(info.Data.Tables("M_HtsC06x05x02x04"))
            dtToukiMeisai.Merge(info.Data.Tables("M_HtsC06x05x02x04ToukiMeisai"))
            dtZenkiMeisai.Merge(info.Data.Tables("M_HtsC06x05x02x04ZenkiMeisai"))

            ' A placeholder row holding only the office and internal IDs is added here because
            ' EditDataSetC06x05x02x04 reads row 0 of the header tables without checking whether it
            ' exists.
            If dtcmm.M_CmmKomonsakiInfo.Count = 0 Then
                Dim cmm As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = dtcmm.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow
                cmm.JimushoID = UserContext.JimushoID
                cmm.NaibuID = UserContext.Komonsaki.NaibuID
                dtcmm.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(cmm)
            End If
            ' Same guard for the header table. The prior-period dates and all header amounts are
            ' read from its row 0.
            If dtZenki.M_HtsC06x05x02x04.Count = 0 Then
                Dim Zenki As HtsC06x05x02x04Data.M_HtsC06x05x02x04Row = dtZenki.M_HtsC06x05x02x04.NewM_HtsC06x05x02x04Row
                Zenki.JimushoID = UserContext.JimushoID
                Zenki.NaibuID = UserContext.Komonsaki.NaibuID
                dtZenki.M_HtsC06x05x02x04.AddM_HtsC06x05x02x04Row(Zenki)
            End If
            ' With a placeholder row (MeisaiID 0), the current-period loop runs at least once.
            ' With no data, slot (1) is still written, using the placeholder's unset values.
            If dtToukiMeisai.M_HtsC06x05x02x04ToukiMeisai.Count = 0 Then
                Dim ToukiMeisai As HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisaiRow = dtToukiMeisai.M_HtsC06x05x02x04ToukiMeisai.NewM_HtsC06x05x02x04ToukiMeisaiRow
                ToukiMeisai.JimushoID = UserContext.JimushoID
                ToukiMeisai.NaibuID = UserContext.Komonsaki.NaibuID
                ToukiMeisai.MeisaiID = 0
                dtToukiMeisai.M_HtsC06x05x02x04ToukiMeisai.AddM_HtsC06x05x02x04ToukiMeisaiRow(ToukiMeisai)
            End If
            ' Same placeholder rule for the prior-period detail table, so its slot (1) is also
            ' always written.
            If dtZenkiMeisai.M_HtsC06x05x02x04ZenkiMeisai.Count = 0 Then
                Dim ZenkiMeisai As HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisaiRow = dtZenkiMeisai.M_HtsC06x05x02x04ZenkiMeisai.NewM_HtsC06x05x02x04ZenkiMeisaiRow
                ZenkiMeisai.JimushoID = UserContext.JimushoID
                ZenkiMeisai.NaibuID = UserContext.Komonsaki.NaibuID
                ZenkiMeisai.MeisaiID = 0
                dtZenkiMeisai.M_HtsC06x05x02x04ZenkiMeisai.AddM_HtsC06x05x02x04ZenkiMeisaiRow(ZenkiMeisai)
            End If
            '帳票レイアウト設定
            EditDataSetC06x05x02x04(Report, dtcmm, dtZenki, info)
            ' The two detail writers fill separate object families ("TOU"/11–16 and "MAE"/17–22),
            ' so the order of these two calls does not matter.
            EditDataSetC06x05x02x04Touki(Report, dtToukiMeisai)
            EditDataSetC06x05x02x04Zenki(Report, dtZenkiMeisai)

            ' Disposal happens only after all values have been passed to the report engine. An
            ' exception in the writers skips these calls, and the caller's Finally still closes
            ' the form.
            dtcmm.Dispose()
            dtZenki.Dispose()
            dtToukiMeisai.Dispose()
            dtZenkiMeisai.Dispose()
        End Sub
#End Region

#Region "帳票レイアウト設定   -控 C06x01x02x04-"
        ''' <summary>帳票レイアウト設定   -控 C06x01x02x04-</summary>
        ''' <param name="report">レポートエンジン</param>
        ''' <param name="common">共通データ</param>
        ''' <param name="C06x05x02x04">帳票データセット</param>
        ''' <returns>なし</returns>
        ''' <remarks></remarks>
        Private Sub EditDataSetC06x05x02x04(ByVal report As EngineBase, _
                                            ByVal common As CmmKomonsakiInfoData, _
                                            ByVal C06x05x02x04 As HtsC06x05x02x04Data, _
                                            ByVal info As OutputInfoItem)
            ' Writes the company name from the user context, not from the data set, through
            ' ReportText so the "-S" twin object gets it too.
            ReportText(report, "WA-B000-000-H-MEI", UserContext.Komonsaki.Name)

            ' The period start date is split into four objects, one per format code "g", "y", "m"
            ' and "d", all built by CreateDateStringYmd.
            ReportText(report, "WA-C060-524-TOU-Z-G-MEI", CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "g"))
            ReportText(report, "WA-C060-524-TOU-Z-YY", CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "y"))
            ReportText(report, "WA-C060-524-TOU-Z-MM", CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
            ReportText(report, "WA-C060-524-TOU-Z-DD", CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))

            ' The period end date is split the same way, into "-I-" objects that mirror the "-Z-"
            ' start objects above.
            ReportText(report, "WA-C060-524-TOU-I-G-MEI", CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "g"))
            ReportText(report, "WA-C060-524-TOU-I-YY", CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "y"))
            ReportText(report, "WA-C060-524-TOU-I-MM", CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
            ReportText(report, "WA-C060-524-TOU-I-DD", CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))

            ' Picks the purpose label printed in WR-YOUTO from the output kind. Any kind not
            ' listed here leaves the label unwritten.
            Select Case info.ReportSyurui
                Case Framework.Report.Engine.ReportSyurui.HikaeShoriyo
                    ReportText(report, "WR-YOUTO", "控用")
                Case Framework.Report.Engine.ReportSyurui.HikaeZimushoyo
                    ReportText(report, "WR-YOUTO", "事務所控用")
                Case Framework.Report.Engine.ReportSyurui.TeishutsushaUtsushi
                    ReportText(report, "WR-YOUTO", "提出用写")
                Case Framework.Report.Engine.ReportSyurui.Teishutsuyo
                    ReportText(report, "WR-YOUTO", "提出用")
            End Select

            ' Prior-period dates come from header row 0 of the data set, not from the user
            ' context. This relies on EditDataSet having guaranteed that row exists.
            ReportText(report, "WA-C060-524-MAE-Z-G-MEI", CreateDateStringYmd(C06x05x02x04.M_HtsC06x05x02x04(0).NZenkiJigyoNendoDateFrom, "g"))
            ReportText(report, "WA-C060-524-MAE-Z-YY", CreateDateStringYmd(C06x05x02x04.M_HtsC06x05x02x04(0).NZenkiJigyoNendoDateFrom, "y"))
            ReportText(report, "WA-C060-524-MAE-Z-MM", CreateDateStringYmd(C06x05x02x04.M_HtsC06x05x02x04(0).NZenkiJigyoNendoDateFrom, "m"))
            ReportText(report, "WA-C060-524-MAE-Z-DD", CreateDateStringYmd(C06x05x02x04.M_HtsC06x05x02x04(0).NZenkiJigyoNendoDateFrom, "d"))

            ReportText(report, "WA-C060-524-MAE-I-G-MEI", CreateDateStringYmd(C06x05x02x04.M_HtsC06x05x02x04(0).NZenkiJigyoNendoDateTo, "g"))
            ReportText(report, "WA-C060-524-MAE-I-YY", CreateDateStringYmd(C06x05x02x04.M_HtsC06x05x02x04(0).NZenkiJigyoNendoDateTo, "y"))
            ReportText(report, "WA-C060-524-MAE-I-MM", CreateDateStringYmd(C06x05x02x04.M_HtsC06x05x02x04(0).NZenkiJigyoNendoDateTo, "m"))
            ReportText(report, "WA-C060-524-MAE-I-DD", CreateDateStringYmd(C06x05x02x04.M_HtsC06x05x02x04(0).NZenkiJigyoNendoDateTo, "d"))


            '金額
            ReportText(report, "WA-C060-524-01", NRSetFormat(C06x05x02x04.M_HtsC06x05x02x04(0).NToukiShisanChoboGaku, "##,###,###,###", 16, True))
            ' Amount objects 01–08 all use the same 16-character mask with the last argument True.
            ' Objects 01–04 are current-period figures and 05–08 are the matching prior-period
            ' figures.
            ReportText(report, "WA-C060-524-02", NRSetFormat(C06x05x02x04.M_HtsC06x05x02x04(0).NToukiShasaiGaku, "##,###,###,###", 16, True))
            ReportText(report, "WA-C060-524-03", NRSetFormat(C06x05x02x04.M_HtsC06x05x02x04(0).NToukiShisanGaku, "##,###,###,###", 16, True))
            ReportText(report, "WA-C060-524-04", NRSetFormat(C06x05x02x04.M_HtsC06x05x02x04(0).NToukiTokuteiKabuChoboGaku, "##,###,###,###", 16, True))
            ReportText(report, "WA-C060-524-05", NRSetFormat(C06x05x02x04.M_HtsC06x05x02x04(0).NZenkiShisanChoboGaku, "##,###,###,###", 16, True))
            ReportText(report, "WA-C060-524-06", NRSetFormat(C06x05x02x04.M_HtsC06x05x02x04(0).NZenkiShasaiGaku, "##,###,###,###", 16, True))
            ReportText(report, "WA-C060-524-07", NRSetFormat(C06x05x02x04.M_HtsC06x05x02x04(0).NZenkiShisanGaku, "##,###,###,###", 16, True))
            ReportText(report, "WA-C060-524-08", NRSetFormat(C06x05x02x04.M_HtsC06x05x02x04(0).NZenkiTokuteiKabuChoboGaku, "##,###,###,###", 16, True))

            ' The ratio gets a three-character "##0" mask with False, unlike the 16-character
            ' amount masks around it.
            ReportText(report, "WA-C060-524-09", NRSetFormat(C06x05x02x04.M_HtsC06x05x02x04(0).NTokuteiKabuChoboRate, "##0", 3, False))

            ' From here on the masks end in "0" rather than "#". The field, its mask and its
            ' length must be changed together.
            ReportText(report, "WA-C060-524-10", NRSetFormat(C06x05x02x04.M_HtsC06x05x02x04(0).NTokuteiKabuChoboKojoGaku, "##,###,###,##0", 16, True))

            ' Current-period totals. Number 13 does not appear in this GOU series; only 11, 12,
            ' 14, 15 and 16 are written.
            ReportText(report, "WA-C060-524-GOU-11", NRSetFormat(C06x05x02x04.M_HtsC06x05x02x04(0).NToukiHakkoKabuTotal, "##,###,###,##0", 16, True))
            ReportText(report, "WA-C060-524-GOU-12", NRSetFormat(C06x05x02x04.M_HtsC06x05x02x04(0).NToukiHoyuJikoKabuTotal, "##,###,###,##0", 16, True))
            ReportText(report, "WA-C060-524-GOU-14", NRSetFormat(C06x05x02x04.M_HtsC06x05x02x04(0).NToukiKashitsukeTotal, "##,###,###,##0", 16, True))
            ReportText(report, "WA-C060-524-GOU-15", NRSetFormat(C06x05x02x04.M_HtsC06x05x02x04(0).NToukiShasaiTotal, "##,###,###,##0", 16, True))
            ReportText(report, "WA-C060-524-GOU-16", NRSetFormat(C06x05x02x04.M_HtsC06x05x02x04(0).NToukiHoyuKabuChoboTotal, "##,###,###,##0", 16, True))
            ' This total goes to a named object ("G-TOU-SYASAI") rather than a GOU number. It is
            ' the current-period counterpart of "G-MAE-SYASAI" below.
            ReportText(report, "WA-C060-524-G-TOU-SYASAI", NRSetFormat(C06x05x02x04.M_HtsC06x05x02x04(0).NToukiKashitukeShasaiTotal, "##,###,###,##0", 16, True))                            'NRS出力設定

            ' Prior-period totals. They are written in the order 17, 18, 22, 20, 21; the order
            ' does not matter because each goes to its own object.
            ReportText(report, "WA-C060-524-GOU-17", NRSetFormat(C06x05x02x04.M_HtsC06x05x02x04(0).NZenkiHakkoKabuTotal, "##,###,###,##0", 16, True))
            ReportText(report, "WA-C060-524-GOU-18", NRSetFormat(C06x05x02x04.M_HtsC06x05x02x04(0).NZenkiHoyuJikoKabuTotal, "##,###,###,##0", 16, True))
            ReportText(report, "WA-C060-524-GOU-22", NRSetFormat(C06x05x02x04.M_HtsC06x05x02x04(0).NZenkiHoyuKabuChoboTotal, "##,###,###,##0", 16, True))
            ReportText(report, "WA-C060-524-GOU-20", NRSetFormat(C06x05x02x04.M_HtsC06x05x02x04(0).NZenkiKashitsukeTotal, "##,###,###,##0", 16, True))
            ReportText(report, "WA-C060-524-GOU-21", NRSetFormat(C06x05x02x04.M_HtsC06x05x02x04(0).NZenkiShasaiTotal, "##,###,###,##0", 16, True))
            ReportText(report, "WA-C060-524-G-MAE-SYASAI", NRSetFormat(C06x05x02x04.M_HtsC06x05x02x04(0).NZenkiKashitukeShasaiTotal, "##,###,###,##0", 16, True))

            ' Only for e-Tax output: the start and end dates are also written as year, month and
            ' day concatenated with no separator, in Western-calendar form.
            If ReportCommonInfo.Instance.Etax Then

                ' This calls report.Text directly instead of ReportText, so no "-S" twin is
                ' written for these date objects.
                report.Text("DEN-SEIREKI-ZGYMD", NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Year, "####", 4, False) & NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Month, "00", 2, False) & NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Day, "00", 2, False))
                report.Text("DEN-SEIREKI-IGYMD", NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Year, "####", 4, False) & NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Month, "00", 2, False) & NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Day, "00", 2, False))
            End If


        End Sub

#End Region

#Region "帳票レイアウト設定   -控 C06x01x02x04-"
        ''' <summary>帳票レイアウト設定   -控 C06x01x02x04-</summary>
        ''' <param name="report">レポートエンジン</param>
        ''' <param name="C06x05x02x04ToukiMeisai">帳票データセット</param>
        ''' <returns>なし</returns>
        ''' <remarks></remarks>
        Private Sub EditDataSetC06x05x02x04Touki(ByVal report As EngineBase, _
                                               ByVal C06x05x02x04ToukiMeisai As HtsC06x05x02x04ToukiMeisaiData)

            ' rc is the 1-based slot number used inside the object names. Idx is the 0-based row
            ' index into the typed table.
            Dim rc As Int32
            Dim Idx As Int32
            ' There is one slot per row in table order, e.g. three rows write suffixes "(1)",
            ' "(2)" and "(3)".
            For Idx = 0 To C06x05x02x04ToukiMeisai.M_HtsC06x05x02x04ToukiMeisai.Count - 1
                rc = Idx + 1

                ' Object names are built as base name + "(" + slot + ")", e.g.
                ' "WA-C060-524-TOU-KO-MEI(2)" for the second row. ReportText then adds the "-S"
                ' copy.
                ReportText(report, "WA-C060-524-TOU-KO-MEI(" & rc.ToString & ")", C06x05x02x04ToukiMeisai.M_HtsC06x05x02x04ToukiMeisai(Idx).KogaishaName)

                'ネクストの印刷処理にはTEXT専用のコマンドあり
                'オブジェクト名に「TXT」をつける

                ReportText2(report, "WR-C060-524-TOU-KO-SYO(" & rc.ToString & ")", C06x05x02x04ToukiMeisai.M_HtsC06x05x02x04ToukiMeisai(Idx).KogaishaAddress)

                ' Share counts 11–13 use a 15-character mask with the last argument False. The
                ' matching prior-period counts 17–19 pass True.
                ReportText(report, "WA-C060-524-11(" & rc.ToString & ")", NRSetFormat(C06x05x02x04ToukiMeisai.M_HtsC06x05x02x04ToukiMeisai(Idx).NHakkoKabu, "###,###,###,###", 15, False))
                ReportText(report, "WA-C060-524-12(" & rc.ToString & ")", NRSetFormat(C06x05x02x04ToukiMeisai.M_HtsC06x05x02x04ToukiMeisai(Idx).NHoyuJikoKabu, "###,###,###,###", 15, False))
                ReportText(report, "WA-C060-524-13(" & rc.ToString & ")", NRSetFormat(C06x05x02x04ToukiMeisai.M_HtsC06x05x02x04ToukiMeisai(Idx).NKansetsuHoyuKabu, "###,###,###,###", 15, False))
                ' The row's holding ratio uses the same three-character "##0" mask as the header
                ' ratio.
                ReportText(report, "WA-C060-524-TOU-MOTIKABU(" & rc.ToString & ")", NRSetFormat(C06x05x02x04ToukiMeisai.M_HtsC06x05x02x04ToukiMeisai(Idx).NMochikabuRate, "##0", 3, False))
                ReportText(report, "WA-C060-524-16(" & rc.ToString & ")", NRSetFormat(C06x05x02x04ToukiMeisai.M_HtsC06x05x02x04ToukiMeisai(Idx).NHoyuKabuChoboGaku, "##,###,###,###", 16, True))
                ReportText(report, "WA-C060-524-14(" & rc.ToString & ")", NRSetFormat(C06x05x02x04ToukiMeisai.M_HtsC06x05x02x04ToukiMeisai(Idx).NKashitsukeGaku, "##,###,###,###", 16, True))
                ReportText(report, "WA-C060-524-15(" & rc.ToString & ")", NRSetFormat(C06x05x02x04ToukiMeisai.M_HtsC06x05x02x04ToukiMeisai(Idx).NShasaiGaku, "##,###,###,###", 16, True))

                ' This per-row amount uses the mask ending in "0", like the header totals, while
                ' amounts 14–16 above end in "#".
                ReportText(report, "WA-C060-524-TOU-SYASAI(" & rc.ToString & ")", NRSetFormat(C06x05x02x04ToukiMeisai.M_HtsC06x05x02x04ToukiMeisai(Idx).NKashitukeShasaiGaku, "##,###,###,##0", 16, True))
                'NRS出力設定

            Next Idx
        End Sub

#End Region

#Region "帳票レイアウト設定   -控 C06x01x02x04-"
        ''' <summary>帳票レイアウト設定   -控 C06x01x02x04-</summary>
        ''' <param name="report">レポートエンジン</param>
        ''' <param name="C06x05x02x04ZenkiMeisai">帳票データセット</param>
        ''' <returns>なし</returns>
        ''' <remarks></remarks>
        Private Sub EditDataSetC06x05x02x04Zenki(ByVal report As EngineBase, _
                                               ByVal C06x05x02x04ZenkiMeisai As HtsC06x05x02x04ZenkiMeisaiData)

            ' Same slot numbering as the current-period loop: rc = Idx + 1.
            Dim rc As Int32
            Dim Idx As Int32
            ' The loop bound comes from the prior-period table, which EditDataSet has given at
            ' least one row.
            For Idx = 0 To C06x05x02x04ZenkiMeisai.M_HtsC06x05x02x04ZenkiMeisai.Count - 1
                rc = Idx + 1

                ' The name and address objects carry "MAE" where the current-period loop uses
                ' "TOU". Both loops share the same naming scheme otherwise.
                ReportText(report, "WA-C060-524-MAE-KO-MEI(" & rc.ToString & ")", C06x05x02x04ZenkiMeisai.M_HtsC06x05x02x04ZenkiMeisai(Idx).KogaishaName)
                ' The address goes through ReportText2, so it lands in the "-TXT" and "-S-TXT"
                ' objects rather than the plain ones.
                ReportText2(report, "WR-C060-524-MAE-KO-SYO(" & rc.ToString & ")", C06x05x02x04ZenkiMeisai.M_HtsC06x05x02x04ZenkiMeisai(Idx).KogaishaAddress)

                ' Prior-period share counts go to objects 17–19 with the same 15-character mask as
                ' the current-period counts.
                ReportText(report, "WA-C060-524-17(" & rc.ToString & ")", NRSetFormat(C06x05x02x04ZenkiMeisai.M_HtsC06x05x02x04ZenkiMeisai(Idx).NHakkoKabu, "###,###,###,###", 15, True))
                ReportText(report, "WA-C060-524-18(" & rc.ToString & ")", NRSetFormat(C06x05x02x04ZenkiMeisai.M_HtsC06x05x02x04ZenkiMeisai(Idx).NHoyuJikoKabu, "###,###,###,###", 15, True))
                ReportText(report, "WA-C060-524-19(" & rc.ToString & ")", NRSetFormat(C06x05x02x04ZenkiMeisai.M_HtsC06x05x02x04ZenkiMeisai(Idx).NKansetsuHoyuKabu, "###,###,###,###", 15, True))
                ' The prior-period ratio uses the "MAE-MOTIKABU" object with the three-character
                ' mask.
                ReportText(report, "WA-C060-524-MAE-MOTIKABU(" & rc.ToString & ")", NRSetFormat(C06x05x02x04ZenkiMeisai.M_HtsC06x05x02x04ZenkiMeisai(Idx).NMochikabuRate, "##0", 3, False))
                ReportText(report, "WA-C060-524-22(" & rc.ToString & ")", NRSetFormat(C06x05x02x04ZenkiMeisai.M_HtsC06x05x02x04ZenkiMeisai(Idx).NHoyuKabuChoboGaku, "##,###,###,###", 16, True))
                ReportText(report, "WA-C060-524-20(" & rc.ToString & ")", NRSetFormat(C06x05x02x04ZenkiMeisai.M_HtsC06x05x02x04ZenkiMeisai(Idx).NKashitsukeGaku, "##,###,###,###", 16, True))
                ReportText(report, "WA-C060-524-21(" & rc.ToString & ")", NRSetFormat(C06x05x02x04ZenkiMeisai.M_HtsC06x05x02x04ZenkiMeisai(Idx).NShasaiGaku, "##,###,###,###", 16, True))
                ' Amounts 22, 20 and 21 mirror current-period amounts 16, 14 and 15, and
                ' "MAE-SYASAI" mirrors "TOU-SYASAI".
                ReportText(report, "WA-C060-524-MAE-SYASAI(" & rc.ToString & ")", NRSetFormat(C06x05x02x04ZenkiMeisai.M_HtsC06x05x02x04ZenkiMeisai(Idx).NKashitukeShasaiGaku, "##,###,###,##0", 16, True))
                'NRS出力設定

            Next Idx

        End Sub

#End Region

        ''' <summary>
        ''' Every value written through this helper is sent twice, to objname and objname &amp;
        ''' "-S", so both objects always hold the same text.
        ''' </summary>
        Private Sub ReportText(ByVal report As EngineBase, ByVal objname As String, ByVal value As Object)
            report.Text(objname, value)
            report.Text(objname & "-S", value)
        End Sub

        ''' <summary>
        ''' Text variant of ReportText: adds "-TXT" to both names, e.g. "X(1)" becomes "X(1)-TXT"
        ''' and "X(1)-S-TXT".
        ''' </summary>
        Private Sub ReportText2(ByVal report As EngineBase, ByVal objname As String, ByVal value As Object)
            report.Text(objname & "-TXT", value)
            report.Text(objname & "-S-TXT", value)
        End Sub


        ''' <summary>
        ''' Builds an era-style date string such as "{Era} 6. 4. 1" from a Date, using
        ''' DateUtil.ToJapaneseEra for the era, year, month and day.
        ''' </summary>
        Private Function CreateDateString(ByVal dt As Date) As String
            Dim bean As New DateUtil
            Dim jpera As New JapaneseEra
            jpera = bean.ToJapaneseEra(dt)
            ' Era year 1 is written with 元 instead of a number, e.g. era year 1, month 5, day 1
            ' gives "{Era}元. 5. 1".
            If jpera.Year = 1 Then
                ' Each part is formatted with "##" and then right-aligned to two characters by
                ' RSet, so 5 becomes " 5" and 12 stays "12".
                Return String.Format("{0}元.{1}.{2}", jpera.Era, RSet(jpera.Month.ToString("##"), 2), RSet(jpera.Day.ToString("##"), 2))
            Else
                ' For other years the year gets the same two-character padding, e.g. era year 6,
                ' April 1 gives "{Era} 6. 4. 1".
                Return String.Format("{0}{1}.{2}.{3}", jpera.Era, RSet(jpera.Year.ToString("##"), 2), RSet(jpera.Month.ToString("##"), 2), RSet(jpera.Day.ToString("##"), 2))
            End If

        End Function

#Region "帳票レイアウト設定"
        ''' <summary>帳票レイアウト設定</summary>
        ''' <param name="Report">レポートエンジン</param>
        ''' <returns>なし</returns>
        ''' <remarks></remarks>
        Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
            ' The Finally block calls FormClose whichever branch opened the form, even if
            ' positioning or data writing throws.
            Try
                ' For e-Tax output the layers are fixed to "B,C" without looking at the print kind
                ' or the data.
                If ReportCommonInfo.Instance.Etax Then

                    '一時対応　通常のレイアウトは存在するが空であることが調査によって判明した C06x05x02x04.xmlの3枚目以降が間違っているため。
                    Report.FormOpen("HTC65240", False)
                    Report.LayerSet("B,C")

                Else

                    'フォームを開く
                    Report.FormOpen("HTC65240", False)
                    ' Outside e-Tax, only a full-page print (Zenmen) chooses layers here. Dankumen
                    ' and any other kind make no LayerSet call.
                    Select Case ReportCommonInfo.Instance.PrintSyurui
                        Case PrintSyurui.Zenmen
                            ' If any checked value falls outside the nine-character limits, layers
                            ' "B,C" are used; otherwise "A,C". Layer C is set in every case that
                            ' calls LayerSet.
                            If (IsShukushoLayer(info.Data)) Then
                                Report.LayerSet("B,C")
                            Else
                                Report.LayerSet("A,C")
                            End If
                        Case PrintSyurui.Dankumen
                    End Select
                End If

                '印刷初期位置
                PositionSetting(Report, info)

                '帳票レイアウト設定
                EditDataSet(Report, info)

            Finally
                'フォームを閉じる
                Report.FormClose()
            End Try
        End Sub
#End Region
        ''' <summary>縮小レイアウト判定</summary>
        ''' <param name="ds">単票データセット</param>
        ''' <remarks></remarks>
        Private Function IsShukushoLayer(ByVal ds As DataSet) As Boolean
            ' Reads the tables from the data set directly. An empty header table gets an empty
            ' row, so only the detail rows can choose the reduced layout.
            Dim zenki As New HtsC06x05x02x04Data
            ' These data sets are separate copies from the ones EditDataSet builds later, so this
            ' check does not depend on the writing order.
            Dim meisaiToki As New HtsC06x05x02x04ToukiMeisaiData
            Dim meisaiZenki As New HtsC06x05x02x04ZenkiMeisaiData
            ' Both limits are nine characters long, "999999999" and "-99999999". Values equal to a
            ' limit count as in range.
            Dim Max As Decimal = 999999999
            Dim Min As Decimal = -99999999
            ' Tables missing from the data set are not checked. Only the header table gets a
            ' placeholder row below.
            zenki.Merge(ds.Tables("M_HtsC06x05x02x04"))
            meisaiToki.Merge(ds.Tables("M_HtsC06x05x02x04ToukiMeisai"))
            meisaiZenki.Merge(ds.Tables("M_HtsC06x05x02x04ZenkiMeisai"))

            If zenki.M_HtsC06x05x02x04.Count = 0 Then
                Dim emptyRow As HtsC06x05x02x04Data.M_HtsC06x05x02x04Row = zenki.M_HtsC06x05x02x04.NewM_HtsC06x05x02x04Row
                emptyRow.JimushoID = UserContext.JimushoID
                emptyRow.NaibuID = UserContext.Komonsaki.NaibuID
                zenki.M_HtsC06x05x02x04.AddM_HtsC06x05x02x04Row(emptyRow)
            End If

            ' Example: a header total of 1,000,000,000 is greater than Max, so this returns True
            ' and OutputEdit picks "B,C". A value of -100,000,000 is below Min and gives the same
            ' result.
            Return IsOutGakuLengthOther(Max, _
                                       Min, _
                                       zenki.M_HtsC06x05x02x04(0), _
                                       meisaiToki, _
                                       meisaiZenki)
        End Function

        ''' <summary>その他出力対象金額判定処理</summary>
        ''' <param name="limitMaxVal"></param>
        ''' <param name="limitMinVal"></param>
        ''' <param name="rowHtsC06x05x02x04"></param>
        ''' <param name="C06x05x02x04ToukiMeisai"></param>
        ''' <param name="C06x05x02x04ZenkiMeisai"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function IsOutGakuLengthOther(ByVal limitMaxVal As Decimal, _
                                              ByVal limitMinVal As Decimal, _
                                              ByVal rowHtsC06x05x02x04 As HtsC06x05x02x04Data.M_HtsC06x05x02x04Row, _
                                              ByVal C06x05x02x04ToukiMeisai As HtsC06x05x02x04ToukiMeisaiData, _
                                              ByVal C06x05x02x04ZenkiMeisai As HtsC06x05x02x04ZenkiMeisaiData) As Boolean

            ' Checks twelve header totals in order, current period then prior period. The first
            ' one out of range returns True at once, and the remaining values are not read.
            With rowHtsC06x05x02x04
                ' 当期発行済株式の数又は出資の総数又は総額
                If (limitMaxVal < .ToukiHakkoKabuTotal) OrElse (.ToukiHakkoKabuTotal < limitMinVal) Then
                    ' An early True skips both detail loops; the result is the same whichever
                    ' value triggered it.
                    Return True
                End If
                ' 当期保有自己株式の数
                If (limitMaxVal < .ToukiHoyuJikoKabuTotal) OrElse (.ToukiHoyuJikoKabuTotal < limitMinVal) Then
                    Return True
                End If
                ' 当期自己株式等の帳簿価額
                If (limitMaxVal < .ToukiHoyuKabuChoboTotal) OrElse (.ToukiHoyuKabuChoboTotal < limitMinVal) Then
                    Return True
                End If
                ' 当期貸付金
                If (limitMaxVal < .ToukiKashitsukeTotal) OrElse (.ToukiKashitsukeTotal < limitMinVal) Then
                    Return True
                End If
                ' 当期借入金
                If (limitMaxVal < .ToukiShasaiTotal) OrElse (.ToukiShasaiTotal < limitMinVal) Then
                    Return True
                End If
                ' 当期うち役員に対する借入金
                If (limitMaxVal < .ToukiKashitukeShasaiTotal) OrElse (.ToukiKashitukeShasaiTotal < limitMinVal) Then
                    Return True
                End If
                ' 前期発行済株式の数又は出資の総数又は総額
                If (limitMaxVal < .ZenkiHakkoKabuTotal) OrElse (.ZenkiHakkoKabuTotal < limitMinVal) Then
                    Return True
                End If
                ' 前期保有自己株式の数
                If (limitMaxVal < .ZenkiHoyuJikoKabuTotal) OrElse (.ZenkiHoyuJikoKabuTotal < limitMinVal) Then
                    Return True
                End If
                ' 前期自己株式等の帳簿価額
                If (limitMaxVal < .ZenkiHoyuKabuChoboTotal) OrElse (.ZenkiHoyuKabuChoboTotal < limitMinVal) Then
                    Return True
                End If
                ' 前期貸付金
                If (limitMaxVal < .ZenkiKashitsukeTotal) OrElse (.ZenkiKashitsukeTotal < limitMinVal) Then
                    Return True
                End If
                ' 前期借入金
                If (limitMaxVal < .ZenkiShasaiTotal) OrElse (.ZenkiShasaiTotal < limitMinVal) Then
                    Return True
                End If
                ' 前期うち役員に対する借入金
                If (limitMaxVal < .ZenkiKashitukeShasaiTotal) OrElse (.ZenkiKashitukeShasaiTotal < limitMinVal) Then
                    Return True
                End If

            End With

            ' The current-period detail rows are checked after the header. An empty table skips
            ' this loop entirely.
            Dim idx As Integer = 0
            For idx = 0 To C06x05x02x04ToukiMeisai.M_HtsC06x05x02x04ToukiMeisai.Count - 1
                ' Each row is tested on seven values against the same exclusive bounds, in the
                ' order written.
                With C06x05x02x04ToukiMeisai.M_HtsC06x05x02x04ToukiMeisai(idx)
                    ' 当期発行済み株式数
                    If (limitMaxVal < .HakkoKabu) OrElse (.HakkoKabu < limitMinVal) Then
                        ' Any one value out of range in any row is enough to pick the reduced
                        ' layer for the whole form.
                        Return True
                    End If
                    ' 保有自己株式数
                    If (limitMaxVal < .HoyuJikoKabu) OrElse (.HoyuJikoKabu < limitMinVal) Then
                        Return True
                    End If
                    ' 関連法人保有株式数
                    If (limitMaxVal < .KansetsuHoyuKabu) OrElse (.KansetsuHoyuKabu < limitMinVal) Then
                        Return True
                    End If
                    ' 金額又は株数等の帳簿価額
                    If (limitMaxVal < .HoyuKabuChoboGaku) OrElse (.HoyuKabuChoboGaku < limitMinVal) Then
                        Return True
                    End If
                    ' 貸付金額
                    If (limitMaxVal < .KashitsukeGaku) OrElse (.KashitsukeGaku < limitMinVal) Then
                        Return True
                    End If
                    ' 借入金額
                    If (limitMaxVal < .ShasaiGaku) OrElse (.ShasaiGaku < limitMinVal) Then
                        Return True
                    End If
                    ' うち役員に対する借入金額
                    If (limitMaxVal < .KashitukeShasaiGaku) OrElse (.KashitukeShasaiGaku < limitMinVal) Then
                        Return True
                    End If

                End With
            Next

            ' The prior-period detail rows are checked last, with the same seven tests per row as
            ' the current-period rows.
            idx = 0
            For idx = 0 To C06x05x02x04ZenkiMeisai.M_HtsC06x05x02x04ZenkiMeisai.Count - 1
                ' These checks read the unprefixed properties, while the writer methods print the
                ' N-prefixed ones. A new printed field needs its own check added here.
                With C06x05x02x04ZenkiMeisai.M_HtsC06x05x02x04ZenkiMeisai(idx)
                    ' 前期発行済み株式数
                    If (limitMaxVal < .HakkoKabu) OrElse (.HakkoKabu < limitMinVal) Then
                        Return True
                    End If
                    ' 保有自己株式数
                    If (limitMaxVal < .HoyuJikoKabu) OrElse (.HoyuJikoKabu < limitMinVal) Then
                        Return True
                    End If
                    ' 関連法人保有株式数
                    If (limitMaxVal < .KansetsuHoyuKabu) OrElse (.KansetsuHoyuKabu < limitMinVal) Then
                        Return True
                    End If
                    ' 金額又は株数等の帳簿価額
                    If (limitMaxVal < .HoyuKabuChoboGaku) OrElse (.HoyuKabuChoboGaku < limitMinVal) Then
                        Return True
                    End If
                    ' 貸付金額
                    If (limitMaxVal < .KashitsukeGaku) OrElse (.KashitsukeGaku < limitMinVal) Then
                        Return True
                    End If
                    ' 借入金額
                    If (limitMaxVal < .ShasaiGaku) OrElse (.ShasaiGaku < limitMinVal) Then
                        Return True
                    End If
                    ' うち役員に対する借入金額
                    If (limitMaxVal < .KashitukeShasaiGaku) OrElse (.KashitukeShasaiGaku < limitMinVal) Then
                        Return True
                    End If

                End With
            Next

            ' False is returned only when every header total and every value in every detail row
            ' lies within Min..Max inclusive. OutputEdit then uses layers "A,C".
            Return False
        End Function

    End Class
End Namespace

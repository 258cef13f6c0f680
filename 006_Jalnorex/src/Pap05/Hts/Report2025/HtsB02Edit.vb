' Fills the CORHT200 report form with one company's classification data and its list of
' shareholder rows, spreading the rows over as many pages as needed. OutputEdit works out the page
' count and layer list, then for each page opens the form, calls EditDataSet with the row index
' where that page starts, and closes the form. EditDataSet copies four tables out of the output
' data, adds a keyed placeholder row to any table that is empty, and hands them to EditDataSetb02
' for the header and summary section and to EditDataSetb02Meisai for the row slots. Every text or
' visibility write goes through a ReportText overload, which mirrors it onto the matching "-S"
' field. The e-Tax flag and print kind come from the shared ReportCommonInfo instance, and the
' company identity and period come from UserContext.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Report2025
    <ClassVersion("11.3.0")> _
    Public Class HtsB02Edit
        Inherits EditBase

        Private Const ClassName As String = "HtsB02Edit"

        Public Sub New()

        End Sub

        ''' <summary>
        ''' Edits one page. MeisaiGyouBan is the zero-based index of the first shareholder row for
        ''' this page. MeisaiCount is the real row count, read by OutputEdit before any placeholder
        ''' is added. The tables are merged afresh from info.Data on every call, so nothing carries
        ''' over between pages.
        ''' </summary>
        Public Sub EditDataSet(ByVal Report As EngineBase, ByVal info As OutputInfoItem, ByVal MeisaiGyouBan As Integer, ByVal MeisaiCount As Integer)
            Dim common As New CmmKomonsakiInfoData()
            Dim htsBasic As New HtsBasicInfoData()
            Dim g As New HtsB02Data()
            Dim m As New HtsB02MeisaiData()

            common.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
            htsBasic.Merge(info.Data.Tables("M_HtsBasicInfo"))
            g.Merge(info.Data.Tables("M_HtsB02"))
            m.Merge(info.Data.Tables("M_HtsB02Meisai"))

            ' Each of the four checks below adds one row keyed by the current office and client
            ' when a table arrived empty. This lets the later index (0) reads in EditDataSetb02
            ' and the row read in EditDataSetb02Meisai find a row.
            If 0 = common.M_CmmKomonsakiInfo.Count Then
                Dim rc As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = common.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow()
                rc.JimushoID = UserContext.JimushoID
                rc.NaibuID = UserContext.Komonsaki.NaibuID
                common.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(rc)
            End If

            If 0 = htsBasic.M_HtsBasicInfo.Count Then
                Dim rh As HtsBasicInfoData.M_HtsBasicInfoRow = htsBasic.M_HtsBasicInfo.NewM_HtsBasicInfoRow()
                rh.JimushoID = UserContext.JimushoID
                rh.NaibuID = UserContext.Komonsaki.NaibuID
                htsBasic.M_HtsBasicInfo.AddM_HtsBasicInfoRow(rh)
            End If

            If 0 = g.M_HtsB02.Count Then
                Dim ic As HtsB02Data.M_HtsB02Row = g.M_HtsB02.NewM_HtsB02Row()
                ic.JimushoID = UserContext.JimushoID
                ic.NaibuID = UserContext.Komonsaki.NaibuID
                g.M_HtsB02.AddM_HtsB02Row(ic)
            End If

            If 0 = m.M_HtsB02Meisai.Count Then
                Dim mc As HtsB02MeisaiData.M_HtsB02MeisaiRow = m.M_HtsB02Meisai.NewM_HtsB02MeisaiRow()
                mc.JimushoID = UserContext.JimushoID
                mc.NaibuID = UserContext.Komonsaki.NaibuID
                ' With no shareholder rows, MeisaiCount is 0, so EditDataSetb02Meisai fills slot
                ' 01 from this placeholder and then stops.
                mc.MeisaiID = 0
                m.M_HtsB02Meisai.AddM_HtsB02MeisaiRow(mc)
            End If

            ' The summary method uses MeisaiGyouBan only to tell whether this is the first page;
            ' the row method uses it as its starting index.
            EditDataSetb02(Report, common, g, htsBasic, MeisaiGyouBan)
            EditDataSetb02Meisai(Report, g, m, MeisaiGyouBan, MeisaiCount)

            common.Dispose()
            htsBasic.Dispose()
            g.Dispose()
            m.Dispose()
        End Sub

        ''' <summary>
        ''' Writes the period and company name on every page. The summary figures are written only
        ''' when MeisaiGyouBan is 0, which holds only on the first page that OutputEdit prints.
        ''' </summary>
        Private Sub EditDataSetb02(ByVal report As EngineBase, ByVal common As CmmKomonsakiInfoData, ByVal b02 As HtsB02Data, ByVal htsBasic As HtsBasicInfoData, ByVal MeisaiGyouBan As Integer)
            ReportText(report, "WR-B000-000-ZGYO-ZI", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, False, False))
            ReportText(report, "WR-B000-000-ZGYO-IT", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, False, False))
            ReportText(report, "WA-B000-000-H-MEI", UserContext.Komonsaki.Name)

            If MeisaiGyouBan = 0 Then

                With b02.M_HtsB02(0)
                    ReportText(report, "KimatsuKabushikiSuUchi", HtsReportCommon.NRSetFormat(.KimatsuKabushikiSuUchi, "#,###,###,###,###", 19, True))
                    ReportText(report, "WA-B020-000-01", HtsReportCommon.NRSetFormat(.KimatsuKabushikiSu, "#,###,###,###,###", 19, True))
                    ' A unit label is written only when its count is nonzero. Each ratio below is
                    ' written only when at least one of the two figures it pairs with is nonzero;
                    ' otherwise the field is not written.
                    If .KimatsuKabushikiSu <> 0 Then
                        ReportText(report, "WA-B020-000-TANI-01", .KimatsuKabushikiTani)
                    End If
                    ReportText(report, "WA-B020-000-02", HtsReportCommon.NRSetFormat(.KabunushiShusshikin, "#,###,###,###,###", 19, True))
                    If .KabunushiShusshikin <> 0 Then
                        ReportText(report, "WA-B020-000-TANI-02", .KabunushiShusshikinTani)
                    End If
                    If .KimatsuKabushikiSu <> 0 OrElse .KabunushiShusshikin <> 0 Then
                        ReportText(report, "WA-B020-000-RITU-03", HtsReportCommon.NRSetFormat(.DozokuHanteiRateKabushikiSu, "##0.0", 5, False))
                    End If

                    ReportText(report, "WA-B020-000-04", HtsReportCommon.NRSetFormat(.KimatsuGiketukenSu, "#,###,###,###,###", 19, True))
                    ReportText(report, "KimatsuGiketsukenSuUchi", HtsReportCommon.NRSetFormat(.KimatsuGiketsukenSuUchi, "#,###,###,###,###", 19, True))
                    ReportText(report, "WA-B020-000-05", HtsReportCommon.NRSetFormat(.KabunushiGiketsukenSu, "#,###,###,###,###", 19, True))
                    If .KimatsuGiketukenSu <> 0 OrElse .KabunushiGiketsukenSu <> 0 Then
                        ReportText(report, "WA-B020-000-RITU-06", HtsReportCommon.NRSetFormat(.DozokuHanteiRateGiketsukenSu, "##0.0", 5, False))
                    End If

                    ReportText(report, "WA-B020-000-07", HtsReportCommon.NRSetFormat(.KimatsuShainSuTotal, "#,###,###,###,###", 19, True))
                    ReportText(report, "WA-B020-000-08", HtsReportCommon.NRSetFormat(.ShainDozokuTotalMax, "#,###,###,###,###", 19, True))
                    If .KimatsuShainSuTotal <> 0 OrElse .ShainDozokuTotalMax <> 0 Then
                        ReportText(report, "WA-B020-000-RITU-09", HtsReportCommon.NRSetFormat(.DozokuHanteiRateShainSu, "##0.0", 5, False))
                    End If

                    ' The Then branch is empty, so the overall ratio is written when any of the
                    ' three partial ratios is nonzero and skipped only when all three are 0.
                    If .DozokuHanteiRateKabushikiSu = 0 AndAlso .DozokuHanteiRateGiketsukenSu = 0 AndAlso .DozokuHanteiRateShainSu = 0 Then
                    Else
                        ReportText(report, "WA-B020-000-RITU-10", HtsReportCommon.NRSetFormat(.DozokuHanteiRate, "##0.0", 5, False))
                    End If

                    ' The second block of figures and ratios is written only when capital exceeds
                    ' 100,000,000 or HiChushoHojinKbn is anything other than "0", and in either
                    ' case SeisanHojinKbn is not "2". Example: capital 50,000,000 with
                    ' HiChushoHojinKbn "0" skips the block, while capital 200,000,000 with
                    ' SeisanHojinKbn "1" prints it. These reads depend on the placeholder rows
                    ' that EditDataSet adds when the tables are empty.
                    If (common.M_CmmKomonsakiInfo(0).Shihonkin > 100000000 OrElse Not "0".Equals(htsBasic.M_HtsBasicInfo(0).HiChushoHojinKbn)) AndAlso Not "2".Equals(htsBasic.M_HtsBasicInfo(0).SeisanHojinKbn) Then
                        ReportText(report, "WA-B020-000-11", HtsReportCommon.NRSetFormat(.SonotaKabunushiKabusikiSu, "#,###,###,###,###", 19, True))
                        If .SonotaKabunushiKabusikiSu <> 0 Then
                            ReportText(report, "WA-B020-000-TANI-05", .SonotaKabunushiKabusikiSuTani)
                        End If

                        If .KimatsuKabushikiSu <> 0 OrElse .SonotaKabunushiKabusikiSu <> 0 Then
                            ReportText(report, "WA-B020-000-RITU-12", HtsReportCommon.NRSetFormat(.TokuteiHanteiRateKabushikiSu, "##0.0", 5, False))
                        End If

                        ReportText(report, "WA-B020-000-13", HtsReportCommon.NRSetFormat(.SonotaKabunushiGiketsukenSu, "#,###,###,###,###", 19, True))
                        If .KimatsuGiketukenSu <> 0 OrElse .SonotaKabunushiGiketsukenSu <> 0 Then
                            ReportText(report, "WA-B020-000-RITU-14", HtsReportCommon.NRSetFormat(.TokuteiHanteiRateGiketsukenSu, "##0.0", 5, False))
                        End If

                        ReportText(report, "WA-B020-000-15", HtsReportCommon.NRSetFormat(.SonotaKabunushiDozokuTotalMax, "#,###,###,###,###", 19, True))
                        If .KimatsuShainSuTotal <> 0 OrElse .SonotaKabunushiDozokuTotalMax <> 0 Then
                            ReportText(report, "WA-B020-000-RITU-16", HtsReportCommon.NRSetFormat(.TokuteiHanteiRateShainSu, "##0.0", 5, False))
                        End If

                        ReportText(report, "WA-B020-000-RITU-17", HtsReportCommon.NRSetFormat(.TokuteiHanteiRate, "##0.0", 5, False))
                    End If

                    ' HanteiResult "0", "1" and "2" each show exactly one of the three circles
                    ' through the Boolean overload of ReportText. Any other value hides all three.
                    If .HanteiResult = "0" Then
                        ReportText(report, "CIRCLE-B-TOKUTEI", True)
                        ReportText(report, "CIRCLE-B-DOZOKU", False)
                        ReportText(report, "CIRCLE-B-HIDOZOKU", False)
                    ElseIf .HanteiResult = "1" Then
                        ReportText(report, "CIRCLE-B-TOKUTEI", False)
                        ReportText(report, "CIRCLE-B-DOZOKU", True)
                        ReportText(report, "CIRCLE-B-HIDOZOKU", False)
                    ElseIf .HanteiResult = "2" Then
                        ReportText(report, "CIRCLE-B-TOKUTEI", False)
                        ReportText(report, "CIRCLE-B-DOZOKU", False)
                        ReportText(report, "CIRCLE-B-HIDOZOKU", True)
                    Else
                        ReportText(report, "CIRCLE-B-TOKUTEI", False)
                        ReportText(report, "CIRCLE-B-DOZOKU", False)
                        ReportText(report, "CIRCLE-B-HIDOZOKU", False)
                    End If
                End With
            Else
                ' Pages after the first carry no summary, so the circles are hidden explicitly.
                ReportText(report, "CIRCLE-B-TOKUTEI", False)
                ReportText(report, "CIRCLE-B-DOZOKU", False)
                ReportText(report, "CIRCLE-B-HIDOZOKU", False)
            End If

            ' In e-Tax mode a fixed text goes straight through report.Text. Unlike the other
            ' fields, it is therefore not mirrored to a "-S" field.
            If ReportCommonInfo.Instance.Etax = True Then
                report.Text("DEN-TEKIYONENDO", "令七・四・一")
            End If
        End Sub

        ''' <summary>
        ''' Fills up to 13 numbered slots, suffixes (01) to (13), from consecutive rows starting at
        ''' MeisaiGyouBan. It stops as soon as the index reaches MeisaiCount. MeisaiGyouBan is
        ''' passed ByVal, so the increments here do not move OutputEdit's counter, which advances by
        ''' its own fixed step.
        ''' </summary>
        Private Sub EditDataSetb02Meisai(ByVal report As EngineBase, ByVal b02 As HtsB02Data, ByVal b02Meisai As HtsB02MeisaiData, ByVal MeisaiGyouBan As Integer, ByVal MeisaiCount As Integer)
            For i As Integer = 1 To 13
                ' In e-Tax mode, every page after the first (start index 13 or more) skips slot 01
                ' by bumping the loop variable. It then fills slots 02 to 13, which is twelve rows
                ' and matches the step of 12 in OutputEdit. Example: start 13 fills rows 13 to 24
                ' into slots 02 to 13.
                If ReportCommonInfo.Instance.Etax = True Then
                    If MeisaiGyouBan >= 13 Then
                        If i = 1 Then
                            i = i + 1
                        End If
                    End If
                End If
                With b02Meisai.M_HtsB02Meisai(MeisaiGyouBan)
                    ReportText(report, "WA-B020-000-ZYUNI-KABU(" + i.ToString("00") + ")", HtsReportCommon.NRSetFormat(.JuniKabushikiSu, "##", 2, False))
                    ReportText(report, "WA-B020-000-ZYUNI-GIKETSU(" + i.ToString("00") + ")", HtsReportCommon.NRSetFormat(.JuniGiketsukenSu, "##", 2, False))
                    ReportText(report, "WA-B020-000-ZYUSYO(" + i.ToString("00") + ")", .KabunushiAddress)
                    ReportText(report, "WA-B020-000-SHIMEI(" + i.ToString("00") + ")", .KabunushiName)
                    ' For e-Tax, the relationship text has its spaces removed and is normalised by
                    ' ZokuHenkan; otherwise it is printed as stored.
                    If ReportCommonInfo.Instance.Etax = True Then
                        ReportText(report, "WA-B020-000-ZOKUGARA(" + i.ToString("00") + ")", ZokuHenkan(Jalnorex.Pap05.Framework.Library.Strings.RemoveSpace(.KabunushiZokugara)))
                    Else
                        ReportText(report, "WA-B020-000-ZOKUGARA(" + i.ToString("00") + ")", .KabunushiZokugara)
                    End If

                    ReportText(report, "WA-B020-000-19(" + i.ToString("00") + ")", HtsReportCommon.NRSetFormat(.HiShihaiHojinShusshiKingaku, "#,###,###,###,###", 19, True))
                    ReportText(report, "WA-B020-000-20(" + i.ToString("00") + ")", HtsReportCommon.NRSetFormat(.HiShihaiHojinGiketsukenSu, "#,###,###,###,###", 19, True))
                    ReportText(report, "WA-B020-000-21(" + i.ToString("00") + ")", HtsReportCommon.NRSetFormat(.SonotaKabunushiShusshiKingaku, "#,###,###,###,###", 19, True))
                    ReportText(report, "WA-B020-000-22(" + i.ToString("00") + ")-SOTO", HtsReportCommon.NRSetFormat(.SonotaKabunushiGiketsukenSuSoto, "#,###,###,###,###", 19, True))
                    ReportText(report, "WA-B020-000-22(" + i.ToString("00") + ")", HtsReportCommon.NRSetFormat(.SonotaKabunushiGiketsukenSu, "#,###,###,###,###", 19, True))
                End With
                ' Example: with MeisaiCount 5 and start 0, slots 01 to 05 are filled, then the
                ' index reaches 5 and the loop exits, leaving slots 06 to 13 unwritten.
                MeisaiGyouBan = MeisaiGyouBan + 1
                If MeisaiGyouBan >= MeisaiCount Then
                    Exit For
                End If
            Next
        End Sub

        ''' <summary>
        ''' Writes the same value to the named field and to its "-S" counterpart, so the two always
        ''' carry the same text.
        ''' </summary>
        Private Sub ReportText(ByVal report As EngineBase, ByVal objname As String, ByVal value As Object)
            report.Text(objname, value)
            report.Text(objname & "-S", value)
        End Sub

        ''' <summary>
        ''' Overload resolution picks this version whenever a Boolean is passed. It sets the
        ''' visibility of the field and its "-S" counterpart instead of writing text.
        ''' </summary>
        Private Sub ReportText(ByVal report As EngineBase, ByVal objname As String, ByVal flag As Boolean)
            report.Visible(objname, flag)
            report.Visible(objname & "-S", flag)
        End Sub

        ''' <summary>
        ''' Reports whether any shareholder row holds one of the checked amounts outside
        ''' ±999,999,999. OutputEdit uses the answer to choose layer B over layer A. The limits are
        ''' fixed here and passed on to IsOutGakuLength.
        ''' </summary>
        Private Function IsShukushoLayer(ByVal ds As DataSet) As Boolean
            Dim maxLimit As Decimal = 999999999
            Dim minLimit As Decimal = -999999999
            Dim meisai As New HtsB02MeisaiData
            meisai.Merge(ds.Tables("M_HtsB02Meisai"))

            If IsOutGakuLength(maxLimit, minLimit, meisai) Then
                Return True
            End If

            Return False
        End Function

        ''' <summary>
        ''' Scans rows in order and returns True at the first row where HiShihaiHojinShusshiKingaku,
        ''' HiShihaiHojinGiketsukenSu, SonotaKabunushiShusshiKingaku or SonotaKabunushiGiketsukenSu
        ''' lies outside the range. Both bounds are inclusive, so exactly 999,999,999 passes while
        ''' 1,000,000,000 returns True. An empty table returns False.
        ''' </summary>
        Private Function IsOutGakuLength(ByVal limitMaxVal As Decimal, ByVal limitMinVal As Decimal, ByVal rowHts02meisai As HtsB02MeisaiData) As Boolean
            For i As Integer = 0 To rowHts02meisai.M_HtsB02Meisai.Count - 1
                With rowHts02meisai.M_HtsB02Meisai(i)
                    If (limitMaxVal < .HiShihaiHojinShusshiKingaku) OrElse (.HiShihaiHojinShusshiKingaku < limitMinVal) Then
                        Return True
                    End If
                    If (limitMaxVal < .HiShihaiHojinGiketsukenSu) OrElse (.HiShihaiHojinGiketsukenSu < limitMinVal) Then
                        Return True
                    End If
                    If (limitMaxVal < .SonotaKabunushiShusshiKingaku) OrElse (.SonotaKabunushiShusshiKingaku < limitMinVal) Then
                        Return True
                    End If
                    If (limitMaxVal < .SonotaKabunushiGiketsukenSu) OrElse (.SonotaKabunushiGiketsukenSu < limitMinVal) Then
                        Return True
                    End If
                End With
            Next

            Return False
        End Function

        ''' <summary>
        ''' Drives the whole output: counts the shareholder rows, works out the page count and layer
        ''' list, then prints one form per page.
        ''' </summary>
        Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
            Dim m As New HtsB02MeisaiData
            Dim MeisaiMaxCount As Decimal
            Dim PrintPageCount As Integer
            Dim MeisaiCount As Integer
            Dim MeisaiGyouBan As Integer = 0

            m.Merge(info.Data.Tables("M_HtsB02Meisai"))
            MeisaiMaxCount = m.M_HtsB02Meisai.Count
            ' MeisaiMaxCount stays Decimal so that the page divisions below are not integer
            ' divisions. MeisaiCount is the integer bound handed to every page.
            MeisaiCount = Convert.ToInt32(MeisaiMaxCount)

            Dim PageCount As Integer
            ' In e-Tax mode, the first page holds 13 rows and each later page holds 12. Example:
            ' 30 rows gives (30 - 13) / 12 = 1.42, rounded up to 2, plus 1 = 3 pages. Otherwise
            ' every page holds 13, so 30 rows give 30 / 13 = 2.31, rounded up to 3.
            If ReportCommonInfo.Instance.Etax = True AndAlso MeisaiMaxCount > 13D Then
                PageCount = Convert.ToInt32(Jalnorex.Pap05.Framework.Library.Math.RoundUp((MeisaiMaxCount - 13D) / 12D, 0)) + 1
            Else
                PageCount = Convert.ToInt32(Jalnorex.Pap05.Framework.Library.Math.RoundUp(MeisaiMaxCount / 13D, 0))
            End If
            ' Zero rows give zero pages from either formula, but one page is still printed, with
            ' the summary and the placeholder row.
            If PageCount = 0 Then
                PageCount = 1
            End If

            ' Only the KinsyuKyoyu print kind sets a layer list. SansyoZyoho and any other kind
            ' leave it empty when it is passed to LayerSet.
            Dim kyoyuLayer As String = String.Empty
            Select Case ReportCommonInfo.Instance.PrintSyurui
                Case PrintSyurui.SansyoZyoho
                Case PrintSyurui.KinsyuKyoyu
                    If IsShukushoLayer(info.Data) Then
                        kyoyuLayer = "B,C"
                    Else
                        kyoyuLayer = "A,C"
                    End If
            End Select

            For PrintPageCount = 1 To PageCount
                Report.FormOpen("CORHT200", False)
                ' The Finally block closes each opened form even if editing the page throws.
                Try
                    Report.LayerSet(kyoyuLayer)

                    PositionSetting(Report, info)

                    EditDataSet(Report, info, MeisaiGyouBan, MeisaiCount)

                    ' The step matches the number of slots filled on that page: 13 on the first
                    ' page, 12 on later e-Tax pages, and 13 on every page otherwise. Example with
                    ' e-Tax: the pages start at 0, 13, 25 and 37.
                    If ReportCommonInfo.Instance.Etax = True Then
                        If PrintPageCount = 1 Then
                            MeisaiGyouBan = MeisaiGyouBan + 13
                        Else
                            MeisaiGyouBan = MeisaiGyouBan + 12
                        End If
                    Else
                        MeisaiGyouBan = MeisaiGyouBan + 13
                    End If
                Finally
                    Report.FormClose()
                End Try
            Next

        End Sub

        ''' <summary>
        ''' Maps a relationship text onto a fixed set of labels. The listed standard terms pass
        ''' through unchanged. Variants such as husband or wife, fourth or fifth sons and daughters,
        ''' and single older or younger siblings fold into their group term. Any text not matched
        ''' becomes the catch-all label.
        ''' </summary>
        Private Function ZokuHenkan(ByVal Zokugara As String) As String
            Select Case Zokugara
                Case "本人", "配偶者", "父", "母", "義父", "義母", "長男", "次男", "三男", _
                     "長女", "次女", "三女", "子", "孫", "祖父", "祖母", "兄弟", "姉妹"
                    Return Zokugara
                Case "夫", "妻"
                    Return "配偶者"
                Case "四男", "四女", "五男", "五女"
                    Return "子"
                Case "兄", "弟"
                    Return "兄弟"
                Case "姉", "妹"
                    Return "姉妹"
            End Select
            Return "その他"
        End Function

    End Class
End Namespace

' Prints the C06x14 local tax form, one page per distinct prefecture code, from datasets passed in
' with the output request. OutputEdit is the entry point. It first records the OCR option, then
' calls EditDataSet, which merges the incoming tables into the typed datasets held in fields and
' adds placeholder rows to some empty tables. Next it builds the list of prefecture codes from the
' office list sorted by office number. For each code it opens a form and calls EditDataSetC06 to
' write that prefecture's row. The OCR flag has to be set before EditDataSetC06 runs, because it
' decides whether amounts are cut to thousands and what is passed as NRSetFormat's last argument.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Report
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.Report2025
Imports Jalnorex.Pap05.Framework.UI

Namespace Pap05.Hts.Report2025
    ''' <summary>
    ''' Report editor derived from EditBase; the fields below hold the merged data and flags that
    ''' the methods of one output run share.
    ''' </summary>
    <ClassVersionAttribute("11.4.0")> _
    Public Class HtsC06x14Edit
        Inherits EditBase
#Region "クラス定数"
        ''' <summary>
        ''' Key passed to PrintUmu so that the print-item settings are looked up for this form.
        ''' </summary>
        Private Const ClassName As String = "HtsC06x14Edit"
#End Region
#Region "メンバー変数"
        ''' <summary>
        ''' Set only in OutputEdit, when the custom info asks for OCR printing, and never cleared in
        ''' the shown code. It makes EditDataSetC06 cut amounts to thousands and makes chkTriangle
        ''' return False.
        ''' </summary>
        Private ocrDHFlg As Boolean = False
        ''' <summary>
        ''' Typed dataset fields filled by Merge in EditDataSet and read by OutputEdit and
        ''' EditDataSetC06.
        ''' </summary>
        Private c06 As New HtsC06Data
        ''' <summary>
        ''' Holds every prefecture's C06x14 row; OutputEdit picks one row per prefecture code from
        ''' it.
        ''' </summary>
        Private c06x14 As New HtsC06x14Data
        ''' <summary>
        ''' Office list; OutputEdit sorts it by JigyoshoNumber to decide page order.
        ''' </summary>
        Private htsjigyosho As New HtsJigyoshoInfoData
        Private htsChiho As New HtsChihoBasicInfoData
        Private cmmKomonsakiInfo As New CmmKomonsakiInfoData
        Private htsBasicInfo As New HtsBasicInfoData
        Private c06Sono2 As New HtsC06Sono2Data
        Private b010Common As New HtsB010CommonData
#End Region
#Region "帳票印字制御フラグ定数"
        ''' <summary>
        ''' Print-control flags start True and are only ever switched off, by EditDataSet, when
        ''' PrintUmu returns False for the matching item name.
        ''' </summary>
        Private SeiriBan As Boolean = True
        Private Jigyosho As Boolean = True
        Private HojinBan As Boolean = True
        Private ShinkokuKbn As Boolean = True
        Private Teishutsusaki As Boolean = True
        Private JigyoNendo As Boolean = True
        Private JigyoZeiGaku As Boolean = True
        Private HojinWariGaku As Boolean = True
        Private KintoWariGaku As Boolean = True
        Private KampuKinyuKikan As Boolean = True
        Private KanyoZeirishi As Boolean = True
        Private KanyoZeirishiTel As Boolean = True
#End Region
#Region "申告書提出日"
        ''' <summary>
        ''' Submission date parts, copied from the custom info in EditDataSet.
        ''' </summary>
        Dim TeishutsuYear As Integer
        Dim TeishutsuMonth As Integer
        Dim TeishutsuDay As Integer
        Private YoshikiKbn As Boolean = False
#End Region
#Region "軽減税率不適用選択時の2年"
        ''' <summary>
        ''' Compared with NTodofukenBunkatukbn in EditDataSetC06; a match forces the reduced-rate
        ''' rows to print whatever the fiscal year.
        ''' </summary>
        Private Const KeigenZeiritsuHutekisetsuHojin As String = "3"
#End Region

#Region "EditDataset"
        ''' <summary>
        ''' Reads the print-item settings, sets the print-control flags from them, merges every
        ''' input table into the field datasets, and pads some empty tables so that the later index
        ''' (0) reads and the "00" check in OutputEdit have a row to look at.
        ''' </summary>
        Public Sub EditDataSet(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
            Dim al As New ArrayList
            Dim ds1 As HtsReportDataHolderData
            Dim FwkPrintClass As New FwkPrintItemSettingLogicGW
            Dim PrintSetData As PrintItemSettingResultData

            ' bl2 is the value passed as PrintUmu's third argument for each item.
            Dim bl As Boolean = False
            Dim bl2 As Boolean = True

            '帳票印字想定シートより各種項目の印字制御情報を取得する
            al.Add("HtsChihoC06x14") '申告書一覧表
            ' Settings are requested for the single list key added above.
            PrintSetData = FwkPrintClass.GetPrintItemSetting(UserContext, al)

            ' Without custom info no flag is touched and all of them stay True.
            If IsNothing(info.Customize) = False Then
                ds1 = DirectCast(info.Customize, HtsReportDataHolderData)
                TeishutsuYear = ds1.TeishutsuYear
                TeishutsuMonth = ds1.TeishutsuMonth
                TeishutsuDay = ds1.TeishutsuDay
                YoshikiKbn = ds1.YoshikiKbn
                '申告書提出日

                '一覧表印字フラグがTrueの時
                If ds1.PrintKbn = True Then

                    ' For the control copy and office copy report kinds, bl2 becomes False; every
                    ' other kind keeps True.
                    If info.ReportSyurui = ReportSyurui.Kanriyo OrElse _
                       info.ReportSyurui = ReportSyurui.Jimusho Then

                        bl2 = False

                    End If


                    If ds1.PrintKbn = True Then

                        ' The items from here down to KampuKinyuKikan are checked only for the
                        ' simple report print type, so for other types those flags stay True.
                        If ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.SimpleReport Then

                            '*** 成立年月日・連番 ***
                            If PrintSetData.PrintUmu(ClassName, "SeiriBan", bl2) = False Then
                                SeiriBan = False
                            End If

                            '*** 法人番号 ***
                            If PrintSetData.PrintUmu(ClassName, "HojinBan", bl2) = False Then
                                HojinBan = False
                            End If

                            '*** 変更が必要なため、事業所欄を復活 ***
                            If (PrintSetData.PrintUmu(ClassName, "Jigyosho", bl2) = False) Then
                                Jigyosho = False
                            End If
                            '*** 申告の区分 ***
                            If (PrintSetData.PrintUmu(ClassName, "ShinkokuKbn", bl2) = False) Then
                                ShinkokuKbn = False
                            End If
                            '*** 提出先 ***
                            If (PrintSetData.PrintUmu(ClassName, "Teishutsusaki", bl2) = False) Then
                                Teishutsusaki = False
                            End If
                            '*** 事業年度 ***
                            If (PrintSetData.PrintUmu(ClassName, "JigyoNendo", bl2) = False) Then
                                JigyoNendo = False
                            End If
                            '*** 事業税額 ***
                            If (PrintSetData.PrintUmu(ClassName, "JigyoZeiGaku", bl2) = False) Then
                                JigyoZeiGaku = False
                            End If
                            '*** 法人税割額 ***
                            If (PrintSetData.PrintUmu(ClassName, "HojinWariGaku", bl2) = False) Then
                                HojinWariGaku = False
                            End If
                            '*** 均等割額 ***
                            If (PrintSetData.PrintUmu(ClassName, "KintoWariGaku", bl2) = False) Then
                                KintoWariGaku = False
                            End If
                            '*** 還付金融機関 ***
                            If (PrintSetData.PrintUmu(ClassName, "KampuKinyuKikan", bl2) = False) Then
                                KampuKinyuKikan = False
                            End If

                        End If

                        '*** 関与税理士 ***
                        If (PrintSetData.PrintUmu(ClassName, "KanyoZeirishi", bl2) = False) Then
                            KanyoZeirishi = False
                        End If
                        '*** 関与税理士連絡先電話番号 ***
                        If (PrintSetData.PrintUmu(ClassName, "KanyoZeirishiTel", bl2) = False) Then
                            KanyoZeirishiTel = False
                        End If

                    End If

                End If
            End If

            ' Merge adds the incoming rows to whatever the field datasets already hold, so calling
            ' this twice on one instance would add the rows again.
            c06.Merge(info.Data.Tables("M_HtsC06"))
            c06x14.Merge(info.Data.Tables("M_HtsC06x14"))
            htsjigyosho.Merge(info.Data.Tables("M_HtsJigyoshoInfo"))
            htsChiho.Merge(info.Data.Tables("M_HtsChihoBasicInfo"))
            cmmKomonsakiInfo.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
            htsBasicInfo.Merge(info.Data.Tables("M_HtsBasicInfo"))
            c06Sono2.Merge(info.Data.Tables("M_HtsC06Sono2"))
            b010Common.Merge(info.Data.Tables("M_HtsB010Common"))

            ' Placeholder row for an empty table. Its prefecture code "00" gives OutputEdit a row
            ' to test, so it prints nothing when no real data came in.
            If c06.M_HtsC06.Count = 0 Then
                Dim r06 As HtsC06Data.M_HtsC06Row = c06.M_HtsC06.NewM_HtsC06Row()
                r06.JimushoID = UserContext.JimushoID
                r06.NaibuID = UserContext.Komonsaki.NaibuID
                r06.TodofukenCode = "00"
                c06.M_HtsC06.AddM_HtsC06Row(r06)
            End If

            ' The same "00" placeholder for the C06x14 table. OutputEdit checks only the first row
            ' of this table for "00" before printing anything.
            If c06x14.M_HtsC06x14.Count = 0 Then
                Dim r06x14 As HtsC06x14Data.M_HtsC06x14Row = c06x14.M_HtsC06x14.NewM_HtsC06x14Row()
                r06x14.JimushoID = UserContext.JimushoID
                r06x14.NaibuID = UserContext.Komonsaki.NaibuID
                r06x14.TodofukenCode = "00"
                c06x14.M_HtsC06x14.AddM_HtsC06x14Row(r06x14)
            End If
            ' Placeholder office with number 0 and no prefecture name; its filter in OutputEdit
            ' would match only rows whose name equals that value.
            If htsjigyosho.M_HtsJigyoshoInfo.Count = 0 Then
                Dim rHtsJigyosho As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow = htsjigyosho.M_HtsJigyoshoInfo.NewM_HtsJigyoshoInfoRow
                rHtsJigyosho.JimushoID = UserContext.JimushoID
                rHtsJigyosho.NaibuID = UserContext.Komonsaki.NaibuID
                rHtsJigyosho.JigyoshoNumber = 0
                htsjigyosho.M_HtsJigyoshoInfo.AddM_HtsJigyoshoInfoRow(rHtsJigyosho)
            End If

            ' Padding this table keeps the index (0) read of NTodofukenBunkatukbn in
            ' EditDataSetC06 from failing on empty input.
            If htsChiho.M_HtsChihoBasicInfo.Count = 0 Then
                Dim rHtsChiho As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow = htsChiho.M_HtsChihoBasicInfo.NewM_HtsChihoBasicInfoRow
                rHtsChiho.JimushoID = UserContext.JimushoID
                rHtsChiho.NaibuID = UserContext.Komonsaki.NaibuID
                htsChiho.M_HtsChihoBasicInfo.AddM_HtsChihoBasicInfoRow(rHtsChiho)
            End If
        End Sub
#End Region

        '================================================
        'EditDataSetC06
        '　機能：C表の編集
        '　備考：
        '================================================
        Private Sub EditDataSetC06(ByVal c06x14Data As HtsC06x14Data.M_HtsC06x14Row, ByVal report As EngineBase, ByVal info As OutputInfoItem, ByVal CustomInfo As HtsReportDataHolderData)
            ' Read as a Boolean; together with the fiscal-year start it decides whether the
            ' reduced-rate rows print.
            Dim Multiple As Boolean = htsBasicInfo.M_HtsBasicInfo(0).GaikeiKazeiKbn

            report.Text("WA-B000-000-H-MEI", UserContext.Komonsaki.Name)
            ' The corporate number is printed only when the fiscal year starts on or after
            ' 2016/1/1, so a year starting 2015/12/1 leaves it blank.
            If DateValue("2016/1/1") <= UserContext.Komonsaki.FromJigyoNendo Then
                report.Text("HojinNumber", cmmKomonsakiInfo.M_CmmKomonsakiInfo(0).HojinNumber)
            End If

            '用途
            Select Case info.ReportSyurui
                Case ReportSyurui.Teishutsu
                    report.Text("WR-YOUTO", "提出用")
                Case ReportSyurui.Jimusho
                    report.Text("WR-YOUTO", "事務所控用")
                Case ReportSyurui.Kanriyo
                    report.Text("WR-YOUTO", "控用")
                Case Else
                    report.Text("WR-YOUTO", "提出用写")
            End Select

            '都道府県
            If (htsBasicInfo.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" AndAlso c06.M_HtsC06.Count >= 2) _
            OrElse (htsBasicInfo.M_HtsBasicInfo(0).JigyoYoshikiKbn = "1" AndAlso c06Sono2.M_HtsC06Sono2.Count >= 2) Then
                report.Text("TodofukenName", c06x14Data.TodofukenName)
            End If

            '事業年度
            '*** 事業開始日 ***
            '和暦元号
            report.Text("WA-B000-000-ZGYO-ZGG", CreateDateStringYmd(Me.UserContext.Komonsaki.FromJigyoNendo, "g"))
            '* 2014年度仕様対応 クラウド化 2014.07.30 *
            '和暦年
            '** 20170515 和暦年フォーマット対応
            report.Text("WA-B000-000-ZGYO-ZYY", CreateDateStringYmdWakuAri(Me.UserContext.Komonsaki.FromJigyoNendo, "y"))
            '* 20170515 和暦年フォーマット対応
            '月
            report.Text("WA-B000-000-ZGYO-ZMM", CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
            '日
            report.Text("WA-B000-000-ZGYO-ZDD", CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))

            '*** 事業終了日 ***
            '和暦元号
            report.Text("WA-B000-000-ZGYO-IGG", CreateDateStringYmd(Me.UserContext.Komonsaki.ToJigyoNendo, "g"))
            '* 2014年度仕様対応 クラウド化 2014.07.30 *
            '和暦年
            '** 20170515 和暦年フォーマット対応
            report.Text("WA-B000-000-ZGYO-IYY", CreateDateStringYmdWakuAri(Me.UserContext.Komonsaki.ToJigyoNendo, "y"))
            '* 20170515 和暦年フォーマット対応
            '月
            report.Text("WA-B000-000-ZGYO-IMM", CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
            '日
            report.Text("WA-B000-000-ZGYO-IDD", CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))

            ' In OCR mode, amounts are divided by 1000 in place on the row before they are
            ' printed.
            If ocrDHFlg Then
                '所得等の金額円
                '課税標準額
                cutNumeric(c06x14Data.ShotokuGakuTotal, 1000)
                '年400万円以下
                cutNumeric(c06x14Data.Nen400ikaShotokuwari, 1000)
                '税率(年400万円以下)
                '基準法人税額(年400万円以下)
                cutNumeric(c06x14Data.Nen400ikaKijunhojin, 1000)
                '年800万円以下
                cutNumeric(c06x14Data.Nen800ikaShotokuwari, 1000)
                '税率(年800万円以下)
                '基準法人税額(年800万円以下)
                cutNumeric(c06x14Data.Nen800ikaKijunhojin, 1000)
                '年800万円超
                cutNumeric(c06x14Data.Nen800ChoShotokuwari, 1000)
                '税率(年800万円超)
                '基準法人税額(年800万円超)
                cutNumeric(c06x14Data.Nen800ChoKijunhojin, 1000)
                '所得等の金額　合計
                '法人税の所得金額
                cutNumeric(c06x14Data.ShotokuwariTotal, 1000)
                '基準法人税額
                cutNumeric(c06x14Data.KijunhojinTotal, 1000)
                '軽減完了特例分
                '軽減完了所得割額
                cutNumeric(c06x14Data.KeigenShotokuwari, 1000)
                '軽減完了税率
                '軽減完了標準法人税額
                cutNumeric(c06x14Data.KeigenKijunhojin, 1000)
                '事業税の収入金額
                '課税標準額
                cutNumeric(c06x14Data.ShunyugakuTotal, 1000)
                '収入割額
                cutNumeric(c06x14Data.ShunyugakuShunyuwari, 1000)
                '税率
                '基準法人税額
                cutNumeric(c06x14Data.ShunyugakuKijunhojin, 1000)
            End If

            ' From here on, each amount is formatted into up to 15 positions. chkTriangle supplies
            ' NRSetFormat's last argument, which is True except in OCR mode.
            report.Text("WA-C000-000-KAZEI-33", NRSetFormat(c06x14Data.NShotokuGakuTotal, "#############", 15, chkTriangle()))
            report.Text("WA-C060-140-KAZEI-02", NRSetFormat(c06x14Data.NNen400ikaShotokuwari, "#############", 15, chkTriangle()))
            ' A rate prints only when it is above zero, so a zero or empty rate leaves its box
            ' blank. For example, 3.5 prints as "3.5" in three positions.
            If NDec(c06x14Data.NNen400ikaZeiritsu) > 0 Then
                report.Text("WA-C060-140-RITU-02", NRSetFormat(c06x14Data.NNen400ikaZeiritsu, "0.0", 3, chkTriangle()))
            End If

            report.Text("WA-C060-140-ZEI-02", NRSetFormat(c06x14Data.NNen400ikaKijunhojin, "#############", 15, chkTriangle()))
            report.Text("WA-C060-140-KAZEI-03", NRSetFormat(c06x14Data.NNen800ikaShotokuwari, "#############", 15, chkTriangle()))
            If NDec(c06x14Data.NNen800ikaZeiritsu) > 0 Then
                report.Text("WA-C060-140-RITU-03", NRSetFormat(c06x14Data.NNen800ikaZeiritsu, "0.0", 3, chkTriangle()))
            End If

            report.Text("WA-C060-140-ZEI-03", NRSetFormat(c06x14Data.NNen800ikaKijunhojin, "#############", 15, chkTriangle()))
            report.Text("WA-C060-140-KAZEI-04", NRSetFormat(c06x14Data.NNen800ChoShotokuwari, "#############", 15, chkTriangle()))
            If NDec(c06x14Data.NNen800ChoZeiritsu) > 0 Then
                report.Text("WA-C060-140-RITU-04", NRSetFormat(c06x14Data.NNen800ChoZeiritsu, "0.0", 3, chkTriangle()))
            End If

            report.Text("WA-C060-140-ZEI-04", NRSetFormat(c06x14Data.NNen800ChoKijunhojin, "#############", 15, chkTriangle()))
            report.Text("WA-C060-140-KAZEI-05", NRSetFormat(c06x14Data.NShotokuwariTotal, "#############", 15, chkTriangle()))
            report.Text("WA-C060-140-ZEI-05", NRSetFormat(c06x14Data.NKijunhojinTotal, "#############", 15, chkTriangle()))

            ' The reduced-rate rows print for fiscal years starting on or after 2022/04/01 when
            ' the external-standard taxation flag is on, or for any year when the prefecture split
            ' code equals "3". Otherwise the three boxes stay blank.
            If (DateValue("2022/04/01") <= UserContext.Komonsaki.FromJigyoNendo AndAlso Multiple <> False) _
            OrElse NStr(htsChiho.M_HtsChihoBasicInfo(0).NTodofukenBunkatukbn) = KeigenZeiritsuHutekisetsuHojin Then
                report.Text("WA-C060-140-KAZEI-06", NRSetFormat(c06x14Data.KeigenShotokuwari, "#############", 15, chkTriangle()))
                If 0 < c06x14Data.KeigenZeiritsu Then
                    report.Text("WA-C060-140-RITU-06", NRSetFormat(c06x14Data.NKeigenZeiritsu, "0.0", 3, chkTriangle()))
                End If
                report.Text("WA-C060-140-ZEI-06", NRSetFormat(c06x14Data.NKeigenKijunhojin, "#############", 15, chkTriangle()))
            End If
            ' Revenue-based amounts follow, covering the total, the revenue levy, the rate and the
            ' standard amount.
            report.Text("WA-C000-000-43", NRSetFormat(c06x14Data.NShunyugakuTotal, "#############", 15, chkTriangle()))

            report.Text("WA-C060-140-KAZEI-08", NRSetFormat(c06x14Data.NShunyugakuShunyuwari, "#############", 15, chkTriangle()))

            ' The revenue rate uses two decimals in four positions, except for electronic filing
            ' with a fiscal year starting on or before 2020/03/31, which uses one decimal in three
            ' positions. For example, an electronic return starting 2019/04/01 gets "0.0" and one
            ' starting 2020/04/01 gets "0.00".
            If NDec(c06x14Data.NShunyugakuZeiritsu) > 0 Then
                If ReportCommonInfo.Instance.Etax AndAlso UserContext.Komonsaki.FromJigyoNendo <= DateValue("2020/03/31") Then
                    report.Text("WA-C060-140-RITU-08", NRSetFormat(c06x14Data.NShunyugakuZeiritsu, "0.0", 3, chkTriangle()))
                Else
                    report.Text("WA-C060-140-RITU-08", NRSetFormat(c06x14Data.NShunyugakuZeiritsu, "0.00", 4, chkTriangle()))
                End If
            End If

            report.Text("WA-C060-140-ZEI-08", NRSetFormat(c06x14Data.NShunyugakuKijunhojin, "#############", 15, chkTriangle()))
            report.Text("JigyoShunyugakuTotal", NRSetFormat(c06x14Data.NJigyoShunyugakuTotal, "#############", 15, chkTriangle()))
            report.Text("JigyoShunyugakuShunyuwari", NRSetFormat(c06x14Data.NJigyoShunyugakuShunyuwari, "#############", 15, chkTriangle()))
            ' This rate always uses two decimals, with no check on the year or on electronic
            ' filing.
            If NDec(c06x14Data.NJigyoShunyugakuZeiritsu) > 0 Then
                report.Text("JigyoShunyugakuZeiritsu", NRSetFormat(c06x14Data.NJigyoShunyugakuZeiritsu, "0.00", 4, chkTriangle()))
            End If

            report.Text("JigyoShunyugakuKijunhojin", NRSetFormat(c06x14Data.NJigyoShunyugakuKijunhojin, "#############", 15, chkTriangle()))

            ' Electronic filing adds the prefecture code and name plus Western-calendar start and
            ' end dates built from year, month and day. For example, a start of 2024/4/1 is
            ' written as "2024" & "04" & "01".
            If ReportCommonInfo.Instance.Etax Then
                report.Text("DEN-ZEI-TODOFUKEN-CD", c06x14Data.TodofukenCode)
                report.Text("DEN-ZEI-TODOFUKEN-NM", c06x14Data.TodofukenName)
                report.Text("DEN-SEIREKI-ZGYMD", NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Year, "####", 4, False) _
                                           & NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Month, "00", 2, False) _
                                           & NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Day, "00", 2, False))
                report.Text("DEN-SEIREKI-IGYMD", NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Year, "####", 4, False) _
                                           & NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Month, "00", 2, False) _
                                           & NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Day, "00", 2, False))
            End If
        End Sub

        ''' <summary>
        ''' Returns True unless ocrDHFlg is set, so non-OCR output always passes True to
        ''' NRSetFormat.
        ''' </summary>
        Private Function chkTriangle() As Boolean
            If ocrDHFlg Then
                Return False
            End If
            Return True
        End Function

        ''' <summary>
        ''' Replaces the value with its quotient by Cut, truncated toward zero, because Fix drops
        ''' the fraction. For example, 1,234,567 with Cut 1000 becomes 1,234 and -1,500 becomes -1.
        ''' Zero is left as it is.
        ''' </summary>
        Private Sub cutNumeric(ByRef objNumeric As Decimal, ByVal Cut As Integer)
            If objNumeric <> 0 Then
                objNumeric = Fix(objNumeric / Cut)
            End If
        End Sub

#Region "OutputEdit"
        ''' <summary>
        ''' Entry point for one output run. It sets the OCR flag, loads the data, works out the
        ''' ordered distinct prefecture codes, then writes one form page per code and finally
        ''' disposes the C06x14 dataset.
        ''' </summary>
        Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
            Dim CustomInfo As HtsReportDataHolderData = Nothing
            'OCR不透明帳票対応
            Dim bolOCR As Boolean = False
            ' The OCR flag has to be set before EditDataSet and EditDataSetC06 run, because
            ' EditDataSetC06 reads it for the amount cuts and the format argument.
            If IsNothing(info.Customize) = False Then
                CustomInfo = DirectCast(info.Customize, HtsReportDataHolderData)
                If CustomInfo.OCRPrintKbn = True Then
                    bolOCR = True
                    ocrDHFlg = True
                End If
            End If
            EditDataSet(Report, info)
            Dim JigyoList As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow()
            Dim SearchArray As ArrayList = New ArrayList

            '自治体番号を取得する
            JigyoList = DirectCast(Me.htsjigyosho.M_HtsJigyoshoInfo.Select("", "JigyoshoNumber ASC"), HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow())
            For i As Integer = 0 To JigyoList.Length - 1
                ' Each office's prefecture name is matched against the C06 rows marked with
                ' ChohyoSakuseiKbn = 1; offices with no such row add nothing.
                Dim SearchString As String = String.Format("TodofukenName = '{0}' AND ChohyoSakuseiKbn = 1", JigyoList(i).Todoufuken)
                ' Form style "0" searches c06, and every other style value searches c06Sono2.
                If htsBasicInfo.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then
                    Dim RowList As DataRow() = Me.c06.M_HtsC06.Select(SearchString)
                    If 0 < RowList.Length Then
                        Dim RowC06 As HtsC06Data.M_HtsC06Row = DirectCast(RowList(0), HtsC06Data.M_HtsC06Row)
                        ' Only the first matching row's code is used, and a code already in the
                        ' list is skipped. For example, offices 1 Tokyo, 2 Osaka and 3 Tokyo give
                        ' two codes, Tokyo's then Osaka's.
                        If SearchArray.IndexOf(RowC06.TodofukenCode) < 0 Then
                            SearchArray.Add(RowC06.TodofukenCode)
                        End If
                    End If
                Else
                    Dim RowList As DataRow() = Me.c06Sono2.M_HtsC06Sono2.Select(SearchString)
                    If 0 < RowList.Length Then
                        Dim RowC06 As HtsC06Sono2Data.M_HtsC06Sono2Row = DirectCast(RowList(0), HtsC06Sono2Data.M_HtsC06Sono2Row)
                        If SearchArray.IndexOf(RowC06.TodofukenCode) < 0 Then
                            SearchArray.Add(RowC06.TodofukenCode)
                        End If
                    End If
                End If

            Next

            '申告書一覧表データは都道府県別に行っているため、該当都道府県を取得後、発行処理を行う
            For i As Integer = 0 To SearchArray.Count - 1
                ' A "00" code in the first C06x14 row means EditDataSet added a placeholder
                ' because no data came in, so no page is printed.
                If "00".Equals(c06x14.M_HtsC06x14(0).TodofukenCode) Then
                    Exit For
                End If

                ' Only the first C06x14 row with this code is printed, and a code with no C06x14
                ' row produces no page.
                Dim SearchString = String.Format("TodofukenCode = '{0}'", SearchArray.Item(i))
                Dim targetRowHysKous() As DataRow = Me.c06x14.M_HtsC06x14.Select(SearchString)
                Dim rowTargetPrnInfo As HtsC06x14Data.M_HtsC06x14Row

                If 0 < targetRowHysKous.Length Then
                    rowTargetPrnInfo = DirectCast(targetRowHysKous(0), HtsC06x14Data.M_HtsC06x14Row)

                    Try
                        '軽減税率不適用法人様式にてForm出力を行なう判定を追加
                        '軽様式２にてForm出力を行なう判定を追加
                        ''電子申告用標準仕様の要請に基づいて、マルチ様式に関する添付書類登載用シートの必要税額に関する様式、
                        ''資本剰余金を原資とする剰余金の配当（中間配当を含む）に関する書類、消費税及び地方消費税の申告書（原則用）を各形式に含める必要は無くなりましたが、
                        '対応に内部的な問題があり短期対応が難しい状況にあります。

                        ' eLTAX対応
                        If ReportCommonInfo.Instance.Etax Then
                            Report.FormOpen("HTC6E000_2", False)
                        Else
                            Select Case info.ReportSyurui
                                Case ReportSyurui.CopyでEtax
                                    Report.FormOpen("HTC6E001_2", False) ' eLTAX様式（軽減税率用）
                                Case Else
                                    Report.FormOpen("HTC6E000_2", False) ' 軽様式
                            End Select
                        End If
                        ' Layers A and B are shown, and positions are set before any text is
                        ' written.
                        Report.LayerSet("A,B")

                        PositionSetting(Report, info)

                        EditDataSetC06(rowTargetPrnInfo, Report, info, CustomInfo)
                    Finally
                        ' Finally closes the form even when opening or editing throws, so each
                        ' page's form is closed before the next prefecture opens one.
                        Report.FormClose()
                    End Try
                End If
            Next

            ' Disposed after all pages are written; the field keeps referring to this disposed
            ' dataset afterwards.
            c06x14.Dispose()

        End Sub

#End Region

    End Class
End Namespace

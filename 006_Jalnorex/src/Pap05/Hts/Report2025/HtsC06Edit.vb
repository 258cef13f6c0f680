' Fills a report engine form, one page per HtsC06 row, with figures, dates, names, addresses,
' phone numbers and bank details taken from the typed datasets carried by an OutputInfoItem.
' OutputEdit drives the flow. It loads print-item settings and calls EditDataSet, which merges the
' tables into class fields, pads empty tables with a default row and clears print flags. Then, for
' each row, it opens a form and calls PositionSetting, EditDataSetC06Shinkoku and EditDataSetC06.
' The per-row methods read row 0 of most tables without checks, so EditDataSet must run first.
' When ocrDHFlg is set, CutNumeric, OCRHosei and FormatZeroHosei switch the amounts to a shortened
' layout.
Imports System.Text
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025
    <Framework.Library.Attribute.ClassVersionAttribute("11.4.1")> _
    Public Class HtsC06Edit
        Inherits EditBase

        Private Const Syuto As String = "13"

        ''' <summary>
        ''' Value of HiChushoHojinKbn that shows the HiChushoHojinKbn mark; it is checked only when
        ''' Shihonkin is at most 100000000.
        ''' </summary>
        Private Const HiChushoHojin As String = "1"          '非中小法人

        Private Const ZeimokuKbn As String = "102"

        '情報構造体の定義
        Private m_ClassName As String = "HtsC06Edit"
        '非表示設定取得用変数
        Dim ocrDHFlg As Boolean = False

        '共通項目 
        Dim common As New CmmKomonsakiInfoData
        ''' <summary>
        ''' Each dataset field below is filled by Merge in EditDataSet and is read mostly through
        ''' row index 0. EditDataSet adds a default row to most of them when empty, so those reads
        ''' do not fail for a client with no stored data.
        ''' </summary>
        Dim cmmKeiriTantosha As New CmmKomonsakiKeiriTantoshaData
        Dim htsB010 As New HtsB010CommonData
        Dim htsB05x01 As New HtsB05x01Data
        Dim htsBasic As New HtsBasicInfoData
        Dim c06 As New HtsC06Data

        Dim htsChiho As New HtsChihoBasicInfoData

        Dim htsjigyosho As New HtsJigyoshoInfoData
        ''' <summary>
        ''' Read only by DisplayCheck, which returns True for an empty table instead of indexing it.
        ''' </summary>
        Dim c06x05 As New HtsC06x05Data
        Dim cmmJimushoInfo As New CmmJimushoInfoData
        ''' <summary>
        ''' seimokuData and kanriData are merged only in Etax mode and feed the Eltax code lookup in
        ''' EditDataSetC06Shinkoku.
        ''' </summary>
        Dim seimokuData As New DssELtaxNozeishaZeimokuInfoData
        Dim kanriData As New DssELtaxZeimuJimushoData

        ''' <summary>
        ''' Print flags all start True, and EditDataSet can only clear them, never set them back.
        ''' Once a setting hides an item, it stays hidden for every row this instance prints.
        ''' </summary>
        Dim seiriBan As Boolean = True
        Dim jigyosho As Boolean = True
        Dim hojinBan As Boolean = True
        Dim shinkokuKbn As Boolean = True
        Dim jigyoNendo As Boolean = True
        Dim jigyoZeiGaku As Boolean = True
        Dim TokubetsuZeiGaku As Boolean = True
        Dim hojinWariGaku As Boolean = True
        Dim kintoWariGaku As Boolean = True
        ''' <summary>
        ''' Consulted only when sakujyoFlg holds in EditDataSetC06; in that case it alone decides
        ''' whether the KampuKinyu block prints.
        ''' </summary>
        Dim kampuKinyuKikan As Boolean = True
        Dim kanyoZeirishi As Boolean = True
        Dim kanyoZeirishiTel As Boolean = True
        ''' <summary>
        ''' Gates only the JimushoName text. The office name is still computed and still decides
        ''' which field receives the KanyoZeirishi name when this is False.
        ''' </summary>
        Dim printJimushoName As Boolean = True



        '帳票データ作成
        Public Sub EditDataSet(ByVal Report As Framework.Report.Engine.EngineBase, ByVal info As OutputInfoItem, ByVal printItemResult As PrintItemSettingResultData)

            ' Set only when info.Customize is present. A missing Customize skips the whole
            ' settings block and leaves every print flag True.
            Dim customData As HtsReportDataHolderData

            ' Passed to PrintUmu as its third argument; sprintSeni goes with most items and
            ' sprintJimusyo only with Jigyosho.
            Dim sprintSeni As Boolean = True
            Dim sprintJimusyo As Boolean = True

            '本社　支店を判定
            Dim shiten As Boolean = False

            If Not IsNothing(info.Customize) Then
                '汎用変換情報が設定されている場合
                customData = CType(info.Customize, HtsReportDataHolderData)

                '横軸帳票の場合事務所宣誓書などは印字しない
                If customData.PrintKbn Then
                    ' For the two axis report kinds, both values become False before PrintUmu is
                    ' consulted.
                    If info.ReportSyurui = ReportSyurui.消費税軸情報 OrElse info.ReportSyurui = ReportSyurui.事業税軸情報 Then
                        sprintSeni = False
                        sprintJimusyo = False
                    End If

                    ' The first ten flags are read from the settings only for the taxpayer-copy
                    ' print kind; for other kinds they keep whatever value they already have.
                    If ReportCommonInfo.Instance.PrintSyurui() = PrintSyurui.納税者控用 Then
                        If printItemResult.PrintUmu(m_ClassName, "SeiriBan", sprintSeni) = False Then seiriBan = False
                        If printItemResult.PrintUmu(m_ClassName, "HojinBan", sprintSeni) = False Then hojinBan = False
                        If printItemResult.PrintUmu(m_ClassName, "Jigyosho", sprintJimusyo) = False Then jigyosho = False
                        If printItemResult.PrintUmu(m_ClassName, "ShinkokuKbn", sprintSeni) = False Then shinkokuKbn = False
                        If printItemResult.PrintUmu(m_ClassName, "JigyoNendo", sprintSeni) = False Then jigyoNendo = False
                        If printItemResult.PrintUmu(m_ClassName, "JigyoZeiGaku", sprintSeni) = False Then jigyoZeiGaku = False
                        If printItemResult.PrintUmu(m_ClassName, "TokubetsuZeiGaku", sprintSeni) = False Then TokubetsuZeiGaku = False
                        If printItemResult.PrintUmu(m_ClassName, "HojinWariGaku", sprintSeni) = False Then hojinWariGaku = False
                        If printItemResult.PrintUmu(m_ClassName, "KintoWariGaku", sprintSeni) = False Then kintoWariGaku = False
                        If printItemResult.PrintUmu(m_ClassName, "KampuKinyuKikan", sprintSeni) = False Then kampuKinyuKikan = False
                    End If
                    ' These three flags are consulted for every print kind once PrintKbn is set.
                    If printItemResult.PrintUmu(m_ClassName, "KanyoZeirishi", sprintSeni) = False Then kanyoZeirishi = False
                    If printItemResult.PrintUmu(m_ClassName, "KanyoZeirishiTel", sprintSeni) = False Then kanyoZeirishiTel = False

                    If printItemResult.PrintUmu(m_ClassName, "JimushoName", sprintSeni) = False Then printJimushoName = False

                End If
            End If
            '共通項目をマージ
            common.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
            ' Merge adds the incoming rows into the field datasets. In OCR mode EditDataSetC06
            ' runs this method a second time on the same instance, so these merges repeat.
            cmmKeiriTantosha.Merge(info.Data.Tables("M_CmmKomonsakiKeiriTantosha"))
            htsB010.Merge(info.Data.Tables("M_HtsB010Common"))
            htsB05x01.Merge(info.Data.Tables("M_HtsB05x01"))
            htsBasic.Merge(info.Data.Tables("M_HtsBasicInfo"))
            c06.Merge(info.Data.Tables("M_HtsC06"))
            htsChiho.Merge(info.Data.Tables("M_HtsChihoBasicInfo"))
            htsjigyosho.Merge(info.Data.Tables("M_HtsJigyoshoInfo"))
            c06x05.Merge(info.Data.Tables("M_HtsC06x05"))
            cmmJimushoInfo.Merge(info.Data.Tables("M_CmmJimushoInfo"))

            ' Only the Eltax code lookup needs these two tables, so they are merged only in Etax
            ' mode.
            If ReportCommonInfo.Instance.Etax = True Then
                seimokuData.Merge(info.Data.Tables("M_DssELtaxNozeishaZeimokuInfo"))
                kanriData.Merge(info.Data.Tables("M_DssELtaxZeimuJimusho"))
            End If

            ' An empty table gets one default row carrying the current JimushoID and NaibuID, so
            ' the later reads of row 0 have something to read.
            If 0 = common.M_CmmKomonsakiInfo.Count Then
                Dim tmp As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = common.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow
                tmp.JimushoID = UserContext.JimushoID
                tmp.NaibuID = UserContext.Komonsaki.NaibuID
                common.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(tmp)
            End If
            ' The default row here also sets KeiriTantoshaID to 0 besides the two IDs.
            If 0 = cmmKeiriTantosha.M_CmmKomonsakiKeiriTantosha.Count Then
                Dim tmp As CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantoshaRow = cmmKeiriTantosha.M_CmmKomonsakiKeiriTantosha.NewM_CmmKomonsakiKeiriTantoshaRow
                tmp.JimushoID = UserContext.JimushoID
                tmp.NaibuID = UserContext.Komonsaki.NaibuID
                tmp.KeiriTantoshaID = 0
                cmmKeiriTantosha.M_CmmKomonsakiKeiriTantosha.AddM_CmmKomonsakiKeiriTantoshaRow(tmp)
            End If
            If 0 = htsB010.M_HtsB010Common.Count Then
                Dim tmp As HtsB010CommonData.M_HtsB010CommonRow = htsB010.M_HtsB010Common.NewM_HtsB010CommonRow
                tmp.JimushoID = UserContext.JimushoID
                tmp.NaibuID = UserContext.Komonsaki.NaibuID
                htsB010.M_HtsB010Common.AddM_HtsB010CommonRow(tmp)
            End If

            If 0 = htsBasic.M_HtsBasicInfo.Count Then
                Dim tmp As HtsBasicInfoData.M_HtsBasicInfoRow = htsBasic.M_HtsBasicInfo.NewM_HtsBasicInfoRow
                tmp.JimushoID = UserContext.JimushoID
                tmp.NaibuID = UserContext.Komonsaki.NaibuID
                htsBasic.M_HtsBasicInfo.AddM_HtsBasicInfoRow(tmp)
            End If

            If 0 = htsjigyosho.M_HtsJigyoshoInfo.Count Then
                Dim tmp As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow = htsjigyosho.M_HtsJigyoshoInfo.NewM_HtsJigyoshoInfoRow
                tmp.JimushoID = UserContext.JimushoID
                tmp.NaibuID = UserContext.Komonsaki.NaibuID
                ' The default office row also gets JigyoshoNumber 0.
                tmp.JigyoshoNumber = 0
                htsjigyosho.M_HtsJigyoshoInfo.AddM_HtsJigyoshoInfoRow(tmp)
            End If

            If 0 = htsChiho.M_HtsChihoBasicInfo.Count Then
                Dim tmp As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow = htsChiho.M_HtsChihoBasicInfo.NewM_HtsChihoBasicInfoRow
                tmp.JimushoID = UserContext.JimushoID
                tmp.NaibuID = UserContext.Komonsaki.NaibuID
                htsChiho.M_HtsChihoBasicInfo.AddM_HtsChihoBasicInfoRow(tmp)
            End If

            ' OutputEdit loops over the c06 rows, so padding this table means an empty table still
            ' yields one form.
            If 0 = c06.M_HtsC06.Count Then
                Dim tmp As HtsC06Data.M_HtsC06Row = c06.M_HtsC06.NewM_HtsC06Row
                tmp.JimushoID = UserContext.JimushoID
                tmp.NaibuID = UserContext.Komonsaki.NaibuID
                tmp.TodofukenCode = "00"
                c06.M_HtsC06.AddM_HtsC06Row(tmp)
            End If

        End Sub
        ''' <summary>
        ''' Writes the body of one form for c06 row outputRow: fiscal-year dates, kind marks,
        ''' amounts and rates, addresses and phones, furigana and names, the KampuKinyu block,
        ''' office and KanyoZeirishi names and the ShinkokuKiso date. When customInfo asks for OCR
        ''' printing, it first switches to OCR mode and reruns EditDataSet with settings loaded for
        ''' groupCode, so the print flags reflect that group. Amount formats depend on ocrDHFlg
        ''' through CutNumeric, OCRHosei and FormatZeroHosei.
        ''' </summary>
        Public Sub EditDataSetC06(ByVal outputRow As Integer, ByVal report As Framework.Report.Engine.EngineBase, ByVal info As OutputInfoItem, ByVal customInfo As HtsReportDataHolderData, ByVal groupCode As String, _
                                  ByVal editClassName As String, ByVal editUserContext As UserContextData)

            Dim tmpKakuteiTyukan As String
            Dim Tel As String               '電話表記変更用
            Dim shiten As Boolean = False
            ' Becomes True when the row's Shiten and Honten addresses differ after trimming. It
            ' drives the second address line, the WR-HONSYA label and the "2" cases of the name
            ' output rules.
            Dim bol As Boolean = False              '所在地が異なるフラグ
            Dim KeiriSekininshaName As String = ""      '経理責任者
            ' Set True only when the Daihyosha name rule below picks a name; outside Etax mode the
            ' name field is written only when it is set.
            Dim HojinNameOutput As Boolean = False  '法人名Fixアウトプット区分
            Dim HojinKeiriOutput As Boolean = True  '法人経理Fixアウトプット区分
            Dim DaihyoshaName As String = ""
            Dim HojinFurigana As String
            Dim HojinName As String = ""
            Dim KeiriSekininshaFuriganaBind As String = ""
            Dim KeiriSekininshaFurigana As String
            ' Taken from customInfo.YoshikiKbn. False selects circle marks and True selects "レ"
            ' text for the YOUHI and ShinkokuKisoKbn items.
            Dim mailAddressFlg As Boolean = False

            Dim HojinName_ As String = ""

            ' Shift_JIS byte counts decide between a normal field and its -S or -F variant. A
            ' full-width character counts as two bytes and a half-width character as one.
            Dim By As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")

            If customInfo IsNot Nothing Then
                '汎用変換情報が設定されている場合
                If customInfo.OCRPrintKbn = True Then
                    ' ocrDHFlg is an instance field that is never reset, so once one row switches
                    ' to OCR, every later row printed by this instance stays in OCR mode.
                    ocrDHFlg = True

                    ' UserContext and m_ClassName are replaced before EditDataSet runs, so
                    ' PrintUmu looks up settings under editClassName for the supplied context.
                    UserContext = editUserContext
                    m_ClassName = editClassName
                    Dim IgnoreCType As New ArrayList
                    Dim printSetting As New FwkPrintItemSettingLogicGW
                    ' groupCode is the only entry in the list passed to GetPrintItemSetting.
                    IgnoreCType.Add(groupCode)
                    Dim printItemResult As PrintItemSettingResultData = printSetting.GetPrintItemSetting(UserContext, IgnoreCType)
                    printSetting = Nothing
                    ' The rerun merges the tables again and reapplies PrintUmu with this group's
                    ' settings; flags already cleared stay cleared.
                    EditDataSet(report, info, printItemResult)
                End If
                'ソースファイルは横軸出力を標準とし、出力区分がTrueの場合のみ縦軸をOnにする
                mailAddressFlg = NullReplace.NBool(customInfo.YoshikiKbn)


            End If

            Dim shinkokuKbnBool As Boolean = (htsBasic.M_HtsBasicInfo(0).ShinkokuKbn = "1")

            '事業年度ＯＣＲ追加対応
            If ocrDHFlg Then
                ' Keys are EraNumber values from DateUtil.ToJapaneseEra. Each maps to the era
                ' object shown for the start date (FirstDays) or the end date (LastDays).
                Dim FirstDays As New Dictionary(Of Integer, String)
                FirstDays.Add(4, "WA-B000-000-ZGYO-ZGG-H")
                FirstDays.Add(5, "WA-B000-000-ZGYO-ZGG-R")

                Dim LastDays As New Dictionary(Of Integer, String)
                LastDays.Add(4, "WA-B000-000-ZGYO-IGG-H")
                LastDays.Add(5, "WA-B000-000-ZGYO-IGG-R")

                Dim allEras As New List(Of String)(FirstDays.Values.ToArray())
                allEras.AddRange(LastDays.Values.ToArray())
                ' All four era objects are reset first, so at most one per date becomes visible
                ' below.
                HtsReportCommon.ResetObjectVisible(report, allEras.ToArray())

                ' For example, if FromJigyoNendo has EraNumber 5, only WA-B000-000-ZGYO-ZGG-R is
                ' shown. An era number other than 4 or 5 leaves both start objects hidden.
                Dim ZEra As Integer = New DateUtil().ToJapaneseEra(MyBase.UserContext.Komonsaki.FromJigyoNendo).EraNumber
                If FirstDays.ContainsKey(ZEra) Then
                    report.Visible(FirstDays(ZEra), True)
                End If
                Dim IEra As Integer = New DateUtil().ToJapaneseEra(MyBase.UserContext.Komonsaki.ToJigyoNendo).EraNumber
                If LastDays.ContainsKey(IEra) Then
                    report.Visible(LastDays(IEra), True)
                End If
            End If


            If jigyoNendo Then
                If ocrDHFlg = False Then
                    ' In OCR mode the era is shown by the visible era object, so the era text is
                    ' written only in normal mode.
                    report.Text("WA-B000-000-ZGYO-ZGG", HtsReportCommon.CreateDateStringYmd(MyBase.UserContext.Komonsaki.FromJigyoNendo, "g"))
                End If
                ' The year uses the WakuAri variant, while month and day use CreateDateStringYmd
                ' with m and d.
                report.Text("WA-B000-000-ZGYO-ZYY", HtsReportCommon.CreateDateStringYmdWakuAri(MyBase.UserContext.Komonsaki.FromJigyoNendo, "y"))
                report.Text("WA-B000-000-ZGYO-ZMM", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
                report.Text("WA-B000-000-ZGYO-ZDD", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))

                If ocrDHFlg = False Then
                    report.Text("WA-B000-000-ZGYO-IGG", HtsReportCommon.CreateDateStringYmd(MyBase.UserContext.Komonsaki.ToJigyoNendo, "g"))
                End If
                report.Text("WA-B000-000-ZGYO-IYY", HtsReportCommon.CreateDateStringYmdWakuAri(MyBase.UserContext.Komonsaki.ToJigyoNendo, "y"))
                report.Text("WA-B000-000-ZGYO-IMM", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
                report.Text("WA-B000-000-ZGYO-IDD", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))
            End If

            '種類(青色・白色)
            If common.M_CmmKomonsakiInfo(0).AoiroShinkokuKbn = True Then
                ' The two circles are exclusive: AoiroShinkokuKbn True shows -01 and hides -02,
                ' otherwise the reverse.
                report.Visible("CIRCLE-SYURUI-01", True)
                report.Visible("CIRCLE-SYURUI-02", False)
            Else
                report.Visible("CIRCLE-SYURUI-02", True)
                report.Visible("CIRCLE-SYURUI-01", False)
            End If

            ' Tel starts as the client's formatted Tel1 and is reused further down for the
            ' KanyoZeirishi phone.
            Tel = HtsReportCommon.FormatTel(common.M_CmmKomonsakiInfo(0).Tel1)

            ' WR-TEL-01 prints in Etax mode or when AddressOutputKbn is "0". HojinNozeichiTel1Kbn
            ' then picks between the client's Tel1 (False) and HojinNozeichiTel1 (True).
            If (ReportCommonInfo.Instance.Etax = True) OrElse htsChiho.M_HtsChihoBasicInfo(0).AddressOutputKbn = "0" Then
                If htsChiho.M_HtsChihoBasicInfo(0).HojinNozeichiTel1Kbn = False Then
                    ' The formatted number is cut at MidB positions 1-5, 6-9 and 10-13, and each
                    ' piece is left-padded with spaces. "AAAAABBBBCCCC" becomes "AAAAA-BBBB-CCCC",
                    ' and a short first piece such as "03" becomes three spaces plus "03", keeping
                    ' the hyphens in fixed columns.
                    report.Text("WR-TEL-01", Strings.MidB(Tel, 1, 5).PadLeft(5) & "-" & _
                                Strings.MidB(Tel, 6, 4).PadLeft(4) & "-" & _
                                Strings.MidB(Tel, 10, 4).PadLeft(4))
                Else
                    Dim HojinTel1 As String
                    HojinTel1 = HtsReportCommon.FormatTel(htsChiho.M_HtsChihoBasicInfo(0).HojinNozeichiTel1)
                    report.Text("WR-TEL-01",
                                   Strings.MidB(HojinTel1, 1, 5).PadLeft(5) & "-" & _
                                   Strings.MidB(HojinTel1, 6, 4).PadLeft(4) & "-" & _
                                   Strings.MidB(HojinTel1, 10, 4).PadLeft(4))

                End If
            End If

            ' With AddressOutputKbn "0", HojinNozeichiAddress1Kbn False prints the client's
            ' Address1 and Address2 joined, and True prints HojinNozeichiAddress1.
            If htsChiho.M_HtsChihoBasicInfo(0).AddressOutputKbn = "0" Then
                If htsChiho.M_HtsChihoBasicInfo(0).HojinNozeichiAddress1Kbn = False Then
                    report.Text("HojinNozeichiAddress", common.M_CmmKomonsakiInfo(0).Address1 & common.M_CmmKomonsakiInfo(0).Address2)
                Else
                    report.Text("HojinNozeichiAddress", htsChiho.M_HtsChihoBasicInfo(0).HojinNozeichiAddress1)
                End If
            End If

            ' NKanyoZeirishiTelKbn False takes KanyoZeirishiTel from the client row and True takes
            ' it from the c06 row. Etax mode always writes WA-TEL; normal mode needs
            ' kanyoZeirishiTel and also writes the three pieces to separate fields.
            If 0 < c06.M_HtsC06.Count Then
                If ReportCommonInfo.Instance.Etax = True Then
                    If NullReplace.NBool(c06.M_HtsC06(outputRow).NKanyoZeirishiTelKbn) = False Then
                        Tel = HtsReportCommon.FormatTel(common.M_CmmKomonsakiInfo(0).KanyoZeirishiTel)
                    Else
                        Tel = HtsReportCommon.FormatTel(c06.M_HtsC06(outputRow).KanyoZeirishiTel)
                    End If
                    report.Text("WA-TEL", Strings.MidB(Tel, 1, 5).PadLeft(5) & "-" & _
                                Strings.MidB(Tel, 6, 4).PadLeft(4) & "-" & _
                                Strings.MidB(Tel, 10, 4).PadLeft(4))
                ElseIf kanyoZeirishiTel Then
                    '顧問税理士電話表記
                    If NullReplace.NBool(c06.M_HtsC06(outputRow).NKanyoZeirishiTelKbn) = False Then
                        Tel = HtsReportCommon.FormatTel(common.M_CmmKomonsakiInfo(0).KanyoZeirishiTel)
                    Else
                        Tel = HtsReportCommon.FormatTel(c06.M_HtsC06(outputRow).KanyoZeirishiTel)
                    End If
                    report.Text("WA-TEL", Strings.MidB(Tel, 1, 5).PadLeft(5) & "-" & _
                                Strings.MidB(Tel, 6, 4).PadLeft(4) & "-" & _
                                Strings.MidB(Tel, 10, 4).PadLeft(4))
                    '市外局番 
                    report.Text("WA-TEL1",
                                Strings.MidB(Tel, 1, 5))

                    '市内局番 
                    report.Text("WA-TEL2",
                                Strings.MidB(Tel, 6, 4))

                    '加入者番号 
                    report.Text("WA-TEL3",
                                Strings.MidB(Tel, 10, 4))
                    ' The bracket text is written only in the normal-mode branch, beside the split
                    ' pieces.
                    report.Text("WA-TEL-KAKKO", "()")
                End If
            End If

            '法人番号は平成28年1月1日以降に適応
            If #1/1/2016# <= MyBase.UserContext.Komonsaki.FromJigyoNendo Then
                ' HojinNumber prints only when FromJigyoNendo is on or after the date literal in
                ' the condition; OCR forms use the HojinNumber_2 field instead.
                If ocrDHFlg = False Then
                    report.Text("HojinNumber", common.M_CmmKomonsakiInfo(0).HojinNumber)
                Else
                    report.Text("HojinNumber_2", common.M_CmmKomonsakiInfo(0).HojinNumber)
                End If

            End If

            ' KaisanShihonkin is printed only when it differs from
            ' ShihonShusshiSashihikiTsumitate, which is always printed in WA-B000-000-SHIHONKIN.
            If htsB010.M_HtsB010Common(0).KaisanShihonkin <> htsB05x01.M_HtsB05x01(0).ShihonShusshiSashihikiTsumitate Then
                report.Text("KaisanShihonkin", HtsReportCommon.NRSetFormat(htsB010.M_HtsB010Common(0).NKaisanShihonkin, "#############", 15, True))
            End If
            ' Each date is split into era, year, month and day fields by CreateDateStringYmd with
            ' the part codes g, y, m and d.
            report.Text("WA-B000-000-KGG", HtsReportCommon.CreateDateStringYmd(htsB010.M_HtsB010Common(0).NKessanKakuteiDate, "g"))
            report.Text("WA-B000-000-KYY", HtsReportCommon.CreateDateStringYmd(htsB010.M_HtsB010Common(0).NKessanKakuteiDate, "y"))
            report.Text("WA-B000-000-KMM", HtsReportCommon.CreateDateStringYmd(htsB010.M_HtsB010Common(0).NKessanKakuteiDate, "m"))
            report.Text("WA-B000-000-KDD", HtsReportCommon.CreateDateStringYmd(htsB010.M_HtsB010Common(0).NKessanKakuteiDate, "d"))

            report.Text("KaisaniDate-Era", HtsReportCommon.CreateDateStringYmd(htsB010.M_HtsB010Common(0).NKaisaniDate, "g"))
            report.Text("KaisaniDate-Year", HtsReportCommon.CreateDateStringYmd(htsB010.M_HtsB010Common(0).NKaisaniDate, "y"))
            report.Text("KaisanDate-Month", HtsReportCommon.CreateDateStringYmd(htsB010.M_HtsB010Common(0).NKaisaniDate, "m"))
            report.Text("KaisanDate-Day", HtsReportCommon.CreateDateStringYmd(htsB010.M_HtsB010Common(0).NKaisaniDate, "d"))

            report.Text("ZanyoZaisamBumpaiDate-Era", HtsReportCommon.CreateDateStringYmd(htsB010.M_HtsB010Common(0).NZanyoZaisamBumpaiDate, "g"))
            report.Text("ZanyoZaisamBumpaiDate-Year", HtsReportCommon.CreateDateStringYmd(htsB010.M_HtsB010Common(0).NZanyoZaisamBumpaiDate, "y"))
            report.Text("ZanyoZaisamBumpaiDate-Month", HtsReportCommon.CreateDateStringYmd(htsB010.M_HtsB010Common(0).NZanyoZaisamBumpaiDate, "m"))
            report.Text("ZanyoZaisamBumpaiDate-Day", HtsReportCommon.CreateDateStringYmd(htsB010.M_HtsB010Common(0).NZanyoZaisamBumpaiDate, "d"))


            report.Text("WA-B000-000-SHIHONKIN", HtsReportCommon.NRSetFormat(htsB05x01.M_HtsB05x01(0).NShihonShusshiSashihikiTsumitate, "#############", 15, True))

            '資本金
            If common.M_CmmKomonsakiInfo(0).Shihonkin = 0 Then
                ' With Shihonkin 0, the N-prefixed value and an all-# format are used; otherwise
                ' the plain value with a format ending in a 0 placeholder.
                report.Text("WA-B000-000-SHIHON-ETC", HtsReportCommon.NRSetFormat(htsB05x01.M_HtsB05x01(0).NShihonSashihikiTsumitate, "#############", 15, True))
            Else
                report.Text("WA-B000-000-SHIHON-ETC", HtsReportCommon.NRSetFormat(htsB05x01.M_HtsB05x01(0).ShihonSashihikiTsumitate, "############0", 15, True))
            End If


            '期末資本金額
            report.Text("ShihonShihonJoyokinGassanGaku", HtsReportCommon.NRSetFormat(htsBasic.M_HtsBasicInfo(0).ShihonShihonJoyokinGassanGaku, "#############", 15, False))

            ' KaisanShihonShihonJoyokinGassanGaku is printed only when it differs from
            ' ShihonShihonJoyokinGassanGaku.
            If htsBasic.M_HtsBasicInfo(0).ShihonShihonJoyokinGassanGaku <> htsBasic.M_HtsBasicInfo(0).KaisanShihonShihonJoyokinGassanGaku Then
                report.Text("KaisanShihonShihonJoyokinGassanGaku", HtsReportCommon.NRSetFormat(htsBasic.M_HtsBasicInfo(0).KaisanShihonShihonJoyokinGassanGaku, "#############", 15, False))
            End If

            If htsBasic.M_HtsBasicInfo(0).GaikeiKazeiKbn = True Then
                report.Visible("GaikeiKazeiKbn", True)
            Else
                report.Visible("GaikeiKazeiKbn", False)
            End If


            '各課目
            report.Text("KimatsuShihonGassan", HtsReportCommon.NRSetFormat(htsBasic.M_HtsBasicInfo(0).KimatsuShihonGassan, "#############", 15, True))

            '申告区分(確定中間)
            If ocrDHFlg = True Then 'OCR印字の場合黒塗り対応のため
                ' In OCR mode both circles are hidden first; the ShinkokuKbn cases below then turn
                ' on at most one of them.
                report.Visible("CIRCLE-KAKUTEI", False)
                report.Visible("CIRCLE-TYUUKAN", False)
            End If

            ' Etax mode only sets text: ShinkokuKbn "0", "1" and "2" each map to one label, and
            ' any other value sets none.
            If (ReportCommonInfo.Instance.Etax = True) Then
                Select Case htsBasic.M_HtsBasicInfo(0).ShinkokuKbn
                    Case "0" : tmpKakuteiTyukan = "確" & "　　" & "定"
                    Case "1" : tmpKakuteiTyukan = "修正" & "確定"
                    Case "2" : tmpKakuteiTyukan = "中" & "　　" & "間"
                End Select
            Else
                ' Outside Etax, OCR mode marks "0" and "1" with CIRCLE-KAKUTEI and "2" with
                ' CIRCLE-TYUUKAN, setting text only for "1". Normal mode sets text for each of the
                ' three values.
                Select Case htsBasic.M_HtsBasicInfo(0).ShinkokuKbn
                    Case "0"
                        If ocrDHFlg = True Then 'OCR印字の場合黒塗り対応のため
                            report.Visible("CIRCLE-KAKUTEI", True)
                        Else
                            tmpKakuteiTyukan = "確" & "　　" & "定"
                        End If
                    Case "1"
                        If ocrDHFlg = True Then 'OCR印字の場合黒塗り対応のため
                            report.Visible("CIRCLE-KAKUTEI", True)
                            tmpKakuteiTyukan = "修正"
                        Else
                            tmpKakuteiTyukan = "修正確定"
                        End If
                    Case "2"
                        If ocrDHFlg = True Then 'OCR印字の場合黒塗り対応のため
                            report.Visible("CIRCLE-TYUUKAN", True)
                        Else
                            tmpKakuteiTyukan = "中" & "　　" & "間"
                        End If
                End Select

            End If

            ' OCR forms take the text in ShinkokuKbn and normal forms in WR-SHINKOKU.
            If ocrDHFlg = True Then 'OCR印字の場合黒塗り対応のため
                report.Text("ShinkokuKbn", tmpKakuteiTyukan)
            Else
                report.Text("WR-SHINKOKU", tmpKakuteiTyukan)
            End If

            '申告種類が【中間】選択時は中間計算期間を出力する
            If htsBasic.M_HtsBasicInfo(0).ShinkokuKbn.Equals("2") Then
                ' The era part uses GetEra with the user context, rather than CreateDateStringYmd
                ' with g as elsewhere.
                report.Text("WA-B000-000-C-ZGG", HtsReportCommon.GetEra(htsBasic.M_HtsBasicInfo(0).NChukanCalcDateFrom, MyBase.UserContext))
                report.Text("WA-B000-000-C-ZYY", HtsReportCommon.CreateDateStringYmd(htsBasic.M_HtsBasicInfo(0).NChukanCalcDateFrom, "y"))
                report.Text("WA-B000-000-C-ZMM", HtsReportCommon.CreateDateStringYmd(htsBasic.M_HtsBasicInfo(0).NChukanCalcDateFrom, "m"))
                report.Text("WA-B000-000-C-ZDD", HtsReportCommon.CreateDateStringYmd(htsBasic.M_HtsBasicInfo(0).NChukanCalcDateFrom, "d"))

                report.Text("WA-B000-000-C-IGG", HtsReportCommon.GetEra(htsBasic.M_HtsBasicInfo(0).NChukanCalcDateTo, MyBase.UserContext))
                report.Text("WA-B000-000-C-IYY", HtsReportCommon.CreateDateStringYmd(htsBasic.M_HtsBasicInfo(0).NChukanCalcDateTo, "y"))
                report.Text("WA-B000-000-C-IMM", HtsReportCommon.CreateDateStringYmd(htsBasic.M_HtsBasicInfo(0).NChukanCalcDateTo, "m"))
                report.Text("WA-B000-000-C-IDD", HtsReportCommon.CreateDateStringYmd(htsBasic.M_HtsBasicInfo(0).NChukanCalcDateTo, "d"))
            End If

            '非中小法人　資本金１億以下の場合のみチェック
            If common.M_CmmKomonsakiInfo(0).Shihonkin <= 100000000 Then
                ' The mark can appear only when Shihonkin is at most 100000000 and
                ' HiChushoHojinKbn equals HiChushoHojin; any larger Shihonkin hides it.
                If htsBasic.M_HtsBasicInfo(0).HiChushoHojinKbn.Equals(HiChushoHojin) Then
                    report.Visible("HiChushoHojinKbn", True)
                Else
                    report.Visible("HiChushoHojinKbn", False)
                End If
            Else
                report.Visible("HiChushoHojinKbn", False)
            End If

            If htsBasic.M_HtsBasicInfo(0).ZenkiGaikeiKazeiKbn = True Then
                report.Visible("ZenkiGaikeiKazeiKbn", True)
            Else
                report.Visible("ZenkiGaikeiKazeiKbn", False)
            End If


            ' tmp is the c06 row for this form and is read for the rest of the method.
            Dim tmp As HtsC06Data.M_HtsC06Row = c06.M_HtsC06(outputRow)

            ' For example, "X " and "X" are equal after Trim, so bol stays False and the Honten
            ' address is not printed a second time.
            If Trim(tmp.ShitenAddressJigyosyoRendo) <> Trim(tmp.HontenAddressJigyosyoRendo) Then
                bol = True
            End If

            ' shiten is True only when KanpuchukanNofuGaku is 0 and each of the three Sashihiki
            ' values is above -1. A Sashihiki of -500 makes it False, which lets the KampuKinyu
            ' block print even when KampuKinyuOutputKbn is False.
            If tmp.KanpuchukanNofuGaku = 0 AndAlso -1 < tmp.Sashihiki AndAlso -1 < tmp.SashihikiJigyoZei AndAlso -1 < tmp.SashihikiDofukenminZei Then
                shiten = True
            End If

            ' In OCR mode the amounts are rescaled on the row itself, because VB writes a ByRef
            ' argument back into the row property. Amounts cut by 1000 lose three digits and those
            ' cut by 100 lose two before the fields below are formatted.
            If ocrDHFlg Then
                ' For example, 12345678 with cut 1000 becomes 12345, since Fix truncates the
                ' quotient.
                Me.CutNumeric(tmp.Shotokuwari400UnderKazeiGaku, 1000)
                Me.CutNumeric(tmp.Shotokuwari400UnderZeiGaku, 100)
                Me.CutNumeric(tmp.Shotokuwari800UnderKazeiGaku, 1000)
                Me.CutNumeric(tmp.Shotokuwari800UnderZeiGaku, 100)
                Me.CutNumeric(tmp.Shotokuwari800OverKazeiGaku, 1000)
                Me.CutNumeric(tmp.Shotokuwari800OverZeiGaku, 100)
                Me.CutNumeric(tmp.ShotokuwariKazeiTotalGaku, 1000)
                Me.CutNumeric(tmp.ShotokuwariZeiTotal, 100)
                Me.CutNumeric(tmp.ShotokuwariKeigenKazeiGaku, 1000)
                Me.CutNumeric(tmp.ShotokuwariKeigenZeiGaku, 100)
                Me.CutNumeric(tmp.FukakachiKazeiGaku, 1000)
                Me.CutNumeric(tmp.FukakachiZeiGaku, 100)
                Me.CutNumeric(tmp.ShihonKazeiGaku, 1000)
                Me.CutNumeric(tmp.ShihonZeiGaku, 100)
                Me.CutNumeric(tmp.ShunyuKazeiGaku, 1000)
                Me.CutNumeric(tmp.ShunyuZeiGaku, 100)
                Me.CutNumeric(tmp.JigyoZeiTotal, 100)
                Me.CutNumeric(tmp.SashihikiJigyoZeiGaku, 100)
                Me.CutNumeric(tmp.KakuteiToukiJigyoZeiGaku, 100)
                Me.CutNumeric(tmp.KakuteiToukiHojinZeiwariGaku, 100)
                Me.CutNumeric(tmp.KintowariKakuteiKintowariGaku, 100)
                Me.CutNumeric(tmp.NofuJigyoZeiGaku, 100)
                Me.CutNumeric(tmp.NofuJigyoZeiShotokuwariGaku, 100)
                Me.CutNumeric(tmp.NofuJigyoZeiFukakachiGaku, 100)
                Me.CutNumeric(tmp.NofuJigyoZeiShihonGaku, 100)
                Me.CutNumeric(tmp.NofuJigyoZeiShunyuGaku, 100)
                Me.CutNumeric(tmp.ShotokuwariKazei, 100)
                Me.CutNumeric(tmp.ShotokuwariZeigaku, 100)
                Me.CutNumeric(tmp.ShunyuwariKazei, 100)
                Me.CutNumeric(tmp.ShunyuwariZeigaku, 100)
                Me.CutNumeric(tmp.TotalChihohojin, 100)
                Me.CutNumeric(tmp.SashihikiTokubetsuZeiGaku, 100)
                Me.CutNumeric(tmp.TokiChihohojin, 100)
                Me.CutNumeric(tmp.NofusubekiTokubetsuzeigaku, 100)
                Me.CutNumeric(tmp.KazeiHojinZei, 1000)
                Me.CutNumeric(tmp.BunkatsuKazeiGaku, 1000)
                Me.CutNumeric(tmp.SashihikiHojinZeiwariGaku, 100)
                Me.CutNumeric(tmp.NofuHojinZeiwariGaku, 100)
                Me.CutNumeric(tmp.KintowariNenKintowariGaku, 100)
                Me.CutNumeric(tmp.KintowariNofuKintowariGaku, 100)
                Me.CutNumeric(tmp.NofuDofukenminZei, 100)
                Me.CutNumeric(tmp.TokyoSpecialKazeiGaku, 1000)
                Me.CutNumeric(tmp.TokyoshichosonKazeiGaku, 1000)
            End If

            ' JigyoShumokuKbn False prints the client's JigyoShumoku, and True prints the c06
            ' row's own value.
            If NullReplace.NBool(tmp.JigyoShumokuKbn) = False Then
                report.Text("WA-B000-000-GYOSYU", common.M_CmmKomonsakiInfo(0).JigyoShumoku)
            Else
                report.Text("WA-B000-000-GYOSYU", tmp.JigyoShumoku)
            End If

            ' In normal mode, FormatZeroHosei("#############", 3) gives "##########000" and
            ' OCRHosei(15, 3) gives 15. In OCR mode they give the thirteen-# format and 12,
            ' matching amounts already cut by 1000.
            report.Text("WA-C060-000-KAZEI-34", HtsReportCommon.NRSetFormat(tmp.Shotokuwari400UnderKazeiGaku, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))
            report.Text("WA-C060-000-ZEI-34", HtsReportCommon.NRSetFormat(tmp.Shotokuwari400UnderZeiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            report.Text("WA-C060-000-KAZEI-35", HtsReportCommon.NRSetFormat(tmp.Shotokuwari800UnderKazeiGaku, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))
            report.Text("WA-C060-000-ZEI-35", HtsReportCommon.NRSetFormat(tmp.Shotokuwari800UnderZeiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            report.Text("WA-C060-000-KAZEI-36", HtsReportCommon.NRSetFormat(tmp.Shotokuwari800OverKazeiGaku, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))
            report.Text("WA-C060-000-ZEI-36", HtsReportCommon.NRSetFormat(tmp.Shotokuwari800OverZeiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            report.Text("WA-C060-000-KAZEI-37", HtsReportCommon.NRSetFormat(tmp.ShotokuwariKazeiTotalGaku, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))
            report.Text("WA-C060-000-ZEI-37", HtsReportCommon.NRSetFormat(tmp.ShotokuwariZeiTotal, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            If ((DateValue("2022/04/01") <= UserContext.Komonsaki.FromJigyoNendo) AndAlso (htsBasic.M_HtsBasicInfo(0).GaikeiKazeiKbn = True)) OrElse htsChiho.M_HtsChihoBasicInfo(0).TodofukenBunkatukbn = "3" Then
                report.Text("WA-C060-000-KAZEI-38", HtsReportCommon.NRSetFormat(tmp.ShotokuwariKeigenKazeiGaku, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))
                If 0 < tmp.ShotokuwariKeigenZeiRitsu Then
                    report.Text("WA-C060-000-RITU-38", HtsReportCommon.NRSetFormat(tmp.ShotokuwariKeigenZeiRitsu, "#0.0000", 7, False))
                End If
                report.Text("WA-C060-000-ZEI-38", HtsReportCommon.NRSetFormat(tmp.ShotokuwariKeigenZeiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            End If

            report.Text("WA-C060-000-KAZEI-40", HtsReportCommon.NRSetFormat(tmp.FukakachiKazeiGaku, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))
            report.Text("WA-C060-000-ZEI-40", HtsReportCommon.NRSetFormat(tmp.FukakachiZeiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            report.Text("WA-C060-000-KAZEI-42", HtsReportCommon.NRSetFormat(tmp.ShihonKazeiGaku, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))
            report.Text("WA-C060-000-ZEI-42", HtsReportCommon.NRSetFormat(tmp.ShihonZeiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            report.Text("WA-C060-000-KAZEI-44", HtsReportCommon.NRSetFormat(tmp.ShunyuKazeiGaku, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))
            report.Text("WA-C060-000-ZEI-44", HtsReportCommon.NRSetFormat(tmp.ShunyuZeiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            report.Text("WA-C060-000-ZEI-45", HtsReportCommon.NRSetFormat(tmp.JigyoZeiTotal, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            ' These three items are gated by flags that EditDataSet may have cleared; the
            ' neighbouring items print unconditionally.
            If (jigyoZeiGaku) Then report.Text("WA-C060-000-ZEI-47-U", HtsReportCommon.NRSetFormat(tmp.KakuteiToukiJigyoZeiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            If (hojinWariGaku) Then report.Text("WA-C060-000-13-U", HtsReportCommon.NRSetFormat(tmp.KakuteiToukiHojinZeiwariGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            If (kintoWariGaku) Then report.Text("WA-C060-000-19-U", HtsReportCommon.NRSetFormat(tmp.KintowariKakuteiKintowariGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            report.Text("WA-C060-000-ZEI-49", HtsReportCommon.NRSetFormat(tmp.NofuJigyoZeiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            report.Text("WA-C060-000-ZEI-50", HtsReportCommon.NRSetFormat(tmp.NofuJigyoZeiShotokuwariGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            report.Text("WA-C060-000-ZEI-51", HtsReportCommon.NRSetFormat(tmp.NofuJigyoZeiFukakachiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            report.Text("WA-C060-000-ZEI-52", HtsReportCommon.NRSetFormat(tmp.NofuJigyoZeiShihonGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            report.Text("WA-C060-000-ZEI-53", HtsReportCommon.NRSetFormat(tmp.NofuJigyoZeiShunyuGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            ' KazeiHojinZei spells out the same pair that FormatZeroHosei and OCRHosei would give
            ' for three digits: 12 and all-# in OCR mode, 15 and a trailing 000 otherwise.
            If ocrDHFlg Then
                report.Text("WA-C060-000-06", HtsReportCommon.NRSetFormat(tmp.KazeiHojinZei, "##########", 12, True))
            Else
                report.Text("WA-C060-000-06", HtsReportCommon.NRSetFormat(tmp.KazeiHojinZei, "##########000", 15, True))
            End If
            report.Text("WA-C060-000-07", HtsReportCommon.NRSetFormat(tmp.BunkatsuKazeiGaku, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))
            report.Text("WA-C060-000-12", HtsReportCommon.NRSetFormat(tmp.SashihikiHojinZeiwariGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            report.Text("WA-C060-000-16", HtsReportCommon.NRSetFormat(tmp.NofuHojinZeiwariGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            report.Text("WA-C060-000-18", HtsReportCommon.NRSetFormat(tmp.KintowariNenKintowariGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            report.Text("WA-C060-000-20", HtsReportCommon.NRSetFormat(tmp.KintowariNofuKintowariGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            report.Text("WA-C060-000-21", HtsReportCommon.NRSetFormat(tmp.NofuDofukenminZei, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            report.Text("WA-C060-000-24", HtsReportCommon.NRSetFormat(tmp.TokyoSpecialKazeiGaku, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))

            If tmp.TodofukenCode <> Syuto OrElse htsChiho.M_HtsChihoBasicInfo(0).TokubetukuNinzu <> 0 Then
                If 0 < tmp.TokyoSpecialKazeiRitsu Then
                    report.Text("WA-C060-000-RITU-25", HtsReportCommon.NRSetFormat(tmp.TokyoSpecialKazeiRitsu, "#0.00", 5, False))
                End If
                report.Text("WA-C060-000-25", HtsReportCommon.NRSetFormat(tmp.TokyoSpecialKazeiZei, "#############", 15, True))
            End If


            report.Text("WA-C060-000-26", HtsReportCommon.NRSetFormat(tmp.TokyoshichosonKazeiGaku, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))
            If Not (tmp.TodofukenCode = Syuto And htsChiho.M_HtsChihoBasicInfo(0).TokubetukuIgaiNinzu = 0) Then
                If 0 < tmp.TokyoshichosonlKazeiRitsu Then
                    report.Text("WA-C060-000-RITU-27", HtsReportCommon.NRSetFormat(tmp.TokyoshichosonlKazeiRitsu, "#0.00", 5, False))
                End If
                report.Text("WA-C060-000-27", HtsReportCommon.NRSetFormat(tmp.TokyoshichosonlKazeiZei, "#############", 15, True))
            End If

            If ReportCommonInfo.Instance.Etax Then
                report.Text("DEN-ZEI-TODOFUKEN-CD", tmp.TodofukenCode)
                report.Text("DEN-ZEI-TODOFUKEN-NM", tmp.TodofukenName)
            End If

            ' The SEIRI number depends only on seiriBan; the office number below also requires
            ' normal mode.
            If seiriBan = True Then report.Text("WA-C060-000-Z-SEIRI-BAN", tmp.NSeiriNumber)

            '事務所番号
            If ocrDHFlg = False AndAlso jigyosho = True Then report.Text("WA-C060-000-Z-ZIMUSYO", tmp.NJimushoNumber)

            ' Etax mode prints a second-location address only when bol is set, and always prints
            ' the Honten address in SYOZAICHI2.
            If ReportCommonInfo.Instance.Etax = True Then

                '店所別所在地
                If bol = True Then
                    '地方税納税地区分が前年のまま設定（貼付用）の場合、事務所所在地を出力する
                    If htsChiho.M_HtsChihoBasicInfo(0).AddressOutputKbn = "0" Then
                        '事務所マスター取得
                        Dim hts As DataRow = htsjigyosho.M_HtsJigyoshoInfo.AsEnumerable().Where(Function(r) Strings.Left(NullReplace.NStr(r("ShichosonCode")), 2) = NullReplace.NStr(tmp.TodofukenCode)).FirstOrDefault
                        If hts IsNot Nothing Then
                            report.Text("WA-C000-001-SYOZAICHI1", NullReplace.NStr(hts("Todoufuken")) & NullReplace.NStr(hts("Shichoson")) & NullReplace.NStr(hts("Address")))
                            report.Text("WR-TEL-02", NullReplace.NStr(hts("Tel")))
                        End If
                    Else
                        ' Otherwise the Shiten address is printed, and NTelKbn picks the Rendo
                        ' phone parts (False) or the row's own parts (True), joined with hyphens.
                        report.Text("WA-C000-001-SYOZAICHI1", tmp.NShitenAddress)
                        If NullReplace.NBool(tmp.NTelKbn) = False Then
                            report.Text("WR-TEL-02", tmp.TelShigaiRendo & "-" & tmp.TelShinaiRendo & "-" & tmp.TelBangoRendo)
                        Else
                            report.Text("WR-TEL-02", tmp.TelShigai & "-" & tmp.TelShinai & "-" & tmp.TelBango)
                        End If
                    End If
                End If
                report.Text("WA-C000-001-SYOZAICHI2", tmp.NHontenAddress)

            Else
                ' Outside Etax the address block prints only for AddressOutputKbn "1". WR-HONSYA
                ' is hidden first and shown, with the Honten address, only when bol is True.
                If htsChiho.M_HtsChihoBasicInfo(0).AddressOutputKbn = "1" Then
                    report.Text("WA-C000-001-SYOZAICHI1", tmp.NShitenAddress)

                    report.Visible("WR-HONSYA", False)
                    If bol = True Then
                        report.Visible("WR-HONSYA", True)
                        report.Text("WR-HONSYA", "(本社)")
                        report.Text("WA-C000-001-SYOZAICHI2", tmp.NHontenAddress)
                    End If

                    If NullReplace.NBool(tmp.NTelKbn) = False Then
                        report.Text("WR-TEL-02", tmp.TelShigaiRendo & "-" & tmp.TelShinaiRendo & "-" & tmp.TelBangoRendo)
                    Else
                        report.Text("WR-TEL-02", tmp.TelShigai & "-" & tmp.TelShinai & "-" & tmp.TelBango)
                    End If
                End If

            End If

            'ふりがな
            '【ふりがな区分】[False]...法人に登録されているふりがな情報を編集する 
            '               [True]...納税者に登録されているふりがな情報を編集する 

            HojinFurigana = String.Empty
            ' NHojinFuriganaKbn False uses the client furigana and True the c06 row's; either one
            ' is widened and then converted to hiragana.
            If NullReplace.NBool(tmp.NHojinFuriganaKbn) = False Then
                HojinFurigana = StrConv(StrConv(common.M_CmmKomonsakiInfo(0).KomonsakiNameFurigana, VbStrConv.Wide, 0), VbStrConv.Hiragana, 0)
            Else
                HojinFurigana = StrConv(StrConv(tmp.HojinFurigana, VbStrConv.Wide, 0), VbStrConv.Hiragana, 0)
            End If
            If ReportCommonInfo.Instance.Etax = True Then
                report.Text("WA-B000-000-H-ﾌﾘｶﾞﾅ", HojinFurigana)
            Else
                ' After the Wide conversion, 52 bytes is 26 full-width characters. Longer text
                ' goes to the -S field, while Etax mode always uses the normal field.
                If By.GetByteCount(RTrim(HojinFurigana)) <= 52 Then
                    report.Text("WA-B000-000-H-ﾌﾘｶﾞﾅ", HojinFurigana)
                Else
                    report.Text("WA-B000-000-H-ﾌﾘｶﾞﾅ-S", HojinFurigana)
                End If
            End If

            '名称/漢字
            If NullReplace.NBool(tmp.NHojinNameKbn) = False Then 'False:法人 True: 納税者
                report.Text("WA-B000-000-H-MEI", common.M_CmmKomonsakiInfo(0).KomonsakiName)
            Else
                report.Text("WA-B000-000-H-MEI", tmp.NHojinName)
            End If

            '代表者
            If NullReplace.NBool(tmp.NDaihyoshaFuriganaKbn) = False Then '代表者ふりがな「法人」
                ' The Daihyosha furigana comes from the client or the c06 row by
                ' NDaihyoshaFuriganaKbn and is always printed; only the name below is gated.
                HojinName_ = common.M_CmmKomonsakiInfo(0).DaihyoshaNameFurigana
            Else
                HojinName_ = tmp.DaihyoshaFurigana
            End If
            DaihyoshaName = StrConv(StrConv(HojinName_, VbStrConv.Wide, 0), VbStrConv.Hiragana, 0)

            ' A Daihyosha name is chosen in Etax mode, when DaihyoshaNameOutputKbn is "1", or when
            ' it is "2" and bol is True. For example, "2" with matching addresses leaves HojinName
            ' empty.
            If ReportCommonInfo.Instance.Etax = True _
               OrElse (htsChiho.M_HtsChihoBasicInfo(0).DaihyoshaNameOutputKbn = "2" AndAlso bol <> False) _
               OrElse htsChiho.M_HtsChihoBasicInfo(0).DaihyoshaNameOutputKbn = "1" Then '代表者氏名印字区分

                If NullReplace.NBool(tmp.NDaihyoshaNameKbn) = False Then
                    HojinName = common.M_CmmKomonsakiInfo(0).DaihyoshaName
                Else
                    HojinName = tmp.DaihyoshaName
                End If
                HojinNameOutput = True
            End If

            If ReportCommonInfo.Instance.Etax = True Then 'e-tax対応
                report.Text("WA-B000-000-DC-ﾌﾘｶﾞﾅ", DaihyoshaName)
                report.Text("WA-B000-000-DC-SHIMEI", HojinName)
            Else
                ' Both parts must fit, furigana at most 36 bytes and name at most 18, to use the
                ' normal fields; if either is longer, both go to the -S fields.
                If By.GetByteCount(RTrim(DaihyoshaName)) <= 36 AndAlso By.GetByteCount(RTrim(HojinName)) <= 18 Then
                    report.Text("WA-B000-000-DC-ﾌﾘｶﾞﾅ", DaihyoshaName)
                    If HojinNameOutput = True Then
                        report.Text("WA-B000-000-DC-SHIMEI", HojinName)
                    End If
                Else
                    report.Text("WA-B000-000-DC-ﾌﾘｶﾞﾅ-S", DaihyoshaName)
                    If HojinNameOutput = True Then
                        report.Text("WA-B000-000-DC-SHIMEI-S", HojinName)
                    End If
                End If
            End If
            '経理責任者名
            If NullReplace.NBool(c06.M_HtsC06(outputRow).KeiriSekininshaFuriganaKbn) = False Then
                ' KeiriSekininshaFuriganaKbn is read from the c06 row at outputRow and picks the
                ' cmmKeiriTantosha row 0 value (False) or the c06 value (True).
                KeiriSekininshaFuriganaBind = cmmKeiriTantosha.M_CmmKomonsakiKeiriTantosha(0).KeiriTantoshaNameFurigana
            Else
                KeiriSekininshaFuriganaBind = c06.M_HtsC06(outputRow).KeiriSekininshaFurigana
            End If

            KeiriSekininshaFurigana = StrConv(StrConv(KeiriSekininshaFuriganaBind, VbStrConv.Wide, 0), VbStrConv.Hiragana, 0)
            ' Same rule as the Daihyosha name, using KeiriSekininshaOutputKbn. When it fails,
            ' HojinKeiriOutput is cleared and KeiriSekininshaName stays empty.
            If ReportCommonInfo.Instance.Etax = True _
               OrElse (htsChiho.M_HtsChihoBasicInfo(0).KeiriSekininshaOutputKbn = "2" AndAlso bol <> False) _
               OrElse htsChiho.M_HtsChihoBasicInfo(0).KeiriSekininshaOutputKbn = "1" Then '経理責任者印字区分

                If NullReplace.NBool(tmp.NKeiriSekininshaNameKbn) = False Then
                    KeiriSekininshaName = cmmKeiriTantosha.M_CmmKomonsakiKeiriTantosha(0).KeiriTantoshaName
                Else
                    KeiriSekininshaName = tmp.KeiriSekininshaName
                End If
                HojinKeiriOutput = True
            Else
                HojinKeiriOutput = False
            End If

            If ReportCommonInfo.Instance.Etax = True Then
                report.Text("KeiriSekininshaFurigana", KeiriSekininshaFurigana)
                report.Text("WA-B000-000-C-KEIRI", KeiriSekininshaName)
            Else
                ' Uses the same 36 and 18 byte split as the Daihyosha fields.
                If By.GetByteCount(RTrim(KeiriSekininshaFurigana)) <= 36 AndAlso By.GetByteCount(RTrim(KeiriSekininshaName)) <= 18 Then
                    report.Text("KeiriSekininshaFurigana", KeiriSekininshaFurigana)
                    If HojinKeiriOutput = True Then report.Text("WA-B000-000-C-KEIRI", KeiriSekininshaName)
                Else
                    report.Text("KeiriSekininshaFurigana-S", KeiriSekininshaFurigana)
                    If HojinKeiriOutput = True Then report.Text("WA-B000-000-C-KEIRI-S", KeiriSekininshaName)
                End If

            End If

            report.Text("WA-C000-000-KAZEI-33", HtsReportCommon.NRSetFormat(tmp.NShotokuwariSogakuKazeiGaku, "############0", 15, True))
            ' Rates print only when positive, so a zero rate leaves its field blank.
            If 0 < tmp.Shotokuwari400UnderZeiRitsu Then report.Text("WA-C060-000-RITU-34", HtsReportCommon.NRSetFormat(tmp.NShotokuwari400UnderZeiRitsu, "#0.0000", 7, False))
            If 0 < tmp.Shotokuwari800UnderZeiRitsu Then report.Text("WA-C060-000-RITU-35", HtsReportCommon.NRSetFormat(tmp.NShotokuwari800UnderZeiRitsu, "#0.0000", 7, False))
            If 0 < tmp.Shotokuwari800OverZeiRitsu Then report.Text("WA-C060-000-RITU-36", HtsReportCommon.NRSetFormat(tmp.NShotokuwari800OverZeiRitsu, "#0.0000", 7, False))
            report.Text("WA-C060-000-KAZEI-39", HtsReportCommon.NRSetFormat(tmp.NFukakachiSogaku, "#############", 15, True))
            If 0 < tmp.FukakachiZeiRitsu Then report.Text("WA-C060-000-RITU-40", HtsReportCommon.NRSetFormat(tmp.NFukakachiZeiRitsu, "#0.0000", 7, False))
            report.Text("WA-C060-000-KAZEI-41", HtsReportCommon.NRSetFormat(tmp.NShihonSogaku, "#############", 15, True))
            If 0 < tmp.ShihonZeiRitsu Then report.Text("WA-C060-000-RITU-42", HtsReportCommon.NRSetFormat(tmp.NShihonZeiRitsu, "#0.0000", 7, True))

            If 0 < tmp.ShunyuZeiRitsu Then report.Text("WA-C060-000-RITU-44", HtsReportCommon.NRSetFormat(tmp.NShunyuZeiRitsu, "#0.0000", 7, False))

            report.Text("JigyoTokuteiKifuKojoGaku", HtsReportCommon.NRSetFormat(tmp.NJigyoTokuteiKifuKojoGaku, "#############", 15, True))
            report.Text("WA-C060-000-ZEI-46", HtsReportCommon.NRSetFormat(tmp.NKasoKeiriJigyoZeiKojoGaku, "#############", 15, True))
            report.Text("SashihikiJigyoZeiGaku", HtsReportCommon.NRSetFormat(tmp.SashihikiJigyoZeiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            report.Text("WA-C060-000-ZEI-48", HtsReportCommon.NRSetFormat(tmp.NSozeiJigyoZeiKojoGaku, "#############", 15, True))
            report.Text("WA-C060-000-ZEI-54", HtsReportCommon.NRSetFormat(tmp.NNofuJigyoZeiMikomiGaku, "#############", 15, True))
            report.Text("WA-C060-000-ZEI-55", HtsReportCommon.NRSetFormat(tmp.NSashihikiJigyoZei, "#############", 15, True))

            report.Text("WA-C060-000-73", HtsReportCommon.NRSetFormat(tmp.NChoshuYuyoZeiGaku, "#############", 15, True))
            '予定申告書
            If mailAddressFlg = False Then          '横軸時

                ' Horizontal forms show one of two circles, while vertical forms write "レ" into
                ' one of two text fields.
                If tmp.YokukiChukanShinkokuYouhi = True Then
                    report.Visible("CIRCLE-YOUHI-01", True)
                    report.Visible("CIRCLE-YOUHI-02", False)
                Else
                    report.Visible("CIRCLE-YOUHI-01", False)
                    report.Visible("CIRCLE-YOUHI-02", True)
                End If
            Else                                    '縦軸時
                If tmp.YokukiChukanShinkokuYouhi = True Then
                    report.Text("YOUHI-01", "レ")
                Else
                    report.Text("YOUHI-02", "レ")
                End If

            End If
            'ＯＣＲ印字不要項目対応
            report.Text("WA-C060-000-KAZEI-56", HtsReportCommon.NRSetFormat(tmp.ShotokuwariKazei, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            ' These two rates print when NullReplace.NDec of the rate is nonzero, with one decimal
            ' place and width 5.
            If NullReplace.NDec(tmp.ShotokuwariZeiritsu) <> 0 Then
                report.Text("WA-C060-000-RITU-56", HtsReportCommon.NRSetFormat(tmp.ShotokuwariZeiritsu, "##0.0", 5, True))
            End If
            report.Text("WA-C060-000-ZEI-56", HtsReportCommon.NRSetFormat(tmp.ShotokuwariZeigaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            report.Text("WA-C060-000-KAZEI-57", HtsReportCommon.NRSetFormat(tmp.ShunyuwariKazei, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            If NullReplace.NDec(tmp.ShunyuwariZeiritsu) <> 0 Then
                report.Text("WA-C060-000-RITU-57", HtsReportCommon.NRSetFormat(tmp.ShunyuwariZeiritsu, "##0.0", 5, True))
            End If
            report.Text("WA-C060-000-ZEI-57", HtsReportCommon.NRSetFormat(tmp.ShunyuwariZeigaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            report.Text("WA-C060-000-ZEI-58", HtsReportCommon.NRSetFormat(tmp.TotalChihohojin, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            report.Text("WA-C060-000-ZEI-59", HtsReportCommon.NRSetFormat(tmp.NKasokeiriKojogaku, "#############", 15, True))
            report.Text("SashihikiTokubetsuZeiGaku", HtsReportCommon.NRSetFormat(tmp.SashihikiTokubetsuZeiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            If (TokubetsuZeiGaku) Then report.Text("WA-C060-000-ZEI-60-U", HtsReportCommon.NRSetFormat(tmp.TokiChihohojin, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            report.Text("WA-C060-000-ZEI-61", HtsReportCommon.NRSetFormat(tmp.NSozeiJoyakuKojogaku, "#############", 15, True))
            report.Text("WA-C060-000-ZEI-62", HtsReportCommon.NRSetFormat(tmp.NofusubekiTokubetsuzeigaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            report.Text("WA-C060-000-ZEI-63", HtsReportCommon.NRSetFormat(tmp.NMikomiNofuGaku, "#############", 15, True))
            report.Text("WA-C060-000-ZEI-64", HtsReportCommon.NRSetFormat(tmp.NSashihiki, "#############", 15, True))
            If 0 < tmp.HojinZeiwariRitsu Then report.Text("WA-C060-000-RITU-08", HtsReportCommon.NRSetFormat(tmp.NHojinZeiwariRitsu, "#0.00", 5, False))
            report.Text("WA-C060-000-08", HtsReportCommon.NRSetFormat(tmp.NHojinZeiwariGaku, "############0", 15, True))
            report.Text("TokuteiKifuKojoGaku", HtsReportCommon.NRSetFormat(tmp.NTokuteiKifuKojoGaku, "#############", 15, True))
            report.Text("ForeignShotokuKojoGaku", HtsReportCommon.NRSetFormat(tmp.NForeignShotokuKojoGaku, "#############", 15, True))
            report.Text("WA-C060-000-09", HtsReportCommon.NRSetFormat(tmp.NForeignHojinKojoGaku, "#############", 15, True))
            report.Text("WA-C060-000-10", HtsReportCommon.NRSetFormat(tmp.NKasoKeiriHojinZeiwariKojoGaku, "#############", 15, True))
            report.Text("WA-C060-000-14", HtsReportCommon.NRSetFormat(tmp.NSozeiHojinZeiwariKojoGaku, "#############", 15, True))
            report.Text("WA-C060-000-TUKI-17", HtsReportCommon.NRSetFormat(tmp.NKintowariJimushoTsuki, "##", 2, False))
            report.Text("WA-C060-000-KEISAN-18", HtsReportCommon.NRSetFormat(tmp.NKintowariNenGaku, "##,###,###,###", 16, True))
            report.Text("WA-C060-000-22", HtsReportCommon.NRSetFormat(tmp.NMikomiNofuZei, "#############", 15, True))
            report.Text("WA-C060-000-23", HtsReportCommon.NRSetFormat(tmp.NSashihikiDofukenminZei, "#############", 15, True))
            report.Text("WA-C060-000-74", HtsReportCommon.NRSetFormat(tmp.NKanpuchukanNofuGaku, "#############", 15, True))

            '還付金融機関情報の出力判定

            Dim sakujyoFlg As Boolean

            sakujyoFlg = (ocrDHFlg AndAlso ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.納税者控用 AndAlso tmp.TodofukenCode.Equals(Syuto))

            ' Without sakujyoFlg, the block prints when KampuKinyuOutputKbn is True or shiten is
            ' False; with it, only kampuKinyuKikan decides. When skipped, both KOUZA circles are
            ' hidden.
            If (sakujyoFlg = False AndAlso (htsChiho.M_HtsChihoBasicInfo(0).KampuKinyuOutputKbn = True OrElse shiten = False)) _
               OrElse (sakujyoFlg = True AndAlso kampuKinyuKikan = True) Then

                ' Etax mode always writes the -F and -S variants, taking each value from htsChiho
                ' or the c06 row according to its Kbn flag.
                If ReportCommonInfo.Instance.Etax Then
                    If NullReplace.NBool(tmp.NKampuKinyuBankNameKbn) = False Then
                        report.Text("WA-C000-000-G-NAME-F", htsChiho.M_HtsChihoBasicInfo(0).NKampuKinyuBankName)
                    Else
                        report.Text("WA-C000-000-G-NAME-F", tmp.NKampuKinyuBankName)
                    End If
                    If NullReplace.NBool(tmp.NKampuKinyuShitenNameKbn) = False Then
                        report.Text("WA-C000-000-G-SHITEN-F", htsChiho.M_HtsChihoBasicInfo(0).NKampuKinyuShitenName)
                    Else
                        report.Text("WA-C000-000-G-SHITEN-F", tmp.NKampuKinyuShitenName)
                    End If
                    If Not tmp.KampuKinyuKozaNumberKbn Then
                        report.Text("WA-C000-000-G-KOZA-S", htsChiho.M_HtsChihoBasicInfo(0).NKampuKinyuKozaNumber)
                    Else
                        report.Text("WA-C000-000-G-KOZA-S", tmp.NKampuKinyuKozaNumber)
                    End If
                Else

                    ' Outside Etax, the bank name goes to the normal field in OCR mode or when the
                    ' chosen name is at most 14 bytes (seven full-width characters); otherwise it
                    ' goes to the -F field.
                    If ocrDHFlg OrElse By.GetByteCount(NullReplace.NStr(If(NullReplace.NBool(tmp.NKampuKinyuBankNameKbn) = False, htsChiho.M_HtsChihoBasicInfo(0).NKampuKinyuBankName, tmp.NKampuKinyuBankName))) <= 14 Then '６２　OCRの場合は14でチェックする

                        If NullReplace.NBool(tmp.NKampuKinyuBankNameKbn) = False Then
                            report.Text("WA-C000-000-G-NAME", htsChiho.M_HtsChihoBasicInfo(0).NKampuKinyuBankName)
                        Else
                            report.Text("WA-C000-000-G-NAME", tmp.NKampuKinyuBankName)
                        End If
                    Else
                        '長い場合は縮小項目（-F)へ
                        If NullReplace.NBool(tmp.NKampuKinyuBankNameKbn) = False Then
                            report.Text("WA-C000-000-G-NAME-F", htsChiho.M_HtsChihoBasicInfo(0).NKampuKinyuBankName)
                        Else
                            report.Text("WA-C000-000-G-NAME-F", tmp.NKampuKinyuBankName)
                        End If
                    End If

                    ' The Shiten name follows the same 14-byte rule, with the same source choice
                    ' by NKampuKinyuShitenNameKbn.
                    If ocrDHFlg OrElse By.GetByteCount(NullReplace.NStr(If(NullReplace.NBool(tmp.NKampuKinyuShitenNameKbn) = False, htsChiho.M_HtsChihoBasicInfo(0).NKampuKinyuShitenName, tmp.NKampuKinyuShitenName))) <= 14 Then
                        If NullReplace.NBool(tmp.NKampuKinyuShitenNameKbn) = False Then
                            report.Text("WA-C000-000-G-SHITEN", htsChiho.M_HtsChihoBasicInfo(0).NKampuKinyuShitenName)
                        Else
                            report.Text("WA-C000-000-G-SHITEN", tmp.NKampuKinyuShitenName)
                        End If
                    Else
                        If NullReplace.NBool(tmp.NKampuKinyuShitenNameKbn) = False Then
                            report.Text("WA-C000-000-G-SHITEN-F", htsChiho.M_HtsChihoBasicInfo(0).NKampuKinyuShitenName)
                        Else
                            report.Text("WA-C000-000-G-SHITEN-F", tmp.NKampuKinyuShitenName)
                        End If
                    End If

                    ' The account number uses the normal field when it is at most 10 bytes after
                    ' trailing spaces are trimmed, and the -S field otherwise.
                    If Not tmp.KampuKinyuKozaNumberKbn Then
                        If By.GetByteCount(RTrim(NullReplace.NStr(htsChiho.M_HtsChihoBasicInfo(0).NKampuKinyuKozaNumber))) <= 10 Then
                            report.Text("WA-C000-000-G-KOZA", htsChiho.M_HtsChihoBasicInfo(0).NKampuKinyuKozaNumber)
                        Else
                            report.Text("WA-C000-000-G-KOZA-S", htsChiho.M_HtsChihoBasicInfo(0).NKampuKinyuKozaNumber)
                        End If
                    Else
                        If By.GetByteCount(RTrim(NullReplace.NStr(tmp.NKampuKinyuKozaNumber))) <= 10 Then
                            report.Text("WA-C000-000-G-KOZA", tmp.NKampuKinyuKozaNumber)
                        Else
                            report.Text("WA-C000-000-G-KOZA-S", tmp.NKampuKinyuKozaNumber)
                        End If
                    End If

                End If

                ' KampuKinyuYokinNameKbn picks htsChiho (False) or the row (True). "普通" shows
                ' CIRCLE-KOUZA-01, "当座" shows -02, and any other text hides both.
                If tmp.KampuKinyuYokinNameKbn = False Then
                    If Trim(htsChiho.M_HtsChihoBasicInfo(0).KampuKinyuYokinName) = "普通" Then
                        '普通丸チェック
                        report.Visible("CIRCLE-KOUZA-01", True)
                        report.Visible("CIRCLE-KOUZA-02", False)
                    ElseIf Trim(htsChiho.M_HtsChihoBasicInfo(0).KampuKinyuYokinName) = "当座" Then
                        '当座丸チェック
                        report.Visible("CIRCLE-KOUZA-02", True)
                        report.Visible("CIRCLE-KOUZA-01", False)
                    Else
                        report.Visible("CIRCLE-KOUZA-02", False)
                        report.Visible("CIRCLE-KOUZA-01", False)
                    End If
                Else
                    If Trim(tmp.KampuKinyuYokinName) = "普通" Then
                        '普通丸チェック
                        report.Visible("CIRCLE-KOUZA-01", True)
                        report.Visible("CIRCLE-KOUZA-02", False)
                    ElseIf Trim(tmp.KampuKinyuYokinName) = "当座" Then
                        '当座丸チェック
                        report.Visible("CIRCLE-KOUZA-02", True)
                        report.Visible("CIRCLE-KOUZA-01", False)
                    Else
                        report.Visible("CIRCLE-KOUZA-02", False)
                        report.Visible("CIRCLE-KOUZA-01", False)
                    End If

                End If
                ' The YOKIN text is also written, from the source chosen by
                ' NKampuKinyuYokinNameKbn.
                If NullReplace.NBool(tmp.NKampuKinyuYokinNameKbn) = False Then
                    report.Text("WA-C000-000-G-YOKIN", htsChiho.M_HtsChihoBasicInfo(0).NKampuKinyuYokinName)
                Else
                    report.Text("WA-C000-000-G-YOKIN", tmp.NKampuKinyuYokinName)
                End If
            Else
                report.Visible("CIRCLE-KOUZA-02", False)
                report.Visible("CIRCLE-KOUZA-01", False)
            End If


            ' HtsJimushoNameKbn False takes the name from FwkKomonsakiUtil for the current
            ' context, and True takes it from the row.
            Dim jimushoName As String = ""
            If tmp.HtsJimushoNameKbn = False Then
                jimushoName = FwkKomonsakiUtil.GetKomonsakiJimushoName(UserContext)
            Else
                jimushoName = tmp.HtsJimushoName
            End If
            If printJimushoName Then
                If Not ocrDHFlg Then
                    ' Normal forms get VerticalReplace applied; OCR forms keep the text unchanged.
                    jimushoName = VerticalReplace(jimushoName)
                End If
                report.Text("JimushoName", jimushoName)
            End If


            '顧問税理士
            Dim kanyoZei As String = ""
            ' The KanyoZeirishi name follows the same pattern through KanyoZeirishiNameKbn.
            If tmp.KanyoZeirishiNameKbn = False Then
                kanyoZei = FwkKomonsakiUtil.GetKomonsakiZeirishiName(UserContext)
            Else
                kanyoZei = tmp.KanyoZeirishiName
            End If
            If kanyoZeirishi Then
                If ReportCommonInfo.Instance.Etax = True Then 'e-tax対応
                    ' Etax mode ignores the chosen name and prints GetKomonsakiDssZeirishiName
                    ' instead.
                    report.Text("DEN-ZEIRISHIMEI", FwkKomonsakiUtil.GetKomonsakiDssZeirishiName(UserContext))
                Else
                    If ocrDHFlg = False Then
                        kanyoZei = VerticalReplace(kanyoZei)
                        ' An empty office name moves the KanyoZeirishi name to WA-ZEIRISHIMEI-01;
                        ' otherwise it goes to KanyoZeirishiName.
                        If jimushoName = "" Then
                            report.Text("WA-ZEIRISHIMEI-01", kanyoZei)
                        Else
                            report.Text("KanyoZeirishiName", kanyoZei)
                        End If

                    Else
                        ' In OCR mode the byte count picks the -S field above 26 bytes, that is,
                        ' more than 13 full-width characters.
                        Dim encord As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
                        Dim sjLen As Integer = encord.GetByteCount(kanyoZei)
                        If jimushoName = "" Then
                            If sjLen <= 26 Then
                                report.Text("WA-ZEIRISHIMEI-01", kanyoZei)
                            Else
                                report.Text("WA-ZEIRISHIMEI-01-S", kanyoZei)
                            End If
                        Else
                            If sjLen <= 26 Then
                                report.Text("KanyoZeirishiName", kanyoZei)
                            Else
                                report.Text("KanyoZeirishiName-S", kanyoZei)
                            End If
                        End If
                    End If
                End If
            End If
            '顧問税理士--ここまで

            tmp = Nothing

            ' Applies the same Shihonkin-0 switch as WA-B000-000-SHIHON-ETC, this time to
            ' KimatsuShihonto.
            If common.M_CmmKomonsakiInfo(0).Shihonkin = 0 Then
                report.Text("KimatsuShihonto", HtsReportCommon.NRSetFormat(htsChiho.M_HtsChihoBasicInfo(0).NKimatsuShihonto, "#############", 15, True))
            Else
                report.Text("KimatsuShihonto", HtsReportCommon.NRSetFormat(htsChiho.M_HtsChihoBasicInfo(0).KimatsuShihonto, "############0", 15, True))
            End If

            ' ShinkokuKbn "1" prints the ShinkokuKiso date and marks. Other values print only the
            ' default era in normal mode and hide the marks on horizontal forms.
            If htsBasic.M_HtsBasicInfo(0).ShinkokuKbn = "1" Then
                'ＯＣＲ印字対応
                If ocrDHFlg = False Then
                    ' A stored era number is converted to its era text; a null era falls back to
                    ' the default era.
                    If htsChiho.M_HtsChihoBasicInfo(0).IsShinkokuKisoEraNull = False Then
                        report.Text("ShinkokuKisoDate-Era", HtsReportCommon.ConvertEraNumbertToEra(NullReplace.NInt(htsChiho.M_HtsChihoBasicInfo(0).NShinkokuKisoEra)))
                    Else
                        report.Text("ShinkokuKisoDate-Era", HtsReportCommon.GetDefaultEra(MyBase.UserContext))
                    End If
                End If

                report.Text("ShinkokuKisoDate-Year", HtsReportCommon.NRSetFormat(htsChiho.M_HtsChihoBasicInfo(0).NShinkokuKisoYear, "##", 2, True))
                report.Text("ShinkokuKisoDate-Month", HtsReportCommon.NRSetFormat(htsChiho.M_HtsChihoBasicInfo(0).NShinkokuKisoMonth, "##", 2, True))
                report.Text("ShinkokuKisoDate-Day", HtsReportCommon.NRSetFormat(htsChiho.M_HtsChihoBasicInfo(0).NShinkokuKisoDay, "##", 2, True))
                If mailAddressFlg = False Then
                    ' Exactly one of the four marks is shown for "1" to "4"; "0" and any other
                    ' value hide all four.
                    Select Case htsChiho.M_HtsChihoBasicInfo(0).ShinkokuKisoKbn
                        Case "0"
                            report.Visible("ShinkokuKisoKbn-01", False)
                            report.Visible("ShinkokuKisoKbn-02", False)
                            report.Visible("ShinkokuKisoKbn-03", False)
                            report.Visible("ShinkokuKisoKbn-04", False)
                        Case "1"
                            report.Visible("ShinkokuKisoKbn-01", True)
                            report.Visible("ShinkokuKisoKbn-02", False)
                            report.Visible("ShinkokuKisoKbn-03", False)
                            report.Visible("ShinkokuKisoKbn-04", False)
                        Case "2"
                            report.Visible("ShinkokuKisoKbn-01", False)
                            report.Visible("ShinkokuKisoKbn-02", True)
                            report.Visible("ShinkokuKisoKbn-03", False)
                            report.Visible("ShinkokuKisoKbn-04", False)
                        Case "3"
                            report.Visible("ShinkokuKisoKbn-01", False)
                            report.Visible("ShinkokuKisoKbn-02", False)
                            report.Visible("ShinkokuKisoKbn-03", True)
                            report.Visible("ShinkokuKisoKbn-04", False)
                        Case "4"
                            report.Visible("ShinkokuKisoKbn-01", False)
                            report.Visible("ShinkokuKisoKbn-02", False)
                            report.Visible("ShinkokuKisoKbn-03", False)
                            report.Visible("ShinkokuKisoKbn-04", True)
                        Case Else
                            report.Visible("ShinkokuKisoKbn-01", False)
                            report.Visible("ShinkokuKisoKbn-02", False)
                            report.Visible("ShinkokuKisoKbn-03", False)
                            report.Visible("ShinkokuKisoKbn-04", False)
                    End Select
                Else
                    ' Vertical forms write "レ" for "1" to "4" and nothing for other values.
                    Select Case htsChiho.M_HtsChihoBasicInfo(0).ShinkokuKisoKbn
                        Case "1"
                            report.Text("ShinkokuKisoKbn-01", "レ")
                        Case "2"
                            report.Text("ShinkokuKisoKbn-02", "レ")
                        Case "3"
                            report.Text("ShinkokuKisoKbn-03", "レ")
                        Case "4"
                            report.Text("ShinkokuKisoKbn-04", "レ")
                    End Select
                End If
            Else
                '申告区分が修正でない場合OCR対応でない場合は出力　黒塗り対策のため
                If ocrDHFlg = False Then
                    report.Text("ShinkokuKisoDate-Era", HtsReportCommon.GetDefaultEra(MyBase.UserContext))
                End If

                If mailAddressFlg = False Then
                    report.Visible("ShinkokuKisoKbn-01", False)
                    report.Visible("ShinkokuKisoKbn-02", False)
                    report.Visible("ShinkokuKisoKbn-03", False)
                    report.Visible("ShinkokuKisoKbn-04", False)
                End If

            End If
            ' These seven items print only when DisplayCheck returns True, that is, when no c06x05
            ' row exists or all its checked amounts are 0.
            If DisplayCheck() Then
                report.Text("WA-C000-000-65", HtsReportCommon.NRSetFormat(htsChiho.M_HtsChihoBasicInfo(0).ShotokuGaku, "############0", 15, True))
                report.Text("WA-C000-000-66", HtsReportCommon.NRSetFormat(htsChiho.M_HtsChihoBasicInfo(0).NShotokuKasanShotokuZei, "#############", 15, True))
                report.Text("WA-C000-000-67", HtsReportCommon.NRSetFormat(htsChiho.M_HtsChihoBasicInfo(0).NShotokuToshiKuriireGaku, "#############", 15, True))
                report.Text("WA-C000-000-68", HtsReportCommon.NRSetFormat(htsChiho.M_HtsChihoBasicInfo(0).NShotokuToshiModoshiGaku, "#############", 15, True))
                report.Text("WA-C000-000-69", HtsReportCommon.NRSetFormat(htsChiho.M_HtsChihoBasicInfo(0).NShotokuGaikokuHojinZei, "#############", 15, True))
                report.Text("ShotokuSashihikiTotal", HtsReportCommon.NRSetFormat(htsChiho.M_HtsChihoBasicInfo(0).NShotokuSashihikiTotal, "#############", 15, True))
                report.Text("ShotokuToukiKojoGaku", HtsReportCommon.NRSetFormat(htsChiho.M_HtsChihoBasicInfo(0).ShotokuToukiKojoGaku, "############0", 15, True))
            End If

            report.Text("WA-C000-000-72", HtsReportCommon.NRSetFormat(htsChiho.M_HtsChihoBasicInfo(0).HojinShotokuGaku, "############0", 15, True))
            ' Each pair hides one of its two circles: a True flag hides -02 and False hides -01,
            ' so the other circle stays as drawn on the form.
            If htsChiho.M_HtsChihoBasicInfo(0).ShinkokuEnchoJigyoKbn Then report.Visible("CIRCLE-ENTYOU-Z-02", False) Else report.Visible("CIRCLE-ENTYOU-Z-01", False)
            If htsChiho.M_HtsChihoBasicInfo(0).ShinkokuEnchoHojinKbn Then report.Visible("CIRCLE-ENTYOU-H-02", False) Else report.Visible("CIRCLE-ENTYOU-H-01", False)

            '確定所得金額
            Select Case htsBasic.M_HtsBasicInfo(0).HojinKbn
                ' HojinKbn "0" to "3" use TokiKakuteiGaku with a format ending in 0; other values
                ' use the N-prefixed amount with an all-# format.
                Case "0", "1", "2", "3"
                    report.Text("WA-C000-000-HJ-KAKUTEI", HtsReportCommon.NRSetFormat(htsChiho.M_HtsChihoBasicInfo(0).TokiKakuteiGaku, "##########0", 16, True))
                Case Else
                    report.Text("WA-C000-000-HJ-KAKUTEI", HtsReportCommon.NRSetFormat(htsChiho.M_HtsChihoBasicInfo(0).NTokiKakuteiGaku, "###########", 16, True))
            End Select

            If htsChiho.M_HtsChihoBasicInfo(0).KokugaiKanrenshaKbn Then report.Visible("CIRCLE-KOKUGAI-02", False) Else report.Visible("CIRCLE-KOKUGAI-01", False)
            report.Text("WA-C060-000-01-O", HtsReportCommon.NRSetFormat(htsChiho.M_HtsChihoBasicInfo(0).NKazeiStandardShitohitokuZeigaku, "#############", 15, True))
            report.Text("WA-C060-000-01", HtsReportCommon.NRSetFormat(htsChiho.M_HtsChihoBasicInfo(0).NKazeiStandardZeigaku, "############0", 15, True))
            report.Text("KazeiStandardSpecialKojoGaku", HtsReportCommon.NRSetFormat(htsChiho.M_HtsChihoBasicInfo(0).NKazeiStandardSpecialKojoGaku, "#############", 15, True))
            report.Text("WA-C060-000-04", HtsReportCommon.NRSetFormat(htsChiho.M_HtsChihoBasicInfo(0).NKazeiStandardKampuKojoGaku, "#############", 15, True))
            report.Text("WA-C060-000-05", HtsReportCommon.NRSetFormat(htsChiho.M_HtsChihoBasicInfo(0).NKazeiStandardTaishokuNenkinHojinZei, "#############", 15, True))
            report.Text("WA-C000-000-43", HtsReportCommon.NRSetFormat(htsChiho.M_HtsChihoBasicInfo(0).ShunyuGaku, "#############", 15, True))
            If ReportCommonInfo.Instance.Etax Then
                ' Builds an eight-character year-month-day string; a month of 4 and a day of 1
                ' become "04" and "01" after the four-digit year.
                report.Text("DEN-SEIREKI-ZGYMD", HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Year(), "####", 4, False) _
                            & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Month(), "00", 2, False) _
                            & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Day(), "00", 2, False) _
                            )
                report.Text("DEN-SEIREKI-IGYMD", HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Year(), "####", 4, False) _
                            & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Month(), "00", 2, False) _
                            & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Day(), "00", 2, False) _
                            )
                ' The Kiso date is written only for ShinkokuKbn "1", and only when none of its
                ' four N-prefixed parts is DBNull.
                If htsBasic.M_HtsBasicInfo(0).ShinkokuKbn.Equals("1") AndAlso Not IsDBNull(htsChiho.M_HtsChihoBasicInfo(0).NShinkokuKisoEra) AndAlso Not IsDBNull(htsChiho.M_HtsChihoBasicInfo(0).NShinkokuKisoYear) AndAlso Not IsDBNull(htsChiho.M_HtsChihoBasicInfo(0).NShinkokuKisoMonth) AndAlso Not IsDBNull(htsChiho.M_HtsChihoBasicInfo(0).NShinkokuKisoDay) Then
                    ' ConvertToChristianEra turns the era number, year, month and day into a
                    ' DateTime, which is then formatted like the fiscal-year dates.
                    Dim teishutsuDate As DateTime = HtsReportCommon.ConvertToChristianEra(NullReplace.NInt(htsChiho.M_HtsChihoBasicInfo(0).NShinkokuKisoEra), htsChiho.M_HtsChihoBasicInfo(0).ShinkokuKisoYear, htsChiho.M_HtsChihoBasicInfo(0).ShinkokuKisoMonth, htsChiho.M_HtsChihoBasicInfo(0).ShinkokuKisoDay)
                    report.Text("DEN-SEIREKI-KISO-GYMD", HtsReportCommon.NRSetFormat(teishutsuDate.Year, "####", 4, False) _
                            & HtsReportCommon.NRSetFormat(teishutsuDate.Month, "00", 2, False) _
                            & HtsReportCommon.NRSetFormat(teishutsuDate.Day, "00", 2, False) _
                            )
                End If
            End If

        End Sub

        ''' <summary>
        ''' Writes the header items of one form: a usage label chosen from info.ReportSyurui, the
        ''' flag-gated HojinNumber and ShinokuKbn, the Teishutsu date from customInfo, the Kenzei
        ''' name and the Eltax codes. In Etax mode, blank Eltax codes are filled from the lookup.
        ''' </summary>
        Private Sub EditDataSetC06Shinkoku(ByVal outputRow As Integer, ByVal report As EngineBase, ByVal info As OutputInfoItem, ByVal customInfo As HtsReportDataHolderData)

            Dim kazeiTitle As Boolean = False
            Dim tmpCharSin As Boolean = False

            Select Case info.ReportSyurui() '単票種類で分岐
                Case ReportSyurui.申告書 : report.Text("WR-YOUTO", "提出用")   '申告書
                Case ReportSyurui.事業税軸情報 : report.Text("WR-YOUTO", "事務所控用")
                Case ReportSyurui.消費税軸情報 : report.Text("WR-YOUTO", "控用")
                Case Else : report.Text("WR-YOUTO", "提出用写")   '申請書
            End Select

            Dim tmp As HtsC06Data.M_HtsC06Row = c06.M_HtsC06(outputRow)

            'マスター.法人番号
            If hojinBan Then report.Text("WA-C060-000-Z-HOZIN-BAN", tmp.NHojinNumber)

            'マスター.申告区分
            If shinkokuKbn Then report.Text("WA-C060-000-Z-SHINKOKU", tmp.NShinokuKbn)

            tmp = Nothing


            '提出年月日　補則事項（状態を保持していないの現在日時にて補完）
            If customInfo IsNot Nothing Then

                ' The era falls back to GetDefaultTeishutsuEra when customInfo has none; year,
                ' month and day are written only when positive.
                Dim tmpTeishutsuEra As String = If(String.IsNullOrEmpty(customInfo.TeishutsuEra) = False, customInfo.TeishutsuEra, HtsReportCommon.GetDefaultTeishutsuEra())
                report.Text("WA-B000-000-TGG", tmpTeishutsuEra)

                If 0 < customInfo.TeishutsuYear Then
                    If customInfo.TeishutsuYear = 1 Then '年は元を使う
                        report.Text("WA-B000-000-TYY", "元")
                    Else
                        report.Text("WA-B000-000-TYY", customInfo.TeishutsuYear)
                    End If
                End If

                If 0 < customInfo.TeishutsuMonth Then report.Text("WA-B000-000-TMM", customInfo.TeishutsuMonth)
                If 0 < customInfo.TeishutsuDay Then report.Text("WA-B000-000-TDD", customInfo.TeishutsuDay)

            End If

            tmp = c06.M_HtsC06(outputRow)
            report.Text("WA-C060-000-ZEI-MEI", tmp.NTeishutsuKenzeiName)

            If ReportCommonInfo.Instance.Etax Then
                Dim Eltaxselect As DataSet = HtsReportCommon.GetOneEltaxTeishutsusaki(seimokuData, kanriData, ZeimokuKbn, tmp.TodofukenCode)

                '１件のみ　例４に該当しない場合
                If tmp.EltaxChihoKokyoCode = "" AndAlso Eltaxselect.Tables(0).Rows.Count = 1 Then
                    ' A code is filled only when the row's code is empty and exactly one candidate
                    ' row came back; zero or several candidates leave it as it is.
                    tmp.NEltaxChihoKokyoCode = Eltaxselect.Tables(0).Rows(0).Item("Code")
                End If
                If tmp.EltaxZeimuJimushoCode = "" AndAlso Eltaxselect.Tables(0).Rows.Count = 1 Then
                    tmp.NEltaxZeimuJimushoCode = Eltaxselect.Tables(0).Rows(0).Item("NarrowCode")
                End If
            End If

            ' Both codes are written in every mode, not only Etax.
            report.Text("EltaxChihoKokyoCode", tmp.EltaxChihoKokyoCode)
            report.Text("EltaxZeimuJimushoCode", tmp.EltaxZeimuJimushoCode)

            tmp = Nothing

        End Sub


        ''' <summary>
        ''' Divides a nonzero amount by cut and truncates toward zero with Fix; zero is left alone.
        ''' For example, 12345 with cut 100 becomes 123, and -12345 becomes -123.
        ''' </summary>
        Private Sub CutNumeric(ByRef objNumeric As Decimal, ByVal cut As Integer)
            If objNumeric <> 0 Then
                objNumeric = Fix(objNumeric / cut)
            End If
        End Sub

        ''' <summary>
        ''' Returns True when c06x05 has no row or when every listed amount in row 0 is 0; any
        ''' single nonzero amount makes it return False.
        ''' </summary>
        Private Function DisplayCheck() As Boolean

            If 0 < c06x05.M_HtsC06x05.Count Then
                With c06x05.M_HtsC06x05(0)
                    If .KasanBumpaiChoseiForeignGaku = 0 AndAlso _
                        .KasanForeignZeigaku = 0 AndAlso _
                        .KasanItenShisanJotoRiekiGaku = 0 AndAlso _
                        .GenzanJigyoShotokuForeignZeigaku = 0 AndAlso _
                        .GenzanTokuteiHojinHaitoGaku = 0 AndAlso _
                        .GenzanTokuteiShintakuBumpaiGaku = 0 AndAlso _
                        .GenzanItenShisanJotoSonshitsuGaku = 0 AndAlso _
                        .ForeignKizokuShotoku = 0 AndAlso _
                        .HikazeiSubTotal = 0 AndAlso _
                        .ShinKoshoTankoSpecialKojo = 0 AndAlso _
                        .NogyoKeieiJumbiKinSonkinsannyu = 0 AndAlso _
                        .NoyochiAsshukuGakuSonkinsannyu = 0 AndAlso _
                        .KukoSeibiJumbiKinSonkinsannyu = 0 AndAlso _
                        .ChubuKukoSeibiJumbiKinSonkinsannyu = 0 AndAlso _
                        .SaitoshiJumbiKinSonkinsannyu = 0 AndAlso _
                        .TokubetsuJigyoEkikinsannyu = 0 AndAlso _
                        .TokubetsuJigyoSonkinsannyu = 0 AndAlso _
                        .ForeignKimatsuJugyosha = 0 AndAlso _
                        .ForeignKimatsuSoJugyosha = 0 AndAlso _
                        .SaikutsuSanteiShotokuGaku = 0 AndAlso _
                        .SaikutsuSeisanhinShunyuGaku = 0 AndAlso _
                        .SaikutsuKobutsuGaku = 0 Then
                    Else
                        Return False
                    End If
                    Return True
                End With
            End If
            Return True

        End Function

        Private Function GetJigyoshoInfoInfo(ByVal toDoFuKenName As String) As String

            Dim shichosonCode As String = ""
            If Trim(toDoFuKenName) = "" Then

            Else
                For iCnt As Integer = 0 To htsjigyosho.M_HtsJigyoshoInfo.Count - 1
                    If Trim(toDoFuKenName) = Trim(htsjigyosho.M_HtsJigyoshoInfo(iCnt).Todoufuken) Then
                        If Trim(htsjigyosho.M_HtsJigyoshoInfo(iCnt).Shurui) = "0" Then
                            shichosonCode = Strings.MidB(NullReplace.NStr(htsjigyosho.M_HtsJigyoshoInfo(iCnt).NShichosonCode), 1, 2)
                        End If
                    End If
                Next
                Return shichosonCode
            End If

        End Function

        ''' <summary>
        ''' Shortens a field width by Hosei in OCR mode: OCRHosei(15, 2) is 13 there and 15
        ''' otherwise.
        ''' </summary>
        Private Function OCRHosei(ByVal Base As Integer, ByVal Hosei As Integer) As Integer

            If ocrDHFlg Then
                Return Base - Hosei
            End If
            Return Base

        End Function

        ''' <summary>
        ''' Outside OCR mode, replaces the last zeroCount characters with 0, so "#############" with
        ''' 2 becomes "###########00". In OCR mode the format is returned unchanged.
        ''' </summary>
        Private Function FormatZeroHosei(ByVal format As String, ByVal zeroCount As Integer) As String

            If Not ocrDHFlg Then
                Dim fLen As Integer = format.Length
                Return format.Remove(fLen - zeroCount, zeroCount).PadRight(fLen, "0"c)
            End If
            Return format

        End Function
        ''' <summary>
        ''' Replaces "ー" with "｜" and both full-width and ASCII round brackets with "∧" and "∨";
        ''' callers apply it only to normal-mode office and KanyoZeirishi names.
        ''' </summary>
        Private Function VerticalReplace(ByVal exception As String) As String

            exception = Replace(exception, "ー", "｜")
            exception = Replace(exception, "（", "∧")
            exception = Replace(exception, "）", "∨")
            exception = Replace(exception, ")", "∨")
            exception = Replace(exception, "(", "∧")
            Return exception

        End Function
        ''' <summary>
        ''' Entry point: loads settings for the HtsChihoC06 group, runs EditDataSet once, then
        ''' prints one form per c06 row and disposes the datasets.
        ''' </summary>
        Public Overrides Sub OutputEdit(ByVal Report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)

            '汎用変換情報
            Dim customData As HtsReportDataHolderData
            ' customData stays Nothing when Customize is missing, and the per-row methods then
            ' skip their customInfo blocks.
            If Not IsNothing(info.Customize) Then
                customData = CType(info.Customize, HtsReportDataHolderData)
            End If

            '最初にデータセット設定
            Dim printItemSettingList As New ArrayList
            Dim printItemSetting As New FwkPrintItemSettingLogicGW
            Dim logicGroupCode As String = "HtsChihoC06"

            printItemSettingList.Add(logicGroupCode)
            ' The same group code is passed on to EditDataSetC06, which reloads settings for it in
            ' OCR mode.
            Dim printItemResult As PrintItemSettingResultData = printItemSetting.GetPrintItemSetting(UserContext, printItemSettingList)
            printItemSetting = Nothing

            'データを流し込んでから帳票に見出しを設定していく
            EditDataSet(Report, info, printItemResult)
            ' EditDataSet padded c06, so the loop always runs at least once.
            For index As Integer = 0 To c06.M_HtsC06.Count - 1
                Try
                    '別紙（地方税）の印刷
                    If ReportCommonInfo.Instance.Etax Then
                        ' Etax forms use HTC60000_3 with layers A,B,C. Standard paper uses
                        ' HTC61000_2 for 別紙 and HTC60000_3 otherwise, adding layer I. Other print
                        ' kinds open no form here.
                        Report.FormOpen("HTC60000_3", False)
                        Report.LayerSet("A,B,C")
                    Else
                        Select Case ReportCommonInfo.Instance.PrintSyurui
                            Case PrintSyurui.標準用紙
                                Select Case info.ReportSyurui
                                    Case ReportSyurui.別紙
                                        Report.FormOpen("HTC61000_2", False)
                                    Case Else
                                        Report.FormOpen("HTC60000_3", False)
                                End Select
                                Report.LayerSet("A,B,C,I")
                        End Select
                    End If

                    ' PositionSetting runs before both edit methods for each form.
                    PositionSetting(Report, info)
                    Me.EditDataSetC06Shinkoku(index, Report, info, customData)
                    ' The class name and context are passed along so the OCR path in
                    ' EditDataSetC06 can reload print settings under them.
                    Me.EditDataSetC06(index, Report, info, customData, logicGroupCode, Me.m_ClassName, Me.UserContext)
                Finally
                    ' FormClose runs even when an edit throws; the exception then leaves the loop,
                    ' and the Dispose calls below do not run.
                    Report.FormClose()
                End Try
            Next

            ' The field datasets are disposed only after every form has been written, because each
            ' per-row call reads them.
            common.Dispose()
            htsB010.Dispose()
            htsBasic.Dispose()
            c06.Dispose()
            htsChiho.Dispose()
            htsjigyosho.Dispose()
            seimokuData.Dispose()
            kanriData.Dispose()
        End Sub


    End Class
End Namespace

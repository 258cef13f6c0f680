Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports System.Math
Imports System.Text

Namespace Pap05.Hts.Report2025
    ''' <summary>
    ''' Fills one copy of the older local corporate tax return (enterprise tax and prefectural
    ''' inhabitant tax) per M_HtsC06 row, for printed, OCR and e-filing output. The print-item flags
    ''' below start True and are only ever switched off, by EditDataSet.
    ''' </summary>
    <Jalnorex.Pap05.Framework.Library.Attribute.ClassVersion("11.4.1")> _
    Public Class HtsC06_OldEdit
        Inherits EditBase

        Const Syuto As String = "13"    '首都２３区
        ''' <summary>
        ''' Matched against HiChushoHojinKbn of the basic data. The non-SME mark is shown on a
        ''' match, but only when capital is at most 100,000,000.
        ''' </summary>
        Const HiChushoHojin As String = "1" '非中小法人区分（002）
        ''' <summary>
        ''' Passed to GetOneEltaxTeishutsusaki when an e-filing destination code on the row is empty
        ''' and has to be filled in.
        ''' </summary>
        Const ZeimokuKbn As String = "102"

        ''' <summary>
        ''' Every PrintUmu query uses this as its first argument. Under OCR, EditDataSetC06 replaces
        ''' it with its editClassName argument before re-running EditDataSet. OutputEdit passes this
        ''' same field as that argument, so in the flow shown here the value stays the same.
        ''' </summary>
        Private m_ClassName As String = "HtsC06_OldEdit"

        ''' <summary>
        ''' Read by OCRHosei, FormatZeroHosei and every OCR branch of EditDataSetC06. It starts
        ''' False and is set True only in EditDataSetC06, when the caller's OCRPrintKbn is True.
        ''' Nothing shown sets it back to False.
        ''' </summary>
        Private ocrDHFlg As Boolean = False  '2007.04.04

        ''' <summary>
        ''' Client master data. Like the other data sets below, EditDataSet fills it with Merge, and
        ''' the fill methods then read it through row (0). That read cannot fail on an empty table,
        ''' because EditDataSet adds a blank row when the merged table has none.
        ''' </summary>
        Private common As New CmmKomonsakiInfoData
        ''' <summary>
        ''' Accounting-officer master data. Only row (0) is read, for the officer's furigana and
        ''' name. That row is seeded with KeiriTantoshaID 0 when no row arrives.
        ''' </summary>
        Private cmmKeiriTantosha As New CmmKomonsakiKeiriTantoshaData '2007.09.29
        '↓↓2008.02.20
        Private htsB010 As New HtsB010CommonData
        ''' <summary>
        ''' Supplies ShihonShusshiSashihikiTsumitate. It is printed as capital, and it also decides
        ''' whether the opening capital KaisanShihonkin is printed.
        ''' </summary>
        Private htsB05x01 As New HtsB05x01Data
        ''' <summary>
        ''' Row (0) holds ShinkokuKbn, HojinKbn, SeisanHojinKbn and the interim-period dates. Most
        ''' branches of EditDataSetC06 are steered by these values.
        ''' </summary>
        Private htsBasic As New HtsBasicInfoData
        ''' <summary>
        ''' One form is produced for each row of this table, and outputRow indexes it. Under OCR,
        ''' CutNumeric rewrites the printed row's amounts in place.
        ''' </summary>
        Private c06 As New HtsC06Data
        ''' <summary>
        ''' Row (0) holds the local-tax settings. These cover the address and name output kinds and
        ''' the head counts for the special-ward check. They also hold the refund bank defaults and
        ''' the amended-return basis date.
        ''' </summary>
        Private htsChiho As New HtsChihoBasicInfoData
        ''' <summary>
        ''' Office-location rows that GetJigyoshoInfoInfo searches by prefecture and Shurui.
        ''' </summary>
        Private htsjigyosho As New HtsJigyoshoInfoData
        ''' <summary>
        ''' DisplayCheck reads only row (0), to decide whether the income breakdown lines are
        ''' printed.
        ''' </summary>
        Private c06x05 As New HtsC06x05Data
        Private cmmJimushoInfo As New CmmJimushoInfoData
        '↑↑2008.02.20

        Private seimokuData As New DssELtaxNozeishaZeimokuInfoData
        ''' <summary>
        ''' Like seimokuData, this is loaded only for e-filing. It is read only through
        ''' GetOneEltaxTeishutsusaki in EditDataSetC06Shinkoku, which runs on that same path.
        ''' Outside e-filing both data sets stay empty.
        ''' </summary>
        Private kanriData As New DssELtaxZeimuJimushoData

        ''' <summary>
        ''' Print-item switches. Each starts True, and EditDataSet turns one off only when PrintUmu
        ''' answers False for the matching key. seiriBan gates the reference number, and jigyosho
        ''' gates the office number on printed forms only. hojinBan and shinkokuKbn gate two header
        ''' fields written by EditDataSetC06Shinkoku.
        ''' </summary>
        Private seiriBan As Boolean = True
        Private jigyosho As Boolean = True
        Private hojinBan As Boolean = True
        Private shinkokuKbn As Boolean = True
        ''' <summary>
        ''' jigyoNendo gates the eight fiscal-year date text fields. The OCR era marks are set
        ''' regardless of it.
        ''' </summary>
        Private jigyoNendo As Boolean = True
        ''' <summary>
        ''' jigyoZeiGaku, TokubetsuZeiGaku, hojinWariGaku and kintoWariGaku each gate one "-U"
        ''' amount field. All four can be switched off only by a list-printing pass of EditDataSet.
        ''' </summary>
        Private jigyoZeiGaku As Boolean = True
        Private TokubetsuZeiGaku As Boolean = True
        Private hojinWariGaku As Boolean = True
        Private kintoWariGaku As Boolean = True
        ''' <summary>
        ''' Consulted only when an OCR list print reaches a code "13" row. In every other case the
        ''' refund bank block follows KampuKinyuOutputKbn and outputFlag instead.
        ''' </summary>
        Private kampuKinyuKikan As Boolean = True
        ''' <summary>
        ''' kanyoZeirishi gates the whole tax-accountant name block, including the e-filing name
        ''' field. kanyoZeirishiTel gates only the paper version of the accountant's phone, because
        ''' e-filing writes that phone anyway.
        ''' </summary>
        Private kanyoZeirishi As Boolean = True
        Private kanyoZeirishiTel As Boolean = True
        ''' <summary>
        ''' Gates only the office-name field. The office name is still looked up, because the
        ''' accountant-name block uses it to choose a field.
        ''' </summary>
        Private printJimushoName As Boolean = True

        ''' <summary>
        ''' Builds the state that every row fill depends on, in a fixed order: print-item flags,
        ''' then Merge of each named table from info.Data, then a blank seed row for each master
        ''' table still empty. OutputEdit calls it once before its loop. Under OCR, EditDataSetC06
        ''' calls it again for every row with the OCR group's settings. That call merges the same
        ''' tables into the same data sets once more.
        ''' </summary>
        Public Sub EditDataSet(ByVal Report As EngineBase, ByVal info As OutputInfoItem, ByVal printItemResult As PrintItemSettingResultData)
            Dim holderData As HtsReportDataHolderData
            Dim outputFlag As Boolean = False
            Dim outputResultFlag As Boolean = True

            ' Print-item settings apply only when the caller supplied an HtsReportDataHolderData
            ' with PrintKbn set. Without it every flag stays True.
            If Not IsNothing(info.Customize) Then
                ' CType on a reference type needs Customize to really be an
                ' HtsReportDataHolderData. Any other object type makes the cast throw
                ' InvalidCastException before any flag is read.
                holderData = CType(info.Customize, HtsReportDataHolderData)
                ' For OtherOutput and SeikyuOutput, False is passed as the third PrintUmu argument
                ' instead of True.
                If holderData.PrintKbn = True Then
                    'リストモードの場合は、排他制御を行う
                    If info.ReportSyurui = ReportSyurui.OtherOutput OrElse _
                         info.ReportSyurui = ReportSyurui.SeikyuOutput Then
                        '更新のデータが渡ってこない為排他しておく
                        outputResultFlag = False
                    End If
                    ' These items are switched off only in list printing. The accountant name,
                    ' accountant phone and office name below are checked in every print kind.
                    If ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.List Then
                        ' A flag changes only on an explicit False answer. A True answer leaves
                        ' the flag as it is, including one that an earlier call switched off. Each
                        ' key string must match the item key held in the print-item settings for
                        ' this class name.
                        If printItemResult.PrintUmu(m_ClassName, "SeiriBan", outputResultFlag) = False Then
                            seiriBan = False
                        End If
                        If printItemResult.PrintUmu(m_ClassName, "HojinBan", outputResultFlag) = False Then
                            hojinBan = False
                        End If
                        If printItemResult.PrintUmu(m_ClassName, "Jigyosho", outputResultFlag) = False Then
                            jigyosho = False
                        End If
                        If printItemResult.PrintUmu(m_ClassName, "ShinkokuKbn", outputResultFlag) = False Then
                            shinkokuKbn = False
                        End If
                        If printItemResult.PrintUmu(m_ClassName, "JigyoNendo", outputResultFlag) = False Then
                            jigyoNendo = False
                        End If
                        If printItemResult.PrintUmu(m_ClassName, "JigyoZeiGaku", outputResultFlag) = False Then
                            jigyoZeiGaku = False
                        End If
                        If printItemResult.PrintUmu(m_ClassName, "TokubetsuZeiGaku", outputResultFlag) = False Then
                            TokubetsuZeiGaku = False
                        End If
                        If printItemResult.PrintUmu(m_ClassName, "HojinWariGaku", outputResultFlag) = False Then
                            hojinWariGaku = False
                        End If
                        If printItemResult.PrintUmu(m_ClassName, "KintoWariGaku", outputResultFlag) = False Then
                            kintoWariGaku = False
                        End If
                        If printItemResult.PrintUmu(m_ClassName, "KampuKinyuKikan", outputResultFlag) = False Then
                            kampuKinyuKikan = False
                        End If
                    End If
                    ' These three are queried for every print kind, unlike the block above. So in
                    ' edit printing they are the only items that can be off.
                    If printItemResult.PrintUmu(m_ClassName, "KanyoZeirishi", outputResultFlag) = False Then
                        kanyoZeirishi = False
                    End If
                    If printItemResult.PrintUmu(m_ClassName, "KanyoZeirishiTel", outputResultFlag) = False Then
                        kanyoZeirishiTel = False
                    End If
                    If printItemResult.PrintUmu(m_ClassName, "JimushoName", outputResultFlag) = False Then
                        printJimushoName = False
                    End If
                End If
            End If
            '↓↓2008.02.20
            common.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
            ' All merges must finish before the seed blocks below, because each seed decision
            ' looks at the row count after the merge. Each table is looked up by its name in
            ' info.Data.
            cmmKeiriTantosha.Merge(info.Data.Tables("M_CmmKomonsakiKeiriTantosha")) '2007.09.29
            htsB010.Merge(info.Data.Tables("M_HtsB010Common"))
            htsB05x01.Merge(info.Data.Tables("M_HtsB05x01"))
            htsBasic.Merge(info.Data.Tables("M_HtsBasicInfo"))
            ' The row count of this table after the merge sets how many forms OutputEdit fills.
            c06.Merge(info.Data.Tables("M_HtsC06"))
            htsChiho.Merge(info.Data.Tables("M_HtsChihoBasicInfo"))
            htsjigyosho.Merge(info.Data.Tables("M_HtsJigyoshoInfo"))
            c06x05.Merge(info.Data.Tables("M_HtsC06x05"))
            cmmJimushoInfo.Merge(info.Data.Tables("M_CmmJimushoInfo"))
            '↑↑2008.02.20

            If ReportCommonInfo.Instance.Etax Then
                ' The e-filing destination tables are loaded only for e-filing.
                ' EditDataSetC06Shinkoku reads them only on that path.
                seimokuData.Merge(info.Data.Tables("M_DssELtaxNozeishaZeimokuInfo"))
                kanriData.Merge(info.Data.Tables("M_DssELtaxZeimuJimusho"))
            End If

            '↓↓2007.06.25
            Dim m_CmmKomonsakiInfo As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow
            ' Each master table gets a blank row keyed to the current office and client when it is
            ' empty, so later (0) indexing always finds a row.
            If 0 = common.M_CmmKomonsakiInfo.Count Then
                ' A seed row gets only the office and client keys. Every other column keeps what
                ' the table gives a new row, so later reads of row (0) print blanks or defaults
                ' instead of failing on a missing row.
                m_CmmKomonsakiInfo = common.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow()
                m_CmmKomonsakiInfo.JimushoID = UserContext.JimushoID
                m_CmmKomonsakiInfo.NaibuID = UserContext.Komonsaki.NaibuID
                common.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(m_CmmKomonsakiInfo)
            End If
            '↑↑2007.06.25

            '↓↓2007.09.29
            Dim m_CmmKomonsakiKeiriTantosha As CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantoshaRow
            ' The accounting-officer seed also sets KeiriTantoshaID to 0, so a client with no
            ' officer on record still has a row for the furigana and name lookups.
            If 0 = cmmKeiriTantosha.M_CmmKomonsakiKeiriTantosha.Count Then
                m_CmmKomonsakiKeiriTantosha = cmmKeiriTantosha.M_CmmKomonsakiKeiriTantosha.NewM_CmmKomonsakiKeiriTantoshaRow()
                m_CmmKomonsakiKeiriTantosha.JimushoID = UserContext.JimushoID
                m_CmmKomonsakiKeiriTantosha.NaibuID = UserContext.Komonsaki.NaibuID
                m_CmmKomonsakiKeiriTantosha.KeiriTantoshaID = 0
                cmmKeiriTantosha.M_CmmKomonsakiKeiriTantosha.AddM_CmmKomonsakiKeiriTantoshaRow(m_CmmKomonsakiKeiriTantosha)
            End If
            '↑↑2007.09.29

            '↓↓2007.07.20
            Dim m_HtsB010Common As HtsB010CommonData.M_HtsB010CommonRow
            If 0 = htsB010.M_HtsB010Common.Count Then
                m_HtsB010Common = htsB010.M_HtsB010Common.NewM_HtsB010CommonRow()
                m_HtsB010Common.JimushoID = UserContext.JimushoID
                m_HtsB010Common.NaibuID = UserContext.Komonsaki.NaibuID
                htsB010.M_HtsB010Common.AddM_HtsB010CommonRow(m_HtsB010Common)
            End If
            '↑↑2007.07.20
            Dim m_HtsB05x01 As HtsB05x01Data.M_HtsB05x01Row
            ' When this seed is used, ShihonShusshiSashihikiTsumitate holds whatever a new row
            ' has. It is then compared with KaisanShihonkin to decide whether the opening capital
            ' prints.
            If 0 = htsB05x01.M_HtsB05x01.Count Then
                m_HtsB05x01 = htsB05x01.M_HtsB05x01.NewM_HtsB05x01Row()
                m_HtsB05x01.JimushoID = UserContext.JimushoID
                m_HtsB05x01.NaibuID = UserContext.Komonsaki.NaibuID
                htsB05x01.M_HtsB05x01.AddM_HtsB05x01Row(m_HtsB05x01)
            End If
            '↓↓2007.05.16
            Dim m_HtsBasicInfo As HtsBasicInfoData.M_HtsBasicInfoRow
            ' ShinkokuKbn, HojinKbn and SeisanHojinKbn on a seeded basic row are not set here.
            ' They are later compared with the string literals "0" to "4", so the seed steers the
            ' return-kind and capital tests.
            If 0 = htsBasic.M_HtsBasicInfo.Count Then
                m_HtsBasicInfo = htsBasic.M_HtsBasicInfo.NewM_HtsBasicInfoRow()
                m_HtsBasicInfo.JimushoID = UserContext.JimushoID
                m_HtsBasicInfo.NaibuID = UserContext.Komonsaki.NaibuID
                htsBasic.M_HtsBasicInfo.AddM_HtsBasicInfoRow(m_HtsBasicInfo)
            End If
            '↑↑2007.05.16
            '↓↓2007.06.03
            Dim m_HtsJigyoshoInfo As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow
            If 0 = htsjigyosho.M_HtsJigyoshoInfo.Count Then
                m_HtsJigyoshoInfo = htsjigyosho.M_HtsJigyoshoInfo.NewM_HtsJigyoshoInfoRow()
                m_HtsJigyoshoInfo.JimushoID = UserContext.JimushoID
                m_HtsJigyoshoInfo.NaibuID = UserContext.Komonsaki.NaibuID
                m_HtsJigyoshoInfo.JigyoshoNumber = 0
                htsjigyosho.M_HtsJigyoshoInfo.AddM_HtsJigyoshoInfoRow(m_HtsJigyoshoInfo)
            End If
            '↑↑2007.06.03
            '2007.07.06
            Dim m_HtsChihoBasicInfo As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow
            ' The local-tax seed row is the one whose output kinds, head counts and refund bank
            ' defaults the fill code reads when no local data arrives.
            If 0 = htsChiho.M_HtsChihoBasicInfo.Count Then
                m_HtsChihoBasicInfo = htsChiho.M_HtsChihoBasicInfo.NewM_HtsChihoBasicInfoRow()
                m_HtsChihoBasicInfo.JimushoID = UserContext.JimushoID
                m_HtsChihoBasicInfo.NaibuID = UserContext.Komonsaki.NaibuID
                htsChiho.M_HtsChihoBasicInfo.AddM_HtsChihoBasicInfoRow(m_HtsChihoBasicInfo)
            End If

            'Place Holderの為に空のデータ作成せずに使う
            If 0 = c06.M_HtsC06.Count Then
                ' The placeholder row makes the OutputEdit loop run at least once, so a client
                ' with no C06 data still gets one blank form.
                Dim m_HtsC06 As HtsC06Data.M_HtsC06Row
                m_HtsC06 = c06.M_HtsC06.NewM_HtsC06Row()
                m_HtsC06.JimushoID = UserContext.JimushoID
                m_HtsC06.NaibuID = UserContext.Komonsaki.NaibuID
                ' "00" differs from Syuto, so the placeholder row gets rate and amount 25 and 27
                ' written. When e-filing, it is also the prefecture code handed to
                ' GetOneEltaxTeishutsusaki.
                m_HtsC06.TodofukenCode = "00"
                c06.M_HtsC06.AddM_HtsC06Row(m_HtsC06)
            End If
        End Sub

        ''' <summary>
        ''' Fills every field of one form from c06 row outputRow and row (0) of each master table.
        ''' It first switches OCR on if asked, then derives handaiFlg. It then writes fiscal-year
        ''' dates and marks, phones and address, capital, return kind and interim dates. Under OCR
        ''' it shortens amounts with CutNumeric before writing the tax amounts. Names, refund bank,
        ''' tax accountant, income breakdown and the e-filing Gregorian dates come last. outputRow
        ''' must be a valid row index of c06.M_HtsC06.
        ''' </summary>
        Public Sub EditDataSetC06(ByVal outputRow As Integer, _
                                        ByVal report As EngineBase, _
                                        ByVal info As OutputInfoItem, _
                                        ByVal customInfo As HtsReportDataHolderData, _
                                        ByVal groupCode As String, _
                                        ByVal editClassName As String, _
                                        ByVal editUserContext As UserContextData)
            '↓↓2008.02.20
            Dim YubinBango As String
            ' Set when the row's branch and head-office keys differ. It then drives the separate
            ' head-office address and phone, and the output kind "2" for the representative and
            ' accounting-officer names.
            Dim BangouShiteiFlg As Boolean = False
            ' Records whether the row has no refund amount and no negative balance. A False value
            ' lets the refund bank block print even when KampuKinyuOutputKbn is False.
            Dim outputFlag As Boolean = False
            ' Stays Nothing when ShinkokuKbn matches no case, or when the OCR branch shows only a
            ' mark. In that state it is written to the return-kind field as it is.
            Dim shinkokuKbnName As String
            ' Decides which CIRCLE-YOUHI mark is hidden. It is assigned only in the SeisanHojinKbn
            ' branches near the end, so for any other SeisanHojinKbn it keeps its default False.
            Dim youhiFlg As Boolean

            ' m_address carries the size variant "0", "1" or "2" from the length test to both the
            ' branch and head-office address writes. m_name is reused for the representative's
            ' converted furigana and then the accounting officer's.
            Dim m_address As String = ""
            Dim address_length As Integer = 0
            Dim m_name As String = ""
            '連続処理指定データ
            Dim DaihyoshaFuriganaRennzoku As String = ""
            ' These hold the value actually printed, after the choice between master data and row
            ' data. The name strings stay "" when the output kind asks for no name.
            Dim DaihyoshaNameRennzoku As String = ""
            Dim KeiriSekininshaFuriganaRennzoku As String = ""    '2007.09.29
            Dim KeiriSekininshaNameRennzoku As String = ""
            '↓↓2008.11.17 #4328 eLTAX対応に伴う不具合の不具合
            Dim eLTAXRennzokuFlg As Boolean = False
            ' Shared by the representative and accounting-officer blocks. Each block sets it when
            ' a name is to be printed, and the second block clears it when it is not.
            Dim shimeiFlg As Boolean = False
            '↑↑2008.11.17 #4328 
            Dim sjisEnc As Encoding = Encoding.GetEncoding("Shift_JIS")

            ' OCR mode is switched on only by the caller's OCRPrintKbn.
            If Not customInfo Is Nothing Then
                ' customInfo is Nothing when OutputEdit received no holder data. In that case OCR
                ' mode stays as it was and the continuous-filing flag stays False.
                If customInfo.OCRPrintKbn = True Then
                    ' From here on, every OCR branch in this method and in OCRHosei and
                    ' FormatZeroHosei is active.
                    ocrDHFlg = True
                    '↓↓2008.06.11 #3607
                    UserContext = editUserContext
                    ' Replaced together with UserContext before the query below, so the settings
                    ' lookup and the re-run of EditDataSet both use the caller's context and class
                    ' name.
                    m_ClassName = editClassName
                    'OCR対応
                    Dim groupList As ArrayList = New ArrayList()
                    Dim printItemSettingLogic As FwkPrintItemSettingLogicGW = New FwkPrintItemSettingLogicGW()
                    Dim printItemSettingData As PrintItemSettingResultData 'VS2008対応
                    ' The OCR query uses the group code handed in. OutputEdit passes its own group
                    ' code, so this reads that group's settings again under the possibly replaced
                    ' context.
                    groupList.Add(groupCode)
                    printItemSettingData = printItemSettingLogic.GetPrintItemSetting(UserContext, groupList)
                    ' Setting the variable to Nothing only drops this method's reference to the
                    ' gateway object; it ends nothing else.
                    printItemSettingLogic = Nothing
                    ' Runs EditDataSet a second time with the OCR group's print settings. Flags
                    ' are only ever set to False, so an item switched off in either this group or
                    ' the earlier one stays off. ocrDHFlg is a field and stays True for every
                    ' later row on this instance.
                    EditDataSet(report, info, printItemSettingData)
                    '↑↑2008.06.11 #3607
                End If
                '↓↓2008.11.17 #4328 eLTAX対応に伴う不具合の不具合
                '連続申告データの場合
                eLTAXRennzokuFlg = NullReplace.NBool(customInfo.YoshikiKbn)
                '↑↑2008.11.17 #4328 
            End If

            ' handaiFlg applies only to domestic corporations (HojinKbn "0") with
            ' FutsuHojinIppanShadanKbn False, and only when capital is strictly over 100,000,000.
            ' SeisanHojinKbn "2" is tested against KaisanShihonkin and any other value against
            ' Shihonkin. Exactly 100,000,000 does not qualify.
            Dim handaiFlg As Boolean = False

            '半台紙の場合か判定
            '内国法人かつ公益法人でない場合、判定を行う
            '（国立大学法人等を除く）
            If htsBasic.M_HtsBasicInfo(0).HojinKbn = "0" AndAlso _
               htsBasic.M_HtsBasicInfo(0).FutsuHojinIppanShadanKbn = False Then
                '普通法人、一般社団法人
                If htsBasic.M_HtsBasicInfo(0).SeisanHojinKbn <> "2" AndAlso _
                   common.M_CmmKomonsakiInfo(0).Shihonkin > 100000000 Then
                    '設立後１年を経過した普通法人の場合は、資本金の額が該当する。
                    handaiFlg = True
                ElseIf htsBasic.M_HtsBasicInfo(0).SeisanHojinKbn = "2" AndAlso _
                       htsB010.M_HtsB010Common(0).KaisanShihonkin > 100000000 Then
                    '設立１年未満の法人は、開始事業年度資本金額が該当する。
                    handaiFlg = True
                End If
            End If

            '財務申告判定追加 2011.06.06
            Dim zaimuFlg As Boolean = False

            If htsBasic.M_HtsBasicInfo(0).ShinkokuKbn = "1" Then
                zaimuFlg = True
            End If

            '↓↓2008.08.01 #3763
            With common.M_CmmKomonsakiInfo(0)
                'OCR対応 指定フォームへの表示
                If ocrDHFlg Then
                    ' Under OCR, the era of each fiscal-year date is shown as a mark instead of
                    ' text. All marks are hidden first, then only the mark keyed by that date's
                    ' era number is shown. An era number with no entry leaves every mark hidden.
                    Dim dicHasRows1 As New Dictionary(Of Integer, String)
                    ' Keys are era numbers as returned by JapaneseEra.EraNumber, and only 4 and 5
                    ' have marks. dicHasRows1 maps a number to the mark for the fiscal-year start
                    ' date, and dicHasRows2 to the mark for the end date.
                    dicHasRows1.Add(4, "WA-B000-000-ZGYO-ZGG-H")
                    dicHasRows1.Add(5, "WA-B000-000-ZGYO-ZGG-R")
                    Dim dicHasRows2 As New Dictionary(Of Integer, String)
                    dicHasRows2.Add(4, "WA-B000-000-ZGYO-IGG-H")
                    dicHasRows2.Add(5, "WA-B000-000-ZGYO-IGG-R")
                    'OCR時にすべての表示ONの帳票を非表示にする
                    Dim viItems As List(Of String) = New List(Of String)(dicHasRows1.Values.ToArray)
                    viItems.AddRange(dicHasRows2.Values.ToArray)
                    HtsReportCommon.ResetObjectVisible(report, viItems.ToArray)

                    Dim era As JapaneseEra   '2013.02.08 係数部対応 REDMINE No.33438
                    Dim eraNumber1 As Integer
                    Dim eraNumber2 As Integer

                    ' The start and end dates are converted separately, so a fiscal year that
                    ' crosses an era change gets a different mark for each end.
                    era = (New DateUtil).ToJapaneseEra(UserContext.Komonsaki.FromJigyoNendo) '2013.02.08
                    eraNumber1 = era.EraNumber

                    '開始事業年度設定あり 2011.03.18
                    If dicHasRows1.ContainsKey(eraNumber1) Then
                        report.Visible(dicHasRows1(eraNumber1), True)
                    End If

                    era = (New DateUtil).ToJapaneseEra(UserContext.Komonsaki.ToJigyoNendo) '2013.02.08
                    eraNumber2 = era.EraNumber

                    '終了事業年度設定あり 2011.03.18
                    If dicHasRows2.ContainsKey(eraNumber2) Then
                        report.Visible(dicHasRows2(eraNumber2), True)
                    End If
                End If

                ' The marks above are set whatever jigyoNendo says. This flag gates only the text
                ' fields below.
                If jigyoNendo = True Then
                    'OCR時 元号は白項目
                    If Not ocrDHFlg Then
                        ' Under OCR, the era text is left empty because the mark above carries it.
                        report.Text("WA-B000-000-ZGYO-ZGG", _
                                    HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "g"))
                    End If

                    ' Year, month and day are written under OCR too. Only the era text is left out
                    ' there.
                    report.Text("WA-B000-000-ZGYO-ZYY", _
                        HtsReportCommon.CreateDateStringYmdWakuAri(UserContext.Komonsaki.FromJigyoNendo, "y")) '2009.05.26
                    report.Text("WA-B000-000-ZGYO-ZMM", _
                        HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
                    report.Text("WA-B000-000-ZGYO-ZDD", _
                        HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))
                    'OCR時 元号は白項目
                    If Not ocrDHFlg Then
                        ' The end date follows the same pattern as the start date: era text on
                        ' paper only, then year, month and day in every mode.
                        report.Text("WA-B000-000-ZGYO-IGG", _
                        HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "g"))
                    End If
                    report.Text("WA-B000-000-ZGYO-IYY", _
                       HtsReportCommon.CreateDateStringYmdWakuAri(UserContext.Komonsaki.ToJigyoNendo, "y")) '2009.05.26
                    report.Text("WA-B000-000-ZGYO-IMM", _
                                HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
                    report.Text("WA-B000-000-ZGYO-IDD", _
                                HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))

                End If

                ''↓↓2008.08.01 #3763
                If .AoiroShinkokuKbn = True Then
                    ' Afterwards exactly one of the two filing-type marks is visible, chosen by
                    ' AoiroShinkokuKbn.
                    report.Visible("CIRCLE-SYURUI-01", True)
                    report.Visible("CIRCLE-SYURUI-02", False)
                Else
                    report.Visible("CIRCLE-SYURUI-02", True)
                    report.Visible("CIRCLE-SYURUI-01", False)
                End If
                ''↑↑2008.08.01 #3763

                '↓↓2007.08.03
                '電話番号帳票番号の変更有
                '↓↓2008.11.17 #4328 
                YubinBango = HtsReportCommon.FormatTel(.Tel1)
                '↑↑2008.11.17 #4328 
                If ReportCommonInfo.Instance.Etax Then

                    ' The formatted phone is cut at positions 1–5, 6–9 and 10–13, and each part is
                    ' left-padded so the hyphens land in fixed columns. E-filing always writes it;
                    ' paper writes it only when AddressOutputKbn is "0".
                    report.Text("WR-TEL-01", Strings.MidB(YubinBango, 1, 5).PadLeft(5) & "-" & Strings.MidB(YubinBango, 6, 4).PadLeft(4) & "-" & Strings.MidB(YubinBango, 10, 4).PadLeft(4))
                ElseIf htsChiho.M_HtsChihoBasicInfo(0).AddressOutputKbn = "0" Then
                    ' Example: if the three cuts give "03", "1234" and "5678", the field becomes "
                    ' 03-1234-5678". Each part is padded with leading spaces to widths 5, 4 and 4,
                    ' so the hyphens keep their columns.
                    report.Text("WR-TEL-01", Strings.MidB(YubinBango, 1, 5).PadLeft(5) & "-" & Strings.MidB(YubinBango, 6, 4).PadLeft(4) & "-" & Strings.MidB(YubinBango, 10, 4).PadLeft(4))
                End If
                ' The client's own address lines print only for AddressOutputKbn "0". Kind "1"
                ' writes the branch and head-office addresses from the C06 row further down
                ' instead.
                If htsChiho.M_HtsChihoBasicInfo(0).AddressOutputKbn = "0" Then
                    report.Text("WA-B000-000-N-ZYUSYO-O", .NAddress1)
                    report.Text("WA-B000-000-N-ZYUSYO-U", .NAddress2)
                End If

                ' EditDataSet always leaves at least one C06 row, so this is True whenever
                ' EditDataSet has run. E-filing writes the tax accountant phone even when the
                ' KanyoZeirishiTel print item is off.
                If 0 < c06.M_HtsC06.Count Then
                    ' E-filing writes only the combined WA-TEL field. The split fields WA-TEL1 to
                    ' WA-TEL3 and the bracket field belong to paper output.
                    If ReportCommonInfo.Instance.Etax Then
                        If Not NullReplace.NBool(c06.M_HtsC06(outputRow).NKanyoZeirishiTelKbn) Then
                            YubinBango = HtsReportCommon.FormatTel(common.M_CmmKomonsakiInfo(0).KanyoZeirishiTel)
                        Else
                            YubinBango = HtsReportCommon.FormatTel(c06.M_HtsC06(outputRow).KanyoZeirishiTel)
                        End If
                        ' YubinBango is reused here for the tax accountant's phone, which
                        ' overwrites the client phone formatted earlier. That is harmless because
                        ' the client phone was already written.
                        report.Text("WA-TEL", Strings.MidB(YubinBango, 1, 5).PadLeft(5) & "-" & Strings.MidB(YubinBango, 6, 4).PadLeft(4) & "-" & Strings.MidB(YubinBango, 10, 4).PadLeft(4))
                    ElseIf kanyoZeirishiTel Then
                        '税理士電話区分
                        If Not NullReplace.NBool(c06.M_HtsC06(outputRow).NKanyoZeirishiTelKbn) Then
                            YubinBango = HtsReportCommon.FormatTel(common.M_CmmKomonsakiInfo(0).KanyoZeirishiTel)
                        Else
                            YubinBango = HtsReportCommon.FormatTel(c06.M_HtsC06(outputRow).KanyoZeirishiTel)
                        End If
                        ' Paper output also fills the split phone fields and the "()" bracket
                        ' field.
                        report.Text("WA-TEL", Strings.MidB(YubinBango, 1, 5).PadLeft(5) & "-" & Strings.MidB(YubinBango, 6, 4).PadLeft(4) & "-" & Strings.MidB(YubinBango, 10, 4).PadLeft(4))  '2010.07.27 No.200

                        ' The split fields get the same three cuts without padding, so short parts
                        ' are not space-filled in these fields.
                        report.Text("WA-TEL1", Strings.MidB(YubinBango, 1, 5))
                        report.Text("WA-TEL2", Strings.MidB(YubinBango, 6, 4))
                        report.Text("WA-TEL3", Strings.MidB(YubinBango, 10, 4))
                        report.Text("WA-TEL-KAKKO", "()")
                    End If
                End If
                '↑↑2007.08.03
                '法人番号の開始日以降でなかったらEmpty
                If #1/1/2016# <= UserContext.Komonsaki.FromJigyoNendo Then
                    'OCR時は黒項目
                    If Not ocrDHFlg Then
                        ' The corporate number is written only when the fiscal year starts on or
                        ' after the date literal in the condition. Before that date both number
                        ' fields stay empty.
                        report.Text("HojinNumber", .HojinNumber) '2007.08.21
                    Else
                        report.Text("HojinNumber_2", .HojinNumber) '2007.08.21
                    End If
                End If
            End With
            '↓↓2007.07.20
            With htsB010.M_HtsB010Common(0)
                ' Opening capital is printed only when it differs from
                ' ShihonShusshiSashihikiTsumitate.
                If .KaisanShihonkin <> htsB05x01.M_HtsB05x01(0).ShihonShusshiSashihikiTsumitate Then
                    ' Example: with KaisanShihonkin 10,000,000 and ShihonShusshiSashihikiTsumitate
                    ' also 10,000,000, this field stays blank. With 10,000,000 against 12,000,000
                    ' it is printed.
                    report.Text("KaisanShihonkin", HtsReportCommon.NRSetFormat(.NKaisanShihonkin, "#############", 15, True))
                End If

                '↓↓2008.06.03 #3713
                '事業年度終了日
                report.Text("WA-B000-000-KGG", _
                               HtsReportCommon.CreateDateStringYmd(.NKessanKakuteiDate, "g"))
                ' The settlement, dissolution and residual-distribution dates below are written
                ' for every output kind, and no print-item flag gates them.
                report.Text("WA-B000-000-KYY", _
                            HtsReportCommon.CreateDateStringYmd(.NKessanKakuteiDate, "y"))
                report.Text("WA-B000-000-KMM", _
                            HtsReportCommon.CreateDateStringYmd(.NKessanKakuteiDate, "m"))
                report.Text("WA-B000-000-KDD", _
                            HtsReportCommon.CreateDateStringYmd(.NKessanKakuteiDate, "d"))
                '↑↑2008.06.03 #3713
                '解散日
                report.Text("KaisaniDate-Era", _
                            HtsReportCommon.CreateDateStringYmd(.NKaisaniDate, "g"))
                ' Dissolution and residual-distribution dates use the N-prefixed columns with the
                ' same four date parts as the settlement date.
                report.Text("KaisaniDate-Year", _
                            HtsReportCommon.CreateDateStringYmd(.NKaisaniDate, "y"))
                report.Text("KaisanDate-Month", _
                            HtsReportCommon.CreateDateStringYmd(.NKaisaniDate, "m"))
                report.Text("KaisanDate-Day", _
                            HtsReportCommon.CreateDateStringYmd(.NKaisaniDate, "d"))
                '↓↓2007.07.20
                '残余財産分配日
                report.Text("ZanyoZaisamBumpaiDate-Era", _
                            HtsReportCommon.CreateDateStringYmd(.NZanyoZaisamBumpaiDate, "g"))
                report.Text("ZanyoZaisamBumpaiDate-Year", _
                            HtsReportCommon.CreateDateStringYmd(.NZanyoZaisamBumpaiDate, "y"))
                report.Text("ZanyoZaisamBumpaiDate-Month", _
                            HtsReportCommon.CreateDateStringYmd(.NZanyoZaisamBumpaiDate, "m"))
                report.Text("ZanyoZaisamBumpaiDate-Day", _
                            HtsReportCommon.CreateDateStringYmd(.NZanyoZaisamBumpaiDate, "d"))
                '↑↑2007.07.20
            End With
            '↓↓2007.06.08
            With htsB05x01.M_HtsB05x01(0)
                ' Always printed from the N-prefixed column. The next field picks its source by
                ' whether the client's capital is zero.
                report.Text("WA-B000-000-SHIHONKIN", _
                            HtsReportCommon.NRSetFormat(.NShihonShusshiSashihikiTsumitate, "#############", 15, True))
                '2005.07.25
                If common.M_CmmKomonsakiInfo(0).Shihonkin = 0 Then   '2010.08.11
                    ' The two branches differ in the source value and in the final placeholder of
                    ' the format: all '#' when Shihonkin is zero, and a trailing '0' otherwise.
                    report.Text("WA-B000-000-SHIHON-ETC", _
                                    HtsReportCommon.NRSetFormat(.NShihonSashihikiTsumitate, "#############", 15, True)) '2010.08.11
                Else
                    '2010.11.08    Dev No.296
                    report.Text("WA-B000-000-SHIHON-ETC", _
                                    HtsReportCommon.NRSetFormat(.ShihonSashihikiTsumitate, "############0", 15, True))  '2010.08.11
                End If
            End With

            With htsBasic.M_HtsBasicInfo(0)
                ' The period-end capital total is printed without any condition, from row (0) of
                ' the basic data.
                report.Text("KimatsuShihonGassan", _
                            HtsReportCommon.NRSetFormat(.KimatsuShihonGassan, "#############", 15, True)) '2007.08.23
            End With

            '申告区分追加 2008/01/17
            With htsBasic.M_HtsBasicInfo(0)
                ' Both marks are hidden first so that only the one chosen below is visible.
                If ocrDHFlg Then
                    ' Both marks are used only by the OCR form. The printed form shows the return
                    ' kind as text instead.
                    report.Visible("CIRCLE-KAKUTEI", False)
                    report.Visible("CIRCLE-TYUUKAN", False)
                End If
                If ReportCommonInfo.Instance.Etax Then
                    ' E-filing ignores the OCR flag. It always writes text and never shows a mark.
                    Select Case htsBasic.M_HtsBasicInfo(0).ShinkokuKbn
                        Case "0"
                            ' The e-filing labels are the same strings as the paper labels. Only
                            ' the OCR handling of "1" writes a shorter label.
                            shinkokuKbnName = "確　　定"
                        Case "1"
                            shinkokuKbnName = "修正確定"
                        Case "2"
                            shinkokuKbnName = "中　　間"
                    End Select
                Else
                    ' Under OCR, "0" and "2" only show a mark and leave the text unset. "1" shows
                    ' the final-return mark and also writes "修正". Any other ShinkokuKbn leaves
                    ' shinkokuKbnName unset, for every output kind.
                    Select Case htsBasic.M_HtsBasicInfo(0).ShinkokuKbn
                        Case "0"
                            'OCR時 区分確定はマーク
                            If ocrDHFlg Then
                                report.Visible("CIRCLE-KAKUTEI", True)
                            Else
                                shinkokuKbnName = "確　　定"
                            End If
                        Case "1"
                            'OCR時　区分修正の場合、区分修正にマークし変数に"修正"
                            If ocrDHFlg Then
                                ' An amended return shares the final-return mark under OCR. The
                                ' text "修正" is what tells the two apart.
                                report.Visible("CIRCLE-KAKUTEI", True)
                                shinkokuKbnName = "修正"
                            Else
                                shinkokuKbnName = "修正確定"
                            End If
                        Case "2"
                            'OCR時 区分中間はマーク
                            If ocrDHFlg Then
                                report.Visible("CIRCLE-TYUUKAN", True)
                            Else
                                shinkokuKbnName = "中　　間"
                            End If
                    End Select
                End If
            End With

            ' OCR and printed forms use different fields for the return-kind text.
            If ocrDHFlg Then
                report.Text("ShinkokuKbn", shinkokuKbnName)
            Else
                report.Text("WR-SHINKOKU", shinkokuKbnName)
            End If

            With htsBasic.M_HtsBasicInfo(0)

                '2006.0810
                If .ShinkokuKbn.Equals("2") Then

                    ' Interim dates are filled only for ShinkokuKbn "2". Their era comes from
                    ' GetEra with UserContext, not from the "g" format used for the fiscal-year
                    ' dates.
                    report.Text("WA-B000-000-C-ZGG", _
                        HtsReportCommon.GetEra(.NChukanCalcDateFrom, UserContext))
                    report.Text("WA-B000-000-C-ZYY", _
                        HtsReportCommon.CreateDateStringYmd(.NChukanCalcDateFrom, "y"))
                    report.Text("WA-B000-000-C-ZMM", _
                        HtsReportCommon.CreateDateStringYmd(.NChukanCalcDateFrom, "m"))
                    report.Text("WA-B000-000-C-ZDD", _
                        HtsReportCommon.CreateDateStringYmd(.NChukanCalcDateFrom, "d"))
                    report.Text("WA-B000-000-C-IGG", _
                        HtsReportCommon.GetEra(.NChukanCalcDateTo, UserContext))
                    report.Text("WA-B000-000-C-IYY", _
                        HtsReportCommon.CreateDateStringYmd(.NChukanCalcDateTo, "y"))
                    report.Text("WA-B000-000-C-IMM", _
                        HtsReportCommon.CreateDateStringYmd(.NChukanCalcDateTo, "m"))
                    report.Text("WA-B000-000-C-IDD", _
                        HtsReportCommon.CreateDateStringYmd(.NChukanCalcDateTo, "d"))
                End If
            End With

            '↑↑2007.06.08
            '↓↓2007.09.28
            With htsBasic.M_HtsBasicInfo(0)
                ' The non-SME mark is shown only for capital of 100,000,000 or less with
                ' HiChushoHojinKbn equal to "1".
                If common.M_CmmKomonsakiInfo(0).Shihonkin <= 100000000 AndAlso _
                   .HiChushoHojinKbn.Equals(HiChushoHojin) Then
                    ' Example: capital 50,000,000 with HiChushoHojinKbn "1" shows the mark.
                    ' Capital 150,000,000 hides it whatever the code.
                    report.Visible("HiChushoHojinKbn", True)
                Else
                    report.Visible("HiChushoHojinKbn", False)
                End If
            End With
            '↑↑2007.09.28
            '2008.09.30 #4069
            With c06.M_HtsC06(outputRow)
                ' In Shift_JIS, half-width letters and digits count one byte and full-width
                ' characters two. Example: 20 full-width characters plus 6 half-width digits make
                ' 46 bytes, which falls in the 45–53 band.
                address_length = sjisEnc.GetByteCount(.ShitenAddress)
                If address_length < sjisEnc.GetByteCount(.HontenAddress) Then
                    address_length = sjisEnc.GetByteCount(.HontenAddress)
                End If
                ' The longer of the branch and head-office addresses, counted in Shift_JIS bytes,
                ' selects the field variant used by both address fields. Up to 44 bytes gives "0",
                ' 45–53 gives "1" (-2 fields) and 54 or more gives "2" (-3 fields). Example: 25
                ' full-width characters are 50 bytes, which gives "1".
                Select Case address_length
                    ' The three cases together cover every integer, so m_address is always set
                    ' before the address writes read it.
                    Case Is <= 44
                        '44以下の場合
                        m_address = "0"
                    Case 45 To 53
                        '45～53の場合
                        m_address = "1"
                    Case Is >= 54
                        '54以上の場合
                        m_address = "2"
                End Select


                ' A separate head-office address, phone and (under output kind "2") the names are
                ' printed only when the trimmed branch and head-office keys differ.
                If Trim(.ShitenAddressJigyosyoRendo) <> Trim(.HontenAddressJigyosyoRendo) Then
                    ' Example: "A-1 " and " A-1" are equal after Trim, so no separate head office
                    ' is assumed for them.
                    BangouShiteiFlg = True
                End If
                ' outputFlag is True only when KanpuchukanNofuGaku is zero and none of the three
                ' balances is -1 or below. A False value (there is a negative balance) is enough
                ' on its own to print the refund bank block further down.
                If .KanpuchukanNofuGaku = 0 AndAlso -1 < .Sashihiki AndAlso -1 < .SashihikiJigyoZei _
                    AndAlso -1 < .SashihikiDofukenminZei Then
                    ' Example: a zero refund-or-interim amount with all three balances at 0 gives
                    ' True. A Sashihiki of -100 gives False, which allows the bank block to print.
                    outputFlag = True
                End If
            End With

            ' Must run before the amounts are written below. Each divisor here has to match the
            ' zeroCount given to FormatZeroHosei for the same field: 1000 goes with 3 (tax bases,
            ' KAZEI) and 100 goes with 2 (tax amounts, ZEI). If one is changed alone, the OCR and
            ' printed forms stop agreeing. Only the row being printed is changed.
            If ocrDHFlg Then
                '2012.11.05 表題部数字欄半角化
                With c06.M_HtsC06(outputRow)
                    ' Example: a tax base of 4,000,000 becomes 4,000, and a tax of 140,000 becomes
                    ' 1,400. The OCR form prints them in fields narrowed by OCRHosei, without the
                    ' trailing "000" or "00" of the paper pattern.
                    CutNumeric(.Shotokuwari400UnderKazeiGaku, 1000)
                    CutNumeric(.Shotokuwari400UnderZeiGaku, 100)
                    CutNumeric(.Shotokuwari800UnderKazeiGaku, 1000)
                    CutNumeric(.Shotokuwari800UnderZeiGaku, 100)
                    CutNumeric(.Shotokuwari800OverKazeiGaku, 1000)
                    CutNumeric(.Shotokuwari800OverZeiGaku, 100)
                    CutNumeric(.ShotokuwariKazeiTotalGaku, 1000)
                    CutNumeric(.ShotokuwariZeiTotal, 100)
                    CutNumeric(.ShotokuwariKeigenKazeiGaku, 1000)
                    CutNumeric(.ShotokuwariKeigenZeiGaku, 100)
                    CutNumeric(.FukakachiKazeiGaku, 1000)
                    CutNumeric(.FukakachiZeiGaku, 100)
                    CutNumeric(.ShihonKazeiGaku, 1000)
                    CutNumeric(.ShihonZeiGaku, 100)
                    CutNumeric(.ShunyuKazeiGaku, 1000)
                    CutNumeric(.ShunyuZeiGaku, 100)
                    ' From here the totals, balances and payable amounts are cut by 100. This
                    ' matches the FormatZeroHosei(…, 2) and OCRHosei(15, 2) used when they are
                    ' written.
                    CutNumeric(.JigyoZeiTotal, 100)
                    CutNumeric(.SashihikiJigyoZeiGaku, 100)
                    CutNumeric(.KakuteiToukiJigyoZeiGaku, 100)
                    CutNumeric(.KakuteiToukiHojinZeiwariGaku, 100)
                    CutNumeric(.KintowariKakuteiKintowariGaku, 100)
                    CutNumeric(.NofuJigyoZeiGaku, 100)
                    CutNumeric(.NofuJigyoZeiShotokuwariGaku, 100)
                    CutNumeric(.NofuJigyoZeiFukakachiGaku, 100)
                    CutNumeric(.NofuJigyoZeiShihonGaku, 100)
                    CutNumeric(.NofuJigyoZeiShunyuGaku, 100)
                    ' ShotokuwariKazei and ShunyuwariKazei are bases but are cut by 100. That
                    ' matches the zero count 2 used for fields KAZEI-56 and KAZEI-57.
                    CutNumeric(.ShotokuwariKazei, 100)
                    CutNumeric(.ShotokuwariZeigaku, 100)
                    CutNumeric(.ShunyuwariKazei, 100)
                    CutNumeric(.ShunyuwariZeigaku, 100)
                    CutNumeric(.TotalChihohojin, 100)
                    CutNumeric(.SashihikiTokubetsuZeiGaku, 100)
                    CutNumeric(.TokiChihohojin, 100)
                    CutNumeric(.NofusubekiTokubetsuzeigaku, 100)
                    ' Field 06 does not use FormatZeroHosei. Under OCR it prints this value, cut
                    ' by 1000, with ten placeholders in width 12. Paper uses a pattern ending in
                    ' "000" in width 15.
                    CutNumeric(.KazeiHojinZei, 1000)
                    CutNumeric(.BunkatsuKazeiGaku, 1000)
                    CutNumeric(.SashihikiHojinZeiwariGaku, 100)
                    CutNumeric(.NofuHojinZeiwariGaku, 100)
                    CutNumeric(.KintowariNenKintowariGaku, 100)
                    CutNumeric(.KintowariNofuKintowariGaku, 100)
                    CutNumeric(.NofuDofukenminZei, 100)
                    ' The two Tokyo bases are cut by 1000 to match fields 24 and 26. The Tokyo
                    ' amounts for 25 and 27 are not cut, so they print at full value in both
                    ' modes.
                    CutNumeric(.TokyoSpecialKazeiGaku, 1000)
                    CutNumeric(.TokyoshichosonKazeiGaku, 1000)
                End With
            End If

            With c06.M_HtsC06(outputRow)
                '2008.06.11 #3607
                If Not NullReplace.NBool(.JigyoShumokuKbn) Then
                    '2007.09.27
                    report.Text("WA-B000-000-GYOSYU", common.M_CmmKomonsakiInfo(0).JigyoShumoku)
                Else
                    ' A True JigyoShumokuKbn prints the business type entered on this row. A False
                    ' or DBNull one prints the client master's type.
                    report.Text("WA-B000-000-GYOSYU", .JigyoShumoku)
                End If
                '34「400万円以下の金額にかかるもの　課税標準額」
                '↓↓2008.06.04 #3738 
                report.Text("WA-C060-000-KAZEI-34", _
                            HtsReportCommon.NRSetFormat(.Shotokuwari400UnderKazeiGaku, _
                                                        FormatZeroHosei("#############", 3), _
                                                        OCRHosei(15, 3), _
                                                        True))

                '34の税額
                '↓↓2008.06.04 #3738  
                report.Text("WA-C060-000-ZEI-34", _
                            HtsReportCommon.NRSetFormat(.Shotokuwari400UnderZeiGaku, _
                                                        FormatZeroHosei("#############", 2), _
                                                        OCRHosei(15, 2), _
                                                        True))
                '35「年800万円以下の金額にかかるもの 課税標準額」
                report.Text("WA-C060-000-KAZEI-35", _
                            HtsReportCommon.NRSetFormat(.Shotokuwari800UnderKazeiGaku, _
                                                        FormatZeroHosei("#############", 3), _
                                                        OCRHosei(15, 3), _
                                                        True))
                '35の税額
                report.Text("WA-C060-000-ZEI-35", _
                            HtsReportCommon.NRSetFormat(.Shotokuwari800UnderZeiGaku, _
                                                        FormatZeroHosei("#############", 2), _
                                                        OCRHosei(15, 2), _
                                                        True))
                '36「年800万円を超える金額にかかるもの　課税標準額」
                report.Text("WA-C060-000-KAZEI-36", _
                            HtsReportCommon.NRSetFormat(.Shotokuwari800OverKazeiGaku, _
                                                        FormatZeroHosei("#############", 3), _
                                                        OCRHosei(15, 3), _
                                                        True))
                '36の税額
                report.Text("WA-C060-000-ZEI-36", _
                            HtsReportCommon.NRSetFormat(.Shotokuwari800OverZeiGaku, _
                                                        FormatZeroHosei("#############", 2), _
                                                        OCRHosei(15, 2), _
                                                        True))
                '37「所得割の額の計「34」から「36」までの計）」
                report.Text("WA-C060-000-KAZEI-37", _
                            HtsReportCommon.NRSetFormat(.ShotokuwariKazeiTotalGaku, _
                                                        FormatZeroHosei("#############", 3), _
                                                        OCRHosei(15, 3), _
                                                        True))
                '37の税額
                report.Text("WA-C060-000-ZEI-37", _
                            HtsReportCommon.NRSetFormat(.ShotokuwariZeiTotal, _
                                                        FormatZeroHosei("#############", 2), _
                                                        OCRHosei(15, 2), _
                                                        True))
                '38「地方税法の特例の適用を受ける課税標準額に対する」
                If (DateValue("2022/04/01") <= UserContext.Komonsaki.FromJigyoNendo AndAlso handaiFlg <> False) OrElse _
                   htsChiho.M_HtsChihoBasicInfo(0).TodofukenBunkatukbn = "3" Then
                    report.Text("WA-C060-000-KAZEI-38", _
                                HtsReportCommon.NRSetFormat(.ShotokuwariKeigenKazeiGaku, _
                                                            FormatZeroHosei("#############", 3), _
                                                            OCRHosei(15, 3), _
                                                            True))
                    ' The special-rate tax follows the same pairing as the other tax amounts: cut
                    ' by 100 under OCR, and two fixed zeros on paper.
                    report.Text("WA-C060-000-ZEI-38", _
                                HtsReportCommon.NRSetFormat(.ShotokuwariKeigenZeiGaku, _
                                                            FormatZeroHosei("#############", 2), _
                                                            OCRHosei(15, 2), _
                                                            True))
                    '課税標準額に対する税率（38）
                    If 0 < .ShotokuwariKeigenZeiRitsu Then
                        report.Text("WA-C060-000-RITU-38", _
                                    HtsReportCommon.NRSetFormat(.ShotokuwariKeigenZeiRitsu, _
                                                                "#0.0000", 7, False))
                    End If
                End If
                '40「付加価値額」課税標準額（40）
                report.Text("WA-C060-000-KAZEI-40", _
                            HtsReportCommon.NRSetFormat(.FukakachiKazeiGaku, _
                                                        FormatZeroHosei("#############", 3), _
                                                        OCRHosei(15, 3), _
                                                        True))
                '↓↓2008.08.07 #3684
                '税額（40）
                report.Text("WA-C060-000-ZEI-40", _
                            HtsReportCommon.NRSetFormat(.FukakachiZeiGaku, _
                                                        FormatZeroHosei("#############", 2), _
                                                        OCRHosei(15, 2), _
                                                        True))
                '↑↑2008.08.07 #3684
                '42「資本割」　課税標準額（42）
                report.Text("WA-C060-000-KAZEI-42", _
                            HtsReportCommon.NRSetFormat(.ShihonKazeiGaku, _
                                                        FormatZeroHosei("#############", 3), _
                                                        OCRHosei(15, 3), _
                                                        True))
                '税額（42）
                report.Text("WA-C060-000-ZEI-42", _
                            HtsReportCommon.NRSetFormat(.ShihonZeiGaku, _
                                                        FormatZeroHosei("#############", 2), _
                                                        OCRHosei(15, 2), _
                                                        True))

                '44「収入割」　課税標準額（44）
                report.Text("WA-C060-000-KAZEI-44", _
                            HtsReportCommon.NRSetFormat(.ShunyuKazeiGaku, _
                                                        FormatZeroHosei("#############", 3), _
                                                        OCRHosei(15, 3), _
                                                        True))
                '税額（44）
                report.Text("WA-C060-000-ZEI-44", _
                            HtsReportCommon.NRSetFormat(.ShunyuZeiGaku, _
                                                        FormatZeroHosei("#############", 2), _
                                                        OCRHosei(15, 2), _
                                                        True))
                '税額（45）
                report.Text("WA-C060-000-ZEI-45", _
                    HtsReportCommon.NRSetFormat(.JigyoZeiTotal, _
                                                FormatZeroHosei("#############", 2), _
                                                OCRHosei(15, 2), _
                                                True))

                '「47」の区分確定欄税額
                If jigyoZeiGaku = True Then
                    ' jigyoZeiGaku, hojinWariGaku and kintoWariGaku can be False only after a
                    ' list-printing pass of EditDataSet. In edit printing these three fields are
                    ' always written.
                    report.Text("WA-C060-000-ZEI-47-U", _
                                        HtsReportCommon.NRSetFormat(.KakuteiToukiJigyoZeiGaku, _
                                                                    FormatZeroHosei("#############", 2), _
                                                                    OCRHosei(15, 2), _
                                                                    True))
                End If
                '2006.08.21
                '12の区分確定欄所得割の額
                If hojinWariGaku = True Then

                    report.Text("WA-C060-000-13-U", _
                                HtsReportCommon.NRSetFormat(.KakuteiToukiHojinZeiwariGaku, _
                                                            FormatZeroHosei("#############", 2), _
                                                            OCRHosei(15, 2), _
                                                            True))
                End If

                '2006.08.21
                '15の区分確定欄計算免除額
                If kintoWariGaku = True Then
                    report.Text("WA-C060-000-19-U", _
                                HtsReportCommon.NRSetFormat(.KintowariKakuteiKintowariGaku, _
                                                            FormatZeroHosei("#############", 2), _
                                                            OCRHosei(15, 2), _
                                                            True))
                End If

                '2006.08.21
                '51「納付すべき税額」の税額（49）
                report.Text("WA-C060-000-ZEI-49", _
                            HtsReportCommon.NRSetFormat(.NofuJigyoZeiGaku, _
                                                        FormatZeroHosei("#############", 2), _
                                                        OCRHosei(15, 2), _
                                                        True))
                '2006.08.21
                ''52「納付すべき税額」の所得割の額（50）
                report.Text("WA-C060-000-ZEI-50", _
                            HtsReportCommon.NRSetFormat(.NofuJigyoZeiShotokuwariGaku, _
                                                        FormatZeroHosei("#############", 2), _
                                                        OCRHosei(15, 2), _
                                                        True))
                '2006.08.21
                '53「納付すべき税額 付加価値額（51）
                report.Text("WA-C060-000-ZEI-51", _
                            HtsReportCommon.NRSetFormat(.NofuJigyoZeiFukakachiGaku, _
                                                        FormatZeroHosei("#############", 2), _
                                                        OCRHosei(15, 2), _
                                                        True))
                '2006.08.21
                '資本割の額「54」の「納付すべき税額」の資本割の額（55、56）
                report.Text("WA-C060-000-ZEI-52", _
                            HtsReportCommon.NRSetFormat(.NofuJigyoZeiShihonGaku, _
                                                        FormatZeroHosei("#############", 2), _
                                                        OCRHosei(15, 2), _
                                                        True))
                ''54「納付すべき税額」　収入割額（57）
                report.Text("WA-C060-000-ZEI-53", _
                            HtsReportCommon.NRSetFormat(.NofuJigyoZeiShunyuGaku, _
                                                        FormatZeroHosei("#############", 2), _
                                                        OCRHosei(15, 2), _
                                                        True))

                'OCR時は黒にて値は整数12桁表示
                If ocrDHFlg Then
                    '06「算定基準となる法人税額」
                    report.Text("WA-C060-000-06", _
                                HtsReportCommon.NRSetFormat(.KazeiHojinZei, "##########", 12, True))
                Else
                    '06「算定基準となる法人税額」
                    report.Text("WA-C060-000-06", _
                                HtsReportCommon.NRSetFormat(.KazeiHojinZei, "##########000", 15, True))

                End If


                '07「税額を分割する場合の課税標準額」
                report.Text("WA-C060-000-07", _
                            HtsReportCommon.NRSetFormat(.BunkatsuKazeiGaku, _
                                                        FormatZeroHosei("#############", 3), _
                                                        OCRHosei(15, 3), _
                                                        True))
                '13「法人税割額の計　法人税割額」
                report.Text("WA-C060-000-12", _
                                HtsReportCommon.NRSetFormat(.SashihikiHojinZeiwariGaku, _
                                                            FormatZeroHosei("#############", 2), _
                                                            OCRHosei(15, 2), _
                                                            True))
                '17の納付すべき法人税割額
                report.Text("WA-C060-000-16", _
                            HtsReportCommon.NRSetFormat(.NofuHojinZeiwariGaku, _
                                                        FormatZeroHosei("#############", 2), _
                                                        OCRHosei(15, 2), _
                                                        True))
                '↓↓2008.08.12 task#3738
                '19.1「1年間の計算免除額が」
                report.Text("WA-C060-000-18", _
                            HtsReportCommon.NRSetFormat(.KintowariNenKintowariGaku, _
                                                        FormatZeroHosei("#############", 2), _
                                                        OCRHosei(15, 2), _
                                                        True))
                '19.2「納付すべき法人税額」
                report.Text("WA-C060-000-20", _
                            HtsReportCommon.NRSetFormat(.KintowariNofuKintowariGaku, _
                                                        FormatZeroHosei("#############", 2), _
                                                        OCRHosei(15, 2), _
                                                        True))
                '19.3「納付すべき法人税割額」
                report.Text("WA-C060-000-21", _
                            HtsReportCommon.NRSetFormat(.NofuDofukenminZei, _
                                                        FormatZeroHosei("#############", 2), _
                                                        OCRHosei(15, 2), _
                                                        True))
                '↑↑2008.08.12 task#3738
                '↓↓2007/09/18

                '24 (4) 税率（25）
                report.Text("WA-C060-000-24", _
                            HtsReportCommon.NRSetFormat(.TokyoSpecialKazeiGaku, _
                                                        FormatZeroHosei("#############", 3), _
                                                        OCRHosei(15, 3), _
                                                        True))

                ' Rate and amount 25 are skipped only for code "13" with TokubetukuNinzu zero.
                ' Every other prefecture always gets them.
                If .TodofukenCode <> Syuto OrElse _
                   htsChiho.M_HtsChihoBasicInfo(0).TokubetukuNinzu <> 0 Then
                    '課税標準額に対する税率（25）
                    If 0 < .TokyoSpecialKazeiRitsu Then
                        report.Text("WA-C060-000-RITU-25", _
                                HtsReportCommon.NRSetFormat(.TokyoSpecialKazeiRitsu, _
                                                            "#0.00", 5, False))
                    End If
                    '24「道府県民税「所得割額の特例措置による控除額」 の額 」
                    report.Text("WA-C060-000-25", _
                        HtsReportCommon.NRSetFormat(.TokyoSpecialKazeiZei, "#############", 15, True))
                End If

                '24 (5) 課税標準額欄
                report.Text("WA-C060-000-26", _
                            HtsReportCommon.NRSetFormat(.TokyoshichosonKazeiGaku, _
                                                        FormatZeroHosei("#############", 3), _
                                                        OCRHosei(15, 3), _
                                                        True))

                ' 税率（27）
                '--首都23区の場合、特別区内人員数が0人なら出力しない--
                If .TodofukenCode = Syuto And _
                   htsChiho.M_HtsChihoBasicInfo(0).TokubetukuIgaiNinzu = 0 Then
                Else
                    '課税標準額に対する税率（27）
                    If 0 < .TokyoshichosonlKazeiRitsu Then
                        ' Rate and amount 27 are skipped only for code "13" with
                        ' TokubetukuIgaiNinzu zero.
                        report.Text("WA-C060-000-RITU-27", _
                                HtsReportCommon.NRSetFormat(.TokyoshichosonlKazeiRitsu, _
                                                            "#0.00", 5, False))  '2006.05.30 小数点起因のバグ分離対応
                    End If

                    '24「道府県民税「所得割額の特例措置による控除額」 の額 」
                    report.Text("WA-C060-000-27", _
                                HtsReportCommon.NRSetFormat(.TokyoshichosonlKazeiZei, "#############", 15, True))
                End If
                '↑↑2007/09/18
                '2010.01.05 eLTAX
                If ReportCommonInfo.Instance.Etax Then
                    ' E-filing only: the row's prefecture code and name go to their own fields.
                    report.Text("DEN-ZEI-TODOFUKEN-CD", .TodofukenCode)
                    report.Text("DEN-ZEI-TODOFUKEN-NM", .TodofukenName)
                End If
                '税務署名　「２　整理番号」
                If seiriBan = True Then
                    report.Text("WA-C060-000-Z-SEIRI-BAN", .NSeiriNumber)
                End If
                '2008.06.11 #3607
                If Not ocrDHFlg Then
                    '2008.06.04 #3738
                    If jigyosho = True Then
                        '事務所番号
                        report.Text("WA-C060-000-Z-ZIMUSYO", .NJimushoNumber)
                    End If
                End If
                ' Address output has three paths. E-filing always writes the head-office address,
                ' and writes the branch address and phone only with a separate head office. Paper
                ' with AddressOutputKbn "1" writes the sized branch field, then the head-office
                ' block when separate, then the phone. Paper with "0" writes none of these; the
                ' client address was printed earlier.
                If ReportCommonInfo.Instance.Etax Then
                    '30の「本社の所在地」
                    If BangouShiteiFlg Then
                        report.Text("WA-C000-001-SYOZAICHI", .NShitenAddress)
                        If Not NullReplace.NBool(.NTelKbn) Then
                            ' Example: parts "03", "1234" and "5678" give "03-1234-5678". Empty
                            ' parts keep their hyphens, so three empty parts give "--".
                            report.Text("WR-TEL-02", .TelShigaiRendo & "-" & .TelShinaiRendo & "-" & .TelBangoRendo)
                        Else
                            report.Text("WR-TEL-02", .TelShigai & "-" & .TelShinai & "-" & .TelBango)
                        End If
                    End If
                    ' On e-filing the head-office address goes to the unsized field even when it
                    ' equals the branch address.
                    report.Text("WA-C000-000-HONSYA-ADR", .NHontenAddress)
                    '②見本の場合
                ElseIf htsChiho.M_HtsChihoBasicInfo(0).AddressOutputKbn = "1" Then
                    '①所在地欄に記入する１事業所書ききれない　場合
                    '　欄に記入する１事業所の所在地（住所）　を記入
                    Select Case m_address
                        Case "0"
                            ' The field suffix follows m_address: none, "-2" or "-3". The
                            ' head-office address below uses the same suffix, so both lines share
                            ' one size.
                            report.Text("WA-C000-001-SYOZAICHI", .NShitenAddress)
                        Case "1"
                            report.Text("WA-C000-001-SYOZAICHI-2", .NShitenAddress)
                        Case "2"
                            report.Text("WA-C000-001-SYOZAICHI-3", .NShitenAddress)

                    End Select
                    ' The label is hidden first and shown again only for a separate head office,
                    ' so a single-office client prints no "(本社)".
                    report.Visible("WR-HONSYA", False)
                    If BangouShiteiFlg Then
                        'データがあり複数事業所の場合
                        report.Visible("WR-HONSYA", True)
                        report.Text("WR-HONSYA", "(本社)")
                        Select Case m_address
                            Case "0"
                                report.Text("WA-C000-000-HONSYA-ADR", .NHontenAddress)
                            Case "1"
                                report.Text("WA-C000-000-HONSYA-ADR-2", .NHontenAddress)
                            Case "2"
                                report.Text("WA-C000-000-HONSYA-ADR-3", .NHontenAddress)
                        End Select
                    End If
                    ''連続処理
                    If Not NullReplace.NBool(.NTelKbn) Then
                        ' Paper with kind "1" writes the phone whether or not a separate head
                        ' office exists, unlike e-filing.
                        report.Text("WR-TEL-02", .TelShigaiRendo & "-" & .TelShinaiRendo & "-" & .TelBangoRendo)
                    Else
                        report.Text("WR-TEL-02", .TelShigai & "-" & .TelShinai & "-" & .TelBango)
                    End If
                End If

                ' Throughout this form, a False ...Kbn (including DBNull, read through NBool)
                ' takes the value from the client master data (common, cmmKeiriTantosha or
                ' htsChiho). A True ...Kbn takes the value entered on this C06 row.
                If Not NullReplace.NBool(.NHojinFuriganaKbn) Then
                    ' Example: half-width katakana "ｱｲｳ" becomes full-width "アイウ" and then
                    ' hiragana "あいう".
                    report.Text("WA-B000-000-H-ﾌﾘｶﾞﾅ", _
                    StrConv(StrConv(common.M_CmmKomonsakiInfo(0).KomonsakiNameFurigana, VbStrConv.Wide), VbStrConv.Hiragana, 0))  '2010.08.07 No.196
                Else
                    report.Text("WA-B000-000-H-ﾌﾘｶﾞﾅ", _
                    StrConv(StrConv(.HojinFurigana, VbStrConv.Wide), VbStrConv.Hiragana, 0))  '2010.08.07 No.196
                End If
                If Not NullReplace.NBool(.NHojinNameKbn) Then
                    ' NHojinName is used when HojinNameKbn is True. Otherwise the client name from
                    ' the master is printed.
                    report.Text("WA-B000-000-H-MEI", common.M_CmmKomonsakiInfo(0).KomonsakiName)
                Else
                    report.Text("WA-B000-000-H-MEI", .NHojinName)
                End If

                '連続処理指定に対応
                If Not NullReplace.NBool(.NDaihyoshaFuriganaKbn) Then
                    ' The representative's furigana is always chosen and printed. Only the name
                    ' below depends on the output kind.
                    DaihyoshaFuriganaRennzoku = common.M_CmmKomonsakiInfo(0).DaihyoshaNameFurigana
                Else
                    DaihyoshaFuriganaRennzoku = .DaihyoshaFurigana
                End If
                ' Furigana are widened first and then turned into hiragana, so half-width katakana
                ' input also comes out as full-width hiragana.
                m_name = StrConv(StrConv(DaihyoshaFuriganaRennzoku, VbStrConv.Wide), VbStrConv.Hiragana)
                '代表者が1か、または2で本社欄指定がある場合名称出力
                If ReportCommonInfo.Instance.Etax OrElse _
                   (htsChiho.M_HtsChihoBasicInfo(0).DaihyoshaNameOutputKbn = "2" AndAlso BangouShiteiFlg <> False) OrElse _
                   htsChiho.M_HtsChihoBasicInfo(0).DaihyoshaNameOutputKbn = "1" Then
                    '代表者名称
                    If Not NullReplace.NBool(.NDaihyoshaNameKbn) Then
                        ' Reached for e-filing, for DaihyoshaNameOutputKbn "1", or for "2" when a
                        ' separate head office exists. Otherwise the name stays "" and shimeiFlg
                        ' stays False, so only the furigana is printed.
                        DaihyoshaNameRennzoku = common.M_CmmKomonsakiInfo(0).DaihyoshaName
                    Else
                        DaihyoshaNameRennzoku = .DaihyoshaName
                    End If
                    ' Set here only. The length test below uses it to skip the name field, while
                    ' the furigana is still written.
                    shimeiFlg = True

                End If
                ' E-filing writes both fields with no length test. With no name chosen, the name
                ' field receives "".
                If ReportCommonInfo.Instance.Etax Then
                    report.Text("WA-B000-000-DC-ﾌﾘｶﾞﾅ", m_name)
                    report.Text("WA-B000-000-DC-SHIMEI", DaihyoshaNameRennzoku)
                Else
                    ' Both strings are measured in Shift_JIS bytes after RTrim. If the furigana is
                    ' over 36 bytes or the name is over 18 bytes, both go to the small -S fields
                    ' together. Example: a 10-character full-width name is 20 bytes and switches
                    ' to -S.
                    If sjisEnc.GetByteCount(RTrim(m_name)) <= 36 AndAlso _
                       sjisEnc.GetByteCount(RTrim(DaihyoshaNameRennzoku)) <= 18 Then
                        ' Furigana and name switch field sets together, so they always share one
                        ' size even when only one of them is long. Example: a 20-byte furigana
                        ' with a 20-byte name uses the -S pair.
                        report.Text("WA-B000-000-DC-ﾌﾘｶﾞﾅ", m_name) '2010.08.07 No.196
                        '氏名がない場合スキップ
                        If shimeiFlg Then
                            report.Text("WA-B000-000-DC-SHIMEI", DaihyoshaNameRennzoku)
                        End If
                    Else
                        report.Text("WA-B000-000-DC-ﾌﾘｶﾞﾅ-S", m_name) '2010.08.07 No.196
                        '氏名がない場合スキップ
                        If shimeiFlg Then
                            report.Text("WA-B000-000-DC-SHIMEI-S", DaihyoshaNameRennzoku)
                        End If
                    End If
                End If
            End With
            '↓↓2007.01.31 No.21
            '作成責任者　(68,69)
            With c06.M_HtsC06(outputRow)
                ' Row (0) of cmmKeiriTantosha may be the seeded blank row with ID 0, and then the
                ' master furigana and name print blank.
                If Not NullReplace.NBool(.KeiriSekininshaFuriganaKbn) Then
                    KeiriSekininshaFuriganaRennzoku = cmmKeiriTantosha.M_CmmKomonsakiKeiriTantosha(0).KeiriTantoshaNameFurigana   '2007.09.29
                Else
                    KeiriSekininshaFuriganaRennzoku = .KeiriSekininshaFurigana
                End If
                m_name = StrConv(StrConv(KeiriSekininshaFuriganaRennzoku, VbStrConv.Wide), VbStrConv.Hiragana)
                ' Same output rule as the representative, using KeiriSekininshaOutputKbn.
                If ReportCommonInfo.Instance.Etax OrElse _
                   (htsChiho.M_HtsChihoBasicInfo(0).KeiriSekininshaOutputKbn = "2" AndAlso BangouShiteiFlg <> False) OrElse _
                   htsChiho.M_HtsChihoBasicInfo(0).KeiriSekininshaOutputKbn = "1" Then
                    If Not NullReplace.NBool(.NKeiriSekininshaNameKbn) Then
                        ' The officer's name from master data comes from the same row (0) as the
                        ' furigana above.
                        KeiriSekininshaNameRennzoku = cmmKeiriTantosha.M_CmmKomonsakiKeiriTantosha(0).KeiriTantoshaName   '2007.09.29
                    Else
                        KeiriSekininshaNameRennzoku = .KeiriSekininshaName
                    End If
                    shimeiFlg = True
                Else
                    ' shimeiFlg has to be reset here because it may still be True from the
                    ' representative block above. Without this, an empty accounting-officer name
                    ' would be printed whenever the representative's name was printed.
                    shimeiFlg = False
                End If
                ' As with the representative, e-filing writes both officer fields with no length
                ' test.
                If ReportCommonInfo.Instance.Etax Then
                    report.Text("KeiriSekininshaFurigana", m_name)
                    report.Text("WA-B000-000-C-KEIRI", KeiriSekininshaNameRennzoku)
                Else
                    ' Same 36/18 byte limits as the representative fields.
                    If sjisEnc.GetByteCount(RTrim(m_name)) <= 36 AndAlso _
                       sjisEnc.GetByteCount(RTrim(KeiriSekininshaNameRennzoku)) <= 18 Then
                        report.Text("KeiriSekininshaFurigana", m_name)
                        '氏名がない場合スキップ
                        If shimeiFlg Then
                            report.Text("WA-B000-000-C-KEIRI", KeiriSekininshaNameRennzoku)
                        End If
                    Else
                        ' The -S choice is made for this pair on its own, so the officer and the
                        ' representative can end up in different sizes.
                        report.Text("KeiriSekininshaFurigana-S", m_name)
                        '氏名がない場合スキップ
                        If shimeiFlg Then
                            report.Text("WA-B000-000-C-KEIRI-S", KeiriSekininshaNameRennzoku)
                        End If
                    End If
                End If
                '↑↑2007.01.31 No.21
                '33「課税標準額」計算免除額（81）
                report.Text("WA-C000-000-KAZEI-33", _
                            HtsReportCommon.NRSetFormat(.NShotokuwariSogakuKazeiGaku, "############0", 15, True)) '2005.07.25
                ''2006.8.25
                If 0 < .Shotokuwari400UnderZeiRitsu Then
                    ' Each rate is printed only when positive, so a zero rate leaves its box
                    ' blank.
                    report.Text("WA-C060-000-RITU-34", _
                            HtsReportCommon.NRSetFormat(.NShotokuwari400UnderZeiRitsu, _
                            "#0.0000", 7, False))
                End If
                ''2006.8.25
                If 0 < .Shotokuwari800UnderZeiRitsu Then
                    report.Text("WA-C060-000-RITU-35", _
                            HtsReportCommon.NRSetFormat(.NShotokuwari800UnderZeiRitsu, _
                            "#0.0000", 7, False))
                End If
                ''2006.8.25
                If 0 < .Shotokuwari800OverZeiRitsu Then
                    report.Text("WA-C060-000-RITU-36", _
                            HtsReportCommon.NRSetFormat(.NShotokuwari800OverZeiRitsu, _
                            "#0.0000", 7, False))
                End If

                ''2006.8.25
                '39「付加価値額」課税標準額（39）
                report.Text("WA-C060-000-KAZEI-39", _
                            HtsReportCommon.NRSetFormat(.NFukakachiSogaku, _
                            "#############", 15, True))

                '税率（40）
                If 0 < .FukakachiZeiRitsu Then
                    report.Text("WA-C060-000-RITU-40", _
                                HtsReportCommon.NRSetFormat(.NFukakachiZeiRitsu, _
                                "#0.0000", 7, False))
                End If

                '資本割　課税標準額（41）
                report.Text("WA-C060-000-KAZEI-41", _
                                HtsReportCommon.NRSetFormat(.NShihonSogaku, _
                                "#############", 15, True))

                ''2006.8.25
                ''42「資本割」 税率（42）
                If 0 < .ShihonZeiRitsu Then
                    ' The capital-levy rate prints only when positive, with the same four-decimal
                    ' pattern as the other levy rates.
                    report.Text("WA-C060-000-RITU-42", _
                                HtsReportCommon.NRSetFormat(.NShihonZeiRitsu, _
                                "#0.0000", 7, True))
                End If

                ''2006.8.25
                ''44収入割「　税率（44）
                If 0 < .ShunyuZeiRitsu Then
                    report.Text("WA-C060-000-RITU-44", _
                                HtsReportCommon.NRSetFormat(.NShunyuZeiRitsu, _
                                "#0.0000", 7, False))
                End If


                '45「《地法附則第11条に規定する和栗の表を調整控除に　の額》（注1）」2006.8.21
                report.Text("JigyoTokuteiKifuKojoGaku", _
                            HtsReportCommon.NRSetFormat(.NJigyoTokuteiKifuKojoGaku, _
                            "#############", 15, True))


                '46「（地法附則第11条調整控除に含まれていない額を含む）》（注2）」
                report.Text("WA-C060-000-ZEI-46", _
                            HtsReportCommon.NRSetFormat(.NKasoKeiriJigyoZeiKojoGaku, _
                            "#############", 15, True))

                '47「第２項 地方税法及び 地方税法附則第11条」の区分確定欄の金額
                report.Text("SashihikiJigyoZeiGaku", _
                            HtsReportCommon.NRSetFormat(.SashihikiJigyoZeiGaku, _
                            FormatZeroHosei("#############", 2), _
                            OCRHosei(15, 2), _
                            True))

                '48「（地法附則第11条の２の規定適用分に含まれ ていない額を含む）》（注3）」 2008/01/22 旧38
                report.Text("WA-C060-000-ZEI-48", _
                                    HtsReportCommon.NRSetFormat(.NSozeiJigyoZeiKojoGaku, _
                                    "#############", 15, True))

                '54の納付税額　 「第２項　控除不足額」　旧50と統合 2011.1.17
                report.Text("WA-C060-000-ZEI-54", _
                                    HtsReportCommon.NRSetFormat(.NNofuJigyoZeiMikomiGaku, _
                                    "#############", 15, True))

                '55の差引所得割額 控除不足額 NOと統合 2011.1.17
                report.Text("WA-C060-000-ZEI-55", _
                                    HtsReportCommon.NRSetFormat(.NSashihikiJigyoZei, _
                                    "#############", 15, True))

                '73「徴収猶予額」 2006.08.21
                report.Text("WA-C060-000-73", _
                            HtsReportCommon.NRSetFormat(.NChoshuYuyoZeiGaku, _
                            "#############", 15, True))

                'SHOTOKUWARI
                report.Text("WA-C060-000-KAZEI-56", _
                    HtsReportCommon.NRSetFormat(.ShotokuwariKazei, _
                                                FormatZeroHosei("#############", 2), _
                                                OCRHosei(15, 2), _
                                                True))
                '2015.01.22
                If NullReplace.NDec(.ShotokuwariZeiritsu) <> 0 Then
                    ' Rates 56 and 57 use NDec, so DBNull is treated as zero and leaves the box
                    ' blank.
                    report.Text("WA-C060-000-RITU-56", _
                                        HtsReportCommon.NRSetFormat(.ShotokuwariZeiritsu, _
                                        "##0.0", 5, True))
                End If

                ' Under OCR this amount was already cut by 100, so the pattern passed here is the
                ' plain one in width 13.
                report.Text("WA-C060-000-ZEI-56", _
                    HtsReportCommon.NRSetFormat(.ShotokuwariZeigaku, _
                                                FormatZeroHosei("#############", 2), _
                                                OCRHosei(15, 2), _
                                                True))
                'SHUNYU
                report.Text("WA-C060-000-KAZEI-57", _
                   HtsReportCommon.NRSetFormat(.ShunyuwariKazei, _
                                               FormatZeroHosei("#############", 2), _
                                               OCRHosei(15, 2), _
                                               True))
                '2015.01.22
                If NullReplace.NDec(.ShunyuwariZeiritsu) <> 0 Then
                    ' Rates 56 and 57 use the one-decimal pattern "##0.0" in width 5, unlike the
                    ' four-decimal rates above.
                    report.Text("WA-C060-000-RITU-57", _
                                        HtsReportCommon.NRSetFormat(.ShunyuwariZeiritsu, "##0.0", 5, True))
                End If

                report.Text("WA-C060-000-ZEI-57", _
                    HtsReportCommon.NRSetFormat(.ShunyuwariZeigaku, _
                                                FormatZeroHosei("#############", 2), _
                                                OCRHosei(15, 2), _
                                                True))
                'total
                report.Text("WA-C060-000-ZEI-58", _
                    HtsReportCommon.NRSetFormat(.TotalChihohojin, _
                                                FormatZeroHosei("#############", 2), _
                                                OCRHosei(15, 2), _
                                                True))


                '59「控除額」　控除額
                report.Text("WA-C060-000-ZEI-59", _
                    HtsReportCommon.NRSetFormat(.NKasokeiriKojogaku, _
                                                "#############", 15, True))
                '第４項地方税特別法人税等 差引税額
                report.Text("SashihikiTokubetsuZeiGaku", _
                    HtsReportCommon.NRSetFormat(.SashihikiTokubetsuZeiGaku, _
                                                FormatZeroHosei("#############", 2), _
                                                OCRHosei(15, 2), _
                                                True))


                '61の区分確定美決算分
                If TokubetsuZeiGaku = True Then
                    ' TokubetsuZeiGaku, like the other "-U" switches, can be off only after a
                    ' list-printing pass of EditDataSet.
                    report.Text("WA-C060-000-ZEI-60-U", _
                                        HtsReportCommon.NRSetFormat(.TokiChihohojin, _
                                                                    FormatZeroHosei("#############", 2), _
                                                                    OCRHosei(15, 2), _
                                                                    True))
                End If

                '62「（地法附則第18条の2の規定の適用を受ける都道府県に係る部分に限る）」
                '２　地方法人特別税の納付すべき税額　 合計額の控除額
                report.Text("WA-C060-000-ZEI-61", _
                    HtsReportCommon.NRSetFormat(.NSozeiJoyakuKojogaku, _
                                                "#############", 15, True))


                '63「地方法人特別税の納付すべき税額「5」合計額の控除額」　中間
                report.Text("WA-C060-000-ZEI-62", _
                    HtsReportCommon.NRSetFormat(.NofusubekiTokubetsuzeigaku, _
                                                FormatZeroHosei("#############", 2), _
                                                OCRHosei(15, 2), _
                                                True))


                '64
                report.Text("WA-C060-000-ZEI-63", _
                    HtsReportCommon.NRSetFormat(.NMikomiNofuGaku, _
                                                "#############", 15, True))
                '↓差引納付額
                report.Text("WA-C060-000-ZEI-64", _
                                    HtsReportCommon.NRSetFormat(.NSashihiki, _
                                    "#############", 15, True))

                '08「法人税割額の計　法人税割額」
                If 0 < .HojinZeiwariRitsu Then
                    ' Rate 08 uses two decimals. The amount 08 below is printed every time, with a
                    ' trailing '0' placeholder.
                    report.Text("WA-C060-000-RITU-08", _
                                HtsReportCommon.NRSetFormat(.NHojinZeiwariRitsu, _
                                "#0.00", 5, False))
                End If
                report.Text("WA-C060-000-08", _
                            HtsReportCommon.NRSetFormat(.NHojinZeiwariGaku, _
                            "############0", 15, True)) '2005.07.25

                ''2007.6.29
                report.Text("TokuteiKifuKojoGaku", _
                            HtsReportCommon.NRSetFormat(.NTokuteiKifuKojoGaku, _
                            "#############", 15, True))
                '2008.06.20 #3785 recover
                report.Text("ForeignShotokuKojoGaku", _
                                  HtsReportCommon.NRSetFormat(.NForeignShotokuKojoGaku, _
                                  "#############", 15, True))

                '2008.09.22 #4046
                '08「外国法人税額 (100)」
                report.Text("WA-C060-000-09", _
                            HtsReportCommon.NRSetFormat(.NForeignHojinKojoGaku, _
                            "#############", 15, True))

                '2007.6.29
                report.Text("WA-C060-000-10", _
                                   HtsReportCommon.NRSetFormat(.NKasoKeiriHojinZeiwariKojoGaku, _
                                   "#############", 15, True))

                '14
                report.Text("WA-C060-000-14", _
                            HtsReportCommon.NRSetFormat(.NSozeiHojinZeiwariKojoGaku, _
                            "#############", 15, True))

                '2006.08.21
                '17「所得割額の特例措置」の月数
                report.Text("WA-C060-000-TUKI-17", _
                                    HtsReportCommon.NRSetFormat(.NKintowariJimushoTsuki, _
                                    "##", 2, False))

                '18「(1) 1年間の計算免除額」
                report.Text("WA-C060-000-KEISAN-18", _
                            HtsReportCommon.NRSetFormat(.NKintowariNenGaku, _
                            "##,###,###,###", 16, True)) '2005.07.19

                '22「納付すべき法人税額」 2006.08.21
                report.Text("WA-C060-000-22", _
                            HtsReportCommon.NRSetFormat(.NMikomiNofuZei, _
                            "#############", 15, True)) '2005.07.19

                '23「納付すべき法人税割額」
                report.Text("WA-C060-000-23", _
                            HtsReportCommon.NRSetFormat(.NSashihikiDofukenminZei, _
                            "#############", 15, True)) '2005.07.19

                ''2007.6.29
                report.Text("WA-C060-000-74", _
                                   HtsReportCommon.NRSetFormat(.NKanpuchukanNofuGaku, _
                                   "#############", 15, True))

                'OCR用　新規追加 2011/03/31
                Dim svTyoBool2 As Boolean
                ' svTyoBool2 selects which rule governs the refund bank block. Example: for an OCR
                ' list print of a code "13" row, only kampuKinyuKikan counts, so switching that
                ' item off hides the block even with a refund due. In every other case the block
                ' prints when KampuKinyuOutputKbn is True or outputFlag is False.
                If ocrDHFlg AndAlso _
                    ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.List AndAlso _
                    .TodofukenCode.Equals(Syuto) Then
                    svTyoBool2 = True
                Else
                    svTyoBool2 = False
                End If
                '2011/08/23
                If (Not svTyoBool2 AndAlso _
                    (htsChiho.M_HtsChihoBasicInfo(0).KampuKinyuOutputKbn OrElse outputFlag = False)) OrElse _
                   (svTyoBool2 AndAlso kampuKinyuKikan) Then
                    ' E-filing writes the -F and -S fields with no length test. For paper, bank
                    ' and branch names go to the normal field under OCR or at 14 Shift_JIS bytes
                    ' or fewer, and to the -F field otherwise. Account numbers over 10 bytes after
                    ' RTrim go to the -S field.
                    If ReportCommonInfo.Instance.Etax Then
                        ' E-filing bank text: bank, branch and account each come from the local
                        ' master when their Kbn is False and from the row when True. The
                        ' deposit-type marks and text below are shared with paper output.
                        If Not NullReplace.NBool(.NKampuKinyuBankNameKbn) Then
                            report.Text("WA-C000-000-G-NAME-F", htsChiho.M_HtsChihoBasicInfo(0).NKampuKinyuBankName)
                        Else
                            report.Text("WA-C000-000-G-NAME-F", .NKampuKinyuBankName)
                        End If
                        If Not NullReplace.NBool(.NKampuKinyuShitenNameKbn) Then
                            report.Text("WA-C000-000-G-SHITEN-F", htsChiho.M_HtsChihoBasicInfo(0).NKampuKinyuShitenName)
                        Else
                            report.Text("WA-C000-000-G-SHITEN-F", .NKampuKinyuShitenName)
                        End If
                        If Not .KampuKinyuKozaNumberKbn Then
                            report.Text("WA-C000-000-G-KOZA-S", htsChiho.M_HtsChihoBasicInfo(0).NKampuKinyuKozaNumber)
                        Else
                            report.Text("WA-C000-000-G-KOZA-S", .NKampuKinyuKozaNumber)
                        End If
                    Else
                        'OCR時14バイト以下の場合も区分納付出力
                        If ocrDHFlg OrElse sjisEnc.GetByteCount(NullReplace.NStr(.NKampuKinyuBankName)) <= 14 Then
                            ' With a False name Kbn, the bank name printed comes from the local
                            ' master data.
                            If Not NullReplace.NBool(.NKampuKinyuBankNameKbn) Then
                                report.Text("WA-C000-000-G-NAME", _
                                    htsChiho.M_HtsChihoBasicInfo(0).NKampuKinyuBankName) '2007.6.29
                            Else
                                report.Text("WA-C000-000-G-NAME", .NKampuKinyuBankName)
                            End If
                            '金融機関名
                            '↓14バイト以上の場合小ﾌｫﾝﾄ出力 2010.07.26
                        Else
                            ' Example: a bank name of 7 full-width characters is 14 bytes and uses
                            ' the normal field. 8 characters make 16 bytes and use -F. Under OCR
                            ' the normal field is used at any length.
                            If Not NullReplace.NBool(.NKampuKinyuBankNameKbn) Then
                                report.Text("WA-C000-000-G-NAME-F", _
                                    htsChiho.M_HtsChihoBasicInfo(0).NKampuKinyuBankName) '2007.6.29
                            Else
                                report.Text("WA-C000-000-G-NAME-F", .NKampuKinyuBankName)
                            End If
                        End If

                        'OCR時14バイト以下の揚合も区分納付出力
                        If ocrDHFlg OrElse sjisEnc.GetByteCount(NullReplace.NStr(.NKampuKinyuShitenName)) <= 14 Then
                            '2007.06.04 No.23
                            If Not NullReplace.NBool(.NKampuKinyuShitenNameKbn) Then
                                ' The branch name follows the same source rule and the same
                                ' 14-byte limit as the bank name.
                                report.Text("WA-C000-000-G-SHITEN", _
                                    htsChiho.M_HtsChihoBasicInfo(0).NKampuKinyuShitenName) '2007.6.29
                            Else
                                report.Text("WA-C000-000-G-SHITEN", .NKampuKinyuShitenName)
                            End If
                        Else
                            '↓14バイト以上の場合小ﾌｫﾝﾄ出力 2010.07.26
                            If Not NullReplace.NBool(.NKampuKinyuShitenNameKbn) Then
                                report.Text("WA-C000-000-G-SHITEN-F", _
                                    htsChiho.M_HtsChihoBasicInfo(0).NKampuKinyuShitenName) '2007.6.29
                            Else
                                report.Text("WA-C000-000-G-SHITEN-F", .NKampuKinyuShitenName)
                            End If
                        End If

                        '↓↓2008.06.04 #3738
                        If Not .KampuKinyuKozaNumberKbn Then
                            '2014.07.06
                            '↓10バイト以上の場合
                            If sjisEnc.GetByteCount(RTrim(NullReplace.NStr(htsChiho.M_HtsChihoBasicInfo(0).NKampuKinyuKozaNumber))) <= 10 Then
                                ' Example: a 7-digit account number is 7 bytes and goes to
                                ' WA-C000-000-G-KOZA. An entry of 11 half-width characters goes to
                                ' the -S field. The OCR flag plays no part in this test.
                                report.Text("WA-C000-000-G-KOZA", _
                                            htsChiho.M_HtsChihoBasicInfo(0).NKampuKinyuKozaNumber)  '2007.6.29
                            Else
                                report.Text("WA-C000-000-G-KOZA-S", _
                                            htsChiho.M_HtsChihoBasicInfo(0).NKampuKinyuKozaNumber) '2007.6.29
                            End If
                            '2014.07.16
                            '↓10バイト以上の場合
                        Else
                            If sjisEnc.GetByteCount(RTrim(NullReplace.NStr(.NKampuKinyuKozaNumber))) <= 10 Then
                                report.Text("WA-C000-000-G-KOZA", .NKampuKinyuKozaNumber)
                            Else
                                report.Text("WA-C000-000-G-KOZA-S", .NKampuKinyuKozaNumber)
                            End If
                        End If
                    End If
                    '普通名

                    If Not .KampuKinyuYokinNameKbn Then
                        ' Only "普通" and "当座" (after Trim) select a mark. Any other account type
                        ' hides both marks.
                        If Trim(htsChiho.M_HtsChihoBasicInfo(0).KampuKinyuYokinName) = "普通" Then
                            ' Example: "普通 " with a trailing space still matches after Trim and
                            ' shows CIRCLE-KOUZA-01.
                            report.Visible("CIRCLE-KOUZA-01", True)
                            report.Visible("CIRCLE-KOUZA-02", False)
                        ElseIf Trim(htsChiho.M_HtsChihoBasicInfo(0).KampuKinyuYokinName) = "当座" Then
                            report.Visible("CIRCLE-KOUZA-02", True)
                            report.Visible("CIRCLE-KOUZA-01", False)
                        Else
                            report.Visible("CIRCLE-KOUZA-02", False)
                            report.Visible("CIRCLE-KOUZA-01", False)
                        End If
                    Else
                        If Trim(.KampuKinyuYokinName) = "普通" Then
                            report.Visible("CIRCLE-KOUZA-01", True)
                            report.Visible("CIRCLE-KOUZA-02", False)
                        ElseIf Trim(.KampuKinyuYokinName) = "当座" Then
                            report.Visible("CIRCLE-KOUZA-02", True)
                            report.Visible("CIRCLE-KOUZA-01", False)
                        Else
                            report.Visible("CIRCLE-KOUZA-02", False)
                            report.Visible("CIRCLE-KOUZA-01", False)
                        End If
                    End If

                    ' The deposit-type text is written in every mode where the block runs,
                    ' independent of which mark was chosen.
                    If Not NullReplace.NBool(.NKampuKinyuYokinNameKbn) Then
                        report.Text("WA-C000-000-G-YOKIN", _
                                    htsChiho.M_HtsChihoBasicInfo(0).NKampuKinyuYokinName) '2009.07.02
                    Else
                        report.Text("WA-C000-000-G-YOKIN", _
                                    .NKampuKinyuYokinName) '2009.07.02
                    End If
                Else
                    ' When the block is skipped only the two marks are hidden. No bank, branch or
                    ' account text is written for this row.
                    report.Visible("CIRCLE-KOUZA-02", False)
                    report.Visible("CIRCLE-KOUZA-01", False)
                End If
                Dim JimushoName As String = ""
                ' A False HtsJimushoNameKbn takes the office name from the client settings, and a
                ' True one takes the name entered on the row.
                If Not .HtsJimushoNameKbn Then
                    ' The name from the client settings is fetched with this instance's
                    ' UserContext. Under OCR that is the context EditDataSetC06 received.
                    JimushoName = FwkKomonsakiUtil.GetKomonsakiJimushoName(Me.UserContext)
                Else
                    JimushoName = .HtsJimushoName
                End If
                ' JimushoName is chosen even when printJimushoName is off, because the accountant
                ' block below uses it to pick a field.
                If printJimushoName Then
                    ''2008.06.11 #3607
                    If Not ocrDHFlg Then
                        ' Printed forms are vertical, so dashes and brackets are swapped for their
                        ' vertical forms. OCR keeps the text as entered.
                        JimushoName = VerticalReplace(JimushoName)
                    End If
                    report.Text("JimushoName", JimushoName) '2007.08.02 No.10
                End If

                Dim SetuzokuKanyoZeirishi As String = ""
                If Not .KanyoZeirishiNameKbn Then
                    ' Paper output follows KanyoZeirishiNameKbn. E-filing replaces this value, as
                    ' the note below says.
                    SetuzokuKanyoZeirishi = FwkKomonsakiUtil.GetKomonsakiZeirishiName(Me.UserContext)
                Else
                    SetuzokuKanyoZeirishi = .KanyoZeirishiName
                End If
                If kanyoZeirishi = True Then
                    ' E-filing ignores KanyoZeirishiNameKbn and always uses the name from
                    ' GetKomonsakiDssZeirishiName.
                    If ReportCommonInfo.Instance.Etax Then
                        report.Text("DEN-ZEIRISHIMEI", FwkKomonsakiUtil.GetKomonsakiDssZeirishiName(Me.UserContext))
                    Else
                        'OCR時1行まで縦書変換の必要無し
                        If Not ocrDHFlg Then
                            ' Example: "（株）" becomes "∧株∨", and "ー" becomes "｜".
                            SetuzokuKanyoZeirishi = VerticalReplace(SetuzokuKanyoZeirishi)
                            ' Without an office name, the accountant's name moves to the
                            ' WA-ZEIRISHIMEI-01 field.
                            If JimushoName = "" Then
                                ' Example: with no office name, a paper form writes the accountant
                                ' name to WA-ZEIRISHIMEI-01. With an office name, it goes to
                                ' KanyoZeirishiName.
                                report.Text("WA-ZEIRISHIMEI-01", SetuzokuKanyoZeirishi)
                            Else
                                report.Text("KanyoZeirishiName", SetuzokuKanyoZeirishi)
                            End If
                        Else
                            ' Under OCR, names over 26 Shift_JIS bytes go to the small -S fields.
                            Dim enc = System.Text.Encoding.GetEncoding("Shift_JIS")
                            ' This test counts the untrimmed string. Example: 13 full-width
                            ' characters make 26 bytes and use the normal field, while 14 use -S.
                            Dim length As Integer = enc.GetByteCount(SetuzokuKanyoZeirishi)
                            If JimushoName = "" Then
                                If length <= 26 Then
                                    report.Text("WA-ZEIRISHIMEI-01", SetuzokuKanyoZeirishi)
                                Else
                                    report.Text("WA-ZEIRISHIMEI-01-S", SetuzokuKanyoZeirishi)
                                End If
                            Else
                                If length <= 26 Then
                                    report.Text("KanyoZeirishiName", SetuzokuKanyoZeirishi)
                                Else
                                    report.Text("KanyoZeirishiName-S", SetuzokuKanyoZeirishi)
                                End If
                            End If
                        End If


                    End If

                End If
            End With
            '↓↓2007.08.22
            With htsChiho.M_HtsChihoBasicInfo(0)
                '資産の内訳　期末資本金の額
                '↓↓2008.10.09 #4273
                If common.M_CmmKomonsakiInfo(0).Shihonkin = 0 Then
                    ' Same zero-capital choice as the capital field above.
                    report.Text("KimatsuShihonto", _
                                HtsReportCommon.NRSetFormat( _
                                .NKimatsuShihonto, "#############", 15, True))
                Else
                    ' Example: a client with capital 0 prints the N-prefixed period-end amount.
                    ' Otherwise the plain amount prints, with a trailing '0' placeholder.
                    report.Text("KimatsuShihonto", _
                        HtsReportCommon.NRSetFormat(.KimatsuShihonto, "############0", 15, True))
                End If
                '↑↑2008.10.09 #4273

                '↓↓2007.06.01
                If htsBasic.M_HtsBasicInfo(0).ShinkokuKbn = "1" Then

                    'OCR時は赤枠なし
                    If Not ocrDHFlg Then
                        '事業年度終了日　申請時期該当　修正申告
                        If Not .IsShinkokuKisoEraNull() Then
                            ' The stored era number is turned into era text. With no era stored,
                            ' the context's default era is used instead. Year, month and day below
                            ' print whether or not an era was stored.
                            report.Text("ShinkokuKisoDate-Era", _
                                        HtsReportCommon.ConvertEraNumbertToEra(NullReplace.NInt(.NShinkokuKisoEra)))
                        Else
                            report.Text("ShinkokuKisoDate-Era", _
                                        HtsReportCommon.GetDefaultEra(UserContext))
                        End If
                    End If
                    report.Text("ShinkokuKisoDate-Year", _
                                HtsReportCommon.NRSetFormat(.NShinkokuKisoYear, "##", 2, True))
                    report.Text("ShinkokuKisoDate-Month", _
                                HtsReportCommon.NRSetFormat(.NShinkokuKisoMonth, "##", 2, True))
                    report.Text("ShinkokuKisoDate-Day", _
                                HtsReportCommon.NRSetFormat(.NShinkokuKisoDay, "##", 2, True))
                    ' Exactly one of the four basis marks is shown for "1" to "4". "0" and any
                    ' other value hide all four.
                    Select Case .ShinkokuKisoKbn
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
                    '事業年度終了日　非申請時期
                    If Not ocrDHFlg Then
                        ' For other return kinds only the default era is written, and only on
                        ' paper. All four basis marks are hidden, and year, month and day stay
                        ' blank.
                        report.Text("ShinkokuKisoDate-Era", _
                                    HtsReportCommon.GetDefaultEra(UserContext))
                    End If
                    report.Visible("ShinkokuKisoKbn-01", False)
                    report.Visible("ShinkokuKisoKbn-02", False)
                    report.Visible("ShinkokuKisoKbn-03", False)
                    report.Visible("ShinkokuKisoKbn-04", False)
                End If
                '↑↑2007.06.01
                '2007.07.31
                '所得に関する内訳　「所得の金額　63」
                '所得に関する内訳　所得の金額　差引計（65)
                '所得に関する内訳　差引計　所得金額 ‐所得金額に加算されるべき所得税額(64)
                '所得に関する内訳　外国法人税等の額（66）　 

                If DisplayCheck() = True Then
                    '63「所得の金額」 所得の金額　63)
                    report.Text("WA-C000-000-65", _
                                HtsReportCommon.NRSetFormat(.ShotokuGaku, "############0", 15, True))

                    '65 所得に関する内訳　所得の金額　差引計
                    report.Text("WA-C000-000-66", _
                                HtsReportCommon.NRSetFormat(.NShotokuKasanShotokuZei, "#############", 15, True))


                    '66 所得に関する内訳　差引計　所得金額 
                    report.Text("WA-C000-000-67", _
                                HtsReportCommon.NRSetFormat(.NShotokuToshiKuriireGaku, "#############", 15, True))

                    '67 所得に関する内訳　外国法人税等の額
                    report.Text("WA-C000-000-68", _
                                HtsReportCommon.NRSetFormat(.NShotokuToshiModoshiGaku, "#############", 15, True))

                    '68 所得に関する内訳　（退職年金等積立金に対する法人税額）
                    report.Text("WA-C000-000-69", _
                                HtsReportCommon.NRSetFormat(.NShotokuGaikokuHojinZei, "#############", 15, True))

                    '69 所得に関する内訳　計
                    report.Text("ShotokuSashihikiTotal", _
                                HtsReportCommon.NRSetFormat(.NShotokuSashihikiTotal, "#############", 15, True))

                    '差引計_所得の金額　内訳書のみ
                    report.Text("ShotokuToukiKojoGaku", _
                                HtsReportCommon.NRSetFormat(.ShotokuToukiKojoGaku, "############0", 15, True))  '2013.01.10 REDMINE No.32392 (HTC60000.phrのみ出力）

                End If

                '課税標準　特定寄付金額　　　２０（１）　（地方税法第734条２項）
                report.Text("WA-C000-000-72", _
                            HtsReportCommon.NRSetFormat(.HojinShotokuGaku, "############0", 15, True))

                '事業税遷延措置
                If .ShinkokuEnchoJigyoKbn = True Then
                    ' Each extension flag hides the mark that does not apply.
                    report.Visible("CIRCLE-ENTYOU-Z-02", False)
                Else
                    ' Example: ShinkokuEnchoJigyoKbn True hides CIRCLE-ENTYOU-Z-02 and leaves -01
                    ' as the form has it. False hides -01 instead.
                    report.Visible("CIRCLE-ENTYOU-Z-01", False)
                End If
                '県民税遷延措置
                If .ShinkokuEnchoHojinKbn = True Then
                    report.Visible("CIRCLE-ENTYOU-H-02", False)
                Else
                    ' The inhabitant-tax extension marks follow the same rule, driven by
                    ' ShinkokuEnchoHojinKbn.
                    report.Visible("CIRCLE-ENTYOU-H-01", False)
                End If

                '確定決算額
                If htsBasic.M_HtsBasicInfo(0).HojinKbn = "0" OrElse _
                   htsBasic.M_HtsBasicInfo(0).HojinKbn = "1" OrElse _
                   htsBasic.M_HtsBasicInfo(0).HojinKbn = "2" OrElse _
                   htsBasic.M_HtsBasicInfo(0).HojinKbn = "3" Then
                    ' HojinKbn "0" to "3" use the plain value with a trailing '0' placeholder.
                    ' Other kinds use the N-prefixed value.
                    report.Text("WA-C000-000-HJ-KAKUTEI", _
                            HtsReportCommon.NRSetFormat(.TokiKakuteiGaku, "##########0", 16, True))
                Else
                    report.Text("WA-C000-000-HJ-KAKUTEI", _
                            HtsReportCommon.NRSetFormat(.NTokiKakuteiGaku, "###########", 16, True))
                End If

                ' youhiFlg stays False for SeisanHojinKbn "1", "2" or any value not tested here.
                ' For "0" with ShinkokuKbn "0" or "1", it is True for the handaiFlg case or for a
                ' non-zero ShunyuGaku. Otherwise it follows YokukiChukanShinkokuKbn.
                If htsBasic.M_HtsBasicInfo(0).SeisanHojinKbn.Equals("1") OrElse _
                   htsBasic.M_HtsBasicInfo(0).SeisanHojinKbn.Equals("2") Then
                    ' Example: SeisanHojinKbn "0", ShinkokuKbn "0", HojinKbn "0",
                    ' FutsuHojinIppanShadanKbn False and capital 200,000,000 give True. The same
                    ' client with capital 80,000,000 and ShunyuGaku 0 takes
                    ' YokukiChukanShinkokuKbn instead.
                    youhiFlg = False
                ElseIf htsBasic.M_HtsBasicInfo(0).SeisanHojinKbn.Equals("0") Then
                    If (htsBasic.M_HtsBasicInfo(0).ShinkokuKbn = "0" OrElse _
                        htsBasic.M_HtsBasicInfo(0).ShinkokuKbn = "1") AndAlso _
                       htsBasic.M_HtsBasicInfo(0).HojinKbn = "0" AndAlso _
                       htsBasic.M_HtsBasicInfo(0).FutsuHojinIppanShadanKbn = False AndAlso _
                       common.M_CmmKomonsakiInfo(0).Shihonkin > 100000000 Then
                        '内国法人かつ公益法人でない普通法人、一般社団法人で
                        '資本金の額又は出資金の額が１億円超の場合
                        youhiFlg = True
                    ElseIf (htsBasic.M_HtsBasicInfo(0).ShinkokuKbn = "0" OrElse _
                            htsBasic.M_HtsBasicInfo(0).ShinkokuKbn = "1") AndAlso _
                           .ShunyuGaku <> 0 Then
                        '特例の判定処理の不具合を調整 2008.09.22 #4075
                        youhiFlg = True
                    Else
                        ' Also reached for ShinkokuKbn "2", whatever the capital or revenue.
                        youhiFlg = .YokukiChukanShinkokuKbn
                    End If
                End If

                '法人税額の申告書提出期限延長の特例の判定 2007.05.07
                If youhiFlg Then
                    ' Only the opposite mark is hidden, so the matching mark is left as the form
                    ' shows it. The same pattern is used for the ENTYOU and KOKUGAI marks.
                    report.Visible("CIRCLE-YOUHI-02", False)
                Else
                    report.Visible("CIRCLE-YOUHI-01", False)
                End If
                '国外関連者取引有無の表示　2007.10.27
                If .KokugaiKanrenshaKbn Then
                    ' Example: KokugaiKanrenshaKbn True hides CIRCLE-KOKUGAI-02. False hides -01.
                    report.Visible("CIRCLE-KOKUGAI-02", False)
                Else
                    report.Visible("CIRCLE-KOKUGAI-01", False)
                End If

                '2008.06.09 #3741 右詰められたコンマを刷る
                '課税標準額「1」
                report.Text("WA-C060-000-01-O", _
                            HtsReportCommon.NRSetFormat(.NKazeiStandardShitohitokuZeigaku, _
                                             "#############", 15, True))

                '課税標準額「1」
                report.Text("WA-C060-000-01", _
                            HtsReportCommon.NRSetFormat(.NKazeiStandardZeigaku, _
                                             "############0", 15, True))

                '課税標準　課税標準額　特別控除額　　　２０（８）　（地方税法附則第8条)
                report.Text("KazeiStandardSpecialKojoGaku", _
                            HtsReportCommon.NRSetFormat(.NKazeiStandardSpecialKojoGaku, _
                                                        "#############", 15, True))
                '課税標準　課税標準額　寡婦（寡夫)->寡婦　　　２０（８）　（地方税法734条３項２）
                report.Text("WA-C060-000-04", _
                            HtsReportCommon.NRSetFormat(.NKazeiStandardKampuKojoGaku, _
                            "#############", 15, True))

                '課税標準　課税標準額　差引課税標準額２０（１２）
                report.Text("WA-C060-000-05", _
                            HtsReportCommon.NRSetFormat(.NKazeiStandardTaishokuNenkinHojinZei, _
                                             "#############", 15, True))

                '課税標準　課税所得または欠損金額　「収入金額　51」

                report.Text("WA-C000-000-43", _
                            HtsReportCommon.NRSetFormat(.ShunyuGaku, _
                            "#############", 15, True))  'update #4115 2008.10.17
            End With
            '↑↑2007.08.22
            '2009.01.26 eLTAX Start
            If ReportCommonInfo.Instance.Etax Then

                ' E-filing needs Gregorian dates as year, two-digit month and two-digit day.
                ' Example: 2024/4/1 becomes "20240401".
                report.Text("DEN-SEIREKI-ZGYMD", HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Year, "####", 4, False) & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Month, "00", 2, False) & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Day, "00", 2, False))
                ' These dates come straight from the context's fiscal year and are not gated by
                ' jigyoNendo.
                report.Text("DEN-SEIREKI-IGYMD", HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Year, "####", 4, False) & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Month, "00", 2, False) & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Day, "00", 2, False))

                ' The basis date is sent only for an amended return (ShinkokuKbn "1") with all
                ' four parts present, converted from era form to a Gregorian date.
                If htsBasic.M_HtsBasicInfo(0).ShinkokuKbn.Equals("1") AndAlso _
                        Not IsDBNull(htsChiho.M_HtsChihoBasicInfo(0).NShinkokuKisoEra) AndAlso _
                        Not IsDBNull(htsChiho.M_HtsChihoBasicInfo(0).NShinkokuKisoYear) AndAlso _
                        Not IsDBNull(htsChiho.M_HtsChihoBasicInfo(0).NShinkokuKisoMonth) AndAlso _
                        Not IsDBNull(htsChiho.M_HtsChihoBasicInfo(0).NShinkokuKisoDay) Then
                    ' The DBNull checks read the N-prefixed columns. The plain columns are then
                    ' passed to ConvertToChristianEra, with the era going through NInt.
                    Dim days As DateTime = HtsReportCommon.ConvertToChristianEra( _
                       NullReplace.NInt(htsChiho.M_HtsChihoBasicInfo(0).NShinkokuKisoEra), _
                       htsChiho.M_HtsChihoBasicInfo(0).ShinkokuKisoYear, _
                       htsChiho.M_HtsChihoBasicInfo(0).ShinkokuKisoMonth, _
                       htsChiho.M_HtsChihoBasicInfo(0).ShinkokuKisoDay)
                    report.Text("DEN-SEIREKI-KISO-GYMD", HtsReportCommon.NRSetFormat(days.Year, "####", 4, False) & HtsReportCommon.NRSetFormat(days.Month, "00", 2, False) & HtsReportCommon.NRSetFormat(days.Day, "00", 2, False))
                End If
            End If
            '2009.01.26 End


        End Sub

        ''' <summary>
        ''' Fills the header of one form: copy label, corporate number, return-kind code, submission
        ''' date, and the destination name and codes. OutputEdit calls it before EditDataSetC06 for
        ''' the same row. Under e-filing, any destination code it writes back into the c06 row is
        ''' therefore already there when the main fill runs.
        ''' </summary>
        Private Sub EditDataSetC06Shinkoku(ByVal outputRow As Integer, _
                                           ByVal report As EngineBase, _
                                           ByVal info As OutputInfoItem, _
                                           ByVal customInfo As HtsReportDataHolderData)
            '2005.07.14 旧09ﾌｫｰﾑ追加対応
            Dim BangouShiteiFlg As Boolean = False
            Dim outputFlag As Boolean = False

            ' The copy label follows the output kind. Any kind not listed is labelled as a copy
            ' for submission.
            Select Case info.ReportSyurui
                ' Example: SetuzokuOutput prints "提出用", SeikyuOutput "事務所控用" and OtherOutput "控用".
                ' Tokubetu and any other kind fall through to "提出用写".
                Case ReportSyurui.SetuzokuOutput
                    report.Text("WR-YOUTO", "提出用")
                Case ReportSyurui.SeikyuOutput
                    report.Text("WR-YOUTO", "事務所控用")
                Case ReportSyurui.OtherOutput
                    report.Text("WR-YOUTO", "控用")
                Case Else
                    report.Text("WR-YOUTO", "提出用写")
            End Select

            With c06.M_HtsC06(outputRow)
                ' hojinBan and shinkokuKbn can be switched off only in list printing, so edit
                ' printing always writes both.
                If hojinBan = True Then
                    '2007.08.02

                    '02法人番号
                    report.Text("WA-C060-000-Z-HOZIN-BAN", .NHojinNumber) '2007.08.21
                End If
                If shinkokuKbn = True Then
                    report.Text("WA-C060-000-Z-SHINKOKU", .NShinokuKbn)
                End If

            End With

            '2007.08.02
            '申告日時（提出日時）
            If Not customInfo Is Nothing Then

                ' Without holder data the whole submission-date block is skipped, leaving era,
                ' year, month and day blank.
                Dim syumuCode As String

                ' An empty era falls back to the default submission era.
                If Not String.IsNullOrEmpty(customInfo.TeishutsuEra) Then
                    syumuCode = customInfo.TeishutsuEra
                Else
                    syumuCode = HtsReportCommon.GetDefaultTeishutsuEra
                End If
                report.Text("WA-B000-000-TGG", syumuCode)

                If 0 < customInfo.TeishutsuYear Then
                    ' Year 1 prints as "元". A zero or negative year, month or day leaves that box
                    ' blank.
                    If customInfo.TeishutsuYear = 1 Then
                        ' Example: a submission year of 1 prints "元", 6 prints 6, and 0 leaves the
                        ' year box empty.
                        report.Text("WA-B000-000-TYY", "元")
                    Else
                        report.Text("WA-B000-000-TYY", customInfo.TeishutsuYear)
                    End If
                End If

                If 0 < customInfo.TeishutsuMonth Then
                    report.Text("WA-B000-000-TMM", _
                                customInfo.TeishutsuMonth)
                End If

                If 0 < customInfo.TeishutsuDay Then
                    report.Text("WA-B000-000-TDD", _
                                customInfo.TeishutsuDay)
                End If

            End If

            With c06.M_HtsC06(outputRow)
                ' The destination tax-office name prints for every output kind, straight from the
                ' row.
                report.Text("WA-C060-000-ZEI-MEI", _
                            .NTeishutsuKenzeiName)

                If ReportCommonInfo.Instance.Etax Then
                    ' When a code is empty and exactly one destination candidate exists, that
                    ' candidate's Code and NarrowCode are stored on the row and then printed. With
                    ' zero or several candidates the empty code is printed.
                    Dim dsOneEltaxTeishutsusaki As DataSet = HtsReportCommon.GetOneEltaxTeishutsusaki(seimokuData, kanriData, ZeimokuKbn, .TodofukenCode)
                    Dim dtChiho As DataTable

                    ' In Visual Basic, comparing a string with "" by "=" is also True for Nothing,
                    ' so an unset code counts as empty. The candidate count is checked separately
                    ' for each code, and both checks read the same table.
                    If (.EltaxChihoKokyoCode = "") AndAlso (dsOneEltaxTeishutsusaki.Tables(0).Rows.Count = 1) Then
                        'データセットの中で一件しかなければデフォルト値を設定する
                        dtChiho = dsOneEltaxTeishutsusaki.Tables(0)
                        ' The value is written back into the row through the N-prefixed property,
                        ' so the two report lines below print the filled code.
                        .NEltaxChihoKokyoCode = dtChiho.Rows(0)("Code")
                    End If

                    If (.EltaxZeimuJimushoCode = "") AndAlso (dsOneEltaxTeishutsusaki.Tables(0).Rows.Count = 1) Then
                        'データセットの中で一件しかなければデフォルト値を設定する
                        dtChiho = dsOneEltaxTeishutsusaki.Tables(0)
                        .NEltaxZeimuJimushoCode = dtChiho.Rows(0)("NarrowCode")
                    End If
                End If

                ' Both codes print for every output kind. Outside e-filing they are whatever the
                ' row holds.
                report.Text("EltaxChihoKokyoCode", .EltaxChihoKokyoCode)
                report.Text("EltaxZeimuJimushoCode", .EltaxZeimuJimushoCode)

            End With

        End Sub

        ''' <summary>
        ''' Divides an OCR amount in place by cut and truncates toward zero. Because the argument is
        ''' ByRef, Visual Basic writes the result back into the row property, so every later read of
        ''' that row prints the shortened value. Example: 1,234,567 with cut 1000 becomes 1,234, and
        ''' -1,500 becomes -1. A zero stays zero.
        ''' </summary>
        Private Sub CutNumeric(ByRef objNumeric As Decimal, ByVal cut As Integer)
            ' Zero returns at once and stays zero.
            If objNumeric = 0 Then
                Exit Sub
            Else
                ' Fix drops the fraction toward zero. Example: 999 with cut 1000 becomes 0, and
                ' 1,999 becomes 1.
                objNumeric = Fix(objNumeric / cut)
            End If
        End Sub

        ''' <summary>
        ''' Returns True when there is no C06x05 row or every listed amount is zero. Any non-zero
        ''' amount returns False and suppresses the income breakdown lines.
        ''' </summary>
        Private Function DisplayCheck() As Boolean
            ' Only row (0) is checked, and any further rows are ignored.
            If 0 < c06x05.M_HtsC06x05.Count Then
                ''2005.07.12
                With c06x05.M_HtsC06x05(0)
                    ' Example: a row where every listed amount is zero except HikazeiSubTotal at 5
                    ' returns False.
                    If .KasanBumpaiChoseiForeignGaku <> 0 OrElse _
                            .KasanForeignZeigaku <> 0 OrElse _
                            .KasanItenShisanJotoRiekiGaku <> 0 OrElse _
                            .GenzanJigyoShotokuForeignZeigaku <> 0 OrElse _
                            .GenzanTokuteiHojinHaitoGaku <> 0 OrElse _
                            .GenzanTokuteiShintakuBumpaiGaku <> 0 OrElse _
                            .GenzanItenShisanJotoSonshitsuGaku <> 0 OrElse _
                            .ForeignKizokuShotoku <> 0 OrElse _
                            .HikazeiSubTotal <> 0 OrElse _
                            .ShinKoshoTankoSpecialKojo <> 0 OrElse _
                            .NogyoKeieiJumbiKinSonkinsannyu <> 0 OrElse _
                            .NoyochiAsshukuGakuSonkinsannyu <> 0 OrElse _
                            .KukoSeibiJumbiKinSonkinsannyu <> 0 OrElse _
                            .ChubuKukoSeibiJumbiKinSonkinsannyu <> 0 OrElse _
                            .SaitoshiJumbiKinSonkinsannyu <> 0 OrElse _
                            .TokubetsuJigyoEkikinsannyu <> 0 OrElse _
                            .TokubetsuJigyoSonkinsannyu <> 0 OrElse _
                            .ForeignKimatsuJugyosha <> 0 OrElse _
                            .ForeignKimatsuSoJugyosha <> 0 OrElse _
                            .SaikutsuSanteiShotokuGaku <> 0 OrElse _
                            .SaikutsuSeisanhinShunyuGaku <> 0 OrElse _
                            .SaikutsuKobutsuGaku <> 0 Then
                        Return False
                    Else
                        Return True
                    End If
                End With
            End If

            ' Reached when there is no row, so a client without breakdown data gets the income
            ' lines printed.
            Return True

        End Function

        ''' <summary>
        ''' Returns the first two characters of NShichosonCode from the last row that matches the
        ''' prefecture with Shurui "0", or "" when none matches. A blank prefecture name reaches End
        ''' Function and returns Nothing.
        ''' </summary>
        Private Function GetJigyoshoInfoInfo(ByVal toDoFuKenName As String) As String
            ' Name1 ends up holding the last match, because the loop never stops early. Example:
            ' two rows for the same prefecture with Shurui "0" return the code from the later row.
            Dim Name1 As String = ""

            '都道府県名が無しなら処理終わり
            If Trim(toDoFuKenName) = "" Then
            Else
                For i As Integer = 0 To htsjigyosho.M_HtsJigyoshoInfo.Count - 1
                    '都道府県が一致し、所在地情報の区分が「0：本支店」なら名称をセット
                    If Trim(toDoFuKenName) = Trim(htsjigyosho.M_HtsJigyoshoInfo(i).Todoufuken) AndAlso _
                       Trim(htsjigyosho.M_HtsJigyoshoInfo(i).Shurui) = "0" Then
                        Name1 = Strings.MidB(NullReplace.NStr(htsjigyosho.M_HtsJigyoshoInfo(i).NShichosonCode), 1, 2)
                    End If
                Next
                Return Name1
            End If
        End Function

        ''' <summary>
        ''' Narrows the field width by the same count of digits that CutNumeric dropped, but only
        ''' for OCR. Example: OCRHosei(15, 3) is 12 under OCR and 15 otherwise.
        ''' </summary>
        Private Function OCRHosei(ByVal Base As Integer, ByVal Hosei As Integer) As Integer
            'OCR時のみBaseからHoseiを減じる　台紙固定線とのズレ補正時は下記数値を変えればよい
            If ocrDHFlg Then
                ' Example: under OCR, OCRHosei(15, 2) gives 13.
                OCRHosei = Base - Hosei
            Else
                ' Outside OCR the width is unchanged, because CutNumeric has not shortened the
                ' value.
                OCRHosei = Base
            End If
        End Function
        ''' <summary>
        ''' Outside OCR, replaces the last zeroCount placeholders with '0'. Example: "#############"
        ''' (13 characters) with 3 becomes "##########000". Under OCR the pattern is returned
        ''' unchanged, because CutNumeric has already removed those digits from the value.
        ''' </summary>
        Private Function FormatZeroHosei(ByVal format As String, ByVal zeroCount As Integer) As String
            Dim len As Integer
            If Not ocrDHFlg Then
                ' Example: "#############" with zeroCount 2 becomes "###########00". zeroCount
                ' must not exceed the pattern length, or Remove throws
                ' ArgumentOutOfRangeException.
                len = format.Length
                '右から指定数を削除し、右を0で埋める
                FormatZeroHosei = format.Remove(len - zeroCount, zeroCount).PadRight(len, "0"c)
            Else
                ' Under OCR the pattern stays all placeholders, so the cut value prints without
                ' added zeros.
                FormatZeroHosei = format
            End If
        End Function
        ''' <summary>
        ''' Full-width and half-width brackets map to the same vertical symbols.
        ''' </summary>
        Private Function VerticalReplace(ByVal exception As String) As String
            ' None of the inserted symbols is searched for by a later Replace, so the order of the
            ' five calls does not change the result.
            exception = Replace(exception, "ー", "｜")
            exception = Replace(exception, "（", "∧")
            exception = Replace(exception, "）", "∨")
            exception = Replace(exception, ")", "∨")
            exception = Replace(exception, "(", "∧")
            Return exception
        End Function

        ''' <summary>
        ''' Loads print settings for group "HtsChihoC06_Old" and all data once, then fills one form
        ''' per C06 row.
        ''' </summary>
        Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
            ' holderData stays Nothing when no customisation arrives. EditDataSetC06Shinkoku then
            ' leaves the submission date blank, and EditDataSetC06 never switches OCR on.
            Dim groupList As ArrayList
            Dim holderData As HtsReportDataHolderData = Nothing
            If Not IsNothing(info.Customize) Then
                holderData = CType(info.Customize, HtsReportDataHolderData)
            End If

            groupList = New ArrayList
            Dim printItemSettingLogic As New FwkPrintItemSettingLogicGW()
            ' The same groupCode and m_ClassName are passed on to EditDataSetC06, which uses them
            ' for its OCR re-query.
            Dim groupCode As String = "HtsChihoC06_Old"
            groupList.Add(groupCode)
            ' These settings are read once and used only by the single EditDataSet call below. The
            ' OCR pass fetches its own.
            Dim printItemSettingData As PrintItemSettingResultData = printItemSettingLogic.GetPrintItemSetting(UserContext, groupList)
            printItemSettingLogic = Nothing

            ' Must run before the loop: it loads the rows that are iterated, and it guarantees at
            ' least one row.
            EditDataSet(Report, info, printItemSettingData)

            ' The upper bound is evaluated once, when the For starts, so the count is fixed by the
            ' rows EditDataSet left. Each pass fills one form for row catchIndex.
            For catchIndex As Integer = 0 To c06.M_HtsC06.Count - 1
                ' The Try has no Catch. After FormClose runs, an exception still leaves the loop
                ' and OutputEdit, so no later row is filled and the disposals below are skipped.
                Try
                    'C06出力
                    If ReportCommonInfo.Instance.Etax Then
                        ' E-filing always uses HTC60000_Old with layers A and B. Paper editing
                        ' uses HTC61000_Old for Tokubetu and adds layer I. List printing opens no
                        ' form in this branch.
                        Report.FormOpen("HTC60000_Old", False)
                        ' The e-filing form always gets layers A and B. Paper edit printing adds
                        ' layer I.
                        Report.LayerSet("A,B")
                    Else
                        Select Case ReportCommonInfo.Instance.PrintSyurui
                            Case PrintSyurui.List
                            Case PrintSyurui.Edit
                                Select Case info.ReportSyurui
                                    Case ReportSyurui.Tokubetu
                                        ' Only the Tokubetu report kind selects HTC61000_Old.
                                        ' Every other kind in edit printing uses HTC60000_Old.
                                        Report.FormOpen("HTC61000_Old", False) '2007.04.04
                                    Case Else
                                        Report.FormOpen("HTC60000_Old", False) '2007.04.04
                                End Select
                                Report.LayerSet("A,B,I")
                        End Select
                    End If

                    ' EditDataSetC06Shinkoku runs before EditDataSetC06, so it sees ocrDHFlg
                    ' before this row switches it on. From the second row on, ocrDHFlg is already
                    ' set.
                    PositionSetting(Report, info)
                    EditDataSetC06Shinkoku(catchIndex, Report, info, holderData)

                    ' OutputEdit passes its own group code, class name and context, so an OCR
                    ' re-query reads the same group as the first query.
                    EditDataSetC06(catchIndex, Report, info, holderData, groupCode, m_ClassName, UserContext)
                Finally

                    ' Finally closes the form even when filling a row throws, so the next row
                    ' starts on a new form.
                    Report.FormClose()
                End Try
            Next
            '↑↑2008.02.20
            common.Dispose()
            '↓↓2007.07.20
            htsB010.Dispose()
            '↑↑2007.07.20
            '↓↓2007.05.16
            htsBasic.Dispose()
            '↑↑2007.05.16
            '2007.06.15
            c06.Dispose()
            ' These data sets are disposed only after every row has been filled.
            htsChiho.Dispose()
            htsjigyosho.Dispose()

            ' These two were loaded only under e-filing, but they are disposed either way.
            seimokuData.Dispose()
            kanriData.Dispose()

        End Sub

    End Class

End Namespace

' Fills one print form from the datasets attached to an output item and draws it through the
' report engine. OutputEdit runs first: it picks the form and its layers from the e-Tax setting,
' the print kind, the colour setting and the OCR print flag, opens the form, sets print positions,
' calls the public EditDataSet and always closes the form. The public EditDataSet merges the
' source tables, reads per-item print settings into instance flags, stores the deadline parts,
' adds placeholder rows to empty tables, then passes everything to the private EditDataSet, which
' writes each field with ReportText and shows or hides marks with report.Visible. Instance fields
' carry state between these steps: ocrMFlg and m_OCRmonoFlag, set in OutputEdit, later change
' number formatting and footnote splitting. The print flags are only ever set to False, so a
' reused instance keeps them off.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway

Namespace Pap05.Hts.Report2025
''' <summary>
''' Edit class for one form page. OutputEdit is the entry point and must run before EditDataSet
''' reads m_OCRmonoFlag. The print-item flags below all start True. Code in this class only ever
''' sets them to False, inside the public EditDataSet, and never sets them back to True.
''' </summary>
<ClassVersionAttribute("11.4.4")> _
Public Class HtsB01Edit : Inherits EditBase

    ''' <summary>
    ''' Passed as the first argument of every PrintUmu call, so the print-item settings are looked
    ''' up under this class's name together with the item subkeys such as "ShokanBeppyo".
    ''' </summary>
    Private Const ClassName As String = "HtsB01Edit"

    ''' <summary>「別表第二」行を印刷するかどうか</summary>
    Private PrintHyogaiRan As Boolean = True
    ''' <summary>「所得金額の計算に関する明細書」を印刷するかどうか</summary>
    Private PrintShokanBeppyo As Boolean = True
    ''' <summary>「整理番号」を印刷するかどうか</summary>
    Private PrintSeiriBan As Boolean = True
    ''' <summary>「事業年度」を印刷するかどうか</summary>
    Private PrintJigyoNendo As Boolean = True
    ''' <summary>「中間申告分の法人税及び地方法人税（一）」を印刷するかどうか</summary>
    Private PrintChukanHojinZei As Boolean = True
    ''' <summary>「中間申告分の法人税及び地方法人税（二）」を印刷するかどうか</summary>
    Private PrintChukanHojinZei_2 As Boolean = True
    ''' <summary>「確定・中間申告の別」を印刷するかどうか</summary>
    Private PrintShinkokusho As Boolean = True
    ''' <summary>「確定・中間申告の別（二）」を印刷するかどうか</summary>
    Private PrintShinkokusho_2 As Boolean = True
    ''' <summary>「このうち中間申告計算期間」を印刷するかどうか</summary>
    Private PrintChukanKeisanKikan As Boolean = True
    ''' <summary>「関与税理士」を印刷するかどうか</summary>
    Private PrintKanyoZeirishi As Boolean = True
    ''' <summary>「代表者」を印刷するかどうか</summary>
    Private PrintDaihyosha As Boolean = True
    '<v10.1.1.Issue#13234, 2015/07/03>
    ''' <summary>「事務所名」を印刷するかどうか</summary>
    Private printJimushoName As Boolean = True
    ''' <summary>提出期限元号</summary>
    Private teishutsuEra As String = String.Empty
    ''' <summary>提出期限年</summary>
    Private TeishutsuYear As Integer
    ''' <summary>
    ''' Month and day of the deadline, copied from the Customize holder in the public EditDataSet. A
    ''' value of 0 means the field is left unwritten. A later call without a Customize holder keeps
    ''' the values from the earlier call.
    ''' </summary>
    Private TeishutsuMonth As Integer
    Private TeishutsuDay As Integer
    '<v10.1.1.Issue#13240, 2015/07/01>
    Private ocrMFlg As Boolean = True

    ''' <summary>
    '''モノSRC用
    ''' </summary>
    ''' <remarks></remarks>
    Private m_OCRmonoFlag As Boolean = False

    ''' <summary>
    ''' データセットにデータを追加します。
    ''' </summary>
    ''' <param name="Report">印刷用テンプレートのデータを格納するオブジェクト。</param>
    ''' <param name="info">データセットの生成を行う生成行。</param>
    ''' <remarks></remarks>
    Public Sub EditDataSet(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
        ' The datasets declared here get their rows by merging same-named tables from info.Data.
        ' The print-item settings are fetched once for the key "HtsHojinB01", and the instance
        ' flags are narrowed from them before the private overload reads those flags.
        Dim reportDataClass As HtsReportDataHolderData
        Dim comkomon As New CmmKomonsakiInfoData()
        '普通法人用
        Dim r_comkomon As New HtsB010CommonData()
        Dim basic As New HtsBasicInfoData
        Dim beppyoData As New HtsB01Data
        Dim b02 As New HtsB02Data
        Dim noufulistmeisai As New HtsNoufuListMeisaiData
        Dim cmmJimushoInfo As New CmmJimushoInfoData
        Dim keys As ArrayList = New ArrayList
        ' The gateway returns a PrintItemSettingResultData. Each PrintUmu query below then asks it
        ' about a single item under ClassName.
        Dim printItemSetting As FwkPrintItemSettingLogicGW = New FwkPrintItemSettingLogicGW()
        Dim printTable As PrintItemSettingResultData

        Dim ocrMono As Boolean = False
        Dim outputKbn As Boolean = True

        '該当メソッドの印刷仕様コードなど(クラス名,メソッド名,subkey=項目名,項目値,・・)を配列に格納する
        keys.Add("HtsHojinB01")

        'インスタンスから印刷条項を読み込む
        printTable = printItemSetting.GetPrintItemSetting(UserContext, keys)

        ' Each Merge takes the named table from info.Data. The private overload later indexes row
        ' 0 of these tables, so the empty-table checks further down must run after all of the
        ' merges.
        comkomon.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
        r_comkomon.Merge(info.Data.Tables("M_HtsB010Common"))        'HTS基本共通
        basic.Merge(info.Data.Tables("M_HtsBasicInfo"))

        beppyoData.Merge(info.Data.Tables("M_HtsB01"))
        b02.Merge(info.Data.Tables("M_HtsB02"))
        noufulistmeisai.Merge(info.Data.Tables("M_HtsNoufuListMeisai"))
        cmmJimushoInfo.Merge(info.Data.Tables("M_CmmJimushoInfo"))

        ' Without a Customize holder, the deadline fields keep whatever they held before and every
        ' print flag stays as it was, which for a new instance means that everything prints.
        If Not IsNothing(info.Customize) Then

            '提出期限元号を取得します
            reportDataClass = CType(info.Customize, HtsReportDataHolderData)
            ' Stored on the instance rather than in locals, because the private overload reads
            ' these four values when it writes the deadline fields near its end.
            teishutsuEra = reportDataClass.TeishutsuEra
            TeishutsuYear = reportDataClass.TeishutsuYear
            TeishutsuMonth = reportDataClass.TeishutsuMonth
            TeishutsuDay = reportDataClass.TeishutsuDay

            ' The per-item print settings are consulted only when the holder's PrintKbn is set.
            ' Otherwise no flag is changed, whatever the settings table contains.
            If reportDataClass.PrintKbn Then

                ' outputKbn is passed as the third argument of every PrintUmu call. It is True by
                ' default and False only for the two ReportSyurui values named here.
                If ReportSyurui.ZenPagePrint = info.ReportSyurui OrElse _
                     ReportSyurui.ZenShiwakePrint = info.ReportSyurui Then
                    outputKbn = False
                End If

                '「所得金額の計算に関する明細書」
                If Not printTable.PrintUmu(ClassName, "ShokanBeppyo", outputKbn) Then
                    PrintShokanBeppyo = False
                End If

                '「別表第二」行
                If Not printTable.PrintUmu(ClassName, "HyogaiRan", outputKbn) Then
                    PrintHyogaiRan = False
                End If

                '「整理番号」
                If Not printTable.PrintUmu(ClassName, "SeiriBan", outputKbn) Then
                    PrintSeiriBan = False
                End If

                '「事業年度」
                If Not printTable.PrintUmu(ClassName, "JigyoNendo", outputKbn) Then
                    PrintJigyoNendo = False
                End If

                '「中間申告分の法人税及び地方法人税（一）」
                If Not printTable.PrintUmu(ClassName, "ChukanHojinzei", outputKbn) Then
                    PrintChukanHojinZei = False
                End If

                '「中間申告分の法人税及び地方法人税（二）」
                If Not printTable.PrintUmu(ClassName, "ChukanHojinzei_2", outputKbn) Then
                    PrintChukanHojinZei_2 = False
                End If

                '「確定・中間申告の別」
                If Not printTable.PrintUmu(ClassName, "Shinkokusho", outputKbn) Then
                    PrintShinkokusho = False
                End If

                '「確定・中間申告の別（二）」
                If Not printTable.PrintUmu(ClassName, "Shinkokusho_2", outputKbn) Then
                    PrintShinkokusho_2 = False
                End If

                '「このうち中間申告計算期間」
                If Not printTable.PrintUmu(ClassName, "ChukanKeisanKikan", outputKbn) Then
                    PrintChukanKeisanKikan = False
                End If

                '「関与税理士」
                If Not printTable.PrintUmu(ClassName, "KanyoZeirishi", outputKbn) Then
                    PrintKanyoZeirishi = False
                End If

                '「代表者」
                If Not printTable.PrintUmu(ClassName, "Daihyosha", outputKbn) Then
                    PrintDaihyosha = False
                End If

                '<v10.1.1.Issue#13234, 2015/07/03>
                '「事務所名」
                If Not printTable.PrintUmu(ClassName, "JimushoName", outputKbn) Then
                    printJimushoName = False
                End If
            End If
        End If


        ' When a source table is empty, one row is added that carries only JimushoID and NaibuID
        ' from UserContext. The private overload reads row 0 of each table without checking the
        ' count, so this keeps those reads in range, and the other columns of the new row hold
        ' whatever the typed table gives a new row.
        If comkomon.M_CmmKomonsakiInfo.Count = 0 Then
            Dim comKomonRow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = comkomon.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow()
            comKomonRow.JimushoID = UserContext.JimushoID
            comKomonRow.NaibuID = UserContext.Komonsaki.NaibuID
            comkomon.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(comKomonRow)
        End If

        ' The same placeholder rule applies to the M_HtsB010Common table, whose row 0 supplies
        ' most of the override values and Kbn switches in the private overload.
        If r_comkomon.M_HtsB010Common.Count = 0 Then
            Dim common As HtsB010CommonData.M_HtsB010CommonRow = r_comkomon.M_HtsB010Common.NewM_HtsB010CommonRow()

            common.JimushoID = UserContext.JimushoID
            common.NaibuID = UserContext.Komonsaki.NaibuID
            r_comkomon.M_HtsB010Common.AddM_HtsB010CommonRow(common)
        End If

        ' The placeholder row for M_HtsBasicInfo. Its HojinKbn and ShinkokuKbn are compared with
        ' string literals later in the private overload.
        If basic.M_HtsBasicInfo.Count = 0 Then
            Dim basic1 As HtsBasicInfoData.M_HtsBasicInfoRow = basic.M_HtsBasicInfo.NewM_HtsBasicInfoRow()
            basic1.JimushoID = UserContext.JimushoID
            basic1.NaibuID = UserContext.Komonsaki.NaibuID
            basic.M_HtsBasicInfo.AddM_HtsBasicInfoRow(basic1)
        End If

        ' The placeholder row for M_HtsB01. The refund checks and the amount fields in the private
        ' overload read this table's row 0.
        If beppyoData.M_HtsB01.Count = 0 Then
            Dim b01 As HtsB01Data.M_HtsB01Row = beppyoData.M_HtsB01.NewM_HtsB01Row()
            b01.JimushoID = UserContext.JimushoID
            b01.NaibuID = UserContext.Komonsaki.NaibuID
            beppyoData.M_HtsB01.AddM_HtsB01Row(b01)
        End If

        ' The placeholder row for M_HtsB02. Row 0's HanteiResult selects which of the three circle
        ' marks is shown.
        If b02.M_HtsB02.Count = 0 Then
            Dim b02Row As HtsB02Data.M_HtsB02Row = b02.M_HtsB02.NewM_HtsB02Row()
            b02Row.JimushoID = UserContext.JimushoID
            b02Row.NaibuID = UserContext.Komonsaki.NaibuID
            b02.M_HtsB02.AddM_HtsB02Row(b02Row)
        End If

        ' Unlike the other tables, this one gets two rows, with MeisaiID "01" and "19". The
        ' private overload selects both IDs and takes element 0 of each result, so each ID must be
        ' present. A non-empty table that lacks either ID is not padded here.
        If noufulistmeisai.M_HtsNoufuListMeisai.Count = 0 Then
            Dim noufulistmeisaiRow As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow = noufulistmeisai.M_HtsNoufuListMeisai.NewM_HtsNoufuListMeisaiRow()
            noufulistmeisaiRow.JimushoID = UserContext.JimushoID
            noufulistmeisaiRow.NaibuID = UserContext.Komonsaki.NaibuID
            noufulistmeisaiRow.MeisaiID = "01"
            noufulistmeisai.M_HtsNoufuListMeisai.AddM_HtsNoufuListMeisaiRow(noufulistmeisaiRow)

            noufulistmeisaiRow = noufulistmeisai.M_HtsNoufuListMeisai.NewM_HtsNoufuListMeisaiRow()
            noufulistmeisaiRow.JimushoID = UserContext.JimushoID
            noufulistmeisaiRow.NaibuID = UserContext.Komonsaki.NaibuID
            noufulistmeisaiRow.MeisaiID = "19"
            noufulistmeisai.M_HtsNoufuListMeisai.AddM_HtsNoufuListMeisaiRow(noufulistmeisaiRow)

        End If

        ' Hands the merged or padded datasets to the private overload, which does all of the
        ' writing to the form.
        EditDataSet(Report, comkomon, r_comkomon, beppyoData, b02, basic, noufulistmeisai, cmmJimushoInfo)

        ' Releases five of the datasets once the private overload has returned.
        comkomon.Dispose()
        r_comkomon.Dispose()
        basic.Dispose()
        beppyoData.Dispose()
        b02.Dispose()

    End Sub

    ''' <summary>
    ''' Writes every field and mark of the form from row 0 of each table. Fields without a
    ''' print-item flag are written for every print kind. For fields that do have a flag, the
    ''' JRPrint kind writes them only when the flag is True, NormalYoushikiPrint writes them
    ''' whatever the flag is, and any other print kind does not write them at all.
    ''' </summary>
    Private Sub EditDataSet(ByVal report As EngineBase, _
                            ByVal common As CmmKomonsakiInfoData, _
                            ByVal htscommon As HtsB010CommonData, _
                            ByVal beppyoData As HtsB01Data, _
                            ByVal b02 As HtsB02Data, _
                            ByVal htsBasic As HtsBasicInfoData, _
                            ByVal noufulistmeisai As HtsNoufuListMeisaiData, _
                            ByVal cmmJimushoInfo As CmmJimushoInfoData)

        Dim hojinName As String
        Dim hojinKbn As String
        Dim zeimushoName As String
        Dim jimushoName As String
        Dim ippanShadanKbn As Boolean
        Dim jigyoNendoDate As Date
        Dim zeirishi As String

        Dim noufueki As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow
        Dim komon23a As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow
        Dim bug As Boolean = False
        ' Fetches the rows with MeisaiID "01" and "19". Both are used only by the refund check
        ' further down, which compares their SashihikiNofuDown with zero.
        noufueki = CType(noufulistmeisai.M_HtsNoufuListMeisai.Select("MeisaiID='01'")(0), HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow)
        komon23a = CType(noufulistmeisai.M_HtsNoufuListMeisai.Select("MeisaiID='19'")(0), HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow)

        '=============================================================================ヘッダ部
        If ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.JRPrint AndAlso _
            PrintHyogaiRan Then
            '「別表第二」行
            ReportText(report, "WA-B010-010-MOJI-A", htscommon.M_HtsB010Common(0).RangaiOver)
        ElseIf ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.NormalYoushikiPrint _
            Then
            '「別表第二」行
            ReportText(report, "WA-B010-010-MOJI-A", htscommon.M_HtsB010Common(0).RangaiOver)
        End If

        ' The local named bug is reused twice. Here it is True when the kind is JRPrint with
        ' PrintShokanBeppyo set, or when the kind is NormalYoushikiPrint. In that case the five
        ' ZeiShori fields are written.
        bug = False
        If ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.JRPrint AndAlso _
            PrintShokanBeppyo Then
            bug = True
        End If
        If ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.NormalYoushikiPrint Then
            bug = True
        End If
        If bug = True Then
            ReportText(report, "WA-B000-000-ｼﾖｶﾝ", htscommon.M_HtsB010Common(0).ZeiShoriShokan)
            ReportText(report, "WA-B000-000-ｷﾞﾖｳｼﾕﾓｸ", htscommon.M_HtsB010Common(0).ZeiShoriGyoshumoku)
            ReportText(report, "WA-B000-000-ｶﾞｲｷﾖｳｼﾖ", htscommon.M_HtsB010Common(0).ZeiShoriGaikyosho)
            ReportText(report, "WA-B000-000-ﾖｳﾋ", htscommon.M_HtsB010Common(0).ZeiShoriYohi)
            ReportText(report, "WA-B000-000-ﾍﾞﾂﾋﾟﾖｳ", htscommon.M_HtsB010Common(0).ZeiShoriBeppyo)
        End If
        ' The blue/white return text is written only on NormalYoushikiPrint. It takes "青色" when
        ' AoiroShinkokuKbn is True and "白色" otherwise.
        If ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.NormalYoushikiPrint Then
            ' 青色・白色
            If common.M_CmmKomonsakiInfo(0).AoiroShinkokuKbn Then
                ReportText(report, "WA-AOSHIRO", "青色")
            Else
                ReportText(report, "WA-AOSHIRO", "白色")
            End If
        End If

        '✇管轄税務署 プロパティ設定
        If Not htscommon.M_HtsB010Common(0).ZeimushoNameKbn Then
            ' The first of many Kbn switches: a False Kbn on the M_HtsB010Common row prints the
            ' M_CmmKomonsakiInfo value, and a True Kbn prints the override stored on the
            ' M_HtsB010Common row.
            ReportText(report, "WA-B000-000-ZEIMUSYO", common.M_CmmKomonsakiInfo(0).TeishutsusakiZeimushoName)
        Else
            ReportText(report, "WA-B000-000-ZEIMUSYO", htscommon.M_HtsB010Common(0).ZeimushoName)
        End If

        '--------------------------------
        '申告内容
        '--------------------------------
        '普通法人・公益法人
        Dim hojin As HtsBasicInfoData.M_HtsBasicInfoRow
        ' The two visibility tests below both read this row. For HojinKbn "1", exactly one of the
        ' two marks is shown, depending on the two shadan flags.
        hojin = htsBasic.M_HtsBasicInfo(0)
        ' FutsuHojinKbn is shown for HojinKbn "0" or "4", or for "1" when either shadan flag is
        ' set. For example, "1" with both flags False fails this test and passes the next one. A
        ' code such as "5" passes neither test, so both marks are hidden.
        If "0".Equals(hojin.HojinKbn) OrElse _
            "4".Equals(hojin.HojinKbn) OrElse _
            ("1".Equals(hojin.HojinKbn) AndAlso _
                    (hojin.KoekiHojinKoekiShadanKbn OrElse hojin.KoekiHojinIppanShadanKbn)) Then
            report.Visible("FutsuHojinKbn", True)
        Else
            report.Visible("FutsuHojinKbn", False)
        End If
        '公益法人
        If "2".Equals(hojin.HojinKbn) OrElse _
            "3".Equals(hojin.HojinKbn) OrElse _
            ("1".Equals(hojin.HojinKbn) AndAlso _
                    Not (hojin.KoekiHojinKoekiShadanKbn OrElse hojin.KoekiHojinIppanShadanKbn)) Then
            ' KoekiHojinKbn is shown for HojinKbn "2" or "3", or for "1" when neither shadan flag
            ' is set, which is the exact complement of the "1" case above.
            report.Visible("KoekiHojinKbn", True)
        Else
            report.Visible("KoekiHojinKbn", False)
        End If
        hojin = Nothing


        '業種
        If Not htscommon.M_HtsB010Common(0).JigyoShumokuNameKbn Then
            ' The business-type field follows the same Kbn switch, choosing between JigyoShumoku
            ' on the client row and JigyoShumokuName on the override row.
            ReportText(report, "WA-B000-000-GYOSYU", common.M_CmmKomonsakiInfo(0).JigyoShumoku)
        Else
            ReportText(report, "WA-B000-000-GYOSYU", htscommon.M_HtsB010Common(0).JigyoShumokuName)
        End If

        ' Both conditions must hold. For example, Shihonkin 100,000,000 with HiChushoHojinKbn "1"
        ' shows the mark, while 100,000,001 or a code other than "1" hides it.
        If common.M_CmmKomonsakiInfo(0).Shihonkin <= 100000000 AndAlso htsBasic.M_HtsBasicInfo(0).HiChushoHojinKbn.Equals("1") Then
            report.Visible("HiChushoHojinKbn", True)
        Else
            report.Visible("HiChushoHojinKbn", False)
        End If


        ' The reference number field follows the print-kind rule: JRPrint writes it only when
        ' PrintSeiriBan is set, NormalYoushikiPrint always writes it, and other kinds skip it.
        If ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.JRPrint AndAlso _
            PrintSeiriBan Then
            '整理番号
            ReportText(report, "WA-B000-000-ﾎｳｹﾞﾝ-NO", common.M_CmmKomonsakiInfo(0).SeiriCode)

        ElseIf ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.NormalYoushikiPrint Then
            '整理番号
            ReportText(report, "WA-B000-000-ﾎｳｹﾞﾝ-NO", common.M_CmmKomonsakiInfo(0).SeiriCode)
        End If

        '✇納税地 住所プロパティ設定
        If Not htscommon.M_HtsB010Common(0).NozeichiAddressKbn Then
            ReportText(report, "WA-B000-000-N-ZYUSYO-O", common.M_CmmKomonsakiInfo(0).Address1)
        Else
            ReportText(report, "WA-B000-000-N-ZYUSYO-O", htscommon.M_HtsB010Common(0).NozeichiAddress1)
        End If

        If Not htscommon.M_HtsB010Common(0).NozeichiAddressKbn Then
            ReportText(report, "WA-B000-000-N-ZYUSYO-U", common.M_CmmKomonsakiInfo(0).Address2)
        Else
            ReportText(report, "WA-B000-000-N-ZYUSYO-U", htscommon.M_HtsB010Common(0).NozeichiAddress2)
        End If

        '✇納税地 TEL プロパティ設定
        Dim tel As String = ""
        ' A null phone number on the chosen source leaves tel empty. In that case nothing is
        ' written, and the three phone fields stay blank.
        If (Not htscommon.M_HtsB010Common(0).TelKbn AndAlso Not common.M_CmmKomonsakiInfo(0).IsTel1Null) Then
            tel = HtsReportCommon.FormatTel(common.M_CmmKomonsakiInfo(0).Tel1)
        ElseIf (htscommon.M_HtsB010Common(0).TelKbn AndAlso Not htscommon.M_HtsB010Common(0).IsTelNull) Then
            tel = HtsReportCommon.FormatTel(htscommon.M_HtsB010Common(0).Tel)
        End If
        ' The formatted number is cut by MidB into positions 1–5, 6–9 and 10–13, one slice for
        ' each of the three phone fields. Anything past position 13 is not printed.
        If tel <> "" Then
            ReportText(report, "WA-B000-000-N-T-ｼｶﾞｲ", Strings.MidB(tel, 1, 5))
            ReportText(report, "WA-B000-000-N-T-ｷﾖｸ", Strings.MidB(tel, 6, 4))
            ReportText(report, "WA-B000-000-N-T-ﾊﾞﾝｺﾞｳ", Strings.MidB(tel, 10, 4))
        End If

        ' The furigana and the name use separate Kbn switches, so one can come from the override
        ' row while the other comes from the client row.
        If Not htscommon.M_HtsB010Common(0).HojinFuriganaKbn Then
            ReportText(report, "WA-B000-000-H-ﾌﾘｶﾞﾅ", common.M_CmmKomonsakiInfo(0).KomonsakiNameFurigana)
        Else
            ReportText(report, "WA-B000-000-H-ﾌﾘｶﾞﾅ", htscommon.M_HtsB010Common(0).HojinFurigana)
        End If
        If Not htscommon.M_HtsB010Common(0).HojinNameKbn Then
            ReportText(report, "WA-B000-000-H-MEI", common.M_CmmKomonsakiInfo(0).KomonsakiName)
        Else
            ReportText(report, "WA-B000-000-H-MEI", htscommon.M_HtsB010Common(0).HojinName)
        End If

        '【HTS.Issue#14554】法人番号の印字
        If (DateValue("2016/01/01") <= UserContext.Komonsaki.FromJigyoNendo) Then
            ' The corporate number is written only when the user context's FromJigyoNendo is on or
            ' after the fixed cutoff date in the test.
            ReportText(report, "HojinNumber", common.M_CmmKomonsakiInfo(0).HojinNumber)
        End If

        '【HTS.Issue#16730】IF条件を追加
        If htsBasic.M_HtsBasicInfo(0).HojinKbn.Equals("0") AndAlso _
            Not htsBasic.M_HtsBasicInfo(0).FutsuHojinIppanShadanKbn Then

            ' Only HojinKbn "0" without FutsuHojinIppanShadanKbn reaches this Select. HanteiResult
            ' "0" shows TOKUTEI, "1" shows DOZOKU, "2" shows HIDOZOKU, and any other value, empty
            ' included, hides all three, so at most one circle is visible.
            Select Case b02.M_HtsB02(0).HanteiResult
                Case "0"
                    report.Visible("CIRCLE-B-DOZOKU", False)
                    report.Visible("CIRCLE-B-HIDOZOKU", False)
                    report.Visible("CIRCLE-B-TOKUTEI", True)

                Case "1"
                    report.Visible("CIRCLE-B-DOZOKU", True)
                    report.Visible("CIRCLE-B-HIDOZOKU", False)
                    report.Visible("CIRCLE-B-TOKUTEI", False)

                Case "2"
                    report.Visible("CIRCLE-B-DOZOKU", False)
                    report.Visible("CIRCLE-B-HIDOZOKU", True)
                    report.Visible("CIRCLE-B-TOKUTEI", False)

                Case Else
                    report.Visible("CIRCLE-B-DOZOKU", False)
                    report.Visible("CIRCLE-B-HIDOZOKU", False)
                    report.Visible("CIRCLE-B-TOKUTEI", False)

            End Select

        Else
            ' Every other corporation code hides all three circles, whatever HanteiResult holds.
            report.Visible("CIRCLE-B-DOZOKU", False)
            report.Visible("CIRCLE-B-HIDOZOKU", False)
            report.Visible("CIRCLE-B-TOKUTEI", False)
        End If

        hojinKbn = htsBasic.M_HtsBasicInfo(0).HojinKbn
        ippanShadanKbn = htsBasic.M_HtsBasicInfo(0).KoekiHojinIppanShadanKbn
        '旧納税地
        ReportText(report, "WA-B000-001-N-KYU-ZYUSYO", htscommon.M_HtsB010Common(0).OldNozeichi)
        '<v10.1.1.Issue#12968, 2015/07/03 Fix daihyoFuriganaKbn

        ' 代表者カナ、代表者名
        If Not htscommon.M_HtsB010Common(0).DaihyoshaFuriganaKbn Then
            ' The representative's furigana and both address lines are written for every print
            ' kind. Only the name below is gated, by PrintDaihyosha.
            ReportText(report, "WA-B000-000-D-ﾌﾘｶﾞﾅ", common.M_CmmKomonsakiInfo(0).DaihyoshaNameFurigana)
        Else
            ReportText(report, "WA-B000-000-D-ﾌﾘｶﾞﾅ", htscommon.M_HtsB010Common(0).DaihyoshaFurigana)
        End If

        ' When PrintDaihyosha has been cleared by the print settings, the representative name
        ' field is left unwritten on every print kind, NormalYoushikiPrint included.
        If PrintDaihyosha Then
            If Not htscommon.M_HtsB010Common(0).DaihyoshaKbn Then
                ReportText(report, "WA-B000-000-DAIHYOSHA", common.M_CmmKomonsakiInfo(0).DaihyoshaName)
            Else
                ReportText(report, "WA-B000-000-DAIHYOSHA", htscommon.M_HtsB010Common(0).Daihyosha)
            End If
        End If

        ' 代表者住所１、代表者住所２
        If Not htscommon.M_HtsB010Common(0).DaihyoshaAddress1Kbn Then
            ' Each representative address line has its own Kbn switch, unlike the tax-payment
            ' address, which shares one switch for both lines.
            ReportText(report, "WA-B000-000-D-ZYUSYO-O", common.M_CmmKomonsakiInfo(0).DaihyoshaAddress1)
        Else
            ReportText(report, "WA-B000-000-D-ZYUSYO-O", htscommon.M_HtsB010Common(0).DaihyoshaAddress1)
        End If

        If Not htscommon.M_HtsB010Common(0).DaihyoshaAddress2Kbn Then
            ReportText(report, "WA-B000-000-D-ZYUSYO-U", common.M_CmmKomonsakiInfo(0).DaihyoshaAddress2)
        Else
            ReportText(report, "WA-B000-000-D-ZYUSYO-U", htscommon.M_HtsB010Common(0).DaihyoshaAddress2)
        End If

        '別表第1付表
        If htscommon.M_HtsB010Common(0).TempuTaishakuKbn Then
            ' Each attachment flag on the override row toggles its own mark. The circles are
            ' single objects, and the arcs below come in L/R pairs that are always shown or hidden
            ' together.
            report.Visible("CIRCLE-B-TAISHAKU", True)
        Else
            report.Visible("CIRCLE-B-TAISHAKU", False)
        End If

        If htscommon.M_HtsB010Common(0).TempuSonekiCalcKbn Then
            report.Visible("CIRCLE-B-SONEKI", True)
        Else
            report.Visible("CIRCLE-B-SONEKI", False)
        End If

        If htscommon.M_HtsB010Common(0).TempuSonekiShobunKbn Then
            ' Both halves of the arc pair take the same value. Changing only one of them would
            ' leave half an arc on the form.
            report.Visible("ARC-B-SONSYOBUN-L", True)
            report.Visible("ARC-B-SONSYOBUN-R", True)
        Else
            report.Visible("ARC-B-SONSYOBUN-L", False)
            report.Visible("ARC-B-SONSYOBUN-R", False)
        End If

        If htscommon.M_HtsB010Common(0).TempuKamouKbn Then
            report.Visible("ARC-B-UCHIWAKE-L", True)
            report.Visible("ARC-B-UCHIWAKE-R", True)
        Else
            report.Visible("ARC-B-UCHIWAKE-L", False)
            report.Visible("ARC-B-UCHIWAKE-R", False)
        End If

        If htscommon.M_HtsB010Common(0).TempuKeiyakushoKbn Then
            report.Visible("ARC-B-KEIYAKU-R", True)
            report.Visible("ARC-B-KEIYAKU-L", True)
        Else
            report.Visible("ARC-B-KEIYAKU-R", False)
            report.Visible("ARC-B-KEIYAKU-L", False)
        End If

        If htscommon.M_HtsB010Common(0).TempuItenShisanKbn Then
            report.Visible("ARC-B-ITEN-L", True)
            report.Visible("ARC-B-ITEN-R", True)
        Else
            report.Visible("ARC-B-ITEN-L", False)
            report.Visible("ARC-B-ITEN-R", False)
        End If

        If htscommon.M_HtsB010Common(0).TempuJigyoGaikyoKbn Then
            report.Visible("CIRCLE-B-GAIKYO", True)
        Else
            report.Visible("CIRCLE-B-GAIKYO", False)
        End If

        '確定の申告名　中間の申告名
        Dim gateway As HtsShinkokushoLogicGW = New HtsShinkokushoLogicGW
        ' GetShinkokumei is called twice with the same inputs except for the last flag. The True
        ' result goes to WA-SHINKOKU and the False result goes to Shinkoku2, despite the local
        ' names zeimushoName and hojinName.
        zeimushoName = gateway.GetShinkokumei(UserContext, htscommon, htsBasic.M_HtsBasicInfo(0).ShinkokuKbn, True)
        hojinName = gateway.GetShinkokumei(UserContext, htscommon, htsBasic.M_HtsBasicInfo(0).ShinkokuKbn, False)
        If ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.JRPrint AndAlso _
            PrintShinkokusho Then
            ' JRPrint writes this field only when PrintShinkokusho is set. The Shinkoku2 field
            ' below uses PrintShinkokusho_2 in the same way.
            ReportText(report, "WA-SHINKOKU", zeimushoName)
        ElseIf ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.NormalYoushikiPrint Then
            ReportText(report, "WA-SHINKOKU", zeimushoName)
        End If
        If ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.JRPrint AndAlso _
            PrintShinkokusho_2 Then
            ReportText(report, "Shinkoku2", hojinName)
        ElseIf ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.NormalYoushikiPrint Then
            ReportText(report, "Shinkoku2", hojinName)
        End If

        If ReportCommonInfo.Instance.Etax Then
            ' For e-Tax output, both return names are handed back to the gateway, and its result
            ' fills Den-Shinkoku.
            ReportText(report, "Den-Shinkoku", gateway.GetEtaxShinkokuKbn(UserContext, zeimushoName, hojinName))
        End If
        '適用額明細書の提出有無
        If htscommon.M_HtsB010Common(0).TekiyogakuTeishutsuKbn Then
            ' Exactly one of the Ari and Nashi marks is visible, chosen by TekiyogakuTeishutsuKbn.
            report.Visible("TekiyogakuTeishutsuKbn-Ari", True)
            report.Visible("TekiyogakuTeishutsuKbn-Nashi", False)
        Else
            report.Visible("TekiyogakuTeishutsuKbn-Ari", False)
            report.Visible("TekiyogakuTeishutsuKbn-Nashi", True)
        End If
        ' The Kbn chooses which row supplies the boolean for the circle: a False Kbn reads
        ' Zeirishiho30Jo from the client row, and a True Kbn reads it from the override row. The
        ' 33 mark below follows the same pattern.
        If Not htscommon.M_HtsB010Common(0).Zeirishiho30JoKbn Then
            If common.M_CmmKomonsakiInfo(0).Zeirishiho30Jo Then
                report.Visible("CIRCLE-ZEIRISHI-30", True)
            Else
                report.Visible("CIRCLE-ZEIRISHI-30", False)
            End If
        Else
            If htscommon.M_HtsB010Common(0).Zeirishiho30Jo Then
                report.Visible("CIRCLE-ZEIRISHI-30", True)
            Else
                report.Visible("CIRCLE-ZEIRISHI-30", False)
            End If
        End If
        If Not htscommon.M_HtsB010Common(0).Zeirishiho33Jo2Kbn Then
            If common.M_CmmKomonsakiInfo(0).Zeirishiho33Jo2 Then
                report.Visible("CIRCLE-ZEIRISHI-33", True)
            Else
                report.Visible("CIRCLE-ZEIRISHI-33", False)
            End If
        Else
            If htscommon.M_HtsB010Common(0).Zeirishiho33Jo2 Then
                report.Visible("CIRCLE-ZEIRISHI-33", True)
            Else
                report.Visible("CIRCLE-ZEIRISHI-33", False)
            End If
        End If

        ' bug is reset and reused as the flag that forces the refund bank section below to print,
        ' even when KampuKinyuOutputKbn is False.
        bug = False

        '20190402:0001001: 【所得税還付税額】不具合対応
        With beppyoData.M_HtsB01(0)
            ' A negative SashihikiNofuDown on either the "01" or the "19" row is enough on its
            ' own, and the amount checks below are then skipped.
            If noufueki.SashihikiNofuDown < 0 OrElse komon23a.SashihikiNofuDown < 0 Then

                bug = True
            Else
                ' For ShinkokuKbn "1", a refund amount alone is not enough. It must also exceed
                ' its corrected amount, or a corrected payment must be negative. For example,
                ' KampuTotal 5000 with ShuseiKampuGaku 5000 and no negatives leaves bug False,
                ' while ShuseiKampuGaku 3000 sets it.
                If htsBasic.M_HtsBasicInfo(0).ShinkokuKbn = "1" Then
                    ' 申告区分が確定申告

                    If .KampuTotal > 0 OrElse .KampuTotalSoto > 0 Then
                        If .KampuTotalSoto > .ShuseiKampuGakuSoto OrElse _
                            .KampuTotal > .ShuseiKampuGaku OrElse _
                            .ShuseiNofuZeiTenki < 0 OrElse _
                            .ShuseiNofuZeiTenkiSoto < 0 Then

                            'オレンジ範囲へ印字
                            bug = True
                        End If
                    ' Because this is ElseIf, the two Chiho refund amounts are tested only when
                    ' KampuTotal and KampuTotalSoto are both zero or less.
                    ElseIf .ChihoKampuZei > 0 OrElse .ChihoKampuZeiSoto > 0 Then
                        If .ChihoKampuZeiSoto > .ChihoShuseiKampuJiyo OrElse _
                            .ChihoKampuZei > .ChihoShuseiChukanKampuJiyo OrElse _
                            .ChihoShuseiNofuZeiJiyo < 0 Then

                            'オレンジ範囲へ印字
                            bug = True
                        End If
                    End If
                Else
                    ' For any ShinkokuKbn other than "1", a positive refund total or a positive
                    ' Chiho refund amount sets the flag directly, without any comparison against
                    ' corrected amounts.
                    If .KampuTotal > 0 OrElse .KampuTotalSoto > 0 Then
                        'オレンジ範囲へ印字
                        bug = True
                    ElseIf .ChihoKampuZei > 0 OrElse .ChihoKampuZeiSoto > 0 Then
                        'オレンジ範囲へ印字
                        bug = True
                    End If
                End If
            End If
        End With

        Dim KampuKinyuKbn As String

        ' The bank name, the bank-type and branch-type circles, the account fields and the savings
        ' number are written only in this branch, when the override row asks for them or the
        ' refund checks above set the flag.
        If htscommon.M_HtsB010Common(0).KampuKinyuOutputKbn OrElse bug Then

            '金融機関名
            ReportText(report, "WA-B000-000-G-NAME", htscommon.M_HtsB010Common(0).KampuKinyuBankName)

            ' KampuKinyuKbn "1" to "5" each show the matching CIRCLE-BANK mark and hide the other
            ' four. Any other value, empty included, hides all five.
            KampuKinyuKbn = htscommon.M_HtsB010Common(0).KampuKinyuBankKbn
            '15000: 【帳票確認】金融機関マークの表示修正
            '15072: 【帳票】申告書金融機関の設定が反映されない

            If KampuKinyuKbn = "1" Then
                '銀行
                report.Visible("CIRCLE-BANK-1", True)
                report.Visible("CIRCLE-BANK-2", False)
                report.Visible("CIRCLE-BANK-3", False)
                report.Visible("CIRCLE-BANK-4", False)
                report.Visible("CIRCLE-BANK-5", False)
            ElseIf KampuKinyuKbn = "2" Then
                '信用金庫
                report.Visible("CIRCLE-BANK-1", False)
                report.Visible("CIRCLE-BANK-2", True)
                report.Visible("CIRCLE-BANK-3", False)
                report.Visible("CIRCLE-BANK-4", False)
                report.Visible("CIRCLE-BANK-5", False)
            ElseIf KampuKinyuKbn = "3" Then
                '信用組合
                report.Visible("CIRCLE-BANK-1", False)
                report.Visible("CIRCLE-BANK-2", False)
                report.Visible("CIRCLE-BANK-3", True)
                report.Visible("CIRCLE-BANK-4", False)
                report.Visible("CIRCLE-BANK-5", False)
            ElseIf KampuKinyuKbn = "4" Then
                '労働金庫
                report.Visible("CIRCLE-BANK-1", False)
                report.Visible("CIRCLE-BANK-2", False)
                report.Visible("CIRCLE-BANK-3", False)
                report.Visible("CIRCLE-BANK-4", True)
                report.Visible("CIRCLE-BANK-5", False)
            ElseIf KampuKinyuKbn = "5" Then
                '農協
                report.Visible("CIRCLE-BANK-1", False)
                report.Visible("CIRCLE-BANK-2", False)
                report.Visible("CIRCLE-BANK-3", False)
                report.Visible("CIRCLE-BANK-4", False)
                report.Visible("CIRCLE-BANK-5", True)
            Else
                '空白
                report.Visible("CIRCLE-BANK-1", False)
                report.Visible("CIRCLE-BANK-2", False)
                report.Visible("CIRCLE-BANK-3", False)
                report.Visible("CIRCLE-BANK-4", False)
                report.Visible("CIRCLE-BANK-5", False)
            End If


            '支店名
            ReportText(report, "WA-B000-000-G-SHITEN", htscommon.M_HtsB010Common(0).KampuKinyuShitenName)


            ' The same local is reused for the branch type. "1" to "5" show the matching
            ' CIRCLE-HON-SHITEN mark, and anything else hides all five.
            KampuKinyuKbn = htscommon.M_HtsB010Common(0).KampuKinyuShitenKbn
            If KampuKinyuKbn = "1" Then
                report.Visible("CIRCLE-HON-SHITEN-1", True)
                report.Visible("CIRCLE-HON-SHITEN-2", False)
                report.Visible("CIRCLE-HON-SHITEN-3", False)
                report.Visible("CIRCLE-HON-SHITEN-4", False)
                report.Visible("CIRCLE-HON-SHITEN-5", False)

            ElseIf KampuKinyuKbn = "2" Then
                report.Visible("CIRCLE-HON-SHITEN-1", False)
                report.Visible("CIRCLE-HON-SHITEN-2", True)
                report.Visible("CIRCLE-HON-SHITEN-3", False)
                report.Visible("CIRCLE-HON-SHITEN-4", False)
                report.Visible("CIRCLE-HON-SHITEN-5", False)

            ElseIf KampuKinyuKbn = "3" Then
                report.Visible("CIRCLE-HON-SHITEN-1", False)
                report.Visible("CIRCLE-HON-SHITEN-2", False)
                report.Visible("CIRCLE-HON-SHITEN-3", True)
                report.Visible("CIRCLE-HON-SHITEN-4", False)
                report.Visible("CIRCLE-HON-SHITEN-5", False)

            ElseIf KampuKinyuKbn = "4" Then
                report.Visible("CIRCLE-HON-SHITEN-1", False)
                report.Visible("CIRCLE-HON-SHITEN-2", False)
                report.Visible("CIRCLE-HON-SHITEN-3", False)
                report.Visible("CIRCLE-HON-SHITEN-4", True)
                report.Visible("CIRCLE-HON-SHITEN-5", False)

            ElseIf KampuKinyuKbn = "5" Then
                report.Visible("CIRCLE-HON-SHITEN-1", False)
                report.Visible("CIRCLE-HON-SHITEN-2", False)
                report.Visible("CIRCLE-HON-SHITEN-3", False)
                report.Visible("CIRCLE-HON-SHITEN-4", False)
                report.Visible("CIRCLE-HON-SHITEN-5", True)

            Else
                report.Visible("CIRCLE-HON-SHITEN-1", False)
                report.Visible("CIRCLE-HON-SHITEN-2", False)
                report.Visible("CIRCLE-HON-SHITEN-3", False)
                report.Visible("CIRCLE-HON-SHITEN-4", False)
                report.Visible("CIRCLE-HON-SHITEN-5", False)
            End If

            '預金種目
            ReportText(report, "WA-B000-000-G-YOKIN", htscommon.M_HtsB010Common(0).KampuKinyuYokinName)
            ' The postal-savings name is written next to the deposit type, and the two savings
            ' number halves follow after the account number.
            ReportText(report, "WA-B000-000-YUBIN-MEI", htscommon.M_HtsB010Common(0).KampuKinyuYubinName)

            Dim encodingSJIS As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
            Dim koza() As Byte
            ' The whole account number is converted to Shift_JIS bytes here when it is not null.
            If Not htscommon.M_HtsB010Common(0).IsKampuKinyuKozaNumberNull Then
                koza = encodingSJIS.GetBytes(htscommon.M_HtsB010Common(0).KampuKinyuKozaNumber)
            End If

            '口座番号
            If Not htscommon.M_HtsB010Common(0).IsKampuKinyuKozaNumberNull Then
                ' Only the byte count is taken from the trimmed value, while the field receives
                ' the untrimmed text. For example, "1234567" counts 7 bytes and goes to KOZA2-7,
                ' and "12345678" counts 8 bytes and goes to KOZA2.
                If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(Trim(htscommon.M_HtsB010Common(0).KampuKinyuKozaNumber)) > 7 Then
                    ReportText(report, "WA-B000-000-G-KOZA2", htscommon.M_HtsB010Common(0).KampuKinyuKozaNumber)

                Else
                    ReportText(report, "WA-B000-000-G-KOZA2-7", htscommon.M_HtsB010Common(0).KampuKinyuKozaNumber)

                End If
            End If

            '貯金番号
            ReportText(report, "WA-B000-000-TYOKIBAN-L", htscommon.M_HtsB010Common(0).KampuKinyuYubinChokinNumberF)
            ReportText(report, "WA-B000-000-TYOKIBAN-R", htscommon.M_HtsB010Common(0).KampuKinyuYubinChokinNumberR)

            ' For e-Tax output, DEN-ACCOUNT-OUT-KBN is "1" when the bank section is printed and
            ' "0" in the else branch below.
            If ReportCommonInfo.Instance.Etax Then
                'e-Tax宣言書対応
                '還付金融機関記載事項を追加
                ReportText(report, "DEN-ACCOUNT-OUT-KBN", "1")
            End If
        Else
            ' When the bank section is skipped, only the ten circles are hidden. The bank text
            ' fields are simply not written.
            report.Visible("CIRCLE-BANK-1", False)
            report.Visible("CIRCLE-BANK-2", False)
            report.Visible("CIRCLE-BANK-3", False)
            report.Visible("CIRCLE-BANK-4", False)
            report.Visible("CIRCLE-BANK-5", False)
            report.Visible("CIRCLE-HON-SHITEN-1", False)
            report.Visible("CIRCLE-HON-SHITEN-2", False)
            report.Visible("CIRCLE-HON-SHITEN-3", False)
            report.Visible("CIRCLE-HON-SHITEN-4", False)
            report.Visible("CIRCLE-HON-SHITEN-5", False)
            If ReportCommonInfo.Instance.Etax Then
                'e-Tax宣言書対応
                '還付金融機関記載事項を追加
                ReportText(report, "DEN-ACCOUNT-OUT-KBN", "0")
            End If
        End If


        '決算を確定した日年月日
        If Not htscommon.M_HtsB010Common(0).IsKessanKakuteiDateNull Then
            Dim KessanKakuteiDate As DateTime
            KessanKakuteiDate = htscommon.M_HtsB010Common(0).KessanKakuteiDate
            ' The date picks exactly one era mark: -H for dates before the cutoff and -R for dates
            ' on or after it. The era, year, month and day fields are then written from the same
            ' date.
            If KessanKakuteiDate < DateValue("2019/05/01") Then
                report.Visible("WA-B000-000-KGG-H", True)
                report.Visible("WA-B000-000-KGG-R", False)
            Else
                report.Visible("WA-B000-000-KGG-H", False)
                report.Visible("WA-B000-000-KGG-R", True)
            End If
            ' The era text uses format "g" and the year uses "y" through the WakuAri helper. Month
            ' and day go through NRSetFormat with "##", width 2 and no OCR flag.
            ReportText(report, "WA-B000-000-KGG", HtsReportCommon.CreateDateStringYmd(KessanKakuteiDate, "g"))
            ReportText(report, "WA-B000-000-KYY", HtsReportCommon.CreateDateStringYmdWakuAri(KessanKakuteiDate, "y"))
            ReportText(report, "WA-B000-000-KMM", HtsReportCommon.NRSetFormat(KessanKakuteiDate.Month, "##", 2, False))
            ReportText(report, "WA-B000-000-KDD", HtsReportCommon.NRSetFormat(KessanKakuteiDate.Day, "##", 2, False))
        Else

            ' Without a date, the default era text is still written and both era marks are hidden,
            ' while the year, month and day fields stay blank.
            ReportText(report, "WA-B000-000-KGG", HtsReportCommon.GetDefaultEra(UserContext))
            report.Visible("WA-B000-000-KGG-H", False)
            report.Visible("WA-B000-000-KGG-R", False)
        End If

        '残余財産の最後の分配・引き渡しの行った日
        If Not htscommon.M_HtsB010Common(0).IsZanyoZaisamBumpaiDateNull Then
            ' The last-distribution date follows the same rules as the settlement date above: a
            ' mark chosen by the cutoff when present, and the default era with both marks hidden
            ' when null.
            Dim ZanyoZaisamBumpaiDate As DateTime
            ZanyoZaisamBumpaiDate = htscommon.M_HtsB010Common(0).ZanyoZaisamBumpaiDate
            If ZanyoZaisamBumpaiDate < DateValue("2019/05/01") Then
                report.Visible("ZanyoZaisamBumpaiDate-Era-H", True)
                report.Visible("ZanyoZaisamBumpaiDate-Era-R", False)
            Else
                report.Visible("ZanyoZaisamBumpaiDate-Era-H", False)
                report.Visible("ZanyoZaisamBumpaiDate-Era-R", True)
            End If
            ReportText(report, "ZanyoZaisamBumpaiDate-Era", HtsReportCommon.CreateDateStringYmd(ZanyoZaisamBumpaiDate, "g"))
            ReportText(report, "ZanyoZaisamBumpaiDate-Year", HtsReportCommon.CreateDateStringYmdWakuAri(ZanyoZaisamBumpaiDate, "y"))
            ReportText(report, "ZanyoZaisamBumpaiDate-Month", HtsReportCommon.NRSetFormat(ZanyoZaisamBumpaiDate.Month, "##", 2, False))
            ReportText(report, "ZanyoZaisamBumpaiDate-Day", HtsReportCommon.NRSetFormat(ZanyoZaisamBumpaiDate.Day, "##", 2, False))
        Else
            ReportText(report, "ZanyoZaisamBumpaiDate-Era", HtsReportCommon.GetDefaultEra(UserContext))
            report.Visible("ZanyoZaisamBumpaiDate-Era-H", False)
            report.Visible("ZanyoZaisamBumpaiDate-Era-R", False)
        End If

        '0000593: 【申告書】別表第2の上表枠外備考の分割印字対応
        If ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.JRPrint Then


            '枠外備考上
            If PrintHyogaiRan Then
                ' On JRPrint, both footnote lines are written whole, and only when PrintHyogaiRan
                ' is set.
                ReportText(report, "WA-B010-010-MOJI-B1", htscommon.M_HtsB010Common(0).RangaiUnderUp)
                '枠外備考下
                ReportText(report, "WA-B010-010-MOJI-B2", htscommon.M_HtsB010Common(0).RangaiUnderDown)
            End If

        ElseIf ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.NormalYoushikiPrint Then

            ' m_OCRmonoFlag is set by OutputEdit only for the mono OCR form. OutputEdit calls this
            ' method after setting it, and once True it stays True for the life of the instance.
            If m_OCRmonoFlag Then


                '枠外摘要
                ReportText(report, "RangaiUnderUp1", Strings.MidB(htscommon.M_HtsB010Common(0).RangaiUnderUp, 1, 13))

                ' Each line is cut by MidB into five pieces at positions 1–13, 14–23, 24–27, 28–31
                ' and 32–37. Text past position 37 does not reach the form.
                ReportText(report, "RangaiUnderUp2", Strings.MidB(htscommon.M_HtsB010Common(0).RangaiUnderUp, 14, 10))
                ReportText(report, "RangaiUnderUp3", Strings.MidB(htscommon.M_HtsB010Common(0).RangaiUnderUp, 24, 4))
                ReportText(report, "RangaiUnderUp4", Strings.MidB(htscommon.M_HtsB010Common(0).RangaiUnderUp, 28, 4))
                ReportText(report, "RangaiUnderUp5", Strings.MidB(htscommon.M_HtsB010Common(0).RangaiUnderUp, 32, 6))

                '枠外摘要値
                ReportText(report, "RangaiUnderDown1", Strings.MidB(htscommon.M_HtsB010Common(0).RangaiUnderDown, 1, 13))
                ReportText(report, "RangaiUnderDown2", Strings.MidB(htscommon.M_HtsB010Common(0).RangaiUnderDown, 14, 10))
                ReportText(report, "RangaiUnderDown3", Strings.MidB(htscommon.M_HtsB010Common(0).RangaiUnderDown, 24, 4))
                ReportText(report, "RangaiUnderDown4", Strings.MidB(htscommon.M_HtsB010Common(0).RangaiUnderDown, 28, 4))
                ReportText(report, "RangaiUnderDown5", Strings.MidB(htscommon.M_HtsB010Common(0).RangaiUnderDown, 32, 6))
            Else
                '枠外備考上
                ReportText(report, "WA-B010-010-MOJI-B1", htscommon.M_HtsB010Common(0).RangaiUnderUp)
                '枠外備考下
                ReportText(report, "WA-B010-010-MOJI-B2", htscommon.M_HtsB010Common(0).RangaiUnderDown)

            End If

        End If

        '事務所名
        '<v10.1.1.Issue#13234, 2015/07/03 Fix JimushoName
        jimushoName = ""
        ' A False HtsJimushoNameKbn takes the name from FwkKomonsakiUtil for the user context, and
        ' True takes the override text. The result also decides the accountant field layout below.
        If Not htscommon.M_HtsB010Common(0).HtsJimushoNameKbn Then
            jimushoName = FwkKomonsakiUtil.GetKomonsakiJimushoName(UserContext)
        Else
            jimushoName = htscommon.M_HtsB010Common(0).HtsJimushoName
        End If
        ' printJimushoName gates only the writing of the office name. jimushoName keeps its value
        ' even when the name is not printed.
        If printJimushoName Then
            ReportText(report, "JimushoName", jimushoName)
        End If

        '関与税理士
        zeirishi = ""
        If Not htscommon.M_HtsB010Common(0).ZeirishiNameKbn Then
            zeirishi = FwkKomonsakiUtil.GetKomonsakiZeirishiName(UserContext)
        Else
            zeirishi = htscommon.M_HtsB010Common(0).ZeirishiName
        End If

        Dim Moji_Size_for_Cnt_Blank As Integer
        Dim encoding_SJIS As System.Text.Encoding
        ' When PrintKanyoZeirishi is cleared, none of the four accountant name fields is written.
        If PrintKanyoZeirishi Then

            encoding_SJIS = System.Text.Encoding.GetEncoding("Shift_JIS")
            ' The name is measured in Shift_JIS bytes. For example, 12 full-width characters count
            ' 24 bytes and fit the normal field, while 13 count 26 bytes and go to the "-S" field.
            Moji_Size_for_Cnt_Blank = encoding_SJIS.GetByteCount(zeirishi)
            ' An empty office name chooses the WA-ZEIRISHIMEI fields, and a non-empty one chooses
            ' the ZeirishiName fields. This holds even when printJimushoName kept the office name
            ' off the form.
            If jimushoName = "" Then
                If Moji_Size_for_Cnt_Blank <= 24 Then
                    ReportText(report, "WA-ZEIRISHIMEI", zeirishi)
                Else
                    ReportText(report, "WA-ZEIRISHIMEI-S", zeirishi)
                End If
            Else
                If Moji_Size_for_Cnt_Blank <= 24 Then
                    ReportText(report, "ZeirishiName", zeirishi)
                Else
                    ReportText(report, "ZeirishiName-S", zeirishi)
                End If
            End If
        End If

        '報告年度開始日
        '空白チェックを行うようにしました。
        If Not IsNothing(UserContext.Komonsaki.FromJigyoNendo) Then
            ' The business-year start date comes from the user context, not from the datasets, and
            ' follows the JRPrint / NormalYoushikiPrint rule with PrintJigyoNendo.
            jigyoNendoDate = UserContext.Komonsaki.FromJigyoNendo

            If ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.JRPrint AndAlso _
                PrintJigyoNendo Then
                ReportText(report, "WA-B000-000-ZGYO-ZGG", HtsReportCommon.CreateDateStringYmd(jigyoNendoDate, "g"))
                ReportText(report, "WA-B000-000-ZGYO-ZYY", HtsReportCommon.CreateDateStringYmdWakuAri(jigyoNendoDate, "y"))
                ReportText(report, "WA-B000-000-ZGYO-ZMM", HtsReportCommon.NRSetFormat(jigyoNendoDate.Month, "##", 2, False))
                ReportText(report, "WA-B000-000-ZGYO-ZDD", HtsReportCommon.NRSetFormat(jigyoNendoDate.Day, "##", 2, False))
            ElseIf ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.NormalYoushikiPrint Then
                ReportText(report, "WA-B000-000-ZGYO-ZGG", HtsReportCommon.CreateDateStringYmd(jigyoNendoDate, "g"))
                ReportText(report, "WA-B000-000-ZGYO-ZYY", HtsReportCommon.CreateDateStringYmdWakuAri(jigyoNendoDate, "y"))
                ReportText(report, "WA-B000-000-ZGYO-ZMM", HtsReportCommon.NRSetFormat(jigyoNendoDate.Month, "##", 2, False))
                ReportText(report, "WA-B000-000-ZGYO-ZDD", HtsReportCommon.NRSetFormat(jigyoNendoDate.Day, "##", 2, False))
            End If
        End If

        '報告年度終了日
        '空白チェックを行うようにしました。
        If Not IsNothing(UserContext.Komonsaki.ToJigyoNendo) Then
            ' jigyoNendoDate is reused for the end date, written to the "I" fields under the same
            ' print-kind rule.
            jigyoNendoDate = UserContext.Komonsaki.ToJigyoNendo

            If ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.JRPrint AndAlso _
                PrintJigyoNendo Then
                ReportText(report, "WA-B000-000-ZGYO-IGG", HtsReportCommon.CreateDateStringYmd(jigyoNendoDate, "g"))
                ReportText(report, "WA-B000-000-ZGYO-IYY", HtsReportCommon.CreateDateStringYmdWakuAri(jigyoNendoDate, "y"))
                ReportText(report, "WA-B000-000-ZGYO-IMM", HtsReportCommon.NRSetFormat(jigyoNendoDate.Month, "##", 2, False))
                ReportText(report, "WA-B000-000-ZGYO-IDD", HtsReportCommon.NRSetFormat(jigyoNendoDate.Day, "##", 2, False))
            ElseIf ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.NormalYoushikiPrint Then
                ReportText(report, "WA-B000-000-ZGYO-IGG", HtsReportCommon.CreateDateStringYmd(jigyoNendoDate, "g"))
                ReportText(report, "WA-B000-000-ZGYO-IYY", HtsReportCommon.CreateDateStringYmdWakuAri(jigyoNendoDate, "y"))
                ReportText(report, "WA-B000-000-ZGYO-IMM", HtsReportCommon.NRSetFormat(jigyoNendoDate.Month, "##", 2, False))
                ReportText(report, "WA-B000-000-ZGYO-IDD", HtsReportCommon.NRSetFormat(jigyoNendoDate.Day, "##", 2, False))
            End If

        End If

        '0.27 申告区分=2（中間）時の印字制御
        '申告区分2:中間の場合、設定している中間申告計算期間の印字を行う

        '印字可否制御

        If htsBasic.M_HtsBasicInfo(0).ShinkokuKbn = "2" Then

            ' The -H or -R era marks for the interim period are set from the dates, or hidden when
            ' a date is null. The null branches below then hide both marks again.
            If htsBasic.M_HtsBasicInfo(0).IsChukanCalcDateFromNull Then
                report.Visible("WA-B000-000-C-ZGG-H", False)
                report.Visible("WA-B000-000-C-ZGG-R", False)
            ElseIf htsBasic.M_HtsBasicInfo(0).ChukanCalcDateFrom < DateValue("2019/05/01") Then


                report.Visible("WA-B000-000-C-ZGG-H", True)
                report.Visible("WA-B000-000-C-ZGG-R", False)
            Else
                report.Visible("WA-B000-000-C-ZGG-H", False)
                report.Visible("WA-B000-000-C-ZGG-R", True)
            End If

            ' The start-date text follows the print-kind rule with PrintChukanKeisanKikan. Its
            ' year is written with CreateDateStringYmd "y" and month and day with NRSetFormat.
            If ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.JRPrint AndAlso _
                   PrintChukanKeisanKikan Then
                If Not htsBasic.M_HtsBasicInfo(0).IsChukanCalcDateFromNull AndAlso _
                    IsDate(htsBasic.M_HtsBasicInfo(0).ChukanCalcDateFrom) Then

                    ReportText(report, "WA-B000-000-C-ZGG", HtsReportCommon.CreateDateStringYmd(htsBasic.M_HtsBasicInfo(0).ChukanCalcDateFrom, "g"))
                    ' The year field here goes through CreateDateStringYmd with "y". The other
                    ' date blocks use CreateDateStringYmdWakuAri for their year fields.
                    ReportText(report, "WA-B000-000-C-ZYY", HtsReportCommon.CreateDateStringYmd(htsBasic.M_HtsBasicInfo(0).ChukanCalcDateFrom, "y"))
                    ReportText(report, "WA-B000-000-C-ZMM", HtsReportCommon.NRSetFormat(htsBasic.M_HtsBasicInfo(0).ChukanCalcDateFrom.Month, "##", 2, False))
                    ReportText(report, "WA-B000-000-C-ZDD", HtsReportCommon.NRSetFormat(htsBasic.M_HtsBasicInfo(0).ChukanCalcDateFrom.Day, "##", 2, False))
                Else
                    ReportText(report, "WA-B000-000-C-ZGG", HtsReportCommon.GetDefaultEra(UserContext))
                    report.Visible("WA-B000-000-C-ZGG-H", False)
                    report.Visible("WA-B000-000-C-ZGG-R", False)
                End If
            ElseIf ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.NormalYoushikiPrint Then
                If Not htsBasic.M_HtsBasicInfo(0).IsChukanCalcDateFromNull AndAlso _
                    IsDate(htsBasic.M_HtsBasicInfo(0).ChukanCalcDateFrom) Then

                    ReportText(report, "WA-B000-000-C-ZGG", HtsReportCommon.CreateDateStringYmd(htsBasic.M_HtsBasicInfo(0).ChukanCalcDateFrom, "g"))
                    ReportText(report, "WA-B000-000-C-ZYY", HtsReportCommon.CreateDateStringYmd(htsBasic.M_HtsBasicInfo(0).ChukanCalcDateFrom, "y"))
                    ReportText(report, "WA-B000-000-C-ZMM", HtsReportCommon.NRSetFormat(htsBasic.M_HtsBasicInfo(0).ChukanCalcDateFrom.Month, "##", 2, False))
                    ReportText(report, "WA-B000-000-C-ZDD", HtsReportCommon.NRSetFormat(htsBasic.M_HtsBasicInfo(0).ChukanCalcDateFrom.Day, "##", 2, False))
                Else
                    ReportText(report, "WA-B000-000-C-ZGG", HtsReportCommon.GetDefaultEra(UserContext))
                    report.Visible("WA-B000-000-C-ZGG-H", False)
                    report.Visible("WA-B000-000-C-ZGG-R", False)
                End If

            End If

            '中間申告計算期間終了（和暦）
            If htsBasic.M_HtsBasicInfo(0).IsChukanCalcDateToNull Then
                report.Visible("WA-B000-000-C-IGG-H", False)
                report.Visible("WA-B000-000-C-IGG-R", False)
            ElseIf htsBasic.M_HtsBasicInfo(0).ChukanCalcDateTo < DateValue("2019/05/01") Then


                report.Visible("WA-B000-000-C-IGG-H", True)
                report.Visible("WA-B000-000-C-IGG-R", False)
            Else
                report.Visible("WA-B000-000-C-IGG-H", False)
                report.Visible("WA-B000-000-C-IGG-R", True)
            End If

            If ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.JRPrint AndAlso _
                  PrintChukanKeisanKikan Then
                If Not htsBasic.M_HtsBasicInfo(0).IsChukanCalcDateToNull AndAlso _
                    IsDate(htsBasic.M_HtsBasicInfo(0).ChukanCalcDateTo) Then

                    ReportText(report, "WA-B000-000-C-IGG", HtsReportCommon.CreateDateStringYmd(htsBasic.M_HtsBasicInfo(0).ChukanCalcDateTo, "g"))
                    ReportText(report, "WA-B000-000-C-IYY", HtsReportCommon.CreateDateStringYmd(htsBasic.M_HtsBasicInfo(0).ChukanCalcDateTo, "y"))
                    ReportText(report, "WA-B000-000-C-IMM", HtsReportCommon.NRSetFormat(htsBasic.M_HtsBasicInfo(0).ChukanCalcDateTo.Month, "##", 2, False))
                    ReportText(report, "WA-B000-000-C-IDD", HtsReportCommon.NRSetFormat(htsBasic.M_HtsBasicInfo(0).ChukanCalcDateTo.Day, "##", 2, False))
                Else
                    ReportText(report, "WA-B000-000-C-IGG", HtsReportCommon.GetDefaultEra(UserContext))
                    report.Visible("WA-B000-000-C-IGG-H", False)
                    report.Visible("WA-B000-000-C-IGG-R", False)
                End If
            ElseIf ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.NormalYoushikiPrint Then
                If Not htsBasic.M_HtsBasicInfo(0).IsChukanCalcDateToNull AndAlso _
                    IsDate(htsBasic.M_HtsBasicInfo(0).ChukanCalcDateTo) Then

                    ReportText(report, "WA-B000-000-C-IGG", HtsReportCommon.CreateDateStringYmd(htsBasic.M_HtsBasicInfo(0).ChukanCalcDateTo, "g"))
                    ReportText(report, "WA-B000-000-C-IYY", HtsReportCommon.CreateDateStringYmd(htsBasic.M_HtsBasicInfo(0).ChukanCalcDateTo, "y"))
                    ReportText(report, "WA-B000-000-C-IMM", HtsReportCommon.NRSetFormat(htsBasic.M_HtsBasicInfo(0).ChukanCalcDateTo.Month, "##", 2, False))
                    ReportText(report, "WA-B000-000-C-IDD", HtsReportCommon.NRSetFormat(htsBasic.M_HtsBasicInfo(0).ChukanCalcDateTo.Day, "##", 2, False))
                Else
                    ReportText(report, "WA-B000-000-C-IGG", HtsReportCommon.GetDefaultEra(UserContext))
                    report.Visible("WA-B000-000-C-IGG-H", False)
                    report.Visible("WA-B000-000-C-IGG-R", False)
                End If

            End If


        Else
            '中間申告計算期間
            report.Visible("WA-B000-000-C-ZGG-H", False)
            ' For any ShinkokuKbn other than "2", the four era marks of the interim period are
            ' hidden and its date fields are not written.
            report.Visible("WA-B000-000-C-ZGG-R", False)
            report.Visible("WA-B000-000-C-IGG-H", False)
            report.Visible("WA-B000-000-C-IGG-R", False)
        End If

        '0.27
        '提出期限
        Dim teishutsuEraText As String
        ' When no era text came through Customize, the default deadline era is printed instead.
        teishutsuEraText = If(Not String.IsNullOrEmpty(teishutsuEra), teishutsuEra, HtsReportCommon.GetDefaultTeishutsuEra())
        ReportText(report, "WA-B000-000-TGG", teishutsuEraText)
        If TeishutsuYear <> 0 Then
            ' Year 1 prints "元" instead of a number. A year of 0 leaves the field unwritten. For
            ' example, year 7 goes through NRSetFormat with "##" and width 2.
            If TeishutsuYear = 1 Then
                ReportText(report, "WA-B000-000-TYY", "元")
            Else
                ReportText(report, "WA-B000-000-TYY", HtsReportCommon.NRSetFormat(TeishutsuYear, "##", 2, False))
            End If
        End If
        ' Month and day are written only when they are not 0, so a holder that supplied no date
        ' leaves these fields blank.
        If TeishutsuMonth <> 0 Then
            ReportText(report, "WA-B000-000-TMM", HtsReportCommon.NRSetFormat(TeishutsuMonth, "##", 2, False))
        End If
        If TeishutsuDay <> 0 Then
            ReportText(report, "WA-B000-000-TDD", HtsReportCommon.NRSetFormat(TeishutsuDay, "##", 2, False))
        End If

        '売上金額
        ReportText(report, "WA-B000-000-URIAGE", HtsReportCommon.NRSetFormat(htscommon.M_HtsB010Common(0).UriageKingaku, "########", 10, ocrMFlg))


        '資本金の額又は出資金の額
        ReportText(report, "WA-B000-000-SHIHONKIN", HtsReportCommon.NRSetFormat(common.M_CmmKomonsakiInfo(0).Shihonkin, "#,###,###,###", 15, ocrMFlg))

        ' Every amount in this block comes from row 0 of M_HtsB01 and passes ocrMFlg as the last
        ' NRSetFormat argument, which OutputEdit clears when the OCR print flag is set.
        With beppyoData.M_HtsB01(0)
            ' The national tax amounts are written only when the override row's
            ' HojinzeiShinkokusho value is not null. Otherwise, all of these fields stay blank.
            If Not htscommon.M_HtsB010Common(0).IsHojinzeiShinkokushoNull Then

                ReportText(report, "ShotokuGaku", HtsReportCommon.NRSetFormat(.ShotokuGaku, "#########0", 12, ocrMFlg))                                                             '所得金額又は欠損金額
                ReportText(report, "HojinZei", HtsReportCommon.NRSetFormat(.HojinZei, "##########", 12, ocrMFlg))                                                             '法人税額

                ReportText(report, "HojinZeiSpecialKojo", HtsReportCommon.NRSetFormat(.HojinZeiSpecialKojo, "##########", 12, ocrMFlg))
                ' Some amounts are divided before formatting, by 1000 here with a width of 9, and
                ' by 100 elsewhere with a width of 10. For example, 1,234,567 becomes 1234.567
                ' before Math.RoundDown with 0 digits.
                ReportText(report, "KazeiTochiRiekiGaku", HtsReportCommon.NRSetFormat(Math.RoundDown(.KazeiTochiRiekiGaku / 1000, 0), "#######", 9, ocrMFlg))                                       '課税土地譲渡利益金額
                ReportText(report, "KazeiTochiRiekiZei", HtsReportCommon.NRSetFormat(.KazeiTochiRiekiZei, "##########", 12, ocrMFlg))                                       '土地譲渡利益金額に対する法人税額

                ReportText(report, "KazeiRyuhoGaku", HtsReportCommon.NRSetFormat(Math.RoundDown(.KazeiRyuhoGaku / 1000, 0), "#######", 9, ocrMFlg))                                   '課税留保金額

                ReportText(report, "KazeiRyuhoZei", HtsReportCommon.NRSetFormat(.KazeiRyuhoZei, "##########", 12, ocrMFlg))                                                     '法人税額

                ReportText(report, "HojinZeiTotalSoto", HtsReportCommon.NRSetFormat(Math.RoundDown(.HojinZeiTotalSoto / 100, 0), "########", 10, ocrMFlg))                      '計
                ' "外" is printed only when the scaled outside total is above zero. For example,
                ' 250 gives 2.5 before RoundDown and prints the mark, while 0 or a negative value
                ' does not.
                If 0 < Math.RoundDown(.HojinZeiTotalSoto / 100, 0) Then
                    ReportText(report, "Text_Soto", "外")
                End If

                ReportText(report, "HojinZeiTotal", HtsReportCommon.NRSetFormat(.HojinZeiTotal, "#########0", 12, ocrMFlg))                                                   '計
                ReportText(report, "ForeignShotokuKojoGaku", HtsReportCommon.NRSetFormat(.ForeignShotokuKojoGaku, "##########", 12, ocrMFlg))                                     '外国税額の控除額
                ReportText(report, "KasoKeiriKojoZei", HtsReportCommon.NRSetFormat(.KasoKeiriKojoZei, "##########", 12, ocrMFlg))                                                 '仮装経理に基づく過大申告の更正に伴う控除法人税額
                ReportText(report, "KojoZei", HtsReportCommon.NRSetFormat(.KojoZei, "##########", 12, ocrMFlg))                                                                   '所得税額の控除額

                ReportText(report, "SashihikiShotokuZei", HtsReportCommon.NRSetFormat(Math.RoundDown(.SashihikiShotokuZei / 100, 0), "########", 10, ocrMFlg))                    '差引所得に対する法人税額

                ' The interim tax field follows the print-kind rule with PrintChukanHojinZei. The
                ' local tax block below uses PrintChukanHojinZei_2 for its interim field.
                If ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.JRPrint AndAlso _
                    PrintChukanHojinZei Then
                    ReportText(report, "ChukanHojinZei", HtsReportCommon.NRSetFormat(Math.RoundDown(.ChukanHojinZei / 100, 0), "########", 10, ocrMFlg))                                                     '中間申告分の法人税額

                ElseIf ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.NormalYoushikiPrint Then
                    ReportText(report, "ChukanHojinZei", HtsReportCommon.NRSetFormat(Math.RoundDown(.ChukanHojinZei / 100, 0), "########", 10, ocrMFlg))                                                     '中間申告分の法人税額
                End If


                ReportText(report, "KakuteiHojinZei", HtsReportCommon.NRSetFormat(Math.RoundDown(.KakuteiHojinZei / 100, 0), "########", 10, ocrMFlg))

                ReportText(report, "ShotokuZei", HtsReportCommon.NRSetFormat(.ShotokuZei, "##########", 12, ocrMFlg))                                                                           '所得税額から控除する所得税額

                ReportText(report, "ForeignZei", HtsReportCommon.NRSetFormat(.ForeignZei, "##########", 12, ocrMFlg))                                                                           '外国税額の控除額

                ReportText(report, "ShotokuZeiTotal", HtsReportCommon.NRSetFormat(.ShotokuZeiTotal, "##########", 12, ocrMFlg))                                                                 '計

                ReportText(report, "ShotokuKojoGaku", HtsReportCommon.NRSetFormat(.ShotokuKojoGaku, "##########", 12, ocrMFlg))                                                                 '所得税額控除超過額の還付金額相当額の損金等不算入額に係る所得税額控除額
                ReportText(report, "ShotokuNonKojoGaku", HtsReportCommon.NRSetFormat(.ShotokuNonKojoGaku, "##########", 12, ocrMFlg))                                                           '所得税額控除超過額還付相当額
                ReportText(report, "ShotokuZeiKampuGaku", HtsReportCommon.NRSetFormat(.ShotokuZeiKampuGaku, "##########", 12, ocrMFlg))                                                           '所得税額等の還付金額
                ReportText(report, "ChukanNofuGaku", HtsReportCommon.NRSetFormat(.ChukanNofuGaku, "##########", 12, ocrMFlg))                                                                     '中間納付額

                ReportText(report, "KampuSeikyuZeiSoto", HtsReportCommon.NRSetFormat(.KampuSeikyuZeiSoto, "#,###,###,###", 15, ocrMFlg))                                     '還付請求税額
                ReportText(report, "KampuSeikyuZei", HtsReportCommon.NRSetFormat(.KampuSeikyuZei, "##########", 12, ocrMFlg))

                ReportText(report, "KampuTotalSoto", HtsReportCommon.NRSetFormat(.KampuTotalSoto, "#,###,###,###", 15, ocrMFlg))                                                 '計
                ReportText(report, "KampuTotal", HtsReportCommon.NRSetFormat(.KampuTotal, "##########", 12, ocrMFlg))

                ' The two corrected-payment fields are written only for ShinkokuKbn "1". Other
                ' return kinds leave them blank.
                If htsBasic.M_HtsBasicInfo(0).ShinkokuKbn = "1" Then
                    ' 申告区分が確定申告
                    ReportText(report, "ShuseiNofuZeiTenkiSoto", HtsReportCommon.NRSetFormat(.ShuseiNofuZeiTenkiSoto, "#,###,###,###", 15, ocrMFlg))
                    ReportText(report, "ShuseiNofuZeiTenki", HtsReportCommon.NRSetFormat(Math.RoundDown(.ShuseiNofuZeiTenki / 100, 0), "########", 10, ocrMFlg))
                End If

                ReportText(report, "KessonTokiKojoGaku", HtsReportCommon.NRSetFormat(.KessonTokiKojoGaku, "##########", 12, ocrMFlg))                                             '欠損金等当期控除額

                ReportText(report, "YokukiKurikoshiKesson", HtsReportCommon.NRSetFormat(.YokukiKurikoshiKesson, "##########", 12, ocrMFlg))                                           '翌期繰越損失額（Ａ）


            End If

            ' The local tax amounts are written only when ChihoHojinzeiShinkokusho on the override
            ' row is not null, independently of the national block above.
            If Not htscommon.M_HtsB010Common(0).IsChihoHojinzeiShinkokushoNull Then
                ReportText(report, "ChihoKijunHojinZei", HtsReportCommon.NRSetFormat(.ChihoKijunHojinZei, "#########0", 12, ocrMFlg))
                ReportText(report, "ChihoKijunRyuhoHojinZei", HtsReportCommon.NRSetFormat(.ChihoKijunRyuhoHojinZei, "#########0", 12, ocrMFlg))
                ReportText(report, "ChihoKazeiHojinZei", HtsReportCommon.NRSetFormat(Math.RoundDown(.ChihoKazeiHojinZei / 1000, 0), "#######", 9, ocrMFlg))

                ReportText(report, "ChihoChihoHojinZei", HtsReportCommon.NRSetFormat(.ChihoChihoHojinZei, "#########0", 12, ocrMFlg))                                               '地方法人税額

                ReportText(report, "ChihoRyuhoHojinZei", HtsReportCommon.NRSetFormat(.ChihoRyuhoHojinZei, "##########", 12, ocrMFlg))                                               '留保金課税

                ReportText(report, "ChihoShotokuHojinZei", HtsReportCommon.NRSetFormat(.ChihoShotokuHojinZei, "#########0", 12, ocrMFlg))                                           '計

                ReportText(report, "ChihoForeignShotokuKojoGaku", HtsReportCommon.NRSetFormat(.ChihoForeignShotokuKojoGaku, "##########", 12, ocrMFlg))                             '外国税額の控除額

                ReportText(report, "ChihoForeignZei", HtsReportCommon.NRSetFormat(.ChihoForeignZei, "##########", 12, ocrMFlg))                                                     '外国税額の控除額

                ReportText(report, "ChihoKasoKeiriKojoZei", HtsReportCommon.NRSetFormat(.ChihoKasoKeiriKojoZei, "##########", 12, ocrMFlg))                                         '仮装経理に基づく過大申告の更正に伴う控除法人税額

                ' Scaled the same way as the national difference: divided by 100, passed through
                ' RoundDown and formatted at width 10.
                ReportText(report, "ChihoSashihikiHojinZei", HtsReportCommon.NRSetFormat(Math.RoundDown(.ChihoSashihikiHojinZei / 100, 0), "########", 10, ocrMFlg))              '差引所得に対する法人税額

                If ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.JRPrint AndAlso _
                    PrintChukanHojinZei_2 Then
                    ReportText(report, "ChihoChukanHojinZei", HtsReportCommon.NRSetFormat(Math.RoundDown(.ChihoChukanHojinZei / 100, 0), "########", 10, ocrMFlg))                     '中間申告分の法人税額
                ElseIf ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.NormalYoushikiPrint Then
                    ReportText(report, "ChihoChukanHojinZei", HtsReportCommon.NRSetFormat(Math.RoundDown(.ChihoChukanHojinZei / 100, 0), "########", 10, ocrMFlg))                     '中間申告分の法人税額
                End If

                ReportText(report, "ChihoKakuteiHojinZei", HtsReportCommon.NRSetFormat(Math.RoundDown(.ChihoKakuteiHojinZei / 100, 0), "########", 10, ocrMFlg))

                ReportText(report, "ChihoForeignZeiKampuZei", HtsReportCommon.NRSetFormat(.ChihoForeignZeiKampuZei, "##########", 12, ocrMFlg))

                ReportText(report, "ChihoChukanNofuGaku", HtsReportCommon.NRSetFormat(.ChihoChukanNofuGaku, "##########", 12, ocrMFlg))

                ReportText(report, "ChihoKampuZeiSoto", HtsReportCommon.NRSetFormat(.ChihoKampuZeiSoto, "#,###,###,###", 15, ocrMFlg))

                ReportText(report, "ChihoKampuZei", HtsReportCommon.NRSetFormat(.ChihoKampuZei, "##########", 12, ocrMFlg))

                If htsBasic.M_HtsBasicInfo(0).ShinkokuKbn = "1" Then
                    ' 申告区分が確定申告
                    ReportText(report, "ChihoShuseiNofuZeiTenki", HtsReportCommon.NRSetFormat(Math.RoundDown(.ChihoShuseiNofuZeiTenki / 100, 0), "########", 10, ocrMFlg))
                End If

            End If


            ' Written regardless of whether either return block above printed.
            ReportText(report, "JoyoRiekiHaito", HtsReportCommon.NRSetFormat(.JoyoRiekiHaito, "##########", 12, ocrMFlg))                                                             '所得の金額に算入される受取配当金等の額  

        End With

        ' For e-Tax output, the applicable-date field receives a fixed text.
        If ReportCommonInfo.Instance.Etax Then
            'e-Tax宣言書対応
            '適用年月日をe-Taxのフォーマットに変換してID出力
            '令七・四・一
            ReportText(report, "DEN-TEKIYONENDO", "令七・四・一")
        End If

        '0.31 法人税申告情報無の場合、削除線を表示
        If IsDBNull(htscommon.M_HtsB010Common(0).NHojinzeiShinkokusho) Then
            ' Both strike-through lines are shown only when NHojinzeiShinkokusho is a DBNull
            ' value. The local tax pair below follows the same test on NChihoHojinzeiShinkokusho.
            report.Visible("HojinzeiShinkokushoPrintDelLine-O", True)
            report.Visible("HojinzeiShinkokushoPrintDelLine-U", True)
        Else
            report.Visible("HojinzeiShinkokushoPrintDelLine-O", False)
            report.Visible("HojinzeiShinkokushoPrintDelLine-U", False)
        End If

        '0.31 地方法人税申告情報無の場合、削除線を表示
        If IsDBNull(htscommon.M_HtsB010Common(0).NChihoHojinzeiShinkokusho) Then
            report.Visible("ChihoHojinzeiShinkokushoPrintDelLine-O", True)
            report.Visible("ChihoHojinzeiShinkokushoPrintDelLine-U", True)
        Else
            report.Visible("ChihoHojinzeiShinkokushoPrintDelLine-O", False)
            report.Visible("ChihoHojinzeiShinkokushoPrintDelLine-U", False)
        End If

        'e-Tax対応（還付金が生じる場合には「レ」を付すこと）
        If htscommon.M_HtsB010Common(0).EtaxKampukinTuchiKbn Then
            ' Writes straight to report.Text instead of through ReportText. A True flag prints
            ' "レ", and False prints a full-width space.
            report.Text("EtaxKampukinTuchiKbn", "レ")
        Else
            report.Text("EtaxKampukinTuchiKbn", "　")
        End If


    End Sub

    ''' <summary>
    ''' Single point through which this class writes field text to the engine, apart from the final
    ''' refund-notice field above.
    ''' </summary>
    Private Sub ReportText(report As EngineBase, objname As String, value As Object)
        report.Text(objname, value)
    End Sub

    ''' <summary>
    ''' 出力編集処理を行う
    ''' </summary>
    ''' <param name="Report">印刷用テンプレートのデータを格納するオブジェクト。</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal Report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)
        ' ocrMono decides the form choice below. ocrMFlg, an instance field, is cleared here so
        ' that the amount formatting in EditDataSet sees the OCR setting.
        Dim ocrMono As Boolean = False
        Dim reportDataClass As HtsReportDataHolderData


        '#1957：還付無時OCR略称用モノクロ印刷指示 start
        If Not IsNothing(info.Customize) Then

            '帳票の種類、OCR印刷フラグを取得します
            reportDataClass = CType(info.Customize, HtsReportDataHolderData)
            ' A True OCRPrintKbn sets ocrMono and clears ocrMFlg. Nothing here sets ocrMFlg back
            ' to True, so it stays False for later calls on the same instance.
            If reportDataClass.OCRPrintKbn Then
                ocrMono = True

                If ocrMono Then
                    ocrMFlg = False
                End If
            End If
        End If

        '#1957：還付無時OCR略称用モノクロ印刷 end
        Try
            Dim fromName As String = String.Empty
            Dim layerName As String = String.Empty

            ' e-Tax output always uses CORHT10A with layers A,B,C,D,F, ignoring the print kind and
            ' the OCR flag.
            If ReportCommonInfo.Instance.Etax Then
                fromName = "CORHT10A"
                layerName = "A,B,C,D,F"
            Else
            ' JRPrint uses CORHT10B with layers A,F. NormalYoushikiPrint chooses among three forms
            ' by the OCR flag and the colour setting.
            Select Case ReportCommonInfo.Instance.PrintSyurui
                Case PrintSyurui.JRPrint
                    fromName = "CORHT10B"
                    layerName = "A,F"
                Case PrintSyurui.NormalYoushikiPrint
                    ' With OCR printing, colour output shares the e-Tax form and layers, while
                    ' monochrome output uses CORHT10Mono with A,B,F. Without OCR printing,
                    ' CORHT100 with A,E,F is used.
                    If ocrMono Then

                        If ReportCommonInfo.Instance.Color = True Then
                            fromName = "CORHT10A"
                            layerName = "A,B,C,D,F"
                        Else
                            fromName = "CORHT10Mono"
                            layerName = "A,B,F"
                            ' Set before EditDataSet runs, so that the footnote lines are split
                            ' into the five pieces that the mono form expects.
                            m_OCRmonoFlag = True
                        End If
                    Else
                        fromName = "CORHT100"
                        layerName = "A,E,F"
                    End If
            End Select
            End If

            ' The form is opened before the layer, position and data steps, because each of them
            ' works on the open form.
            Report.FormOpen(fromName, False)

            Report.LayerSet(layerName)

            '印字位置設定
            Me.PositionSetting(Report, info)

            ' Positions are set first and data second. Both run inside the Try block, so an error
            ' in either still reaches the Finally block.
            Me.EditDataSet(Report, info)

        Finally
            ' The form is closed whether the editing steps finish or throw.
            Report.FormClose()
        End Try

    End Sub

End Class
End Namespace

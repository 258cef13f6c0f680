' Prints one report form per row of the M_HtsC06Sono2 table, copying values from several typed
' datasets into named form fields. OutputEdit gets the print-item settings, has EditDataSet merge
' the tables from info.Data and add placeholder rows, then for each row opens a form, writes the
' submission header through EditDataSetC06sono2Shinkoku and the body through EditDataSetC06sono2,
' and closes the form. The instance fields are shared state: the merged datasets, three print
' flags that EditDataSet clears, and ocrDHFlg, which the body method sets for OCR output. Once
' ocrDHFlg is set, CutNumeric, OCRHosei and FormatZeroHosei change how every amount is scaled and
' laid out. OutputEdit disposes all datasets when it ends.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025


Namespace Pap05.Hts.Report2025

    ''' <summary>
    ''' Each dataset field starts empty, is filled by EditDataSet through Merge, is read by index in
    ''' the per-row methods, and is disposed in the Finally block of OutputEdit. The three print
    ''' flags and ocrDHFlg are also instance state, so what one call sets is still in place for the
    ''' next call on the same instance.
    ''' </summary>
    Public Class HtsC06Sono2Edit
        Inherits EditBase

#Region "定数及び変数を設定します。"

        ''' <summary>
        ''' 都道府県コード="13"（東京）の場合を表します。
        ''' </summary>
        ''' <remarks></remarks>
        Const Syuto As String = "13"

        ''' <summary>
        ''' 中小法人区分="1"（中小法人）の場合を表します。
        ''' </summary>
        ''' <remarks></remarks>
        Private Const HiChushoHojin As String = "1"

        ''' <summary>
        ''' 税目区分="102"（法人税）の場合を表します。
        ''' </summary>
        ''' <remarks></remarks>
        Private Const ZeimokuKbn As String = "102"

#End Region

#Region "フィールドの定義"
        ''' <summary>クラス名</summary>
        ''' <remarks></remarks>
        Dim m_ClassName As String = "HtsC06Sono2Edit"

        ''' <summary>OCR出力対象　確認フラグ</summary>
        ''' <remarks></remarks>
        Private ocrDHFlg As Boolean = False

        ''' <summary>顧問先情報</summary>
        ''' <remarks></remarks>
        Dim common As CmmKomonsakiInfoData = New CmmKomonsakiInfoData()

        ''' <summary>顧問先経理担当情報</summary>
        Dim cmmKeiriTantosha As CmmKomonsakiKeiriTantoshaData = New CmmKomonsakiKeiriTantoshaData()

        ''' <summary>法人設定共通情報</summary>
        ''' <remarks></remarks>
        Dim htsB010 As HtsB010CommonData = New HtsB010CommonData()

        ''' <summary>共通基本情報</summary>
        ''' <remarks></remarks>
        Dim htsB05x01 As HtsB05x01Data = New HtsB05x01Data()

        ''' <summary>法人基本情報</summary>
        ''' <remarks></remarks>
        Dim htsBasic As HtsBasicInfoData = New HtsBasicInfoData()

        ''' <summary>申告時点事業所情報</summary>
        ''' <remarks></remarks>
        Dim htsjigyosho As HtsJigyoshoInfoData = New HtsJigyoshoInfoData()


        ''' <summary>
        ''' 申告書データクラス
        ''' </summary>
        ''' <remarks></remarks>
        Dim c06sono2 As HtsC06Sono2Data = New HtsC06Sono2Data()

        ''' <summary>地方税法人情報</summary>
        ''' <remarks></remarks>
        Dim htsChiho As HtsChihoBasicInfoData = New HtsChihoBasicInfoData()

        ''' <summary>e-TAX納税者税目情報</summary>
        ''' <remarks>e-TAX納税者税目情報のデータセットクラス</remarks>
        Dim seimokuData As DssELtaxNozeishaZeimokuInfoData = New DssELtaxNozeishaZeimokuInfoData()

        ''' <summary>e-TAX税務処管理マスタ</summary>
        ''' <remarks>e-TAX接続対象の税務署マスタのデータセットクラス</remarks>
        Dim kanriData As DssELtaxZeimuJimushoData = New DssELtaxZeimuJimushoData()


        ''' <summary>ログインした税理士が関与している税理士かどうか？</summary>
        ''' <remarks></remarks>
        Dim kanyoZeirishi As Boolean = True
        ''' <summary>
        ''' EditDataSet clears this flag when the print-item setting for KanyoZeirishiTel says the
        ''' item is not printed. The flag only gates the tax accountant's phone on non-e-Tax output.
        ''' The e-Tax branch prints that phone whatever the flag holds.
        ''' </summary>
        Dim kanyoZeirishiTel As Boolean = True

        ''' <summary>事務所名称の要否</summary>
        ''' <remarks></remarks>
        Dim printJimushoName As Boolean = True

#End Region

#Region "オーバーライドメソッド"

        ''' <summary>
        ''' Entry point for one output run. It fetches the print-item settings for one group code,
        ''' merges the data once, and then writes every M_HtsC06Sono2 row onto its own form. Per-row
        ''' errors still close that form. Whatever happens, the datasets are disposed on the way
        ''' out.
        ''' </summary>
        Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

            ' The outer Try only exists so that the Finally below disposes every dataset field,
            ' even when a row throws partway through the loop.
            Try
                ' customInfo is only assigned when info.Customize is present. Otherwise it stays
                ' Nothing, and both per-row methods skip their customInfo-dependent parts: the OCR
                ' switch, the Yoshiki mode and the submission date.
                Dim classNames As System.Collections.ArrayList
                Dim customInfo As HtsReportDataHolderData
                If (Not IsNothing(info.Customize)) Then
                    customInfo = CType(info.Customize, HtsReportDataHolderData)
                End If
                ' The settings lookup takes a list of class names, but only one group code is ever
                ' added here. The same code is passed on to EditDataSetC06sono2 so the OCR path
                ' can repeat this lookup.
                classNames = New ArrayList()
                Dim gw As New Jalnorex.Pap05.Framework.UI.ServiceGateway.FwkPrintItemSettingLogicGW
                Dim groupCode As String = "HtsChihoC06Sono2"
                classNames.Add(groupCode)
                ' printItemResult is only consulted inside EditDataSet, through PrintUmu, to clear
                ' printJimushoName, kanyoZeirishi and kanyoZeirishiTel.
                Dim printItemResult As PrintItemSettingResultData = gw.GetPrintItemSetting(Me.UserContext, classNames)
                gw = Nothing
                ' This must run before the loop. The loop bound reads c06sono2, which is empty
                ' until EditDataSet merges it. Because EditDataSet adds a placeholder row to an
                ' empty table, the loop always runs at least once. For example, three source rows
                ' give three forms, and zero source rows give one form built from the placeholder.
                Me.EditDataSet(report, info, printItemResult)

                Dim i As Integer
                ' Rows are written in table order, and each row index is passed to both per-row
                ' methods so they read the same M_HtsC06Sono2 row.
                For i = 0 To c06sono2.M_HtsC06Sono2.Count - 1
                    ' The inner Try/Finally pairs every FormOpen in this iteration with a
                    ' FormClose, even if positioning or either edit method throws.
                    Try
                        ' In e-Tax mode the form is always HTC60000Sono2 with layers A, B and C,
                        ' whatever the print kind or report kind.
                        If ReportCommonInfo.Instance.Etax = True Then
                            report.FormOpen("HTC60000Sono2", False)
                            'レイヤ「C」「I」を表示します。
                            report.LayerSet("A,B,C")
                        Else
                            ' Only the SinkokuDetail print kind opens a form here. For any other
                            ' PrintSyurui value, neither a form nor layers are set before
                            ' positioning and editing run.
                            Select Case ReportCommonInfo.Instance.PrintSyurui
                                Case PrintSyurui.SinkokuDetail
                                    ' The Detail report kind gets HTC61000Sono2. Every other
                                    ' report kind gets HTC60000Sono2. Both then show layers A, B,
                                    ' C and I.
                                    Select Case info.ReportSyurui
                                        Case ReportSyurui.Detail
                                            report.FormOpen("HTC61000Sono2", False)
                                        Case Else
                                            report.FormOpen("HTC60000Sono2", False)
                                    End Select
                                    'レイヤ「C」「I」を表示します。
                                    report.LayerSet("A,B,C,I")
                            End Select
                        End If
                        ' 位置調節クラスを使用(ＯＣＲ明細用、ＯＣＲ控用、申告書ＯＣＲ用)
                        Me.PositionSetting(report, info)
                        ' The header method runs before the body method. The body method is the
                        ' one that may set ocrDHFlg and reload data in OCR mode, so on the first
                        ' row the header is written before that switch happens.
                        Me.EditDataSetC06sono2Shinkoku(i, report, info, customInfo)
                        ' 申告書（２）の出力
                        Me.EditDataSetC06sono2(i, report, info, customInfo, groupCode, m_ClassName, UserContext)
                    Finally
                        ' FormClose runs once per iteration, matching the FormOpen above.
                        report.FormClose()
                    End Try
                Next

            Finally
                ' All dataset fields are disposed together here. Calling OutputEdit again on the
                ' same instance would reuse these disposed objects.
                common.Dispose()
                cmmKeiriTantosha.Dispose()
                htsB010.Dispose()
                htsBasic.Dispose()
                htsB05x01.Dispose()
                c06sono2.Dispose()
                htsjigyosho.Dispose()
                htsChiho.Dispose()
                seimokuData.Dispose()
                kanriData.Dispose()
            End Try

        End Sub
#End Region

#Region "データセット処理"

        ''' <summary>
        ''' 
        ''' </summary>
        ''' <param name="report"></param>
        ''' <param name="info"></param>
        ''' <param name="printItemResult"></param>
        ''' <remarks></remarks>
        Public Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem, ByVal printItemResult As PrintItemSettingResultData)
            ' Loads every table this class reads and records which optional items are printed. The
            ' three print flags start True and can only be switched to False here, never back, so
            ' a repeated call (the OCR path calls this again) can only remove items.
            Dim customInfo As HtsReportDataHolderData
            ' isYoshiki is passed to PrintUmu, so the print-item answer can differ by format kind.
            ' It becomes False only for the KesiSousa and KesiWaku report kinds.
            Dim isYoshiki As Boolean = True

            If (Not IsNothing(info.Customize)) Then
                customInfo = CType(info.Customize, HtsReportDataHolderData)
                ' When PrintKbn is False or Customize is absent, none of the print-item settings
                ' are consulted and all three flags keep their initial True.
                If customInfo.PrintKbn = True Then

                    If info.ReportSyurui = ReportSyurui.KesiSousa OrElse info.ReportSyurui = ReportSyurui.KesiWaku Then
                        isYoshiki = False
                    End If
                    '事務所名称
                    If printItemResult.PrintUmu(m_ClassName, "JimushoName", isYoshiki) = False Then
                        printJimushoName = False
                    End If
                    '関与税理士名
                    If printItemResult.PrintUmu(m_ClassName, "KanyoZeirishi", isYoshiki) = False Then
                        kanyoZeirishi = False
                    End If
                    '関与税理士電話
                    If printItemResult.PrintUmu(m_ClassName, "KanyoZeirishiTel", isYoshiki) = False Then
                        kanyoZeirishiTel = False
                    End If
                End If
            End If


            ' Each typed dataset pulls its table by name from info.Data. A missing table or a
            ' table with no rows leaves the typed table empty, which the placeholder steps below
            ' handle.
            common.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
            cmmKeiriTantosha.Merge(info.Data.Tables("M_CmmKomonsakiKeiriTantosha"))
            htsB010.Merge(info.Data.Tables("M_HtsB010Common"))
            htsB05x01.Merge(info.Data.Tables("M_HtsB05x01"))
            htsBasic.Merge(info.Data.Tables("M_HtsBasicInfo"))

            htsjigyosho.Merge(info.Data.Tables("M_HtsJigyoshoInfo"))
            c06sono2.Merge(info.Data.Tables("M_HtsC06Sono2"))
            htsChiho.Merge(info.Data.Tables("M_HtsChihoBasicInfo"))

            ' e-TAX用のdataset統合
            If ReportCommonInfo.Instance.Etax = True Then
                seimokuData.Merge(info.Data.Tables("M_DssELtaxNozeishaZeimokuInfo"))
                kanriData.Merge(info.Data.Tables("M_DssELtaxZeimuJimusho"))
            End If

            ' From here on, each empty table gets one new row carrying the current JimushoID and
            ' NaibuID. The body method then always finds row 0, and reads from that row return
            ' whatever defaults the typed rows provide.
            If common.M_CmmKomonsakiInfo.Count = 0 Then
                Dim cmmKomonsakiInfodata As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = common.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow
                cmmKomonsakiInfodata.JimushoID = UserContext.JimushoID
                cmmKomonsakiInfodata.NaibuID = UserContext.Komonsaki.NaibuID
                common.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(cmmKomonsakiInfodata)
            End If

            If cmmKeiriTantosha.M_CmmKomonsakiKeiriTantosha.Count = 0 Then
                Dim cmmKomonsakiKeiriTantoshadata As CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantoshaRow = cmmKeiriTantosha.M_CmmKomonsakiKeiriTantosha.NewM_CmmKomonsakiKeiriTantoshaRow()
                cmmKomonsakiKeiriTantoshadata.JimushoID = UserContext.JimushoID
                cmmKomonsakiKeiriTantoshadata.NaibuID = UserContext.Komonsaki.NaibuID
                ' The placeholder accountant row uses KeiriTantoshaID 0. The body reads furigana
                ' and name from row 0 of this table when the row's own override flags are off.
                cmmKomonsakiKeiriTantoshadata.KeiriTantoshaID = 0
                cmmKeiriTantosha.M_CmmKomonsakiKeiriTantosha.AddM_CmmKomonsakiKeiriTantoshaRow(cmmKomonsakiKeiriTantoshadata)
            End If

            If htsB010.M_HtsB010Common.Count = 0 Then
                Dim htsB010CommonData As HtsB010CommonData.M_HtsB010CommonRow = htsB010.M_HtsB010Common.NewM_HtsB010CommonRow
                htsB010CommonData.JimushoID = UserContext.JimushoID
                htsB010CommonData.NaibuID = UserContext.Komonsaki.NaibuID
                ' 他でエラーが出ないように初期化
                htsB010.M_HtsB010Common.AddM_HtsB010CommonRow(htsB010CommonData)
            End If

            If htsB05x01.M_HtsB05x01.Count = 0 Then
                Dim htsB05x01Data As HtsB05x01Data.M_HtsB05x01Row = htsB05x01.M_HtsB05x01.NewM_HtsB05x01Row
                htsB05x01Data.JimushoID = UserContext.JimushoID
                htsB05x01Data.NaibuID = UserContext.Komonsaki.NaibuID
                htsB05x01.M_HtsB05x01.AddM_HtsB05x01Row(htsB05x01Data)
            End If

            If htsBasic.M_HtsBasicInfo.Count = 0 Then
                Dim htsBasicInfoData As HtsBasicInfoData.M_HtsBasicInfoRow = htsBasic.M_HtsBasicInfo.NewM_HtsBasicInfoRow
                htsBasicInfoData.JimushoID = UserContext.JimushoID
                htsBasicInfoData.NaibuID = UserContext.Komonsaki.NaibuID
                htsBasic.M_HtsBasicInfo.AddM_HtsBasicInfoRow(htsBasicInfoData)
            End If

            If htsjigyosho.M_HtsJigyoshoInfo.Count = 0 Then
                Dim htsJigyoshoInfoData As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow = htsjigyosho.M_HtsJigyoshoInfo.NewM_HtsJigyoshoInfoRow
                htsJigyoshoInfoData.JimushoID = UserContext.JimushoID
                htsJigyoshoInfoData.NaibuID = UserContext.Komonsaki.NaibuID
                ' The placeholder office row has JigyoshoNumber 0 and no ShichosonCode. The e-Tax
                ' prefix match in the body method needs a ShichosonCode of at least two
                ' characters, so it can never select this row.
                htsJigyoshoInfoData.JigyoshoNumber = 0
                htsjigyosho.M_HtsJigyoshoInfo.AddM_HtsJigyoshoInfoRow(htsJigyoshoInfoData)
            End If

            If htsChiho.M_HtsChihoBasicInfo.Count = 0 Then
                Dim htsChihoBasicInfoData As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow = htsChiho.M_HtsChihoBasicInfo.NewM_HtsChihoBasicInfoRow
                htsChihoBasicInfoData.JimushoID = UserContext.JimushoID
                htsChihoBasicInfoData.NaibuID = UserContext.Komonsaki.NaibuID
                htsChiho.M_HtsChihoBasicInfo.AddM_HtsChihoBasicInfoRow(htsChihoBasicInfoData)
            End If

            If c06sono2.M_HtsC06Sono2.Count = 0 Then
                Dim HtsC06Sono2Data As HtsC06Sono2Data.M_HtsC06Sono2Row = c06sono2.M_HtsC06Sono2.NewM_HtsC06Sono2Row
                HtsC06Sono2Data.JimushoID = UserContext.JimushoID
                HtsC06Sono2Data.NaibuID = UserContext.Komonsaki.NaibuID
                HtsC06Sono2Data.TodofukenCode = "00"
                c06sono2.M_HtsC06Sono2.AddM_HtsC06Sono2Row(HtsC06Sono2Data)
            End If
        End Sub

        ''' <summary>
        ''' データセットに値を出力します
        ''' </summary>
        ''' <param name="report"></param>
        ''' <param name="info"></param>
        ''' <param name="customInfo"></param>
        ''' <remarks></remarks>
        Public Sub EditDataSetC06sono2(ByVal outputRow As Integer, ByVal report As EngineBase, ByVal info As OutputInfoItem, ByVal customInfo As HtsReportDataHolderData _
                                       , ByVal groupCode As String, ByVal editClassName As String, ByVal editUserContext As UserContextData)
            ' Writes one M_HtsC06Sono2 row onto the open form. For OCR output it first sets
            ' ocrDHFlg, takes the caller's user context and class name, and reloads the settings
            ' and data. Every later amount then passes through CutNumeric, OCRHosei and
            ' FormatZeroHosei, which all read that flag.
            Dim c06Sono2Row As HtsC06Sono2Data.M_HtsC06Sono2Row
            Dim common2Row As HtsB05x01Data.M_HtsB05x01Row
            Dim basicRow As HtsBasicInfoData.M_HtsBasicInfoRow
            Dim cmnInfoRow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow
            Dim tekiyoFlag As Boolean
            Dim vKana As String
            Dim DaihyoShaName As String = ""
            Dim daihyoShaKana As String = ""
            Dim tel As String
            Dim keiriTantoshaName As String = ""
            Dim keiriTantoshaKana As String = ""
            Dim printNameKbn As Boolean = False
            Dim printDCNameKbn As Boolean = False
            Dim telFlg As Boolean = False
            Dim isYoshiki As Boolean = False
            ' Field choice below is made by Shift_JIS byte count. Full-width characters count two
            ' bytes and half-width ones count one. For example, 26 full-width kana make 52 bytes
            ' and fit the 52-byte furigana field, while 27 make 54 bytes and go to the -S variant.
            Dim encodingfromsharp As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")

            If Not customInfo Is Nothing Then
                ' Setting ocrDHFlg here is permanent for the instance. Every later row, and every
                ' later call, runs in OCR mode even if its customInfo says otherwise.
                If customInfo.OCRPrintKbn Then   'OCRの場合の流れ
                    ' ＯＣＲ用のフラグを保持する
                    ocrDHFlg = True
                    ' 位置調節のタイミングのため、一旦ここでUserContextを取得する
                    UserContext = editUserContext
                    ' The class name is replaced before the settings lookup so that PrintUmu
                    ' inside EditDataSet is asked about the caller's class.
                    m_ClassName = editClassName
                    ' 印字有無をチェックする
                    Dim classNames As ArrayList
                    classNames = New ArrayList()
                    Dim gw As New Jalnorex.Pap05.Framework.UI.ServiceGateway.FwkPrintItemSettingLogicGW
                    classNames.Add(groupCode)
                    Dim printItemResult As PrintItemSettingResultData = gw.GetPrintItemSetting(UserContext, classNames)
                    gw = Nothing
                    ' This second EditDataSet call merges the same tables from info.Data into
                    ' datasets that already hold them. It may also clear print flags again; it can
                    ' never set them back to True.
                    EditDataSet(report, info, printItemResult)

                Else '通常帳票の場合の流れ
                End If
                ' This isYoshiki is separate from the one in EditDataSet. It comes straight from
                ' customInfo.YoshikiKbn and stays False when customInfo is Nothing. It decides
                ' between toggling preprinted marks and writing a "レ" text.
                isYoshiki = customInfo.YoshikiKbn
            End If

            ' Every lookup at index 0 depends on EditDataSet having added a placeholder row to an
            ' empty table.
            cmnInfoRow = common.M_CmmKomonsakiInfo(0)
            ' These master rows are shared by every output row. Only the M_HtsC06Sono2 row changes
            ' with outputRow.
            common2Row = htsB05x01.M_HtsB05x01(0)
            basicRow = htsBasic.M_HtsBasicInfo(0)
            ' 法人に表示する項目
            Dim houjinRow As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow = htsChiho.M_HtsChihoBasicInfo(0)
            Dim b010Com As HtsB010CommonData.M_HtsB010CommonRow = htsB010.M_HtsB010Common(0)

            ' An outputRow outside the table's row range would throw here. OutputEdit only passes
            ' indexes from 0 to Count - 1.
            c06Sono2Row = c06sono2.M_HtsC06Sono2(outputRow)

            '外形標準課税対象かを判定する
            Dim gaikeiKazeiTaishou As Boolean = basicRow.GaikeiKazeiKbn
            '整理番号
            report.Text("WA-C060-000-Z-SEIRI-BAN", c06Sono2Row.SeiriNumber)
            ' The office number is left off OCR output. The same holds for the era fields below,
            ' which are all guarded by the same flag.
            If Not ocrDHFlg Then
                '事務所
                report.Text("WA-C060-000-Z-ZIMUSYO", c06Sono2Row.JimushoNumber)
            End If

            '法人番号
            If Not ocrDHFlg Then
                ' OCR output writes the same corporate number into a separately named field,
                ' HojinNumber_2.
                report.Text("HojinNumber", cmnInfoRow.HojinNumber)
            Else
                report.Text("HojinNumber_2", cmnInfoRow.HojinNumber)
            End If

            '事業年度(自)年
            If Not ocrDHFlg Then
                ' The default era is written first, so a non-"1" ShinkokuKbn still shows an era.
                ' The "1" branch below may overwrite it with the stored era.
                report.Text("ShinkokuKisoDate-Era", HtsReportCommon.GetDefaultEra(Me.UserContext))
            End If

            ' Only ShinkokuKbn "1" prints the basis date and basis kind. Every other value leaves
            ' the date empty and, outside Yoshiki mode, hides all four kind marks.
            If basicRow.ShinkokuKbn.Equals("1") Then
                If Not ocrDHFlg Then
                    ' A null stored era falls back to the user's default era. When present, the
                    ' era number goes through NInt and ConvertEraNumbertToEra.
                    If Not houjinRow.IsShinkokuKisoEraNull Then
                        report.Text("ShinkokuKisoDate-Era", HtsReportCommon.ConvertEraNumbertToEra(Jalnorex.Pap05.Framework.Library.NullReplace.NInt(houjinRow.NShinkokuKisoEra)))
                    Else
                        report.Text("ShinkokuKisoDate-Era", HtsReportCommon.GetDefaultEra(Me.UserContext))
                    End If
                End If
                ' Year, month and day are each right-aligned in two characters. In OCR mode they
                ' are still written even though the era is skipped.
                report.Text("ShinkokuKisoDate-Year", HtsReportCommon.NRSetFormat(houjinRow.NShinkokuKisoYear, "##", 2, True))
                report.Text("ShinkokuKisoDate-Month", HtsReportCommon.NRSetFormat(houjinRow.NShinkokuKisoMonth, "##", 2, True))
                report.Text("ShinkokuKisoDate-Day", HtsReportCommon.NRSetFormat(houjinRow.NShinkokuKisoDay, "##", 2, True))

                '課税開始区分
                If isYoshiki = False Then
                    ' Outside Yoshiki mode, exactly one of the four marks is made visible for
                    ' kinds "1" to "4", and all four are hidden for any other value.
                    Select Case houjinRow.ShinkokuKisoKbn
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
                    ' In Yoshiki mode nothing is hidden. A "レ" is written only into the field that
                    ' matches the kind, and an unknown kind writes nothing.
                    Select Case houjinRow.ShinkokuKisoKbn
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
                ' Yoshiki mode writes nothing in this branch, so no mark appears there.
                If isYoshiki = False Then
                    report.Visible("ShinkokuKisoKbn-01", False)
                    report.Visible("ShinkokuKisoKbn-02", False)
                    report.Visible("ShinkokuKisoKbn-03", False)
                    report.Visible("ShinkokuKisoKbn-04", False)
                End If
            End If

            '住所
            If htsChiho.M_HtsChihoBasicInfo(0).AddressOutputKbn = "0" Then
                ' The address is written only when AddressOutputKbn is "0". The master path joins
                ' Address1 and Address2 with no separator. When HojinNozeichiAddress1Kbn is set,
                ' the single hand-entered field is used instead.
                If Not htsChiho.M_HtsChihoBasicInfo(0).HojinNozeichiAddress1Kbn Then
                    'マスタ：顧問先
                    report.Text("HojinNozeichiAddress", common.M_CmmKomonsakiInfo(0).Address1 & common.M_CmmKomonsakiInfo(0).Address2)
                Else
                    'マスタ：顧問先の手入力
                    report.Text("HojinNozeichiAddress", htsChiho.M_HtsChihoBasicInfo(0).HojinNozeichiAddress1)
                End If
            End If

            '電話番号
            Dim telDha As String = HtsReportCommon.FormatTel(common.M_CmmKomonsakiInfo(0).Tel1)
            ' The phone is written in e-Tax mode or when AddressOutputKbn is "0". The formatted
            ' number is split by byte position: bytes 1 to 5, 6 to 9 and 10 to 13, each
            ' left-padded to 5, 4 and 4 characters and joined with hyphens. For example,
            ' "AAAAABBBBCCCC" becomes "AAAAA-BBBB-CCCC". A part past the end of a short string
            ' comes back empty and is printed as spaces.
            If ReportCommonInfo.Instance.Etax = True OrElse htsChiho.M_HtsChihoBasicInfo(0).AddressOutputKbn = "0" Then
                If Not htsChiho.M_HtsChihoBasicInfo(0).HojinNozeichiTel1Kbn Then
                    'マスタ：顧問先
                    report.Text("WR-TEL-01", Strings.MidB(telDha, 1, 5).PadLeft(5) & "-" & Strings.MidB(telDha, 6, 4).PadLeft(4) & "-" & Strings.MidB(telDha, 10, 4).PadLeft(4))
                Else
                    'マスタ：顧問先の手入力
                    Dim telfmt As String = HtsReportCommon.FormatTel(htsChiho.M_HtsChihoBasicInfo(0).HojinNozeichiTel1)
                    ' The hand-entered phone goes through the same FormatTel and byte split as the
                    ' master phone, so both paths produce the same 5-4-4 layout.
                    report.Text("WR-TEL-01", Strings.MidB(telfmt, 1, 5).PadLeft(5) & "-" & Strings.MidB(telfmt, 6, 4).PadLeft(4) & "-" & Strings.MidB(telfmt, 10, 4).PadLeft(4))
                End If
            End If

            If Not Trim(c06Sono2Row.ShitenAddressJigyosyoRendo).Equals(Trim(c06Sono2Row.HontenAddressJigyosyoRendo)) Then
                ' telFlg means that the trimmed branch address differs from the trimmed
                ' head-office address. It controls the branch location, the head-office label, and
                ' whether the representative and accountant names are printed under the "2" output
                ' setting.
                telFlg = True
            End If

            '事業所等の状況(帳票レイアウト．申告時点住所変更出力←○)
            '④-B所在地
            '④-B電話
            If ReportCommonInfo.Instance.Etax = True Then
                ' In e-Tax mode the branch location and phone are written only when the two
                ' addresses differ. Where they come from depends on AddressOutputKbn.
                If telFlg = True Then
                    If htsChiho.M_HtsChihoBasicInfo(0).AddressOutputKbn = "0" Then
                        ' The first office whose ShichosonCode starts with the row's two-character
                        ' prefecture code supplies the branch address and phone. A ShichosonCode
                        ' shorter than two characters never matches, and if no office matches,
                        ' nothing is printed.
                        Dim jigyoshoRow As DataRow = htsjigyosho.M_HtsJigyoshoInfo.AsEnumerable().Where(Function(r) NStr(r("ShichosonCode")).Length >= 2 AndAlso NStr(r("ShichosonCode")).Substring(0, 2) = NStr(c06Sono2Row.TodofukenCode)).FirstOrDefault()

                        If Not jigyoshoRow Is Nothing Then
                            report.Text("WA-C000-001-SYOZAICHI", NStr(jigyoshoRow("Todoufuken")) & NStr(jigyoshoRow("Shichoson")) & NStr(jigyoshoRow("Address")))
                            report.Text("WR-TEL-02", NStr(jigyoshoRow("Tel")))
                        End If
                    Else
                        ' With AddressOutputKbn other than "0", the row's own branch address is
                        ' used. TelKbn False joins the linked parts, and True joins the
                        ' hand-entered parts, each with hyphens.
                        report.Text("WA-C000-001-SYOZAICHI", c06Sono2Row.ShitenAddress)
                        If Not c06Sono2Row.TelKbn Then
                            report.Text("WR-TEL-02", c06Sono2Row.TelShigaiRendo & "-" & c06Sono2Row.TelShinaiRendo & "-" & c06Sono2Row.TelBangoRendo)
                        Else
                            'マスタ：HTS事業所情報の手入力
                            report.Text("WR-TEL-02", c06Sono2Row.TelShigai & "-" & c06Sono2Row.TelShinai & "-" & c06Sono2Row.TelBango)
                        End If
                    End If
                End If

                '④-A所在地
                report.Text("WA-C000-000-HONSYA-ADR", c06Sono2Row.NHontenAddress)
            Else
                ' 事業所等の状況(帳票レイアウト．申告時点住所変更出力←○)
                '④-B所在地
                '④-B電話
                If houjinRow.AddressOutputKbn = "1" Then
                    ' Outside e-Tax, only AddressOutputKbn "1" prints the branch block. The branch
                    ' address is always written, and the head-office label is hidden first. It is
                    ' shown again, with the head-office address, only when telFlg is set.
                    report.Text("WA-C000-001-SYOZAICHI", c06Sono2Row.ShitenAddress)
                    report.Visible("WR-HONSYA", False)

                    If telFlg = True Then
                        '④-A所在地
                        report.Visible("WR-HONSYA", True)
                        report.Text("WR-HONSYA", "(本社)")
                        report.Text("WA-C000-000-HONSYA-ADR", c06Sono2Row.HontenAddress)
                    End If

                    ' The branch phone in this path ignores telFlg. It is printed whenever
                    ' AddressOutputKbn is "1", with parts chosen by TelKbn as in the e-Tax path.
                    If Not c06Sono2Row.TelKbn Then
                        'マスタ：顧問先
                        report.Text("WR-TEL-02", c06Sono2Row.TelShigaiRendo & "-" & c06Sono2Row.TelShinaiRendo & "-" & c06Sono2Row.TelBangoRendo)
                    Else
                        'マスタ：HTS事業所情報の手入力
                        report.Text("WR-TEL-02", c06Sono2Row.TelShigai & "-" & c06Sono2Row.TelShinai & "-" & c06Sono2Row.TelBango)
                    End If
                End If
            End If

            'フリガナ
            vKana = String.Empty
            ' Whichever furigana is chosen is converted to full-width and then to hiragana before
            ' its byte count is measured. Half-width input therefore counts two bytes per
            ' character.
            If Not NBool(c06Sono2Row.NHojinFuriganaKbn) Then
                vKana = StrConv(StrConv(common.M_CmmKomonsakiInfo(0).KomonsakiNameFurigana, VbStrConv.Wide), VbStrConv.Hiragana)
            Else
                vKana = StrConv(StrConv(c06Sono2Row.HojinFurigana, VbStrConv.Wide), VbStrConv.Hiragana)
            End If

            ' e-Tax output always uses the normal field. Otherwise the right-trimmed kana must fit
            ' in 52 Shift_JIS bytes, or it goes to the -S field.
            If ReportCommonInfo.Instance.Etax = True Then
                report.Text("WA-B000-000-H-ﾌﾘｶﾞﾅ", vKana)
            ElseIf encodingfromsharp.GetByteCount(RTrim(vKana)) <= 52 Then
                report.Text("WA-B000-000-H-ﾌﾘｶﾞﾅ", vKana)
            Else
                report.Text("WA-B000-000-H-ﾌﾘｶﾞﾅ-S", vKana)
            End If

            '名称
            If Not c06Sono2Row.HojinNameKbn Then
                'マスタ：顧問先
                report.Text("WA-B000-000-H-MEI", cmnInfoRow.KomonsakiName)
            Else
                'マスタ：顧問先の手入力
                report.Text("WA-B000-000-H-MEI", c06Sono2Row.HojinName)
            End If

            ' 代表者名
            If Not c06Sono2Row.DaihyoshaFuriganaKbn Then
                ' The representative's furigana is always resolved and printed. Only the name
                ' itself depends on the output settings below.
                daihyoShaKana = cmnInfoRow.DaihyoshaNameFurigana
            Else
                daihyoShaKana = c06Sono2Row.DaihyoshaFurigana
            End If
            vKana = StrConv(StrConv(daihyoShaKana, VbStrConv.Wide), VbStrConv.Hiragana)

            '電子納税の場合か、既定書式が情報入力の場合   
            If ReportCommonInfo.Instance.Etax = True OrElse (htsChiho.M_HtsChihoBasicInfo(0).DaihyoshaNameOutputKbn.Equals("2") AndAlso telFlg = True) OrElse htsChiho.M_HtsChihoBasicInfo(0).DaihyoshaNameOutputKbn.Equals("1") Then
                '本店所在地と異なるとき

                '納税者の代表者名
                If Not c06Sono2Row.DaihyoshaNameKbn Then
                    'マスタ：顧問先
                    DaihyoShaName = cmnInfoRow.DaihyoshaName
                Else
                    'マスタ：顧問先の手入力
                    DaihyoShaName = c06Sono2Row.DaihyoshaName
                End If
                ' The name is filled in when any of these holds: e-Tax mode,
                ' DaihyoshaNameOutputKbn "1", or "2" with telFlg set. When none holds,
                ' DaihyoShaName stays empty and printDCNameKbn stays False.
                printDCNameKbn = True
            End If

            ' In e-Tax mode both fields are written unconditionally. The name is always filled
            ' here, because e-Tax mode satisfies the condition above.
            If ReportCommonInfo.Instance.Etax = True Then
                report.Text("WA-B000-000-DC-ﾌﾘｶﾞﾅ", vKana)
                report.Text("WA-B000-000-DC-SHIMEI", DaihyoShaName)
            Else
                ' Both limits must hold to use the normal fields: kana of at most 36 bytes and
                ' name of at most 18. For example, a 10-character full-width name is 20 bytes, so
                ' both kana and name move to the -S fields even when the kana is short. The kana
                ' is printed even when the name is not.
                If encodingfromsharp.GetByteCount(RTrim(vKana)) <= 36 AndAlso encodingfromsharp.GetByteCount(RTrim(DaihyoShaName)) <= 18 Then
                    report.Text("WA-B000-000-DC-ﾌﾘｶﾞﾅ", vKana)
                    If printDCNameKbn = True Then
                        report.Text("WA-B000-000-DC-SHIMEI", DaihyoShaName)
                    End If
                Else
                    report.Text("WA-B000-000-DC-ﾌﾘｶﾞﾅ-S", vKana)
                    If printDCNameKbn = True Then
                        report.Text("WA-B000-000-DC-SHIMEI-S", DaihyoShaName)
                    End If
                End If
            End If

            '経理担当者　氏名
            If Not c06Sono2Row.KeiriSekininshaFuriganaKbn Then
                ' The accountant's furigana comes from the first accountant row, which may be the
                ' placeholder created in EditDataSet.
                keiriTantoshaKana = cmmKeiriTantosha.M_CmmKomonsakiKeiriTantosha(0).KeiriTantoshaNameFurigana
            Else
                keiriTantoshaKana = c06Sono2Row.KeiriSekininshaFurigana
            End If
            vKana = StrConv(StrConv(keiriTantoshaKana, VbStrConv.Wide), VbStrConv.Hiragana)

            '電子納税の場合か、既定書式が情報入力の場合
            If ReportCommonInfo.Instance.Etax = True OrElse (htsChiho.M_HtsChihoBasicInfo(0).KeiriSekininshaOutputKbn.Equals("2") AndAlso telFlg = True) OrElse htsChiho.M_HtsChihoBasicInfo(0).KeiriSekininshaOutputKbn.Equals("1") Then
                '本店所在地と異なるとき

                If Not c06Sono2Row.KeiriSekininshaNameKbn Then
                    'マスタ：顧問先
                    keiriTantoshaName = cmmKeiriTantosha.M_CmmKomonsakiKeiriTantosha(0).KeiriTantoshaName
                Else
                    'マスタ：顧問先の手入力
                    keiriTantoshaName = c06Sono2Row.KeiriSekininshaName
                End If
                ' This uses the same three-way rule as the representative name, but on
                ' KeiriSekininshaOutputKbn. The Else sets the flag to False explicitly, which is
                ' also its initial value.
                printNameKbn = True
            Else
                printNameKbn = False
            End If

            ' As with the representative, e-Tax writes both values directly. Otherwise the 36-byte
            ' and 18-byte limits pick the normal or -S fields, and the name is written only when
            ' printNameKbn is set.
            If ReportCommonInfo.Instance.Etax = True Then
                report.Text("KeiriSekininshaFurigana", vKana)
                report.Text("WA-B000-000-C-KEIRI", keiriTantoshaName)
            Else
                If encodingfromsharp.GetByteCount(RTrim(vKana)) <= 36 AndAlso encodingfromsharp.GetByteCount(RTrim(keiriTantoshaName)) <= 18 Then
                    report.Text("KeiriSekininshaFurigana", vKana)
                    If printNameKbn = True Then
                        report.Text("WA-B000-000-C-KEIRI", keiriTantoshaName)
                    End If
                Else
                    report.Text("KeiriSekininshaFurigana-S", vKana)
                    If printNameKbn = True Then
                        report.Text("WA-B000-000-C-KEIRI-S", keiriTantoshaName)
                    End If
                End If
            End If

            '業種
            If Not c06Sono2Row.JigyoShumokuKbn Then
                'マスタ：顧問先
                report.Text("WA-B000-000-GYOSYU", cmnInfoRow.JigyoShumoku)
            Else
                'マスタ：顧問先の手入力
                report.Text("WA-B000-000-GYOSYU", c06Sono2Row.JigyoShumoku)
            End If

            '法人の概況
            '資本金の額 又は 出資金の額(20)
            report.Text("WA-B000-000-SHIHONKIN", HtsReportCommon.NRSetFormat(common2Row.NShihonShusshiSashihikiTsumitate, "#############", 15, True))
            ' The capital at dissolution is printed only when it differs from the current capital
            ' amount. The comparison uses the non-N accessors, while printing uses the N accessor.
            If b010Com.KaisanShihonkin <> common2Row.ShihonShusshiSashihikiTsumitate Then
                '解散時
                report.Text("KaisanShihonkin", HtsReportCommon.NRSetFormat(b010Com.NKaisanShihonkin, "#############", 15, True))
            End If

            '資本等の金額又は連結個別資本金等の額
            report.Text("ShihonShihonJoyokinGassanGaku", HtsReportCommon.NRSetFormat(basicRow.ShihonShihonJoyokinGassanGaku, "#############", 15, False))
            ' The same rule applies to the capital-and-surplus total: the dissolution amount
            ' appears only when it differs from the current amount.
            If basicRow.ShihonShihonJoyokinGassanGaku <> basicRow.KaisanShihonShihonJoyokinGassanGaku Then
                '解散時
                report.Text("KaisanShihonShihonJoyokinGassanGaku", HtsReportCommon.NRSetFormat(basicRow.KaisanShihonShihonJoyokinGassanGaku, "#############", 15, False))
            End If

            '外形標準課税対象　レ 
            If basicRow.GaikeiKazeiKbn Then
                ' The mark visibility follows GaikeiKazeiKbn directly. The same flag was captured
                ' earlier in gaikeiKazeiTaishou.
                report.Visible("GaikeiKazeiKbn", True)
            Else
                report.Visible("GaikeiKazeiKbn", False)
            End If

            '中小法人　→　レ
            If cmnInfoRow.Shihonkin <= 100000000 AndAlso basicRow.HiChushoHojinKbn.Equals(HiChushoHojin) Then
                ' The mark appears only when capital is at most 100,000,000 and HiChushoHojinKbn
                ' matches the constant. For example, exactly 100,000,000 qualifies and 100,000,001
                ' does not.
                report.Visible("HiChushoHojinKbn", True)
            Else
                report.Visible("HiChushoHojinKbn", False)
            End If

            '差引期末現在資本金の額 又は 資本等の金額
            report.Text("KimatsuShihonGassan", HtsReportCommon.NRSetFormat(basicRow.KimatsuShihonGassan, "#############", 15, True))

            ' Zero capital and nonzero capital differ in the accessor (NKimatsuShihonto or
            ' KimatsuShihonto) and in the last character of the format pattern ('#' or '0').
            If cmnInfoRow.Shihonkin = 0 Then
                '資本金額が「0」の場合
                '差引期末現在資本金の額 を出力
                report.Text("KimatsuShihonto", HtsReportCommon.NRSetFormat(houjinRow.NKimatsuShihonto, "#############", 15, True))
            Else
                report.Text("KimatsuShihonto", HtsReportCommon.NRSetFormat(houjinRow.KimatsuShihonto, "############0", 15, True))
            End If

            '事業年度　年から
            If Not ocrDHFlg Then
                ' The fiscal-year start prints its era only outside OCR. The year uses the WakuAri
                ' date variant, while month and day use the plain one. The end date below follows
                ' the same pattern.
                report.Text("WA-B000-000-ZGYO-ZGG", HtsReportCommon.CreateDateStringYmd(Me.UserContext.Komonsaki.FromJigyoNendo, "g"))
            End If
            report.Text("WA-B000-000-ZGYO-ZYY", HtsReportCommon.CreateDateStringYmdWakuAri(Me.UserContext.Komonsaki.FromJigyoNendo, "y"))
            report.Text("WA-B000-000-ZGYO-ZMM", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
            report.Text("WA-B000-000-ZGYO-ZDD", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))

            '事業年度　年まで
            If Not ocrDHFlg Then
                report.Text("WA-B000-000-ZGYO-IGG", HtsReportCommon.CreateDateStringYmd(Me.UserContext.Komonsaki.ToJigyoNendo, "g"))
            End If
            report.Text("WA-B000-000-ZGYO-IYY", HtsReportCommon.CreateDateStringYmdWakuAri(Me.UserContext.Komonsaki.ToJigyoNendo, "y"))
            report.Text("WA-B000-000-ZGYO-IMM", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
            report.Text("WA-B000-000-ZGYO-IDD", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))
            '申告 
            'ＯＣＲの確定中間の設定(解析用に○をつける)
            If ocrDHFlg Then
                ' OCR output marks the return kind with circles. Kinds "0" and "1" circle the
                ' final-return mark, "1" also writes "修正", "2" circles the interim mark, and any
                ' other value changes nothing.
                Select Case basicRow.ShinkokuKbn
                    Case "0"
                        report.Visible("CIRCLE-KAKUTEI", True)
                        report.Visible("CIRCLE-TYUUKAN", False)
                    Case "1"
                        report.Visible("CIRCLE-KAKUTEI", True)
                        report.Visible("CIRCLE-TYUUKAN", False)
                        report.Text("ShinkokuKbn", "修正")
                    Case "2"
                        report.Visible("CIRCLE-KAKUTEI", False)
                        report.Visible("CIRCLE-TYUUKAN", True)
                End Select
            Else
                ' Outside OCR, the kind is printed as text. shinkokuKbn stays Nothing for values
                ' other than "0", "1" and "2".
                Dim shinkokuKbn As String
                Select Case basicRow.ShinkokuKbn
                    Case "0"
                        shinkokuKbn = "確　　定"
                    Case "1"
                        shinkokuKbn = "修正確定"
                    Case "2"
                        shinkokuKbn = "中　　間"
                End Select
                ' ｟申告 | 確定中間 | 修正中間｠
                report.Text("WR-SHINKOKU", shinkokuKbn)
            End If

            '課税標準の金額又は所得の金額(①)
            report.Text("KazeiStandardShitohitokuZeigaku", HtsReportCommon.NRSetFormat(houjinRow.NKazeiStandardShitohitokuZeigaku, "#############", 15, True))

            '課税標準額に対する法人税額(②)
            report.Text("KazeiStandardZeigaku", HtsReportCommon.NRSetFormat(houjinRow.NKazeiStandardZeigaku, "############0", 15, True))
            '課税標準額に対する地方法人税額
            report.Text("KazeiStandardSpecialKojoGaku", HtsReportCommon.NRSetFormat(houjinRow.NKazeiStandardSpecialKojoGaku, "#############", 15, True))

            '課税標準額に対する法人税額の控除超過額
            report.Text("KazeiStandardKampuKojoGaku", HtsReportCommon.NRSetFormat(houjinRow.NKazeiStandardKampuKojoGaku, "#############", 15, True))

            '課税標準額に対する退職年金等積立金に係る法人税額
            report.Text("KazeiStandardTaishokuNenkinHojinZei", HtsReportCommon.NRSetFormat(houjinRow.NKazeiStandardTaishokuNenkinHojinZei, "#############", 15, True))

            '法人税額 千円カット
            c06Sono2Row.KazeiHojinZei = CutNumeric(c06Sono2Row.KazeiHojinZei, 1000)

            '分割法人・・・・（M-B010-000-W-NO-ZEI)
            c06Sono2Row.BunkatsuKazeiGaku = CutNumeric(c06Sono2Row.BunkatsuKazeiGaku, 1000)

            '差引所得に対する法人税額・・・・(M-C000-000-SO-HO-SA)
            c06Sono2Row.SashihikiHojinZeiwariGaku = CutNumeric(c06Sono2Row.SashihikiHojinZeiwariGaku, 100)

            '確定時適用額からの控除・・・・(M-C000-000-SO-HO-TI)
            c06Sono2Row.KakuteiToukiHojinZeiwariGaku = CutNumeric(c06Sono2Row.KakuteiToukiHojinZeiwariGaku, 100)

            '納付すべき法人税額・・・・(M-C000-000-SO-HO-SO)
            c06Sono2Row.NofuHojinZeiwariGaku = CutNumeric(c06Sono2Row.NofuHojinZeiwariGaku, 100)

            '令和２年４月１日から令和２年９月３０日までの間・・・・(M-B010-000-W-NO-KI)
            c06Sono2Row.KintowariNenKintowariGaku = CutNumeric(c06Sono2Row.KintowariNenKintowariGaku, 100)
            ' The CutNumeric calls in this section overwrite the row's own columns, and the
            ' report.Text calls below then read those columns. Outside OCR they return values
            ' unchanged. In OCR mode, divisor 1000 turns 1,234,567 into 1234 and divisor 100 turns
            ' it into 12345, truncating toward zero. Because the stored row is changed, a row may
            ' pass through this method only once per OCR output.
            c06Sono2Row.KintowariKakuteiKintowariGaku = CutNumeric(c06Sono2Row.KintowariKakuteiKintowariGaku, 100)
            c06Sono2Row.KintowariNofuKintowariGaku = CutNumeric(c06Sono2Row.KintowariNofuKintowariGaku, 100)

            ''納付すべき道府県民税額・・・・(M-B010-000-W-NO-Z)
            c06Sono2Row.NofuDofukenminZei = CutNumeric(c06Sono2Row.NofuDofukenminZei, 100)

            ''道府県民税　東京都分　課税標準額・・・・(M-B010-000-W-NO-Z-KA)
            c06Sono2Row.TokyoSpecialKazeiGaku = CutNumeric(c06Sono2Row.TokyoSpecialKazeiGaku, 1000)

            ''道府県民税　特別区の存する区域（都）分　課税標準額・・・・(M-B010-000-W-NO-Z-TO)
            c06Sono2Row.TokyoshichosonKazeiGaku = CutNumeric(c06Sono2Row.TokyoshichosonKazeiGaku, 1000)

            ''所得割額　アの分　課税標準額・・・・(M-B010-002-KSD-KAZEISYOTOKU2)
            c06Sono2Row.D1Shotokuwari400UnderKazeiGaku = CutNumeric(c06Sono2Row.D1Shotokuwari400UnderKazeiGaku, 1000)

            ''所得割額　アの分　税額・・・・(M-B010-002-KS-SYOTOKU2)
            c06Sono2Row.D1Shotokuwari400UnderZeiGaku = CutNumeric(c06Sono2Row.D1Shotokuwari400UnderZeiGaku, 100)

            ''所得割額　イの分　課税標準額・・・・(M-B010-002-KSD-KAZEISYOTOKU3)
            c06Sono2Row.D1Shotokuwari800UnderKazeiGaku = CutNumeric(c06Sono2Row.D1Shotokuwari800UnderKazeiGaku, 1000)

            ''所得割額　イの分　税額・・・・(M-B010-002-KS-SYOTOKU3)
            c06Sono2Row.D1Shotokuwari800UnderZeiGaku = CutNumeric(c06Sono2Row.D1Shotokuwari800UnderZeiGaku, 100)

            ''所得割額　ウの分　課税標準額・・・・(M-B010-002-KSD-KAZEISYOTOKU4)
            c06Sono2Row.D1Shotokuwari800OverKazeiGaku = CutNumeric(c06Sono2Row.D1Shotokuwari800OverKazeiGaku, 1000)

            ''所得割額　ウの分　税額・・・・(M-B010-002-KS-SYOTOKU4)
            c06Sono2Row.D1Shotokuwari800OverZeiGaku = CutNumeric(c06Sono2Row.D1Shotokuwari800OverZeiGaku, 100)

            '株式等譲渡益課税額を除いた課税標準法人税額・・・・
            c06Sono2Row.D1ShotokuwariKazeiTotalGaku = CutNumeric(c06Sono2Row.D1ShotokuwariKazeiTotalGaku, 1000)

            '株式等譲渡益課税額を除いた課税標準法人税額に対する税額・・・・(M-B010-002-KS-GOUKEI1)
            c06Sono2Row.D1ShotokuwariZeiTotal = CutNumeric(c06Sono2Row.D1ShotokuwariZeiTotal, 100)

            '　控除税額（基本分)　課税標準額・・・・(M-B010-002-KSD-KAZEISYOTOKU9)
            c06Sono2Row.D1ShotokuwariKeigenKazeiGaku = CutNumeric(c06Sono2Row.D1ShotokuwariKeigenKazeiGaku, 1000)

            '　控除税額（基本分)　税額・・・・(M-B010-002-KS-SYOTOKU8)
            c06Sono2Row.D1ShotokuwariKeigenZeiGaku = CutNumeric(c06Sono2Row.D1ShotokuwariKeigenZeiGaku, 100)

            '　収入割額　アの分　課税標準額・・・・(M-B010-002-KSD-FUKAKA-N)
            c06Sono2Row.D1FukakachiKazeiGaku = CutNumeric(c06Sono2Row.D1FukakachiKazeiGaku, 1000)

            '　収入割額　アの分　税額・・・・(M-B010-002-KS-FUKAKA-N)
            c06Sono2Row.D1FukakachiZeiGaku = CutNumeric(c06Sono2Row.D1FukakachiZeiGaku, 100)

            '　資本割額　アの分　課税標準額・・・・(M-B010-002-KSH-KAZEISYO-N)
            c06Sono2Row.D1ShihonKazeiGaku = CutNumeric(c06Sono2Row.D1ShihonKazeiGaku, 1000)

            '　資本割額　アの分　税額・・・・(M-B010-002-KSH-S-N)
            c06Sono2Row.D1ShihonZeiGaku = CutNumeric(c06Sono2Row.D1ShihonZeiGaku, 100)

            '　所得割額　課税標準額・・・・(M-B010-002-KSD-KAZEISYOTOKU10)
            c06Sono2Row.D3ShotokuwariKazeiGaku = CutNumeric(c06Sono2Row.D3ShotokuwariKazeiGaku, 1000)

            '　所得割額　税額・・・・(M-B010-002-KS-SYOTOKU10)
            c06Sono2Row.D3ShotokuwariZeiGaku = CutNumeric(c06Sono2Row.D3ShotokuwariZeiGaku, 100)

            '　収入割額　課税標準額・・・・(M-B010-002-KSD-FUKAKA-C)
            c06Sono2Row.D3FukakachiKazeiGaku = CutNumeric(c06Sono2Row.D3FukakachiKazeiGaku, 1000)

            '　収入割額　税額・・・・(M-B010-002-KS-FUKAKA-C)
            c06Sono2Row.D3FukakachiZeiGaku = CutNumeric(c06Sono2Row.D3FukakachiZeiGaku, 100)

            '　資本割額　課税標準額・・・・(M-B010-002-KSH-KAZEISYO-C)
            c06Sono2Row.D3ShihonKazeiGaku = CutNumeric(c06Sono2Row.D3ShihonKazeiGaku, 1000)

            '　資本割額　税額・・・・(M-B010-002-KSH-S-C)
            c06Sono2Row.D3ShihonZeiGaku = CutNumeric(c06Sono2Row.D3ShihonZeiGaku, 100)

            '　付加税（譲与税額）　課税標準額・・・・(M-B010-002-KSD-FUKAKA-J)
            c06Sono2Row.D3ShunyuKazeiGaku = CutNumeric(c06Sono2Row.D3ShunyuKazeiGaku, 1000)

            '　付加税（譲与税額）　税額・・・・(M-B010-002-KS-FUKAKA-J)
            c06Sono2Row.D3ShunyuZeiGaku = CutNumeric(c06Sono2Row.D3ShunyuZeiGaku, 100)

            '事業税額合計(2)・・・・(M-B010-002-JIGYOZEI-2)
            c06Sono2Row.JigyoZeiTotal = CutNumeric(c06Sono2Row.JigyoZeiTotal, 100)

            '差引事業税額・・・・(M-C000-000-SO-ZI-SA)
            c06Sono2Row.SashihikiJigyoZeiGaku = CutNumeric(c06Sono2Row.SashihikiJigyoZeiGaku, 100)

            '確定時適用額からの控除・・・・(M-C000-000-SO-ZI-TI)
            c06Sono2Row.KakuteiToukiJigyoZeiGaku = CutNumeric(c06Sono2Row.KakuteiToukiJigyoZeiGaku, 100)

            '納付すべき事業税額・・・・(M-C000-000-SO-ZI-SO)
            c06Sono2Row.NofuJigyoZeiGaku = CutNumeric(c06Sono2Row.NofuJigyoZeiGaku, 100)

            '納付すべき事業税額　所得割額　の金額　ア・・・・(M-B010-002-SO-JIGYOZEI-SYOTOKU2)
            c06Sono2Row.D1NofuJigyoZeiShotokuwariGaku = CutNumeric(c06Sono2Row.D1NofuJigyoZeiShotokuwariGaku, 100)

            '納付すべき事業税額　収入割額　の金額　ア・・・・(M-B010-002-SO-JIGYOZEI-FUKAKA-N)
            c06Sono2Row.D1NofuJigyoZeiFukakachiGaku = CutNumeric(c06Sono2Row.D1NofuJigyoZeiFukakachiGaku, 100)


            '納付すべき事業税額　資本割額　の金額　ア・・・・(M-B010-002-SO-JIGYOZEI-SIHON2)
            c06Sono2Row.D1NofuJigyoZeiShihonGaku = CutNumeric(c06Sono2Row.D1NofuJigyoZeiShihonGaku, 100)

            '納付すべき事業税額　付加税(譲与税額)の金額　ア・・・・(M-B010-002-SO-JIGYOZEI-FUKAKA-J-N)
            c06Sono2Row.D1NofuJigyoZeiShunyuGaku = CutNumeric(c06Sono2Row.D1NofuJigyoZeiShunyuGaku, 100)

            '納付すべき事業税額　所得割額　の金額　キ・・・・(M-B010-002-SO-JIGYOZEI-SYOTOKU4)
            c06Sono2Row.D3NofuJigyoZeiShotokuwariGaku = CutNumeric(c06Sono2Row.D3NofuJigyoZeiShotokuwariGaku, 100)

            '納付すべき事業税額　収入割額　の金額　キ・・・・(M-B010-002-SO-JIGYOZEI-FUKAKA-C)
            c06Sono2Row.D3NofuJigyoZeiFukakachiGaku = CutNumeric(c06Sono2Row.D3NofuJigyoZeiFukakachiGaku, 100)

            '納付すべき事業税額　資本割額　の金額　キ・・・・(M-B010-002-SO-JIGYOZEI-SIHON4)
            c06Sono2Row.D3NofuJigyoZeiShihonGaku = CutNumeric(c06Sono2Row.D3NofuJigyoZeiShihonGaku, 100)

            '納付すべき事業税額　付加税(譲与税額)の金額　キ・・・・(M-B010-002-SO-JIGYOZEI-FUKAKA-J-C)
            c06Sono2Row.D3NofuJigyoZeiShunyuGaku = CutNumeric(c06Sono2Row.D3NofuJigyoZeiShunyuGaku, 100)

            '差引所得割額　＊単独の場合は[２]へ記載・・・・(M-B010-002-SASIHIKI-SYOTOKU)
            c06Sono2Row.ShotokuwariKazei = CutNumeric(c06Sono2Row.ShotokuwariKazei, 100)

            '差引所得割額　税額・・・・(M-B010-002-K-SYOTOKU)
            c06Sono2Row.ShotokuwariZeigaku = CutNumeric(c06Sono2Row.ShotokuwariZeigaku, 100)

            '差引収入割額　＊単独の場合は[２]へ記載・・・・(M-B010-002-SASIHIKI-FUKAKA)
            c06Sono2Row.ShunyuwariKazei = CutNumeric(c06Sono2Row.ShunyuwariKazei, 100)

            '差引収入割額　税額・・・・(M-B010-002-S-FUKAKA)
            c06Sono2Row.ShunyuwariZeigaku = CutNumeric(c06Sono2Row.ShunyuwariZeigaku, 100)

            '地方法人税額　合計・・・・(M-C000-000-TIHOU-GOUKEI)
            c06Sono2Row.TotalChihohojin = CutNumeric(c06Sono2Row.TotalChihohojin, 100)

            '差引地方法人税額・・・・(M-C000-000-SO-TIHOU-SA)
            c06Sono2Row.SashihikiTokubetsuZeiGaku = CutNumeric(c06Sono2Row.SashihikiTokubetsuZeiGaku, 100)

            '地方法人税額　確定時適用額からの控除額・・・・(M-C000-000-SO-TIHOU-TI)
            c06Sono2Row.TokiChihohojin = CutNumeric(c06Sono2Row.TokiChihohojin, 100)

            '納付すべき地方法人税額・・・・(M-C000-000-SO-TIHOU-SO)
            c06Sono2Row.NofusubekiTokubetsuzeigaku = CutNumeric(c06Sono2Row.NofusubekiTokubetsuzeigaku, 100)

            '法人税額（整数で自動的に丸める）
            report.Text("KazeiHojinZei", HtsReportCommon.NRSetFormat(c06Sono2Row.NKazeiHojinZei, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))
            '分割法人税額（整数で自動的に丸める）
            report.Text("BunkatsuKazeiGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.NBunkatsuKazeiGaku, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))

            '法人税割税率
            If 0 < c06Sono2Row.HojinZeiwariRitsu Then
                ' The rate is printed only when it is positive, with two decimals in a width of 5.
                ' A zero or negative rate leaves the field blank.
                report.Text("HojinZeiwariRitsu", HtsReportCommon.NRSetFormat(c06Sono2Row.NHojinZeiwariRitsu, "#0.00", 5, False))
            End If

            '法人税割額（整数で自動的に丸める）
            report.Text("HojinZeiwariGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.NHojinZeiwariGaku, "############0", 15, True))
            '特定寄附金税額控除(個人の所得から法人へ寄附)
            report.Text("TokuteiKifuKojoGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.NTokuteiKifuKojoGaku, "#############", 15, True))

            '外国所得税額控除
            report.Text("ForeignShotokuKojoGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.NForeignShotokuKojoGaku, "#############", 15, True))

            '外国法人税額控除額
            report.Text("ForeignHojinKojoGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.NForeignHojinKojoGaku, "#############", 15, True))

            '仮払い所得税額、控除所得税額等及び外国税額・・・・(M-B010-000-KARIBARAI-SYOTOKUGAKU)
            report.Text("KasoKeiriHojinZeiwariKojoGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.NKasoKeiriHojinZeiwariKojoGaku, "#############", 15, True))

            '　差引法人税額　(2)・・・・(M-C000-000-SO-HO-SA2)
            report.Text("SashihikiHojinZeiwariGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.NSashihikiHojinZeiwariGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            '確定時適用額からの控除(2)・・・・(M-C000-000-SO-HO-TI2)
            report.Text("KakuteiToukiHojinZeiwariGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.KakuteiToukiHojinZeiwariGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '租税条約の相互協議の申立てが係る更正に基づく法人税額の控除額
            report.Text("SozeiHojinZeiwariKojoGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.NSozeiHojinZeiwariKojoGaku, "#############", 15, True))

            '納付すべき法人税額　(2)・・・・(M-C000-000-SO-HO-SO2)
            report.Text("NofuHojinZeiwariGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.NNofuHojinZeiwariGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            ''令和２年４月１日から令和２年９月３０日までの間に終了する事業年度・・・・(M-B010-000-W-NO-KI)
            report.Text("KintowariJimushoTsuki", HtsReportCommon.NRSetFormat(c06Sono2Row.NKintowariJimushoTsuki, "##", 2, False))

            '年間税額　年間の月数　12
            report.Text("KintowariNenGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.NKintowariNenGaku, "##,###,###,###", 16, True))

            '令和２年４月１日から令和２年９月３０日までの間に終了する事業年度分確定申告時課税標準法人税額（C）・・・・(M-B010-000-W-NO-KI-KA)
            report.Text("KintowariNenKintowariGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.NKintowariNenKintowariGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            ' FormatZeroHosei(…, 2) and OCRHosei(15, 2) work as a pair. Outside OCR, the
            ' 13-character pattern becomes "###########00" and the width stays 15. In OCR mode the
            ' pattern is unchanged and the width drops to 13, matching the division by 100 that
            ' CutNumeric already applied.
            report.Text("KintowariKakuteiKintowariGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.NKintowariKakuteiKintowariGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            report.Text("KintowariNofuKintowariGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.NKintowariNofuKintowariGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '納付すべき道府県民税額　ア・・・・(M-B010-000-W-NO-Z)
            report.Text("NofuDofukenminZei", HtsReportCommon.NRSetFormat(c06Sono2Row.NNofuDofukenminZei, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '未納付の道府県民税額・・・・(M-C000-000-MI-NO-Z)
            report.Text("MikomiNofuZei", HtsReportCommon.NRSetFormat(c06Sono2Row.NMikomiNofuZei, "#############", 15, True))

            '差引道府県民税額・・・・(M-C000-000-SO-Z)
            report.Text("SashihikiDofukenminZei", HtsReportCommon.NRSetFormat(c06Sono2Row.NSashihikiDofukenminZei, "#############", 15, True))

            '東京都特別区独自課税　課税標準額・・・・(M-B010-000-TO-TOKU-KA)
            report.Text("TokyoSpecialKazeiGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.NTokyoSpecialKazeiGaku, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))

            '東京都特別区独自課税　税率・・・・(M-B010-000-TO-TOKU-R)
            If Not c06Sono2Row.TodofukenCode.Equals(Syuto) OrElse Not htsChiho.M_HtsChihoBasicInfo(0).TokubetukuNinzu = 0 Then
                ' In Tokyo with TokubetukuNinzu 0, the rate and tax are skipped. Any other
                ' prefecture code, including the placeholder "00", or a nonzero count prints them.
                ' Within that, the rate appears only when it is nonzero.
                If Not c06Sono2Row.TokyoSpecialKazeiRitsu = 0 Then
                    report.Text("TokyoSpecialKazeiRitsu", HtsReportCommon.NRSetFormat(c06Sono2Row.NTokyoSpecialKazeiRitsu, "#0.00", 5, False))
                End If
                report.Text("TokyoSpecialKazeiZei", HtsReportCommon.NRSetFormat(c06Sono2Row.NTokyoSpecialKazeiZei, "#############", 15, True))
            End If

            '特別区以外の市町村　課税標準額
            report.Text("TokyoshichosonKazeiGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.NTokyoshichosonKazeiGaku, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))

            ' This mirrors the special-ward block, but uses TokubetukuIgaiNinzu. The tax is
            ' written whenever the outer condition holds, and the rate only when it is nonzero.
            If c06Sono2Row.TodofukenCode <> Syuto OrElse Not htsChiho.M_HtsChihoBasicInfo(0).TokubetukuIgaiNinzu = 0 Then
                '特別区以外の市町村　税率・・・・(M-B010-000-TO-TI-R)
                If Not c06Sono2Row.TokyoshichosonlKazeiRitsu = 0 Then
                    report.Text("TokyoshichosonlKazeiRitsu", HtsReportCommon.NRSetFormat(c06Sono2Row.NTokyoshichosonlKazeiRitsu, "#0.00", 5, False))
                End If
                report.Text("TokyoshichosonlKazeiZei", HtsReportCommon.NRSetFormat(c06Sono2Row.NTokyoshichosonlKazeiZei, "#############", 15, True))
            End If

            '所得割額　ア　課税標準額・・・・(M-B010-002-KSD-KAZEISYOTOKU2)
            report.Text("D1ShotokuwariSogakuKazeiGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.ND1ShotokuwariSogakuKazeiGaku, "############0", 15, True))

            'アの分　課税標準額 得額20億以下の場合
            report.Text("D1Shotokuwari400UnderKazeiGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.ND1Shotokuwari400UnderKazeiGaku, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))
            'アの分　税率
            If Not c06Sono2Row.D1Shotokuwari400UnderZeiRitsu = 0 Then
                ' Income-levy rates are printed with four decimals in a width of 7, and only when
                ' nonzero. The same rule applies to every rate field in the blocks below.
                report.Text("D1Shotokuwari400UnderZeiRitsu", HtsReportCommon.NRSetFormat(c06Sono2Row.ND1Shotokuwari400UnderZeiRitsu, "#0.0000", 7, False))
            End If
            'アの分　税額
            report.Text("D1Shotokuwari400UnderZeiGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.ND1Shotokuwari400UnderZeiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            'イの分　課税標準額
            report.Text("D1Shotokuwari800UnderKazeiGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.ND1Shotokuwari800UnderKazeiGaku, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))
            'イの分　税率
            If Not c06Sono2Row.D1Shotokuwari800UnderZeiRitsu = 0 Then
                report.Text("D1Shotokuwari800UnderZeiRitsu", HtsReportCommon.NRSetFormat(c06Sono2Row.ND1Shotokuwari800UnderZeiRitsu, "#0.0000", 7, False))
            End If
            'イの分　税額
            report.Text("D1Shotokuwari800UnderZeiGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.ND1Shotokuwari800UnderZeiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            'ウの分　課税標準額
            report.Text("D1Shotokuwari800OverKazeiGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.ND1Shotokuwari800OverKazeiGaku, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))
            'ウの分　税率
            If Not c06Sono2Row.D1Shotokuwari800OverZeiRitsu = 0 Then
                report.Text("D1Shotokuwari800OverZeiRitsu", HtsReportCommon.NRSetFormat(c06Sono2Row.ND1Shotokuwari800OverZeiRitsu, "#0.0000", 7, False))
            End If
            'ウの分　税額
            report.Text("D1Shotokuwari800OverZeiGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.ND1Shotokuwari800OverZeiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '株式等譲渡益課税額を除いた課税標準法人税額
            report.Text("D1ShotokuwariKazeiTotalGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.ND1ShotokuwariKazeiTotalGaku, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))
            '株式等譲渡益課税額を除いた課税標準法人税額に対する税額
            report.Text("D1ShotokuwariZeiTotal", HtsReportCommon.NRSetFormat(c06Sono2Row.ND1ShotokuwariZeiTotal, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            ' 外形標準課税対象である　または　東京23区である場合に表示す
            '　控除税額（基本分)　課税標準額　＊所得割額[17]へ計算した所得によって按分した課税標準額を転記単独の場合は「0」
            If gaikeiKazeiTaishou = True OrElse houjinRow.TodofukenBunkatukbn = "3" Then
                report.Text("D1ShotokuwariKeigenKazeiGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.ND1ShotokuwariKeigenKazeiGaku, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))
                '　控除税額（基本分)　税率
                If 0 < c06Sono2Row.D1ShotokuwariKeigenZeiRitsu Then
                    report.Text("D1ShotokuwariKeigenZeiRitsu", HtsReportCommon.NRSetFormat(c06Sono2Row.ND1ShotokuwariKeigenZeiRitsu, "#0.0000", 7, False))
                End If
                '　控除税額（基本分)　税額
                report.Text("D1ShotokuwariKeigenZeiGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.ND1ShotokuwariKeigenZeiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            End If

            '付加税　アの分Ａ
            '　収入割額　アの分　課税標準額(Ｇ)　＊所得割額[17]へ計算した所得によって按分した課税標準額を転記単独の場合は所得割額[15]へ合計所得金額を転記
            report.Text("D1FukakachiSogaku", HtsReportCommon.NRSetFormat(c06Sono2Row.D1FukakachiSogaku, "#############", 15, True))

            '　収入割額　アの分　課税標準額
            report.Text("D1FukakachiKazeiGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.D1FukakachiKazeiGaku, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))

            '　収入割額　アの分　税率
            If Not c06Sono2Row.D1FukakachiZeiRitsu = 0 Then
                ' The revenue-levy amounts and rates here are read through non-N accessors, while
                ' most other lines use the N-prefixed ones.
                report.Text("D1FukakachiZeiRitsu", HtsReportCommon.NRSetFormat(c06Sono2Row.D1FukakachiZeiRitsu, "#0.0000", 7, False))
            End If

            '　収入割額　アの分　税額
            report.Text("D1FukakachiZeiGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.D1FukakachiZeiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '資本割額　課税標準額(K)　＊所得割額[17]へ計算した所得によって按分した課税標準額を転記単独の場合は所得割額[18]へ法人税額を転記
            report.Text("D1ShihonSogaku", HtsReportCommon.NRSetFormat(c06Sono2Row.D1ShihonSogaku, "#############", 15, True))

            '　資本割額　アの分　課税標準額
            report.Text("D1ShihonKazeiGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.D1ShihonKazeiGaku, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))

            '　資本割額　アの分　税率
            If Not c06Sono2Row.D1ShihonZeiRitsu = 0 Then
                report.Text("D1ShihonZeiRitsu", HtsReportCommon.NRSetFormat(c06Sono2Row.D1ShihonZeiRitsu, "#0.0000", 7, False))
            End If

            '　資本割額　アの分　税額
            report.Text("D1ShihonZeiGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.D1ShihonZeiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '　付加税（譲与税額）　課税標準額
            report.Text("D2ShunyuKazeiGaku", HtsReportCommon.NRSetFormat(0D, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))

            '　付加税（譲与税額）　税額
            report.Text("D2ShunyuZeiGaku", HtsReportCommon.NRSetFormat(0D, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '　所得割額　課税標準額
            report.Text("D3ShotokuwariSogaku", HtsReportCommon.NRSetFormat(c06Sono2Row.ND3ShotokuwariSogaku, "#############", 15, True))
            ' Tax-base lines use FormatZeroHosei(…, 3) and OCRHosei(15, 3). Outside OCR, the
            ' pattern becomes "##########000" with width 15. In OCR mode it keeps all '#' with
            ' width 12, matching the division by 1000 applied earlier to the same column.
            report.Text("D3ShotokuwariKazeiGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.ND3ShotokuwariKazeiGaku, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))

            '　所得割額　税率
            If Not c06Sono2Row.D3ShotokuwariZeiRitsu = 0 Then
                ' As with the other rates, a zero rate leaves the field blank while the tax base
                ' and amount are still printed.
                report.Text("D3ShotokuwariZeiRitsu", HtsReportCommon.NRSetFormat(c06Sono2Row.ND3ShotokuwariZeiRitsu, "#0.0000", 7, False))
            End If

            '　所得割額　税額
            report.Text("D3ShotokuwariZeiGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.ND3ShotokuwariZeiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '　収入割額　課税標準額(Ｇ)
            report.Text("D3FukakachiSogaku", HtsReportCommon.NRSetFormat(c06Sono2Row.D3FukakachiSogaku, "#############", 15, True))
            ' The sub-total line (G) is printed with a plain 15-character format. Only the tax
            ' base line uses the OCR-dependent pattern and width.
            report.Text("D3FukakachiKazeiGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.D3FukakachiKazeiGaku, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))

            '　収入割額　税率
            If Not c06Sono2Row.D3FukakachiZeiRitsu = 0 Then
                ' This rate is printed through the non-N accessor, the same as the ア revenue-levy
                ' rate.
                report.Text("D3FukakachiZeiRitsu", HtsReportCommon.NRSetFormat(c06Sono2Row.D3FukakachiZeiRitsu, "#0.0000", 7, False))
            End If

            '　収入割額　税額
            report.Text("D3FukakachiZeiGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.D3FukakachiZeiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '　資本割額　課税標準額(K)
            report.Text("D3ShihonSogaku", HtsReportCommon.NRSetFormat(c06Sono2Row.D3ShihonSogaku, "#############", 15, True))
            ' Capital-levy lines follow the same pairing: plain total (K), then the tax base with
            ' the 3-digit pattern and width adjustment.
            report.Text("D3ShihonKazeiGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.D3ShihonKazeiGaku, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))

            '　資本割額　税率
            If Not c06Sono2Row.D3ShihonZeiRitsu = 0 Then
                ' The capital-levy rate is shown only when nonzero, and is read through the non-N
                ' accessor.
                report.Text("D3ShihonZeiRitsu", HtsReportCommon.NRSetFormat(c06Sono2Row.D3ShihonZeiRitsu, "#0.0000", 7, False))
            End If

            '　資本割額　税額
            report.Text("D3ShihonZeiGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.D3ShihonZeiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '　付加税（譲与税額）　課税標準額(Ｊ)
            report.Text("D3ShunyuSogaku", HtsReportCommon.NRSetFormat(c06Sono2Row.ND3ShunyuSogaku, "#############", 15, True))

            '　付加税（譲与税額）　課税標準額
            report.Text("D3ShunyuKazeiGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.ND3ShunyuKazeiGaku, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))

            '　付加税（譲与税額）　税率
            If Not c06Sono2Row.D3ShunyuZeiRitsu = 0 Then
                ' The surtax rate uses the N accessor and prints only when nonzero.
                report.Text("D3ShunyuZeiRitsu", HtsReportCommon.NRSetFormat(c06Sono2Row.ND3ShunyuZeiRitsu, "#0.0000", 7, False))
            End If

            '　付加税（譲与税額）　税額
            report.Text("D3ShunyuZeiGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.ND3ShunyuZeiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '事業税額合計
            report.Text("JigyoZeiTotal", HtsReportCommon.NRSetFormat(c06Sono2Row.NJigyoZeiTotal, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '事業税の特定寄附金税額控除
            report.Text("JigyoTokuteiKifuKojoGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.NJigyoTokuteiKifuKojoGaku, "#############", 15, True))

            '仮払い所得税額、控除所得税額等及び外国税額
            report.Text("KasoKeiriJigyoZeiKojoGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.NKasoKeiriJigyoZeiKojoGaku, "#############", 15, True))

            '差引事業税額
            report.Text("SashihikiJigyoZeiGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.NSashihikiJigyoZeiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '確定時適用額から控除
            report.Text("KakuteiToukiJigyoZeiGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.NKakuteiToukiJigyoZeiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '租税条約の相互協議の申立てが係る更正に基づく事業税額の控除額
            report.Text("SozeiJigyoZeiKojoGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.NSozeiJigyoZeiKojoGaku, "#############", 15, True))

            '納付すべき事業税額
            report.Text("NofuJigyoZeiGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.NofuJigyoZeiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '　納付すべき事業税額　所得割額　の金額　ア
            report.Text("D1NofuJigyoZeiShotokuwariGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.ND1NofuJigyoZeiShotokuwariGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '　納付すべき事業税額　収入割額　の金額　ア
            report.Text("D1NofuJigyoZeiFukakachiGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.D1NofuJigyoZeiFukakachiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '　納付すべき事業税額　資本割額　の金額　ア
            report.Text("D1NofuJigyoZeiShihonGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.D1NofuJigyoZeiShihonGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '　納付すべき事業税額　付加税(譲与税額)の金額　ア
            report.Text("D1NofuJigyoZeiShunyuGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.D1NofuJigyoZeiShunyuGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '　納付すべき事業税額　所得割額　の金額　キ
            report.Text("D3NofuJigyoZeiShotokuwariGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.ND3NofuJigyoZeiShotokuwariGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '　納付すべき事業税額　収入割額　の金額　キ
            report.Text("D3NofuJigyoZeiFukakachiGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.D3NofuJigyoZeiFukakachiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '　納付すべき事業税額　資本割額　の金額　キ
            report.Text("D3NofuJigyoZeiShihonGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.D3NofuJigyoZeiShihonGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '　納付すべき事業税額　付加税(譲与税額)の金額　キ
            report.Text("D3NofuJigyoZeiShunyuGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.ND3NofuJigyoZeiShunyuGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '納付すべき事業税額　未納付額
            report.Text("NofuJigyoZeiMikomiGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.NNofuJigyoZeiMikomiGaku, "#############", 15, True))

            '差引事業税額　(14)－(15)－(16)
            report.Text("SashihikiJigyoZei", HtsReportCommon.NRSetFormat(c06Sono2Row.NSashihikiJigyoZei, "#############", 15, True))

            '課税標準額　10の位切り捨て　単独の場合は差引所得割額[23]
            report.Text("ShotokuwariKazei", HtsReportCommon.NRSetFormat(c06Sono2Row.NShotokuwariKazei, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '税率
            If Not c06Sono2Row.ShotokuwariZeiritsu = 0 Then
                ' These per-levy rates use a one-decimal pattern, "##0.0", in a width of 5, and
                ' are omitted when zero.
                report.Text("ShotokuwariZeiritsu", HtsReportCommon.NRSetFormat(c06Sono2Row.NShotokuwariZeiritsu, "##0.0", 5, False))
            End If

            '税額　100円未満切り捨て　単独の場合は差引所得割額[24]
            report.Text("ShotokuwariZeigaku", HtsReportCommon.NRSetFormat(c06Sono2Row.NShotokuwariZeigaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '課税標準額　10の位切り捨て→0を出力
            report.Text("ShunyuwariKazei-2", HtsReportCommon.NRSetFormat(0D, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '税額　100円未満切り捨て→0を出力
            report.Text("ShunyuwariZeigaku-2", HtsReportCommon.NRSetFormat(0D, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '課税標準額　10の位切り捨て　単独の場合は差引収入割額[25]
            report.Text("ShunyuwariKazei", HtsReportCommon.NRSetFormat(c06Sono2Row.NShunyuwariKazei, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '税率
            If Not c06Sono2Row.ShunyuwariZeiritsu = 0 Then
                ' This follows the same rule as the income-levy rate above: one decimal, width 5,
                ' blank when zero. The "-2" variants written just before it are always zero.
                report.Text("ShunyuwariZeiritsu", HtsReportCommon.NRSetFormat(c06Sono2Row.NShunyuwariZeiritsu, "##0.0", 5, False))
            End If

            '税額　100円未満切り捨て　単独の場合は差引収入割額[26]
            report.Text("ShunyuwariZeigaku", HtsReportCommon.NRSetFormat(c06Sono2Row.NShunyuwariZeigaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            'A欄　合計
            report.Text("TotalChihohojin", HtsReportCommon.NRSetFormat(c06Sono2Row.NTotalChihohojin, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '仮払い所得税額・控除所得税額及び外国税額
            report.Text("KasokeiriKojogaku", HtsReportCommon.NRSetFormat(c06Sono2Row.NKasokeiriKojogaku, "#############", 15, True))

            '差引地方法人税額　(18)－(19)(20)
            'A欄　-　(B欄）　-　(C欄)
            report.Text("SashihikiTokubetsuZeiGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.NSashihikiTokubetsuZeiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            'B欄　合計
            report.Text("TokiChihohojin", HtsReportCommon.NRSetFormat(c06Sono2Row.NTokiChihohojin, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '租税条約の相互協議の申立てが係る更正に基づく地方法人税額の控除額
            report.Text("SozeiJoyakuKojogaku", HtsReportCommon.NRSetFormat(c06Sono2Row.NSozeiJoyakuKojogaku, "#############", 15, True))

            '納付すべき地方法人税額
            report.Text("NofusubekiTokubetsuzeigaku", HtsReportCommon.NRSetFormat(c06Sono2Row.NNofusubekiTokubetsuzeigaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '未納付の地方法人税額
            report.Text("MikomiNofuGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.NMikomiNofuGaku, "#############", 15, True))

            '差引
            report.Text("Sashihiki", HtsReportCommon.NRSetFormat(c06Sono2Row.NSashihiki, "#############", 15, True))

            '法人所得額
            report.Text("HojinShotokuGaku", HtsReportCommon.NRSetFormat(houjinRow.NHojinShotokuGaku, "############0", 15, True))

            '徴収猶予税額
            report.Text("ChoshuYuyoZeiGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.NChoshuYuyoZeiGaku, "#############", 15, True))

            '還付中間納付額
            report.Text("KanpuchukanNofuGaku", HtsReportCommon.NRSetFormat(c06Sono2Row.NKanpuchukanNofuGaku, "#############", 15, True))

            '還付が発生しない場合は還付金融機関を出力しない
            If c06Sono2Row.KanpuchukanNofuGaku = 0 AndAlso -1 < c06Sono2Row.Sashihiki AndAlso -1 < c06Sono2Row.SashihikiJigyoZei AndAlso -1 < c06Sono2Row.SashihikiDofukenminZei Then
                ' tekiyoFlag is set only when nothing is refunded: the interim refund is 0 and
                ' each of the three balances is greater than -1. For example, a Sashihiki of -5000
                ' leaves the flag False.
                tekiyoFlag = True
            End If

            ' Bank details are printed when the master asks for them or when a refund exists,
            ' meaning tekiyoFlag is False. The flag is never assigned otherwise, so it starts as
            ' False.
            If houjinRow.KampuKinyuOutputKbn = True OrElse tekiyoFlag = False Then

                '銀行名称
                If ReportCommonInfo.Instance.Etax = True Then
                    '銀行名称 マスタ：顧問先の手入力
                    If Not c06Sono2Row.KampuKinyuBankNameKbn Then
                        ' e-Tax output writes bank and branch into the -F fields and the account
                        ' number into the -S field, with no byte-length checks. Each value comes
                        ' from the row when its Kbn flag is set, otherwise from the master row.
                        report.Text("WA-C000-000-G-NAME-F", houjinRow.KampuKinyuBankName)
                    Else
                        report.Text("WA-C000-000-G-NAME-F", c06Sono2Row.KampuKinyuBankName)
                    End If
                    '支店名称
                    If Not c06Sono2Row.KampuKinyuShitenNameKbn Then
                        report.Text("WA-C000-000-G-SHITEN-F", houjinRow.KampuKinyuShitenName)
                    Else
                        report.Text("WA-C000-000-G-SHITEN-F", c06Sono2Row.KampuKinyuShitenName)
                    End If
                    '口座番号
                    If Not c06Sono2Row.KampuKinyuKozaNumberKbn Then
                        report.Text("WA-C000-000-G-KOZA-S", houjinRow.KampuKinyuKozaNumber)
                    Else
                        report.Text("WA-C000-000-G-KOZA-S", c06Sono2Row.KampuKinyuKozaNumber)
                    End If
                Else
                    ' OCR output always uses the normal bank field. Otherwise the byte count of
                    ' the value that will actually be printed decides: at most 14 bytes goes to
                    ' the normal field, more goes to -F. For example, 7 full-width characters fit,
                    ' and 8 do not.
                    If ocrDHFlg OrElse encodingfromsharp.GetByteCount(If(c06Sono2Row.KampuKinyuBankNameKbn, c06Sono2Row.KampuKinyuBankName, houjinRow.KampuKinyuBankName)) <= 14 Then
                        '銀行名称が14byte以内の場合
                        If Not c06Sono2Row.KampuKinyuBankNameKbn Then
                            report.Text("WA-C000-000-G-NAME", houjinRow.KampuKinyuBankName)
                        Else
                            report.Text("WA-C000-000-G-NAME", c06Sono2Row.KampuKinyuBankName)
                        End If
                    Else
                        If Not c06Sono2Row.KampuKinyuBankNameKbn Then
                            report.Text("WA-C000-000-G-NAME-F", houjinRow.KampuKinyuBankName)
                        Else
                            report.Text("WA-C000-000-G-NAME-F", c06Sono2Row.KampuKinyuBankName)
                        End If
                    End If

                    ' Branch names follow the same 14-byte rule as bank names, with OCR output
                    ' always taking the normal field.
                    If ocrDHFlg OrElse encodingfromsharp.GetByteCount(If(c06Sono2Row.KampuKinyuShitenNameKbn, c06Sono2Row.KampuKinyuShitenName, houjinRow.KampuKinyuShitenName)) <= 14 Then
                        '支店名称が14byte以内の場合
                        If Not c06Sono2Row.KampuKinyuShitenNameKbn Then
                            report.Text("WA-C000-000-G-SHITEN", houjinRow.KampuKinyuShitenName)
                        Else
                            report.Text("WA-C000-000-G-SHITEN", c06Sono2Row.KampuKinyuShitenName)
                        End If
                    Else
                        If Not c06Sono2Row.KampuKinyuShitenNameKbn Then
                            report.Text("WA-C000-000-G-SHITEN-F", houjinRow.KampuKinyuShitenName)
                        Else
                            report.Text("WA-C000-000-G-SHITEN-F", c06Sono2Row.KampuKinyuShitenName)
                        End If
                    End If

                    '口座番号が10byte以内の場合
                    If Not c06Sono2Row.KampuKinyuKozaNumberKbn Then
                        ' Account numbers are measured after right-trimming against a 10-byte
                        ' limit. Longer values go to the -S field. This check applies in OCR mode
                        ' too.
                        If encodingfromsharp.GetByteCount(RTrim(houjinRow.KampuKinyuKozaNumber)) <= 10 Then
                            report.Text("WA-C000-000-G-KOZA", houjinRow.NKampuKinyuKozaNumber)
                        Else
                            report.Text("WA-C000-000-G-KOZA-S", houjinRow.NKampuKinyuKozaNumber)
                        End If
                    Else
                        If encodingfromsharp.GetByteCount(RTrim(c06Sono2Row.KampuKinyuKozaNumber)) <= 10 Then
                            report.Text("WA-C000-000-G-KOZA", c06Sono2Row.KampuKinyuKozaNumber)
                        Else
                            report.Text("WA-C000-000-G-KOZA-S", c06Sono2Row.KampuKinyuKozaNumber)
                        End If
                    End If
                End If

                '口座の種類　←○を付ける　[普通 | 当座] ※Ｅ制御を使用
                If Not c06Sono2Row.KampuKinyuYokinNameKbn Then
                    'マスタ：顧問先
                    If Trim(houjinRow.KampuKinyuYokinName).Equals("普通") Then
                        ' The account-type circle is chosen by exact match of the trimmed name.
                        ' "普通" circles the first mark, "当座" the second, and any other text hides
                        ' both.
                        report.Visible("CIRCLE-KOUZA-01", True)
                        report.Visible("CIRCLE-KOUZA-02", False)
                    ElseIf Trim(houjinRow.KampuKinyuYokinName).Equals("当座") Then
                        report.Visible("CIRCLE-KOUZA-01", False)
                        report.Visible("CIRCLE-KOUZA-02", True)
                    Else
                        report.Visible("CIRCLE-KOUZA-01", False)
                        report.Visible("CIRCLE-KOUZA-02", False)
                    End If
                Else
                    'マスタ：顧問先の手入力
                    If Trim(c06Sono2Row.KampuKinyuYokinName).Equals("普通") Then
                        report.Visible("CIRCLE-KOUZA-01", True)
                        report.Visible("CIRCLE-KOUZA-02", False)
                    ElseIf Trim(c06Sono2Row.KampuKinyuYokinName).Equals("当座") Then
                        report.Visible("CIRCLE-KOUZA-01", False)
                        report.Visible("CIRCLE-KOUZA-02", True)
                    Else
                        report.Visible("CIRCLE-KOUZA-01", False)
                        report.Visible("CIRCLE-KOUZA-02", False)
                    End If
                End If

                '預金の種類
                If Not c06Sono2Row.KampuKinyuYokinNameKbn Then
                    'マスタ：顧問先
                    report.Text("WA-C000-000-G-YOKIN", houjinRow.KampuKinyuYokinName)
                Else
                    'マスタ：顧問先の手入力
                    report.Text("WA-C000-000-G-YOKIN", c06Sono2Row.KampuKinyuYokinName)
                End If
            Else
                ' When bank details are not printed, non-OCR output hides both account-type
                ' circles. OCR output leaves them unchanged.
                If ocrDHFlg = False Then
                    report.Visible("CIRCLE-KOUZA-01", False)    '普通
                    report.Visible("CIRCLE-KOUZA-02", False)    '当座
                End If
            End If

            ' 資本金等の金額の計算に関する明細書【別表五(一)】
            If cmnInfoRow.Shihonkin = 0 Then
                '資本金額が「0」の場合
                '金額を出力（マイナス付）
                report.Text("WA-B000-000-SHIHON-ETC", HtsReportCommon.NRSetFormat(common2Row.NShihonSashihikiTsumitate, "#############", 15, True))
            Else
                ' As with the end-of-period amount, zero capital and nonzero capital differ only
                ' in the last format character ('#' or '0').
                report.Text("WA-B000-000-SHIHON-ETC", HtsReportCommon.NRSetFormat(common2Row.NShihonSashihikiTsumitate, "############0", 15, True))
            End If

            'マスタ:非課税法人の場合
            '納付すべき法人税額　(1)
            If basicRow.HojinKbn.Equals("4") Then
                ' Legal-entity kind "4" uses an all-'#' pattern. Every other kind ends with '0'.
                ' Both use a width of 16.
                report.Text("WA-C000-000-HJ-KAKUTEI", HtsReportCommon.NRSetFormat(houjinRow.NTokiKakuteiGaku, "###########", 16, True))
            Else
                '納付すべき法人税額　(1)
                report.Text("WA-C000-000-HJ-KAKUTEI", HtsReportCommon.NRSetFormat(houjinRow.NTokiKakuteiGaku, "##########0", 16, True))
            End If

            '今回の確定申告年月日等
            report.Text("WA-B000-000-KGG", HtsReportCommon.CreateDateStringYmd(b010Com.NKessanKakuteiDate, "g"))
            ' Each date is split into era, year, month and day fields by calling
            ' CreateDateStringYmd with "g", "y", "m" and "d". The dissolution and
            ' residual-property dates below are handled the same way.
            report.Text("WA-B000-000-KYY", HtsReportCommon.CreateDateStringYmd(b010Com.NKessanKakuteiDate, "y"))
            report.Text("WA-B000-000-KMM", HtsReportCommon.CreateDateStringYmd(b010Com.NKessanKakuteiDate, "m"))
            report.Text("WA-B000-000-KDD", HtsReportCommon.CreateDateStringYmd(b010Com.NKessanKakuteiDate, "d"))

            '解散の場合
            report.Text("KaisaniDate-Era", HtsReportCommon.CreateDateStringYmd(b010Com.NKaisaniDate, "g"))
            report.Text("KaisaniDate-Year", HtsReportCommon.CreateDateStringYmd(b010Com.NKaisaniDate, "y"))
            report.Text("KaisanDate-Month", HtsReportCommon.CreateDateStringYmd(b010Com.NKaisaniDate, "m"))
            report.Text("KaisanDate-Day", HtsReportCommon.CreateDateStringYmd(b010Com.NKaisaniDate, "d"))

            ' ・残余財産が確定した場合
            report.Text("ZanyoZaisamBumpaiDate-Era", HtsReportCommon.CreateDateStringYmd(b010Com.NZanyoZaisamBumpaiDate, "g"))
            report.Text("ZanyoZaisamBumpaiDate-Year", HtsReportCommon.CreateDateStringYmd(b010Com.NZanyoZaisamBumpaiDate, "y"))
            report.Text("ZanyoZaisamBumpaiDate-Month", HtsReportCommon.CreateDateStringYmd(b010Com.NZanyoZaisamBumpaiDate, "m"))
            report.Text("ZanyoZaisamBumpaiDate-Day", HtsReportCommon.CreateDateStringYmd(b010Com.NZanyoZaisamBumpaiDate, "d"))

            ' 延長申告

            '事業税の申告期限の延長の処分の有無
            If houjinRow.ShinkokuEnchoJigyoKbn Then
                ' Each yes/no flag shows exactly one of its two circles. The same pattern is used
                ' for the corporate-tax extension, the blue-return kind and the foreign-related
                ' flag below.
                report.Visible("CIRCLE-ENTYOU-Z-01", True)
                report.Visible("CIRCLE-ENTYOU-Z-02", False)
            Else
                report.Visible("CIRCLE-ENTYOU-Z-01", False)
                report.Visible("CIRCLE-ENTYOU-Z-02", True)
            End If

            '法人税の申告期限の延長の処分の有無
            If houjinRow.ShinkokuEnchoHojinKbn Then
                report.Visible("CIRCLE-ENTYOU-H-01", True)
                report.Visible("CIRCLE-ENTYOU-H-02", False)
            Else
                report.Visible("CIRCLE-ENTYOU-H-01", False)
                report.Visible("CIRCLE-ENTYOU-H-02", True)
            End If

            ''青色　→　レを表示
            If cmnInfoRow.AoiroShinkokuKbn Then
                report.Visible("CIRCLE-SYURUI-01", True)
                report.Visible("CIRCLE-SYURUI-02", False)
            Else
                report.Visible("CIRCLE-SYURUI-01", False)
                report.Visible("CIRCLE-SYURUI-02", True)
            End If


            '中間申告の場合
            If basicRow.ShinkokuKbn.Equals("2") Then
                ' The interim period is printed only for ShinkokuKbn "2". Its era comes from
                ' GetEra with the user context, not from CreateDateStringYmd with "g".
                report.Text("WA-B000-000-C-ZGG", HtsReportCommon.GetEra(basicRow.NChukanCalcDateFrom, Me.UserContext))
                report.Text("WA-B000-000-C-ZYY", HtsReportCommon.CreateDateStringYmd(basicRow.NChukanCalcDateFrom, "y"))
                report.Text("WA-B000-000-C-ZMM", HtsReportCommon.CreateDateStringYmd(basicRow.NChukanCalcDateFrom, "m"))
                report.Text("WA-B000-000-C-ZDD", HtsReportCommon.CreateDateStringYmd(basicRow.NChukanCalcDateFrom, "d"))
                report.Text("WA-B000-000-C-IGG", HtsReportCommon.GetEra(basicRow.NChukanCalcDateTo, Me.UserContext))
                report.Text("WA-B000-000-C-IYY", HtsReportCommon.CreateDateStringYmd(basicRow.NChukanCalcDateTo, "y"))
                report.Text("WA-B000-000-C-IMM", HtsReportCommon.CreateDateStringYmd(basicRow.NChukanCalcDateTo, "m"))
                report.Text("WA-B000-000-C-IDD", HtsReportCommon.CreateDateStringYmd(basicRow.NChukanCalcDateTo, "d"))
            End If

            '翌期中間申告の要否
            If Not isYoshiki Then
                ' Outside Yoshiki mode, exactly one circle is shown. In Yoshiki mode a "レ" is
                ' written into YOUHI-01 or YOUHI-02 instead.
                If c06Sono2Row.YokukiChukanShinkokuYouhi Then
                    report.Visible("CIRCLE-YOUHI-01", True)
                    report.Visible("CIRCLE-YOUHI-02", False)
                Else
                    report.Visible("CIRCLE-YOUHI-01", False)
                    report.Visible("CIRCLE-YOUHI-02", True)
                End If
            Else
                If c06Sono2Row.YokukiChukanShinkokuYouhi Then
                    report.Text("YOUHI-01", "レ")
                Else
                    report.Text("YOUHI-02", "レ")
                End If
            End If

            If houjinRow.KokugaiKanrenshaKbn Then
                report.Visible("CIRCLE-KOKUGAI-01", True)
                report.Visible("CIRCLE-KOKUGAI-02", False)
            Else
                report.Visible("CIRCLE-KOKUGAI-01", False)
                report.Visible("CIRCLE-KOKUGAI-02", True)
            End If

            '前期外形標準課税対象　レ 
            If basicRow.ZenkiGaikeiKazeiKbn Then
                report.Visible("ZenkiGaikeiKazeiKbn", True)
            Else
                report.Visible("ZenkiGaikeiKazeiKbn", False)
            End If

            ' 事務所名
            '【事務所情報】住所・電話設定(B010)：事務所名（003)
            Dim jimushoName As String = ""
            If Not c06Sono2Row.HtsJimushoNameKbn Then
                ' The office name always comes from either the master or the row, even when it
                ' will not be printed. Its emptiness decides which field the tax accountant's name
                ' goes into below.
                jimushoName = FwkKomonsakiUtil.GetKomonsakiJimushoName(UserContext)
            Else
                jimushoName = c06Sono2Row.HtsJimushoName
            End If
            If printJimushoName Then
                If Not ocrDHFlg Then
                    ' Outside OCR, the name is rewritten for vertical printing before output. OCR
                    ' output prints it as stored.
                    jimushoName = VerticalReplace(jimushoName)
                End If
                report.Text("JimushoName", jimushoName)
            End If

            ' 関与税理士
            Dim zeirishiName As String = ""
            If Not c06Sono2Row.KanyoZeirishiNameKbn Then
                zeirishiName = FwkKomonsakiUtil.GetKomonsakiZeirishiName(UserContext)
            Else
                zeirishiName = c06Sono2Row.KanyoZeirishiName
            End If
            If kanyoZeirishi Then
                If ReportCommonInfo.Instance.Etax = True Then
                    ' e-Tax output takes the name from GetKomonsakiDssZeirishiName, not from the
                    ' name resolved above, and does not apply the office-name field choice.
                    report.Text("DEN-ZEIRISHIMEI", FwkKomonsakiUtil.GetKomonsakiDssZeirishiName(UserContext))
                Else
                    If Not ocrDHFlg Then
                        zeirishiName = VerticalReplace(zeirishiName)
                        ' With no office name, the accountant's name goes into WA-ZEIRISHIMEI-01.
                        ' Otherwise it goes into KanyoZeirishiName. This happens even when the
                        ' office name itself was not printed.
                        If jimushoName = "" Then
                            report.Text("WA-ZEIRISHIMEI-01", zeirishiName)
                        Else
                            report.Text("KanyoZeirishiName", zeirishiName)
                        End If
                    Else
                        Dim encoding As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
                        ' The OCR path counts the untrimmed name against a 26-byte limit. For
                        ' example, 13 full-width characters fit, and 14 switch to the -S field.
                        Dim byteCount As Integer = encoding.GetByteCount(zeirishiName)
                        If jimushoName = "" Then
                            If byteCount <= 26 Then
                                report.Text("WA-ZEIRISHIMEI-01", zeirishiName)
                            Else
                                report.Text("WA-ZEIRISHIMEI-01-S", zeirishiName)
                            End If
                        Else
                            If byteCount <= 26 Then
                                report.Text("KanyoZeirishiName", zeirishiName)
                            Else
                                report.Text("KanyoZeirishiName-S", zeirishiName)
                            End If
                        End If
                    End If
                End If
            End If

            ' 税理士電話番号
            If ReportCommonInfo.Instance.Etax = True Then
                If Not c06Sono2Row.KanyoZeirishiTelKbn Then
                    ' In e-Tax mode the tax accountant's phone is printed regardless of
                    ' kanyoZeirishiTel, using the same 5-4-4 byte split as the company phone.
                    tel = HtsReportCommon.FormatTel(common.M_CmmKomonsakiInfo(0).KanyoZeirishiTel)
                Else
                    tel = HtsReportCommon.FormatTel(c06Sono2Row.KanyoZeirishiTel)
                End If

                report.Text("WA-TEL", Strings.MidB(tel, 1, 5).PadLeft(5) & "-" & Strings.MidB(tel, 6, 4).PadLeft(4) & "-" & Strings.MidB(tel, 10, 4).PadLeft(4))
            Else
                If kanyoZeirishiTel Then
                    If Not c06Sono2Row.KanyoZeirishiTelKbn Then
                        tel = HtsReportCommon.FormatTel(common.M_CmmKomonsakiInfo(0).KanyoZeirishiTel)
                    Else
                        tel = HtsReportCommon.FormatTel(c06Sono2Row.KanyoZeirishiTel)
                    End If
                    ' Non-e-Tax output also writes the three unpadded pieces separately, along
                    ' with a "()" label, alongside the hyphenated form.
                    report.Text("WA-TEL", Strings.MidB(tel, 1, 5).PadLeft(5) & "-" & Strings.MidB(tel, 6, 4).PadLeft(4) & "-" & Strings.MidB(tel, 10, 4).PadLeft(4))
                    report.Text("WA-TEL1", Strings.MidB(tel, 1, 5))
                    report.Text("WA-TEL2", Strings.MidB(tel, 6, 4))
                    report.Text("WA-TEL3", Strings.MidB(tel, 10, 4))
                    report.Text("WA-TEL-KAKKO", "()")
                End If

            End If

            ' e-TAX設定：事業年度(自)年月日
            ' e-TAX設定：事業年度(至)年月日

            If ReportCommonInfo.Instance.Etax = True Then
                ' The fiscal-year start and end are written as Western year, month and day,
                ' concatenated with no separators, in widths 4, 2 and 2.
                report.Text("DEN-SEIREKI-ZGYMD", HtsReportCommon.NRSetFormat(Me.UserContext.Komonsaki.FromJigyoNendo.Year, "####", 4, False) & HtsReportCommon.NRSetFormat(Me.UserContext.Komonsaki.FromJigyoNendo.Month, "00", 2, False) & HtsReportCommon.NRSetFormat(Me.UserContext.Komonsaki.FromJigyoNendo.Day, "00", 2, False))
                report.Text("DEN-SEIREKI-IGYMD", HtsReportCommon.NRSetFormat(Me.UserContext.Komonsaki.ToJigyoNendo.Year, "####", 4, False) & HtsReportCommon.NRSetFormat(Me.UserContext.Komonsaki.ToJigyoNendo.Month, "00", 2, False) & HtsReportCommon.NRSetFormat(Me.UserContext.Komonsaki.ToJigyoNendo.Day, "00", 2, False))

                ' e-TAX設定：提出先_都道府県コード
                ' e-TAX設定：提出先_都道府県名
                report.Text("DEN-ZEI-TODOFUKEN-CD", c06Sono2Row.TodofukenCode)
                ' The prefecture code and name come straight from the row. The code is the same
                ' value the header method used for the submission-target lookup.
                report.Text("DEN-ZEI-TODOFUKEN-NM", c06Sono2Row.TodofukenName)

                If basicRow.ShinkokuKbn.Equals("1") Then
                    If (Not IsDBNull(houjinRow.NShinkokuKisoEra) AndAlso Not IsDBNull(houjinRow.NShinkokuKisoYear) AndAlso Not IsDBNull(houjinRow.NShinkokuKisoMonth) AndAlso Not IsDBNull(houjinRow.NShinkokuKisoDay)) Then
                        ' The amendment basis date is converted to a Western date only when all
                        ' four parts are present. The check uses the N-prefixed parts, and the
                        ' conversion uses the plain accessors.
                        Dim seirekiDate As DateTime = HtsReportCommon.ConvertToChristianEra(NInt(houjinRow.NShinkokuKisoEra), houjinRow.ShinkokuKisoYear, houjinRow.ShinkokuKisoMonth, houjinRow.ShinkokuKisoDay)
                        report.Text("DEN-SEIREKI-KISO-GYMD", HtsReportCommon.NRSetFormat(seirekiDate.Year, "####", 4, False) & HtsReportCommon.NRSetFormat(seirekiDate.Month, "00", 2, False) & HtsReportCommon.NRSetFormat(seirekiDate.Day, "00", 2, False))
                    End If
                End If
            End If
        End Sub

        ''' <summary>
        ''' Writes the per-row header: the copy label chosen by report kind, the corporate number
        ''' and return kind, the submission date from customInfo, and the submission destination. In
        ''' e-Tax mode it also fills missing e-Tax codes in the row before printing them.
        ''' </summary>
        Private Sub EditDataSetC06sono2Shinkoku(ByVal outputRow As Integer, ByVal report As EngineBase, ByVal info As OutputInfoItem _
                                       , ByVal customInfo As HtsReportDataHolderData)

            '提出区分の出力
            Select Case info.ReportSyurui
                ' Each report kind maps to one copy label. Any kind not listed prints "提出用写".
                Case ReportSyurui.SyuuseiWaku
                    report.Text("WR-YOUTO", "提出用")
                Case ReportSyurui.KesiWaku
                    report.Text("WR-YOUTO", "事務所控用")
                Case ReportSyurui.KesiSousa
                    report.Text("WR-YOUTO", "控用")
                Case Else
                    report.Text("WR-YOUTO", "提出用写")
            End Select

            Dim c06Sono2Row As HtsC06Sono2Data.M_HtsC06Sono2Row = c06sono2.M_HtsC06Sono2(outputRow)
            report.Text("WA-C060-000-Z-HOZIN-BAN", c06Sono2Row.NHojinNumber)       '法人番号

            report.Text("WA-C060-000-Z-SHINKOKU", c06Sono2Row.NShinokuKbn) '申告区分()

            ' The row reference is dropped and fetched again below. Both fetches use the same
            ' outputRow, so they refer to the same row.
            c06Sono2Row = Nothing

            ' The submission date is printed only when customInfo exists. An empty era falls back
            ' to GetDefaultTeishutsuEra, and each of year, month and day is written only when
            ' positive.
            If Not customInfo Is Nothing Then
                '和暦区分
                If String.IsNullOrEmpty(customInfo.TeishutsuEra) Then
                    report.Text("WA-B000-000-TGG", HtsReportCommon.GetDefaultTeishutsuEra())
                Else
                    report.Text("WA-B000-000-TGG", customInfo.TeishutsuEra)               '提出区分(年日)(元号)
                End If

                If 0 < customInfo.TeishutsuYear Then
                    ' Year 1 prints as "元". Other positive years are right-aligned in two
                    ' characters, so 5 prints as " 5".
                    If customInfo.TeishutsuYear = 1 Then
                        report.Text("WA-B000-000-TYY", "元")         '提出区分(年日)(年)
                    Else
                        report.Text("WA-B000-000-TYY", RSetFormat(customInfo.TeishutsuYear, "##", 2))        '提出区分(年日)(年)
                    End If
                End If

                If 0 < customInfo.TeishutsuMonth Then
                    report.Text("WA-B000-000-TMM", RSetFormat(customInfo.TeishutsuMonth, "##", 2))         '提出区分(年日)(月)
                End If

                If 0 < customInfo.TeishutsuDay Then
                    report.Text("WA-B000-000-TDD", RSetFormat(customInfo.TeishutsuDay, "##", 2))        '提出区分(年日)(日)
                End If
            End If

            c06Sono2Row = c06sono2.M_HtsC06Sono2(outputRow)

            report.Text("WA-C060-000-ZEI-MEI", c06Sono2Row.NTeishutsuKenzeiName)     '提出先名

            ' 提出先税務署コード
            If ReportCommonInfo.Instance.Etax = True Then
                ' The lookup is made with ZeimokuKbn and the row's prefecture code. A code is
                ' copied into the row only when the row's own code is empty and exactly one target
                ' row comes back. Zero or several matches leave it empty.
                Dim dssResultSet As DataSet = Nothing
                Try
                    dssResultSet = HtsReportCommon.GetOneEltaxTeishutsusaki(seimokuData, kanriData, ZeimokuKbn, c06Sono2Row.TodofukenCode)
                    If c06Sono2Row.EltaxChihoKokyoCode.Equals(String.Empty) AndAlso dssResultSet.Tables(0).Rows.Count = 1 Then
                        ' The row is updated in place, so the report.Text calls after this block
                        ' print the looked-up codes.
                        c06Sono2Row.NEltaxChihoKokyoCode = dssResultSet.Tables(0).Rows(0).Item("Code")
                    End If
                    If c06Sono2Row.EltaxZeimuJimushoCode.Equals(String.Empty) AndAlso dssResultSet.Tables(0).Rows.Count = 1 Then
                        c06Sono2Row.NEltaxZeimuJimushoCode = dssResultSet.Tables(0).Rows(0).Item("NarrowCode")
                    End If
                Finally
                    ' The result set is disposed in Finally, even when reading Code or NarrowCode
                    ' throws.
                    If Not dssResultSet Is Nothing Then
                        dssResultSet.Dispose()
                    End If
                End Try
            End If
            ' e-TAX設定：イータックス地方公共団体コード
            report.Text("EltaxChihoKokyoCode", c06Sono2Row.EltaxChihoKokyoCode)
            ' e-TAX設定：イータックス税務署コード
            report.Text("EltaxZeimuJimushoCode", c06Sono2Row.EltaxZeimuJimushoCode)
            c06Sono2Row = Nothing

        End Sub
#End Region

#Region "プライベートファンクション"

        'CutNumeric処理
        Private Function CutNumeric(ByVal objNumeric As Decimal, ByVal cut As Integer) As Decimal

            ' Only OCR output with a nonzero value is scaled. The value is divided by cut and Fix
            ' drops the fraction toward zero. For example, 1,234,567 / 1000 gives 1234, and -1,999
            ' / 1000 gives -1.
            If ocrDHFlg Then
                If Not objNumeric = 0 Then
                    objNumeric = Fix(objNumeric / cut)
                End If
            End If

            Return objNumeric
        End Function

        ''' <summary>OCR時に値を補正するメソッド</summary>
        ''' <param name="base">通常時の値</param>
        ''' <param name="hosei">OCR時に補正する値</param>
        ''' <returns>補正した値</returns>
        ''' <remarks></remarks>
        Private Function OCRHosei(ByVal base As Integer, ByVal hosei As Integer) As Integer
            ' In OCR mode the print width is reduced by the number of digits CutNumeric dropped.
            ' For example, 15 - 3 = 12 and 15 - 2 = 13. Otherwise the base width is returned
            ' unchanged.
            If ocrDHFlg Then
                Return (base - hosei)
            End If
            Return base
        End Function

        ''' <summary>OCR時以外は末尾の桁をゼロで出力するメソッド</summary>
        ''' <param name="format">書式文字</param>
        ''' <param name="zeroCount">ゼロにする数</param>
        ''' <returns>補正した書式文字</returns>
        ''' <remarks></remarks>
        Private Function FormatZeroHosei(ByVal format As String, ByVal zeroCount As Integer) As String
            ' Outside OCR, the last zeroCount characters of the pattern are replaced with '0' and
            ' the length is kept. For example, "#############" with zeroCount 3 becomes
            ' "##########000". A zeroCount larger than the pattern length would make Remove throw.
            ' Every caller passes 2 or 3 with a 13-character pattern.
            If ocrDHFlg = False Then
                Dim length As Integer = format.Length
                Return format.Remove(length - zeroCount, zeroCount).PadRight(length, "0"c)
            End If
            Return format
        End Function

        ''' <summary>
        ''' 文字列を縦書き用に置き換える
        ''' </summary>
        ''' <param name="exception">置き換える文字列</param>
        ''' <returns></returns>
        Private Function VerticalReplace(ByVal exception As String) As String
            ' Each horizontal character is swapped for one that reads correctly when printed
            ' vertically. Full-width and half-width parentheses both map to ∧ and ∨. None of the
            ' replacements produce a character replaced by a later step, so the order has no
            ' effect.
            exception = Replace(exception, "ー", "｜")
            exception = Replace(exception, "（", "∧")
            exception = Replace(exception, "）", "∨")
            exception = Replace(exception, ")", "∨")
            exception = Replace(exception, "(", "∧")
            Return exception
        End Function

#End Region

    End Class

End Namespace

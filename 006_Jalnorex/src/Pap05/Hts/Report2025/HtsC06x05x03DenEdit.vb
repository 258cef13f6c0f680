' Fills one or two pages of the HTC65300_2 report from the shared DataSet in info.Data, one page
' per group value (0 or 1) of the JigyoYoshikiKbn column. OutputEdit reads row 0 of the basic-info
' table to pick which groups to print. For each group it opens the matching form and calls
' CheckDataSet, which adds default rows to info.Data where they are missing. It then calls
' EditDataSet, which copies the tables again, keeps only that group's rows and writes header
' fields, stored totals and indexed detail lines through ReportText. Each form is opened before
' any field is written and closed in a Finally block before the next group starts.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.Report2025
    ''' <summary>
    ''' HtsC06x05x03DenEdit の概要の説明です。
    ''' </summary>
    <ClassVersionAttribute("11.2.0")> _
    Public Class HtsC06x05x03DenEdit
        Inherits EditBase

#Region "定数"
        Private Const ClassName As String = "HtsC06x05x03DenEdit"
#End Region

#Region "メンバー変数"
        Private m_meisai As Boolean
#End Region

#Region "コンストラクタ"
        Public Sub New()
        End Sub
#End Region

#Region "プロパティ"

        ''' <summary>
        ''' 明細の有無
        ''' </summary>
        Friend Property meisai() As Boolean
            Get
                Return m_meisai
            End Get
            Set(ByVal value As Boolean)
                m_meisai = value
            End Set
        End Property


#End Region

#Region "オーバーライドメソッド"
        ''' <summary>
        ''' 帳票編集
        ''' </summary>
        Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

            'データセット準備
            Dim HtsBasic As New HtsBasicInfoData
            ' Only the basic-info table is needed here, because row 0 of it alone decides which
            ' groups are printed.
            HtsBasic.Merge(info.Data.Tables("M_HtsBasicInfo"))

            ' These bounds drive the For loop, and the loop variable also serves as the group
            ' filter value in later calls.
            Dim iStartGyo As Integer = 0
            Dim iEndGyo As Integer = 0

            ' Three outcomes: JigyoYoshikiKbn "0" prints only group 0 (0 To 0). Otherwise,
            ' DenkiKyokyuGyoKbn True prints only group 1 (1 To 1), and False prints both groups in
            ' order (0 To 1).
            If HtsBasic.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then
                iStartGyo = 0
                iEndGyo = 0
            Else
                If HtsBasic.M_HtsBasicInfo(0).DenkiKyokyuGyoKbn = True Then
                    iStartGyo = 1
                    iEndGyo = 1
                Else
                    iStartGyo = 0
                    iEndGyo = 1
                End If
            End If


            ' i is 0 or 1; its string form ("0" or "1") is the JigyoYoshikiKbn value used to
            ' filter rows and to stamp default rows.
            For i As Integer = iStartGyo To iEndGyo
                ' The Finally block closes the form even when a step throws; the exception still
                ' leaves OutputEdit.
                Try
                    ' The order matters for each group. CheckDataSet must run before EditDataSet
                    ' so that the (0) row indexers in EditDataSetC06x05x03 find a row. The e-Tax
                    ' layer and positions are set before any text is written.
                    If i = 0 Then
                        ' Group 0 uses the Dai1Go form and group 1 uses the Dai3Go form.
                        Report.FormOpen("HTC65300_2_Dai1Go", False)
                    Else
                        Report.FormOpen("HTC65300_2_Dai3Go", False)
                    End If

                    'データセットの初期値設定
                    CheckDataSet(info.Data, i)

                    '電子の場合は電子用フォームを出す
                    If ReportCommonInfo.Instance.Etax Then
                        ' Layers A and B are selected only when ReportCommonInfo.Instance.Etax is
                        ' set; otherwise the form's default layers stay in effect.
                        Report.LayerSet("A,B")
                    End If

                    'ポジション設定
                    PositionSetting(Report, info)

                    '帳票にデータを流し込む
                    EditDataSet(Report, info, i)

                Finally
                    ' Closing here pairs with each FormOpen above, so every group gets its own
                    ' open and close.
                    Report.FormClose()
                End Try
            Next

        End Sub

        ''' <summary>
        ''' 帳票にデータを流し込む
        ''' </summary>
        ''' <param name="Report">帳票生成用インスタンス</param>
        ''' <param name="info">情報クラスインスタンス</param>
        ''' <param name="gyouBan">業(0,1)</param>
        Public Sub EditDataSet(ByVal Report As EngineBase, ByVal info As OutputInfoItem, ByVal gyouBan As Integer)

            'データセット準備
            Dim common As New CmmKomonsakiInfoData
            ' Each typed dataset holds this page's rows of one table from info.Data, and all of
            ' them are disposed at the end of the method.
            Dim htsBasic As New HtsBasicInfoData
            Dim c06 As New HtsC06Data
            Dim c06x05x03 As New HtsC06x05x03Data
            Dim c06x05x03meisai As New HtsC06x05x03MeisaiData
            Dim jigyoshoInfo As New HtsJigyoshoInfoData

            ' The client, basic-info, C06 and office tables are copied in full; only the two group
            ' tables below are filtered.
            common.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
            htsBasic.Merge(info.Data.Tables("M_HtsBasicInfo"))
            c06.Merge(info.Data.Tables("M_HtsC06"))
            jigyoshoInfo.Merge(info.Data.Tables("M_HtsJigyoshoInfo"))

            c06x05x03.Clear()
            c06x05x03meisai.Clear()

            ' For gyouBan = 1 the filter is "JigyoYoshikiKbn = '1'", so the header table and the
            ' detail table both hold only the rows of the page being printed.
            c06x05x03.Merge(info.Data.Tables("M_HtsC06x05x03").Select("JigyoYoshikiKbn = '" & gyouBan.ToString & "'"))
            c06x05x03meisai.Merge(info.Data.Tables("M_HtsC06x05x03Meisai").Select("JigyoYoshikiKbn = '" & gyouBan.ToString & "'"))

            ' Header and total fields are written first, then the numbered detail lines, all onto
            ' the form that OutputEdit opened.
            EditDataSetC06x05x03(Report, common, c06, c06x05x03, htsBasic, info, jigyoshoInfo, gyouBan)
            EditDataSetc06x05x03meisai(Report, c06x05x03, c06x05x03meisai)

            ' The local copies are disposed here, after both fill methods have finished reading
            ' them.
            common.Dispose()
            htsBasic.Dispose()
            c06.Dispose()
            c06x05x03.Dispose()
            c06x05x03meisai.Dispose()
            jigyoshoInfo.Dispose()
        End Sub

        ''' <summary>
        ''' データセットの初期値設定
        ''' </summary>
        ''' <param name="ds">データセット用インスタンス</param>
        ''' <param name="gyouBan">業(0,1)</param>
        Private Sub CheckDataSet(ByVal ds As DataSet, ByVal gyouBan As Integer)

            'データセット準備
            Dim common As New CmmKomonsakiInfoData
            ' The same four tables are copied as in EditDataSet, with the same group filter, so
            ' this check sees exactly the rows that EditDataSet will later read.
            Dim htsBasic As New HtsBasicInfoData
            Dim c06x05x03 As New HtsC06x05x03Data
            Dim c06x05x03meisai As New HtsC06x05x03MeisaiData

            common.Merge(ds.Tables("M_CmmKomonsakiInfo"))
            htsBasic.Merge(ds.Tables("M_HtsBasicInfo"))
            c06x05x03.Merge(ds.Tables("M_HtsC06x05x03").Select("JigyoYoshikiKbn = '" & gyouBan.ToString & "'"))
            c06x05x03meisai.Merge(ds.Tables("M_HtsC06x05x03Meisai").Select("JigyoYoshikiKbn = '" & gyouBan.ToString & "'"))


            'データが無ければ初期行を作成:共通項目
            If common.M_CmmKomonsakiInfo.Count = 0 Then
                ' If no client row exists, one is created keyed by the current JimushoID and
                ' NaibuID. EditDataSetC06x05x03 reads row 0 of this table for HojinNumber.
                Dim commonRow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow
                commonRow = common.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow
                commonRow.JimushoID = UserContext.JimushoID
                commonRow.NaibuID = UserContext.Komonsaki.NaibuID
                common.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(commonRow)
            End If

            'データが無ければ初期行を作成:HTS基本情報ID
            If htsBasic.M_HtsBasicInfo.Count = 0 Then
                ' A basic-info row is created the same way when the table is empty.
                Dim htsBasicRow As HtsBasicInfoData.M_HtsBasicInfoRow
                htsBasicRow = htsBasic.M_HtsBasicInfo.NewM_HtsBasicInfoRow
                htsBasicRow.JimushoID = UserContext.JimushoID
                htsBasicRow.NaibuID = UserContext.Komonsaki.NaibuID
                htsBasic.M_HtsBasicInfo.AddM_HtsBasicInfoRow(htsBasicRow)
            End If

            'データが無ければ初期行を作成:HtsC06x05x03データセット
            If c06x05x03.M_HtsC06x05x03.Count = 0 Then
                ' The default group row is also stamped with gyouBan as a string (for example
                ' "1"), so the Select filter in EditDataSet matches it.
                Dim c06x05x03Row As HtsC06x05x03Data.M_HtsC06x05x03Row
                c06x05x03Row = c06x05x03.M_HtsC06x05x03.NewM_HtsC06x05x03Row
                c06x05x03Row.JimushoID = UserContext.JimushoID
                c06x05x03Row.NaibuID = UserContext.Komonsaki.NaibuID
                c06x05x03Row.JigyoYoshikiKbn = gyouBan.ToString
                c06x05x03.M_HtsC06x05x03.AddM_HtsC06x05x03Row(c06x05x03Row)
            End If

            'データが無ければ初期行を作成:HtsC06x05x03Meisaiデータセット
            If c06x05x03meisai.M_HtsC06x05x03Meisai.Count = 0 Then
                ' A default detail row with MeisaiID 0 is added when the group has no details, so
                ' the detail loop still writes one line, indexed 0001.
                Dim c06x05x03meisaiRow As HtsC06x05x03MeisaiData.M_HtsC06x05x03MeisaiRow
                c06x05x03meisaiRow = c06x05x03meisai.M_HtsC06x05x03Meisai.NewM_HtsC06x05x03MeisaiRow
                c06x05x03meisaiRow.JimushoID = UserContext.JimushoID
                c06x05x03meisaiRow.NaibuID = UserContext.Komonsaki.NaibuID
                c06x05x03meisaiRow.JigyoYoshikiKbn = gyouBan.ToString
                c06x05x03meisaiRow.MeisaiID = 0
                c06x05x03meisai.M_HtsC06x05x03Meisai.AddM_HtsC06x05x03MeisaiRow(c06x05x03meisaiRow)
            End If

            'データセット再構築
            ds.Merge(common.M_CmmKomonsakiInfo)
            ' Merging back into ds, which OutputEdit passes in as info.Data, is what makes the
            ' default rows visible to EditDataSet.
            ds.Merge(htsBasic.M_HtsBasicInfo)
            ds.Merge(c06x05x03.M_HtsC06x05x03)
            ds.Merge(c06x05x03meisai.M_HtsC06x05x03Meisai)

            ' These are only the local copies; the default rows now live in ds.
            common.Dispose()
            htsBasic.Dispose()
            c06x05x03.Dispose()
            c06x05x03meisai.Dispose()
        End Sub
#End Region

#Region "C-06x05"

        ''' <summary>
        ''' Writes the page header (fiscal period, client name, corporate number, copy label) and
        ''' every amount from row 0 of the group's table. No total is computed here: each one is
        ''' printed as stored, so a total matches its items only if the data does.
        ''' </summary>
        Private Sub EditDataSetC06x05x03(ByVal report As Jalnorex.Pap05.Framework.Report.Engine.EngineBase, _
                                ByVal common As Hts.Data2025.CmmKomonsakiInfoData, _
                                ByVal c06 As Hts.Data2025.HtsC06Data, _
                                ByVal c06x05x03 As Hts.Data2025.HtsC06x05x03Data, _
                                ByVal htsBasic As Hts.Data2025.HtsBasicInfoData, _
                                ByVal info As Framework.Report.Engine.OutputInfoItem, _
                                ByVal JigyoshoInfo As HtsJigyoshoInfoData, _
                                ByVal gyouBan As Integer)

            '事業年度の設定
            report.Text("WA-B000-000-ZGYO-ZGG", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "g"))
            ' The start and end of the fiscal period are each split into g, y, m and d parts; only
            ' the year part uses the WakuAri variant.
            report.Text("WA-B000-000-ZGYO-ZYY", HtsReportCommon.CreateDateStringYmdWakuAri(UserContext.Komonsaki.FromJigyoNendo, "y"))
            report.Text("WA-B000-000-ZGYO-ZMM", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
            report.Text("WA-B000-000-ZGYO-ZDD", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))
            report.Text("WA-B000-000-ZGYO-IGG", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "g"))
            report.Text("WA-B000-000-ZGYO-IYY", HtsReportCommon.CreateDateStringYmdWakuAri(UserContext.Komonsaki.ToJigyoNendo, "y"))
            report.Text("WA-B000-000-ZGYO-IMM", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
            report.Text("WA-B000-000-ZGYO-IDD", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))
            ' For periods starting on or after 2022/04/01, exactly one form-type label is shown:
            ' JigyoYoshiki-1go for group 0 and JigyoYoshiki-3go for group 1. Earlier periods keep
            ' the form's own visibility.
            If DateValue("2022/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                report.Visible("JigyoYoshiki-1go", gyouBan = 0)
                report.Visible("JigyoYoshiki-3go", gyouBan = 1)
            End If

            ' The client name comes from UserContext, not from the DataSet.
            report.Text("WA-B000-000-H-MEI", UserContext.Komonsaki.Name)

            '法人番号
            If #1/1/2016# <= UserContext.Komonsaki.FromJigyoNendo Then
                ' The corporate number is printed only for periods starting on or after 1 Jan
                ' 2016, from row 0 that CheckDataSet guarantees exists.
                report.Text("HojinNumber", common.M_CmmKomonsakiInfo(0).HojinNumber)
            End If

            '帳票種類
            Select Case info.ReportSyurui
                ' The copy label depends on the report kind; any other ReportSyurui value leaves
                ' WR-YOUTO unset.
                Case ReportSyurui.Hikae
                    report.Text("WR-YOUTO", "控用")
                Case ReportSyurui.Jimushoyou
                    report.Text("WR-YOUTO", "事務所控用")
                Case ReportSyurui.Utsushi
                    report.Text("WR-YOUTO", "提出用写")
                Case ReportSyurui.Teisyutsuyou
                    report.Text("WR-YOUTO", "提出用")
            End Select

            ' Only the first row of the group's table is used, and CheckDataSet makes sure there
            ' is at least one.
            Dim row As HtsC06x05x03Data.M_HtsC06x05x03Row = c06x05x03.M_HtsC06x05x03(0)


            '小計
            ReportText(report, "WA-C060-053-SYOKEI", HtsReportCommon.NRSetFormat(row.KyuyoSubShokei, "#,###,###,###,##0", 19, True))

            ' Item fields use a 19-wide grouped mask with True, while the total fields below use a
            ' 13-wide ungrouped mask ending in 0.
            ReportText(report, "WA-C060-053-KASANGENSAN", HtsReportCommon.NRSetFormat(row.NKyuyoKagenzanGaku, "#,###,###,###,###", 19, True))


            '計
            ReportText(report, "WA-C060-053-KYUYO-KEI", HtsReportCommon.NRSetFormat(row.KyuyoSubTotal, "############0", 13, True))

            ' The remark text is written as is, with no formatting.
            ReportText(report, "WA-C060-053-KEI-BIKO", row.NBiko)

            '掛金等
            ReportText(report, "WA-C060-053-01", HtsReportCommon.NRSetFormat(row.NTaishokuKyosaiGaku, "#,###,###,###,###", 19, True))
            ' Items 01 to 09 plus KojinNenkinGaku make up the contributions block; their stored
            ' total KakekinTotal goes to K-SYOKEI-04.
            ReportText(report, "WA-C060-053-02", HtsReportCommon.NRSetFormat(row.NKakuteiKyufuKigyoNenkinGaku, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-C060-053-03", HtsReportCommon.NRSetFormat(row.NKigyoNenkinGaku, "#,###,###,###,###", 19, True))
            ReportText(report, "KojinNenkinGaku", HtsReportCommon.NRSetFormat(row.NKojinNenkinGaku, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-C060-053-04", HtsReportCommon.NRSetFormat(row.NKinroKyufuShintakuGaku, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-C060-053-05", HtsReportCommon.NRSetFormat(row.NKinroKikinShintakuGaku, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-C060-053-06", HtsReportCommon.NRSetFormat(row.KoseiKikinFutanGaku, "#,###,###,###,##0", 19, True))
            ReportText(report, "WA-C060-053-07", HtsReportCommon.NRSetFormat(row.NKoseiKikinSogaku, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-C060-053-08", HtsReportCommon.NRSetFormat(row.NKoseiKikinDaikoGaku, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-C060-053-09", HtsReportCommon.NRSetFormat(row.NTekikakuTaishokuNennkinGaku, "#,###,###,###,###", 19, True))
            '合計
            ReportText(report, "WA-C060-053-K-SYOKEI-04", HtsReportCommon.NRSetFormat(row.KakekinTotal, "############0", 13, True))

            '払込額等
            ReportText(report, "WA-C060-053-10", HtsReportCommon.NRSetFormat(row.NKoseiKikinHaraiGaku, "#,###,###,###,###", 19, True))
            ' Items 10 to 16 make up the payments block; their stored total HaraiTotal goes to
            ' K-SYOKEI-05.
            ReportText(report, "WA-C060-053-11", HtsReportCommon.NRSetFormat(row.NKakuteiKyufuKigyoNenkinHaraiGaku, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-C060-053-12", HtsReportCommon.NRSetFormat(row.NTekikakuNenkinHaraiGaku, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-C060-053-13", HtsReportCommon.NRSetFormat(row.NTokuteiTaishokuKyosaiHaraiGaku, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-C060-053-14", HtsReportCommon.NRSetFormat(row.NTekikakuNenkinRyuhoIkanGaku, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-C060-053-15", HtsReportCommon.NRSetFormat(row.NKigyoNenkinKobetsuHaraiGaku, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-C060-053-16", HtsReportCommon.NRSetFormat(row.NKigyoNenkinKakoSaimuHaraiGaku, "#,###,###,###,###", 19, True))
            '合計
            ReportText(report, "WA-C060-053-K-SYOKEI-05", HtsReportCommon.NRSetFormat(row.HaraiTotal, "############0", 13, True))

            '差引合計額（掛金－払込額）
            ReportText(report, "WA-C060-053-KAKEKIN-KEI", HtsReportCommon.NRSetFormat(row.SashihikiTotal, "############0", 13, True))

            '労働者派遣（派遣元）
            ReportText(report, "WA-C060-053-M-SIHARAI", HtsReportCommon.NRSetFormat(row.RodoHakenmotoShiharaiTotal, "############0", 13, True))
            ' The sender-side dispatch block writes the paid total, its percentage amount and the
            ' worker payment total.
            ReportText(report, "WA-C060-053-M-MINASHI", HtsReportCommon.NRSetFormat(row.RodoHakenmotoShiharaiPercentGaku, "############0", 13, True))
            ReportText(report, "WA-C060-053-HOSYU", HtsReportCommon.NRSetFormat(row.RodoshaShiharaiTotal, "############0", 13, True))
            '労働者派遣（派遣先）
            ReportText(report, "WA-C060-053-S-SIHARAI", HtsReportCommon.NRSetFormat(row.RodoHakensakiShiharaiTotal, "############0", 13, True))
            ' The receiver-side dispatch block writes only the paid total and its percentage
            ' amount.
            ReportText(report, "WA-C060-053-S-MINASHI", HtsReportCommon.NRSetFormat(row.RodoHakensakiShiharaiPercentGaku, "############0", 13, True))
            '報酬給与額合計
            ReportText(report, "WA-C060-053-HOSYU-KEI", HtsReportCommon.NRSetFormat(row.HoshuKyuyoTotal, "############0", 13, True))

            '事業年度（西暦）
            ReportText(report, "DEN-SEIREKI-ZGYMD", HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Year, "####", 4, False) & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Month, "00", 2, False) & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Day, "00", 2, False))
            ' The Western-calendar date is built by joining year ("####", width 4), month and day
            ' ("00", width 2). For example, an end date of 2025-03-31 gives "20250331".
            ReportText(report, "DEN-SEIREKI-IGYMD", HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Year, "####", 4, False) & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Month, "00", 2, False) & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Day, "00", 2, False))


        End Sub


        ''' <summary>
        ''' Writes five fields for each detail row, in table order. Each field name carries a
        ''' four-digit 1-based index: row 0 fills "WA-C060-053-MEISYOU(0001)", and row 9 fills names
        ''' ending in "(0010)".
        ''' </summary>
        Private Sub EditDataSetc06x05x03meisai(ByVal report As Jalnorex.Pap05.Framework.Report.Engine.EngineBase, _
                                                ByVal c06x05x03 As Hts.Data2025.HtsC06x05x03Data, _
                                                ByVal c06x05x03meisai As Hts.Data2025.HtsC06x05x03MeisaiData)

            ' The loop runs once per filtered detail row; thanks to CheckDataSet there is always
            ' at least one.
            For row As Integer = 0 To (c06x05x03meisai.M_HtsC06x05x03Meisai.Count - 1) Step 1
                Dim meisairow As HtsC06x05x03MeisaiData.M_HtsC06x05x03MeisaiRow = c06x05x03meisai.M_HtsC06x05x03Meisai(row)

                ReportText(report, "WA-C060-053-MEISYOU(" & (row + 1).ToString("0000") & ")", meisairow.NJigyoshoName)
                ReportText(report, "WA-C060-053-SYOZAICHI(" & (row + 1).ToString("0000") & ")", meisairow.NAddress)
                ' The employee count uses a 7-wide mask with False, unlike the 19-wide True mask
                ' used for the amount below it.
                ReportText(report, "WA-C060-053-JYUGYOSYA(" & (row + 1).ToString("0000") & ")", HtsReportCommon.NRSetFormat(meisairow.NKimatsuJugyosha, "###,###", 7, False))
                ReportText(report, "WA-C060-053-KYUYO(" & (row + 1).ToString("0000") & ")", HtsReportCommon.NRSetFormat(meisairow.NKyuyoGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-C060-053-BIKO(" & (row + 1).ToString("0000") & ")", meisairow.NBiko)
            Next

        End Sub


        ''' <summary>
        ''' A single forwarding point for every field write in this region, so every field value
        ''' passes through report.Text unchanged.
        ''' </summary>
        Private Sub ReportText(ByVal report As Jalnorex.Pap05.Framework.Report.Engine.EngineBase, _
                  ByVal objname As String, ByVal value As Object)

            report.Text(objname, value)

        End Sub

#End Region


    End Class
End Namespace

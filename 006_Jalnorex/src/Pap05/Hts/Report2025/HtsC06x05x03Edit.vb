' Fills one printed form from the tables carried in an OutputInfoItem. OutputEdit first runs
' CheckDataSet, which adds keyed placeholder rows to the four source tables and merges them back
' into info.Data. For direct printing it then opens a layout chosen by report kind. EditDataSet
' copies the tables into typed datasets and passes them on in two steps: EditDataSetC06x05x03
' writes the header, era dates, copy label and figures for one form type, and
' EditDataSetc06x05x03meisai writes the detail rows in MeisaiID order. The form type comes from
' gyouBan, and the form is closed in a Finally block.
#Region " Imports "

Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Report.Engine

Imports Jalnorex.Pap05.Hts.Report2025
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

#End Region

Namespace Pap05.Hts.Report2025


    ''' <summary>
    ''' HtsC06x05x03EditControl creates one instance per form type and sets UserContext and gyouBan
    ''' before it calls OutputEdit.
    ''' </summary>
    <ClassVersionAttribute("11.4.0")> _
Public Class HtsC06x05x03Edit
        Inherits EditBase

        ''' <summary>クラス名定数</summary>
        Private Const ClassName As String = "HtsC06x05x03Edit"

        ''' <summary>
        ''' Form type to print, 0 or 1. It is used as the JigyoYoshikiKbn value in row filters,
        ''' so it must be set before OutputEdit.
        ''' </summary>
        Public gyouBan As Integer = 0

#Region " クラス変数"
        Private m_meisai As Boolean

        Friend Property meisai() As Boolean
            Get
                Return m_meisai
            End Get
            Set(ByVal value As Boolean)
                m_meisai = value
            End Set
        End Property

#End Region

        ''' <summary>
        ''' CheckDataSet runs before anything is read or written so that every later lookup by (0)
        ''' or by form type finds a row, even when the tables arrive empty.
        ''' </summary>
        Public Overrides Sub OutputEdit( _
         ByVal Report As EngineBase, _
         ByVal info As OutputInfoItem _
     )

            'ブランクのDataSetをEditDataSetに渡すと、EditDataSetではキー項目を設定する
            CheckDataSet(info.Data, gyouBan)

            ' Indexing row 0 below depends on CheckDataSet having just added a basic-info row when
            ' the table was empty.
            Dim hb As New HtsBasicInfoData
            hb.Merge(info.Data.Tables("M_HtsBasicInfo"))
            Dim flagKoshinShobun As Boolean = Not (hb.M_HtsBasicInfo(0).ChihoYoshikiSelectKbn)
            Try
                'DataSet(印刷処理から呼ばれた場合）
                Select Case ReportCommonInfo.Instance.PrintSyurui
                    ' Preview and file output open no layout here. Only direct printing opens a
                    ' form and sets layers before the fields are written.
                    Case Jalnorex.Pap05.Framework.Report.Engine.PrintSyurui.PSYUTURYOKU
                        'プレビュー/レポートファイル出力

                    Case Jalnorex.Pap05.Framework.Report.Engine.PrintSyurui.PPRINT
                        '直接印刷

                        If info.ReportSyurui = ReportSyurui.C06x05 Then
                            Report.FormOpen("HTC65301", False)
                        Else
                            Report.FormOpen("HTC65300_2", False)
                        End If

                        Report.LayerSet("A,B")

                End Select

                ' Called for every print kind, after any form is opened and before any field is
                ' written.
                PositionSetting(Report, info)

                'DataSetからレポートへ転写
                EditDataSet(Report, info, gyouBan)
            Finally
                ' Because FormClose sits in Finally, it runs even when filling a field throws, for
                ' example when a header row or column is missing.
                Report.FormClose()
            End Try

        End Sub

        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' DataSetを編集し、帳票へデータを設定する
        ''' </summary>
        ''' <param name="Report">帳票クラス</param>
        ''' <remarks>
        ''' </remarks>
        ''' -----------------------------------------------------------------------------
        Public Sub EditDataSet( _
            ByVal Report As EngineBase, _
            ByVal info As OutputInfoItem, _
            ByVal gyouBan As Integer)

            ' These are fresh typed datasets, separate from the ones in CheckDataSet. They are
            ' filled from info.Data, which by now holds the placeholder rows, so the two edit
            ' methods work on typed rows.
            Dim data As New CmmKomonsakiInfoData
            Dim da As New HtsBasicInfoData
            Dim c06x05x03 As New HtsC06x05x03Data
            Dim c06x05x03meisai As New HtsC06x05x03MeisaiData

            '明細情報DataSet作成
            data.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
            da.Merge(info.Data.Tables("M_HtsBasicInfo"))
            c06x05x03.Merge(info.Data.Tables("M_HtsC06x05x03"))
            c06x05x03meisai.Merge(info.Data.Tables("M_HtsC06x05x03Meisai"))

            'DataSet-->帳票
            EditDataSetC06x05x03(Report, data, c06x05x03, da, info, gyouBan)
            ' The detail writer receives the header dataset as well but reads only the detail
            ' table. It filters that table with the same gyouBan as the header.
            EditDataSetc06x05x03meisai(Report, c06x05x03, c06x05x03meisai, gyouBan)

            ' 使用済みのリソースを開放しておく
            data.Dispose()
            da.Dispose()
            c06x05x03.Dispose()
            c06x05x03meisai.Dispose()

        End Sub

        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' Commandに指定されたテーブル名のデータセットを生成し、データセットの一行目
        ''' に主キー項目を設定する
        ''' </summary>
        ''' <param name="ds">設定をおこなうデータセット</param>
        ''' <param name="gyouBan">行番号</param>
        ''' <remarks>
        ''' </remarks>
        ''' -----------------------------------------------------------------------------
        Private Sub CheckDataSet(ByVal ds As DataSet, _
         ByVal gyouBan As Integer)
            ' Each table is merged into a typed copy, a placeholder row is added where the checks
            ' below need one, and the copy is merged back into ds. Only that last step makes the
            ' added rows visible to the caller.
            Dim data As New CmmKomonsakiInfoData
            Dim da As New HtsBasicInfoData
            Dim c06x05x03 As New HtsC06x05x03Data
            Dim c06x05x03meisai As New HtsC06x05x03MeisaiData

            data.Merge(ds.Tables("M_CmmKomonsakiInfo"))
            da.Merge(ds.Tables("M_HtsBasicInfo"))
            c06x05x03.Merge(ds.Tables("M_HtsC06x05x03"))
            c06x05x03meisai.Merge(ds.Tables("M_HtsC06x05x03Meisai"))


            'キー項目の設定(マスタテーブルのみ)
            If data.M_CmmKomonsakiInfo.Count = 0 Then
                Dim row As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow

                row = data.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow
                row.JimushoID = UserContext.JimushoID
                row.NaibuID = UserContext.Komonsaki.NaibuID

                data.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(row)
            End If

            If da.M_HtsBasicInfo.Count = 0 Then
                Dim rowBasic As HtsBasicInfoData.M_HtsBasicInfoRow
                rowBasic = da.M_HtsBasicInfo.NewM_HtsBasicInfoRow
                rowBasic.JimushoID = UserContext.JimushoID
                rowBasic.NaibuID = UserContext.Komonsaki.NaibuID

                da.M_HtsBasicInfo.AddM_HtsBasicInfoRow(rowBasic)
            End If

            ' The form tables are checked per form type, not just for emptiness. If the DataSet
            ' holds only JigyoYoshikiKbn '1' rows and gyouBan is 0, a '0' row is still added.
            ' EditDataSetC06x05x03 relies on this when it reads the filter result with (0).
            If c06x05x03.M_HtsC06x05x03.Select("JigyoYoshikiKbn = '" + _
             gyouBan.ToString() + "'").Length = 0 Then
                Dim row As HtsC06x05x03Data.M_HtsC06x05x03Row

                row = c06x05x03.M_HtsC06x05x03.NewM_HtsC06x05x03Row
                row.JimushoID = UserContext.JimushoID
                row.NaibuID = UserContext.Komonsaki.NaibuID
                row.JigyoYoshikiKbn = gyouBan.ToString()

                c06x05x03.M_HtsC06x05x03.AddM_HtsC06x05x03Row(row)
            End If
            If c06x05x03meisai.M_HtsC06x05x03Meisai.Select("JigyoYoshikiKbn = '" + _
            gyouBan.ToString() + "'").Length = 0 Then
                Dim row As HtsC06x05x03MeisaiData.M_HtsC06x05x03MeisaiRow

                row = c06x05x03meisai.M_HtsC06x05x03Meisai.NewM_HtsC06x05x03MeisaiRow
                row.JimushoID = UserContext.JimushoID
                row.NaibuID = UserContext.Komonsaki.NaibuID
                row.JigyoYoshikiKbn = gyouBan.ToString()
                ' MeisaiID 0 keys the placeholder detail. With no real rows for this form type,
                ' the detail writer finds just this row and fills slot 01 from it.
                row.MeisaiID = 0


                c06x05x03meisai.M_HtsC06x05x03Meisai.AddM_HtsC06x05x03MeisaiRow(row)
            End If

            ' EditDataSet reads info.Data again rather than these typed copies, so the
            ' placeholders must be merged back here or the later lookups fail.
            ds.Merge(data.M_CmmKomonsakiInfo)
            ds.Merge(da.M_HtsBasicInfo)
            ds.Merge(c06x05x03.M_HtsC06x05x03)
            ds.Merge(c06x05x03meisai.M_HtsC06x05x03Meisai)

            ' 使用済みのリソースを開放しておく
            data.Dispose()
            da.Dispose()
            c06x05x03.Dispose()
            c06x05x03meisai.Dispose()

        End Sub


        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' DataSetを編集し、帳票へデータを設定する
        ''' </summary>
        ''' <param name="report">帳票クラス</param>
        ''' <param name="common">共通情報テーブル</param>
        ''' <remarks>
        ''' </remarks>
        ''' -----------------------------------------------------------------------------
        Private Sub EditDataSetC06x05x03(ByVal report As EngineBase, _
            ByVal common As CmmKomonsakiInfoData, ByVal c06x05x03 As HtsC06x05x03Data, ByVal htsBasic As HtsBasicInfoData, ByVal info As OutputInfoItem, ByVal gyouBan As Integer)
            ' gyouBan 0 shows the 1go marker and 1 shows the 3go marker; any other value shows
            ' neither. The header row is later taken by its JigyoYoshikiKbn value (gyouBan).
            report.Visible("JigyoYoshiki-1go", gyouBan = 0)
            ' Any gyouBan other than 0 or 1 hides both markers, but the header and detail filters
            ' still use that value.
            report.Visible("JigyoYoshiki-3go", gyouBan = 1)

            '和暦表示あり開始
            report.Text("WA-B000-000-ZGYO-ZGG", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "g"))
            report.Text("WA-B000-000-ZGYO-ZYY", HtsReportCommon.CreateDateStringYmdWakuAri(UserContext.Komonsaki.FromJigyoNendo, "y"))
            report.Text("WA-B000-000-ZGYO-ZMM", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
            report.Text("WA-B000-000-ZGYO-ZDD", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))


            report.Text("WA-B000-000-ZGYO-IGG", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "g"))
            report.Text("WA-B000-000-ZGYO-IYY", HtsReportCommon.CreateDateStringYmdWakuAri(UserContext.Komonsaki.ToJigyoNendo, "y"))
            report.Text("WA-B000-000-ZGYO-IMM", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
            report.Text("WA-B000-000-ZGYO-IDD", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))

            ' The client name comes from UserContext, not from the M_CmmKomonsakiInfo table.
            report.Text("WA-B000-000-H-MEI", UserContext.Komonsaki.Name)
            '12桁法人番号対応

            ''''''''注意''''''''
            ''''''''こちらの場合は法人番号
            If UserContext.Komonsaki.FromJigyoNendo >= #1/1/2016# Then
                ' HojinNumber is set only when the period starts on or after the date in the
                ' condition, and earlier periods leave the field unset. Row 0 exists because
                ' CheckDataSet guarantees one master row.
                report.Text("HojinNumber", common.M_CmmKomonsakiInfo(0).HojinNumber)
            End If


            '印刷種類の出し分け
            Select Case info.ReportSyurui
                ' Report kinds not listed here, such as C06x05, leave WR-YOUTO unset.
                Case ReportSyurui.HIKAE
                    report.Text("WR-YOUTO", "控用")
                Case ReportSyurui.JIMUSHOHIKAE
                    report.Text("WR-YOUTO", "事務所控用")
                Case ReportSyurui.SHIRYOKAWASE
                    report.Text("WR-YOUTO", "提出用写")
                Case ReportSyurui.TEISHUTSUYO
                    report.Text("WR-YOUTO", "提出用")
            End Select


            'EditDataSetメソッドでFiguresクラスをレポートに転写するために必要
            With CType(c06x05x03.M_HtsC06x05x03.Select("JigyoYoshikiKbn = '" + gyouBan.ToString() + "'")(0), HtsC06x05x03Data.M_HtsC06x05x03Row)
                '02.給与総額の計
                ReportText(report, "WA-C060-053-SYOKEI", HtsReportCommon.NRSetFormat(.KyuyoSubShokei, "#,###,###,###,##0", 19, True))
                '02.給与総額の計(注①)
                ReportText(report, "WA-C060-053-KASANGENSAN", HtsReportCommon.NRSetFormat(.NKyuyoKagenzanGaku, "#,###,###,###,###", 19, True))
                '02.給与総額点の計 03.給与の計
                ReportText(report, "WA-C060-053-KYUYO-KEI", HtsReportCommon.NRSetFormat(.KyuyoSubTotal, "############0", 13, True))
                '02.給与総額点の計(備考)
                ReportText(report, "WA-C060-053-KEI-BIKO", .NBiko)

                '04.稼働率等を乗ずる前の掛金額 (1)
                ReportText(report, "WA-C060-053-01", HtsReportCommon.NRSetFormat(.NTaishokuKyosaiGaku, "#,###,###,###,###", 19, True))
                '04.稼働率等を乗ずる前の掛金額 (2)
                ReportText(report, "WA-C060-053-02", HtsReportCommon.NRSetFormat(.NKakuteiKyufuKigyoNenkinGaku, "#,###,###,###,###", 19, True))
                '04.稼働率等を乗ずる前の掛金額 (3)
                ReportText(report, "WA-C060-053-03", HtsReportCommon.NRSetFormat(.NKigyoNenkinGaku, "#,###,###,###,###", 19, True))
                '04.稼働率等を乗ずる前の掛金額 (4)
                ReportText(report, "KojinNenkinGaku", HtsReportCommon.NRSetFormat(.NKojinNenkinGaku, "#,###,###,###,###", 19, True))
                '04.稼働率等を乗ずる前の勤労者の拠金額
                ReportText(report, "WA-C060-053-04", HtsReportCommon.NRSetFormat(.NKinroKyufuShintakuGaku, "#,###,###,###,###", 19, True))
                ' Amounts are passed to NRSetFormat with the 19-character mask that has thousands
                ' separators. The subtotals and totals further down use the 13-character mask
                ' without separators.
                ReportText(report, "WA-C060-053-05", HtsReportCommon.NRSetFormat(.NKinroKikinShintakuGaku, "#,###,###,###,###", 19, True))

                '05.該当所定内給与額に係る特定退職共済契約による負担額
                ReportText(report, "WA-C060-053-06", HtsReportCommon.NRSetFormat(.KoseiKikinFutanGaku, "#,###,###,###,##0", 19, True))
                '05.該当所定内給与額に係る特定退職共済契約による負担額合計
                ReportText(report, "WA-C060-053-07", HtsReportCommon.NRSetFormat(.NKoseiKikinSogaku, "#,###,###,###,###", 19, True))
                '05.該当所定内給与額に係る特定退職共済契約による負担額内特定退職金共済契約による負担額
                ReportText(report, "WA-C060-053-08", HtsReportCommon.NRSetFormat(.NKoseiKikinDaikoGaku, "#,###,###,###,###", 19, True))
                '06.過去勤務のある者に係る特定確定拠出年金および特定退職金共済契約にかかる掛金額
                ReportText(report, "WA-C060-053-09", HtsReportCommon.NRSetFormat(.NTekikakuTaishokuNennkinGaku, "#,###,###,###,###", 19, True))
                ' KakekinTotal, HaraiTotal and SashihikiTotal are printed from stored columns.
                ' Nothing here recomputes them from the amounts above.
                ReportText(report, "WA-C060-053-K-SYOKEI-04", HtsReportCommon.NRSetFormat(.KakekinTotal, "############0", 13, True))
                '07.審査基準日までに納付すべき 期間を延長する申出日に （2）の掛金額
                ReportText(report, "WA-C060-053-10", HtsReportCommon.NRSetFormat(.NKoseiKikinHaraiGaku, "#,###,###,###,###", 19, True))
                '07.前事業年度中に納付した掛金額 (1)
                ReportText(report, "WA-C060-053-11", HtsReportCommon.NRSetFormat(.NKakuteiKyufuKigyoNenkinHaraiGaku, "#,###,###,###,###", 19, True))
                '07.前事業年度中に納付した掛金額 (2)
                ReportText(report, "WA-C060-053-12", HtsReportCommon.NRSetFormat(.NTekikakuNenkinHaraiGaku, "#,###,###,###,###", 19, True))
                '07.前事業年度中に納付した掛金額 (3)
                ReportText(report, "WA-C060-053-13", HtsReportCommon.NRSetFormat(.NTokuteiTaishokuKyosaiHaraiGaku, "#,###,###,###,###", 19, True))
                '07.前事業年度中に納付した掛金額 (4)
                ReportText(report, "WA-C060-053-14", HtsReportCommon.NRSetFormat(.NTekikakuNenkinRyuhoIkanGaku, "#,###,###,###,###", 19, True))
                '07.確定拠出年金個別移換額
                ReportText(report, "WA-C060-053-15", HtsReportCommon.NRSetFormat(.NKigyoNenkinKobetsuHaraiGaku, "#,###,###,###,###", 19, True))
                '07.合計額（控除掛金額 - 前事業年度納付額）
                ReportText(report, "WA-C060-053-16", HtsReportCommon.NRSetFormat(.NKigyoNenkinKakoSaimuHaraiGaku, "#,###,###,###,###", 19, True))
                '07.掛金(払込額)小計
                ReportText(report, "WA-C060-053-K-SYOKEI-05", HtsReportCommon.NRSetFormat(.HaraiTotal, "############0", 13, True))
                '07.掛金額(差引き)小計
                ReportText(report, "WA-C060-053-KAKEKIN-KEI", HtsReportCommon.NRSetFormat(.SashihikiTotal, "############0", 13, True))

                ' The payment and deemed-amount totals come from the same header row and use the
                ' 13-character mask, like the other totals.
                ReportText(report, "WA-C060-053-M-SIHARAI", HtsReportCommon.NRSetFormat(.RodoHakenmotoShiharaiTotal, "############0", 13, True))
                ReportText(report, "WA-C060-053-M-MINASHI", HtsReportCommon.NRSetFormat(.RodoHakenmotoShiharaiPercentGaku, "############0", 13, True))
                ReportText(report, "WA-C060-053-HOSYU", HtsReportCommon.NRSetFormat(.RodoshaShiharaiTotal, "############0", 13, True))
                ReportText(report, "WA-C060-053-S-SIHARAI", HtsReportCommon.NRSetFormat(.RodoHakensakiShiharaiTotal, "############0", 13, True))
                ReportText(report, "WA-C060-053-S-MINASHI", HtsReportCommon.NRSetFormat(.RodoHakensakiShiharaiPercentGaku, "############0", 13, True))
                ReportText(report, "WA-C060-053-HOSYU-KEI", HtsReportCommon.NRSetFormat(.HoshuKyuyoTotal, "############0", 13, True))
            End With

        End Sub

        ''' <summary>
        ''' Detail fields are named prefix plus a two-digit slot, so row n goes to objects ending in
        ''' "(0n)". When a form type has eleven or more rows, slot 10 is afterwards replaced by a
        ''' subtotal line.
        ''' </summary>
        Private Sub EditDataSetc06x05x03meisai(ByVal report As EngineBase, ByVal c06x05x03 As HtsC06x05x03Data, ByVal c06x05x03meisai As HtsC06x05x03MeisaiData, ByVal gyouBan As Integer)
            Dim Cnt As Integer = 0
            'EditDataSetMeisaiメソッドでFiguresMeisaiクラスをレポートに転写するために必要
            For Each row As HtsC06x05x03MeisaiData.M_HtsC06x05x03MeisaiRow In c06x05x03meisai.M_HtsC06x05x03Meisai.Select("JigyoYoshikiKbn = '" + gyouBan.ToString() + "'", "MeisaiID")
                With row
                    ReportText(report, "WA-C060-053-MEISYOU" + "(" + (Cnt + 1).ToString("00") + ")", .NJigyoshoName)
                    ReportText(report, "WA-C060-053-SYOZAICHI" + "(" + (Cnt + 1).ToString("00") + ")", .NAddress)
                    ' The employee count uses a 7-character mask and passes False as the last
                    ' NRSetFormat argument, unlike the money amounts, which pass True.
                    ReportText(report, "WA-C060-053-JYUGYOSYA" + "(" + (Cnt + 1).ToString("00") + ")", HtsReportCommon.NRSetFormat(.NKimatsuJugyosha, "###,###", 7, False))
                    ReportText(report, "WA-C060-053-KYUYO" + "(" + (Cnt + 1).ToString("00") + ")", HtsReportCommon.NRSetFormat(.NKyuyoGaku, "#,###,###,###,###", 19, True))
                    ReportText(report, "WA-C060-053-BIKO" + "(" + (Cnt + 1).ToString("00") + ")", .NBiko)
                    Cnt = Cnt + 1
                End With
            Next

            ' Eleven matches C06x05x03Cnt in HtsC06x05x03EditControl, the point at which that
            ' class also runs HtsC06x05x03MeisaiEdit for this form type.
            If c06x05x03meisai.M_HtsC06x05x03Meisai.Select("JigyoYoshikiKbn = '" + gyouBan.ToString() + "'", "MeisaiID").Length >= 11 Then
                Dim kyuyogkkei As Decimal
                kyuyogkkei = 0
                Cnt = 0

                For Each row As HtsC06x05x03MeisaiData.M_HtsC06x05x03MeisaiRow In c06x05x03meisai.M_HtsC06x05x03Meisai.Select("JigyoYoshikiKbn = '" + gyouBan.ToString() + "'", "MeisaiID")

                    ' Cnt > 8 selects the tenth row onward (zero-based index 9 and up). For
                    ' example, with 12 rows whose KyuyoGaku values in positions 10–12 are 100, 200
                    ' and 300, kyuyogkkei becomes 600. The sum reads KyuyoGaku, not the NKyuyoGaku
                    ' column printed per row.
                    If Cnt > 8 Then
                        kyuyogkkei = kyuyogkkei + row.KyuyoGaku
                    End If
                    Cnt = Cnt + 1

                Next

                ReportText(report, "WA-C060-053-KYUYO" + "(" + (10).ToString("00") + ")", HtsReportCommon.NRSetFormat(kyuyogkkei, "#,###,###,###,##0", 19, True))
                ' Slot 10 already holds the tenth detail row from the first loop. These writes
                ' overwrite it: name, employee count and note are blanked, and the address field
                ' gets the subtotal label.
                ReportText(report, "WA-C060-053-MEISYOU" + "(" + (10).ToString("00") + ")", "")
                ReportText(report, "WA-C060-053-SYOZAICHI" + "(" + (10).ToString("00") + ")", "別紙小計")
                ReportText(report, "WA-C060-053-JYUGYOSYA" + "(" + (10).ToString("00") + ")", "")
                ReportText(report, "WA-C060-053-KYUYO" + "(" + (10).ToString("00") + ")", HtsReportCommon.NRSetFormat(kyuyogkkei, "#,###,###,###,##0", 19, True))
                ReportText(report, "WA-C060-053-BIKO" + "(" + (10).ToString("00") + ")", "")
            End If


        End Sub

        ''' <summary>
        ''' The figure and detail fields go through this wrapper, while the header visibility,
        ''' dates, name, corporate number and copy label call report.Text directly.
        ''' </summary>
        Private Sub ReportText(ByVal report As EngineBase, ByVal objname As String, ByVal value As Object)
            report.Text(objname, value)
        End Sub
    End Class

End Namespace

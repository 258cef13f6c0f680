' Fills the simplified B04 schedule form from the input DataSet, writing every value into named
' form fields. OutputEdit opens the form, runs CheckDataSet and then EditDataSet, and closes the
' form even on failure. CheckDataSet must come first because EditDataSetB04 reads row 0 of
' M_HtsB04 without checking the count. EditDataSetB04 writes the header, the fixed amount lines
' and the totals, then lays out the variable addition and subtraction detail rows. When more
' detail rows exist than the form has slots, and the matching JiyoKasan or JiyoGensan flag is set,
' the extra rows are folded into one subtotal slot; the slot counts come from two fields. Every
' write goes through ReportText.
Option Strict On
Option Explicit On

Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.Report2025

    ''' <summary>
    ''' B04別表四（簡易様式）の帳票への編集処理クラス
    ''' </summary>
    ''' <remarks>変更履歴
    ''' ･2023/11/15 クラス新規作成
    ''' </remarks>
    <ClassVersion("11.4.0")>
    Public Class HtsB04xKaniDenEdit
        Inherits EditBase

        Private Const ClassName As String = "HtsB04xKaniDenEdit"
        ''' <summary>
        ''' Number of addition detail slots on the form below the two fixed items. With more rows
        ''' than this, rows 1 to Cnt-1 print one per slot and the rows from position Cnt onward are
        ''' summed into the last slot. For example, 4 gives slots 03–05 for rows 1–3 and slot 06 for
        ''' the subtotal.
        ''' </summary>
        Private B04KaniKasanCnt As Integer = 4 '小計を表示する行位置（加算）
        ''' <summary>
        ''' Same rule for subtraction detail rows, but those slots start at 01. So 4 gives slots
        ''' 01–03 for rows 1–3, and slot 04 takes either row 4 or the subtotal of rows 4 onward.
        ''' </summary>
        Private B04KaniGensanCnt As Integer = 4 '小計を表示する行位置（減算）
        Private m_JiyoKasan As Boolean
        Private m_JiyoGensan As Boolean

        ''' <summary>
        ''' Read only by EditDataSetB04 and set from outside the class before output. When True and
        ''' the addition table holds at least B04KaniKasanCnt + 1 rows, the subtotal slot is filled.
        ''' When False, the subtotal block is skipped and the detail loop still prints no more than
        ''' B04KaniKasanCnt - 1 rows of a longer table.
        ''' </summary>
        Friend Property JiyoKasan As Boolean
            Get
                Return Me.m_JiyoKasan
            End Get
            Set(value As Boolean)
                Me.m_JiyoKasan = value
            End Set
        End Property

        ''' <summary>
        ''' Subtraction counterpart of JiyoKasan, compared against B04KaniGensanCnt. When False, a
        ''' subtraction table longer than the slot count prints only its first B04KaniGensanCnt - 1
        ''' rows.
        ''' </summary>
        Friend Property JiyoGensan As Boolean
            Get
                Return Me.m_JiyoGensan
            End Get
            Set(value As Boolean)
                Me.m_JiyoGensan = value
            End Set
        End Property

        ''' <summary>
        ''' エディットの処理
        ''' </summary>
        ''' <param name="Report">レポートエンジン</param>
        ''' <param name="info">情報クラス</param>
        ''' <remarks>このクラスのedit処理
        ''' 各帳票の入力データを出力データに編集する
        ''' </remarks>
        Public Overrides Sub OutputEdit(ByVal Report As FrameWork.Report.Engine.EngineBase, info As OutputInfoItem)

            ' Opens the form before anything is written. The Finally below calls FormClose even if
            ' CheckDataSet, PositionSetting or EditDataSet throws, so a failed edit does not leave
            ' the form open in the engine.
            Report.FormOpen("CORET402", False)
            ' Order matters. CheckDataSet adds placeholder rows to info.Data first, and
            ' EditDataSet then re-reads the same tables and indexes row 0 of M_HtsB04. Calling
            ' EditDataSet on an empty M_HtsB04 would throw on the first amount field.
            Try
                'データセットの調整
                CheckDataSet(info.Data)
                '印刷種類 
                Select Case ReportCommonInfo.Instance.PrintSyurui
                    ' The All and Legal print types leave the form's layers as it defines them.
                    ' Only Output narrows the layers to B and C, before any field is written.
                    Case PrintSyurui.All
                    Case PrintSyurui.Output
                        Report.LayerSet("B,C")
                    Case PrintSyurui.Legal
                End Select
                'ポジション調整
                PositionSetting(Report, info)
                'データセットの編集処理
                EditDataSet(Report, info)
            Finally
                Report.FormClose()
            End Try

        End Sub

        ''' <summary>
        ''' データセットのデータの存在チェック
        ''' </summary>
        ''' <param name="ds">データセット</param>
        ''' <remarks>データが存在しない場合、１行追加する</remarks>
        Private Sub CheckDataSet(ByVal ds As DataSet)
            ' Typed copies let the code count rows and build new rows with the typed schema. The
            ' caller's tables are left untouched until the merges at the end of this method.
            Dim common As New CmmKomonsakiInfoData
            Dim b04 As New HtsB04Data
            Dim b04Kasan As New HtsB04KasanMeisaiData
            Dim b04Gensan As New HtsB04GenzanMeisaiData

            ' Each table is picked out of ds by name, so these strings must match the table names
            ' in the typed datasets. Otherwise the copy and the later merge back would refer to
            ' different tables.
            common.Merge(ds.Tables("M_CmmKomonsakiInfo"))
            b04.Merge(ds.Tables("M_HtsB04"))
            b04Kasan.Merge(ds.Tables("M_HtsB04KasanMeisai"))
            b04Gensan.Merge(ds.Tables("M_HtsB04GenzanMeisai"))

            '顧問先基本情報
            If 0 = common.M_CmmKomonsakiInfo.Count Then
                Dim commonRow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = common.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow()
                commonRow.JimushoID = UserContext.JimushoID
                commonRow.NaibuID = UserContext.Komonsaki.NaibuID
                common.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(commonRow)
            End If

            'B04別表四
            If 0 = b04.M_HtsB04.Count Then
                Dim b04Row As HtsB04Data.M_HtsB04Row = b04.M_HtsB04.NewM_HtsB04Row()
                b04Row.JimushoID = UserContext.JimushoID
                b04Row.NaibuID = UserContext.Komonsaki.NaibuID
                b04.M_HtsB04.AddM_HtsB04Row(b04Row)
            End If

            'B04別表四_加算明細
            If 0 = b04Kasan.M_HtsB04KasanMeisai.Count Then
                Dim b04KasanRow As HtsB04KasanMeisaiData.M_HtsB04KasanMeisaiRow = b04Kasan.M_HtsB04KasanMeisai.NewM_HtsB04KasanMeisaiRow()
                b04KasanRow.JimushoID = UserContext.JimushoID
                b04KasanRow.NaibuID = UserContext.Komonsaki.NaibuID
                b04KasanRow.KasanMeisaiID = 0
                b04Kasan.M_HtsB04KasanMeisai.AddM_HtsB04KasanMeisaiRow(b04KasanRow)
            End If

            'B04別表四_減算明細
            If 0 = b04Gensan.M_HtsB04GenzanMeisai.Count Then
                Dim b04GensanRow As HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisaiRow = b04Gensan.M_HtsB04GenzanMeisai.NewM_HtsB04GenzanMeisaiRow()
                b04GensanRow.JimushoID = UserContext.JimushoID
                b04GensanRow.NaibuID = UserContext.Komonsaki.NaibuID
                b04GensanRow.GenzanMeisaiID = 0
                b04Gensan.M_HtsB04GenzanMeisai.AddM_HtsB04GenzanMeisaiRow(b04GensanRow)
            End If

            ' Merging back is the only way the placeholder rows reach the caller's DataSet.
            ' EditDataSet reads info.Data, which is the same DataSet passed in here, so without
            ' this step it would see the empty tables again.
            ds.Merge(common.M_CmmKomonsakiInfo)
            ds.Merge(b04.M_HtsB04)
            ds.Merge(b04Kasan.M_HtsB04KasanMeisai)
            ds.Merge(b04Gensan.M_HtsB04GenzanMeisai)

            ' Only the temporary typed copies are disposed. Rows already merged into ds stay there
            ' for EditDataSet.
            common.Dispose()
            b04.Dispose()
            b04Kasan.Dispose()
            b04Gensan.Dispose()
        End Sub

        ''' <summary>
        ''' データセットの編集処理
        ''' </summary>
        ''' <param name="Report">レポートエンジン</param>
        ''' <param name="info">情報クラス</param>
        ''' <remarks>明細のレンジ設定</remarks>
        Public Sub EditDataSet(ByVal Report As FrameWork.Report.Engine.EngineBase, ByVal info As OutputInfoItem)
            ' These are fresh copies of the tables CheckDataSet already filled, so each of the
            ' four checked tables has at least one row by this point.
            Dim common As New CmmKomonsakiInfoData
            Dim b04 As New HtsB04Data
            Dim b04Kasan As New HtsB04KasanMeisaiData
            Dim b04Gensan As New HtsB04GenzanMeisaiData
            Dim basicInfo As New HtsBasicInfoData

            common.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
            b04.Merge(info.Data.Tables("M_HtsB04"))
            b04Kasan.Merge(info.Data.Tables("M_HtsB04KasanMeisai"))
            b04Gensan.Merge(info.Data.Tables("M_HtsB04GenzanMeisai"))
            ' M_HtsBasicInfo is copied too, but CheckDataSet does not guarantee it has a row.
            basicInfo.Merge(info.Data.Tables("M_HtsBasicInfo"))

            ' All field writes happen in EditDataSetB04. This method only builds the typed copies
            ' it needs and disposes of them afterwards.
            EditDataSetB04(Report, common, b04, b04Kasan, b04Gensan, basicInfo)

            ' The copies are disposed only after the edit finishes, because EditDataSetB04 reads
            ' their rows directly.
            common.Dispose()
            b04.Dispose()
            b04Kasan.Dispose()
            b04Gensan.Dispose()
            basicInfo.Dispose()
        End Sub


        '***********************************************************************************************
        ' B04 別表四
        '***********************************************************************************************
        ''' <summary>
        ''' B04 別表四の編集処理
        ''' </summary>
        ''' <param name="report"></param>
        ''' <param name="common"></param>
        ''' <param name="b04"></param>
        ''' <remarks></remarks>
        Private Sub EditDataSetB04(ByVal report As FrameWork.Report.Engine.EngineBase, ByVal common As CmmKomonsakiInfoData, ByVal b04 As HtsB04Data, ByVal b04Kasan As HtsB04KasanMeisaiData, ByVal b04Gensan As HtsB04GenzanMeisaiData, ByVal basicInfo As HtsBasicInfoData)
            '事業年度（自）
            ReportText(report, "WR-B000-000-ZGYO-ZI", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, True, False))
            '事業年度（至）
            ReportText(report, "WR-B000-000-ZGYO-IT", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, True, False))
            '法人名
            ReportText(report, "WA-B000-000-H-MEI", UserContext.Komonsaki.Name)

            '当期利益又は当期欠損の額　総額
            ReportText(report, "WA-B040-000-01-01", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NTokiriekiSogaku, "#,###,###,###,##0", 19, True))
            ' The format of the retained portion depends on whether the total column is null. A
            ' null total uses the all-# pattern, which under .NET custom numeric formatting
            ' renders zero as empty. A present total uses the pattern ending in 0, so zero prints
            ' as a digit. Example: total null and retained 0 gives a blank field; total 1,000 and
            ' retained 0 gives "0".
            If b04.M_HtsB04(0).IsTokiriekiSogakuNull() Then
                '当期利益又は当期欠損の額　留保
                ReportText(report, "WA-B040-000-01-02", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NTokiriekiRyuho, "#,###,###,###,###", 19, True))
            Else
                '当期利益又は当期欠損の額　留保
                ReportText(report, "WA-B040-000-01-02", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NTokiriekiRyuho, "#,###,###,###,##0", 19, True))
            End If
            '当期利益又は当期欠損の額　社外流出　配当
            ReportText(report, "WA-B040-000-01-03-HAITOU", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NTokiriekiShagaiHaito, "#,###,###,###,##0", 19, True))
            '当期利益又は当期欠損の額　社外流出　その他
            ReportText(report, "WA-B040-000-01-03-SONOTA", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NTokiriekiShagaiOther, "#,###,###,###,##0", 19, True))

            '加算
            ReportText(report, "WA-B040-000-02-01", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSonkinSannyuHojinZeiSogaku, "#,###,###,###,###", 19, True))
            ' Individual line items use the all-# pattern, so a zero amount leaves the field
            ' blank. Subtotal and total lines use the pattern ending in 0 and print 0. The 19 and
            ' True arguments are the same on every call in this file.
            ReportText(report, "WA-B040-000-02-02", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSonkinSannyuHojinZeiRyuho, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B040-000-03-01", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSonkinSannyuDofukemminZeiSogaku, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B040-000-03-02", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSonkinSannyuDofukemminZeiRyuho, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B040-000-05-01", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSonkinSannyuNozeiJutoKinSogaku, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B040-000-05-02", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSonkinSannyuNozeiJutoKinRyuho, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B040-000-06-01", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSonkinSannyuFutaizeiSogaku, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B040-000-06-03", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSonkinSannyuFutaizeiShagaiKingaku, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B040-000-07-01", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NShokyakuChokagakuSogaku, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B040-000-07-02", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NShokyakuChokagakuRyuho, "#,###,###,###,###", 19, True))
            ' These two fixed items fill slots (01) and (02) of the K columns. That is why the
            ' variable addition detail rows start at slot 03 in the loop further down.
            ReportText(report, "WA-B040-000-K-01(01)", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSonkinFusannyuYakuinKyuyoSogaku, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B040-000-K-03(01)", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSonkinFusannyuYakuinKyuyoShagaiKingaku, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B040-000-K-01(02)", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSonkinFusannyuKousaihiSogaku, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B040-000-K-03(02)", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSonkinFusannyuKousaihiShagaiKingaku, "#,###,###,###,###", 19, True))
            '加算　小計　総額
            ReportText(report, "KasanTotalSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKasanTotalSogaku, "#,###,###,###,##0", 19, True))
            '加算　小計　留保
            ReportText(report, "KasanTotalRyuho", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKasanTotalRyuho, "#,###,###,###,##0", 19, True))
            '加算　小計　社外流出その他外書き
            If Not b04.M_HtsB04(0).KasanTotalShagaiKingakuSotogaki = 0 Then
                ' The outside-note amount of the addition subtotal is written only when the raw
                ' value is non-zero. On zero, neither the tag nor its -S twin is touched, and the
                ' field keeps whatever the form already holds. The other outside-note totals below
                ' are always written.
                ReportText(report, "KasanTotalShagaiKingakuSotogaki", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKasanTotalShagaiKingakuSotogaki, "#,###,###,###,###", 19, True))
            End If
            '加算　小計　社外流出その他
            ReportText(report, "KasanTotalShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKasanTotalShagaiKingaku, "#,###,###,###,##0", 19, True))

            '減算
            ReportText(report, "TokininnyoGenkashokyakugakuSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NTokininnyoGenkashokyakugakuSogaku, "#,###,###,###,###", 19, True))
            ' Each subtraction item writes two columns: the total plus either the retained column
            ' or the outflow column, following the form layout. All of them use the blank-on-zero
            ' pattern.
            ReportText(report, "TokininnyoGenkashokyakugakuRyuho", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NTokininnyoGenkashokyakugakuRyuho, "#,###,###,###,###", 19, True))
            ReportText(report, "NozeiJutoJigyoZeiSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NNozeiJutoJigyoZeiSogaku, "#,###,###,###,###", 19, True))
            ReportText(report, "NozeiJutoJigyoZeiRyuho", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NNozeiJutoJigyoZeiRyuho, "#,###,###,###,###", 19, True))
            ReportText(report, "EkikinFusannyuUketorihaitoSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NEkikinFusannyuUketorihaitoSogaku, "#,###,###,###,###", 19, True))
            ReportText(report, "EkikinFusannyuUketorihaitoShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NEkikinFusannyuUketorihaitoShagaiKingaku, "#,###,###,###,###", 19, True))
            ReportText(report, "EkikinFusannyuForeignSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NEkikinFusannyuForeignSogaku, "#,###,###,###,###", 19, True))
            ReportText(report, "EkikinFusannyuForeignShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NEkikinFusannyuForeignShagaiKingaku, "#,###,###,###,###", 19, True))

            ' Same pairing of total and outflow for the next group of subtraction items. Every
            ' field is written unconditionally, so a missing value shows as blank rather than
            ' stale text.
            ReportText(report, "EkikinFusannyuJuzoSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NEkikinFusannyuJuzoSogaku, "#,###,###,###,###", 19, True))
            ReportText(report, "EkikinFusannyuJuzoShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NEkikinFusannyuJuzoShagaiKingaku, "#,###,###,###,###", 19, True))
            ReportText(report, "EkikinFusannyuTekikakuGenbutsuSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NEkikinFusannyuTekikakuGenbutsuSogaku, "#,###,###,###,###", 19, True))
            ReportText(report, "EkikinFusannyuTekikakuGenbutsuShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NEkikinFusannyuTekikakuGenbutsuShagaiKingaku, "#,###,###,###,###", 19, True))
            ReportText(report, "HojinZeiChukanKampuSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NHojinZeiChukanKampuSogaku, "#,###,###,###,###", 19, True))
            ReportText(report, "HojinZeiChukanKampuRyuho", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NHojinZeiChukanKampuRyuho, "#,###,###,###,###", 19, True))
            ReportText(report, "KurimodoshiKampuSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKurimodoshiKampuSogaku, "#,###,###,###,###", 19, True))
            ReportText(report, "KurimodoshiKampuShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKurimodoshiKampuShagaiKingaku, "#,###,###,###,###", 19, True))

            '減算　小計　総額
            ReportText(report, "GenzanTotalSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NGenzanTotalSogaku, "#,###,###,###,##0", 19, True))
            '減算　小計　留保
            ReportText(report, "GenzanTotalRyuho", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NGenzanTotalRyuho, "#,###,###,###,##0", 19, True))
            '減算　小計　社外流出その他外書
            ReportText(report, "GenzanTotalShagaiKingakuSotogaki", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NGenzanTotalShagaiKingakuSotogaki, "#,###,###,###,###", 19, True))
            '減算　小計　社外流出その他
            ReportText(report, "GenzanTotalShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NGenzanTotalShagaiKingaku, "#,###,###,###,##0", 19, True))

            '仮計　総額
            ReportText(report, "KariTotalSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKariTotalSogaku, "#,###,###,###,##0", 19, True))
            '仮計　留保
            ReportText(report, "KariTotalRyuho", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKariTotalRyuho, "#,###,###,###,##0", 19, True))
            '仮計　社外流出その他外書き
            ReportText(report, "KariTotalShagaiKingakuSotogaki", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKariTotalShagaiKingakuSotogaki, "#,###,###,###,###", 19, True))
            '仮計　社外流出その他
            ReportText(report, "KariTotalShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKariTotalShagaiKingaku, "#,###,###,###,##0", 19, True))

            ' Lines between the first and second provisional totals. Only the total and outflow
            ' columns exist for these, so no retained value is written.
            ReportText(report, "KanrenshaShiharaiRishiSonkinFusannyuSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKanrenshaShiharaiRishiSonkinFusannyuSogaku, "#,###,###,###,###", 19, True))
            ReportText(report, "KanrenshaShiharaiRishiSonkinFusannyuShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKanrenshaShiharaiRishiSonkinFusannyuShagaiKingaku, "#,###,###,###,###", 19, True))
            ReportText(report, "ChokaRishiSonkinSannyuSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NChokaRishiSonkinSannyuSogaku, "#,###,###,###,###", 19, True))
            ReportText(report, "ChokaRishiSonkinSannyuShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NChokaRishiSonkinSannyuShagaiKingaku, "#,###,###,###,###", 19, True))

            '仮計２　総額
            ReportText(report, "KariTotal2Sogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKariTotal2Sogaku, "#,###,###,###,##0", 19, True))
            '仮計２　留保
            ReportText(report, "KariTotal2Ryuho", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKariTotal2Ryuho, "#,###,###,###,##0", 19, True))
            '仮計２　流出外書
            ReportText(report, "KariTotal2ShagaiKingakuSotogaki", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKariTotal2ShagaiKingakuSotogaki, "#,###,###,###,###", 19, True))
            '仮計２　その他流出
            ReportText(report, "KariTotal2ShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKariTotal2ShagaiKingaku, "#,###,###,###,##0", 19, True))

            ' Items after the second provisional total. Each one writes only a total and an
            ' outflow column in the blank-on-zero pattern.
            ReportText(report, "SonkinFusannyuKifukinSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSonkinFusannyuKifukinSogaku, "#,###,###,###,###", 19, True))
            ReportText(report, "SonkinFusannyuKifukinShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSonkinFusannyuKifukinShagaiKingaku, "#,###,###,###,###", 19, True))

            ReportText(report, "KojoShotokuZeiSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKojoShotokuZeiSogaku, "#,###,###,###,###", 19, True))
            ReportText(report, "KojoShotokuZeiShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKojoShotokuZeiShagaiKingaku, "#,###,###,###,###", 19, True))

            ' The foreign-tax items follow the same total and outflow pairing and feed into the
            ' grand total written just below.
            ReportText(report, "KojoForeignHojinZeiSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKojoForeignHojinZeiSogaku, "#,###,###,###,###", 19, True))
            ReportText(report, "KojoForeignHojinZeiShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKojoForeignHojinZeiShagaiKingaku, "#,###,###,###,###", 19, True))
            ReportText(report, "ForeignShotokuZeiSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NForeignShotokuZeiSogaku, "#,###,###,###,###", 19, True))
            ReportText(report, "ForeignShotokuZeiShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NForeignShotokuZeiShagaiKingaku, "#,###,###,###,###", 19, True))

            ReportText(report, "SonkinSannyuKumiaiSonshitsugakuSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSonkinSannyuKumiaiSonshitsugakuSogaku, "#,###,###,###,###", 19, True))
            ReportText(report, "SonkinSannyuKumiaiSonshitsugakuRyuho", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSonkinSannyuKumiaiSonshitsugakuRyuho, "#,###,###,###,###", 19, True))

            '合計　総額
            ReportText(report, "TotalSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NTotalSogaku, "#,###,###,###,##0", 19, True))
            '合計　留保
            ReportText(report, "TotalRyuho", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NTotalRyuho, "#,###,###,###,##0", 19, True))
            '合計　社外流出その他外書き
            ReportText(report, "TotalShagaiKingakuSotogaki", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NTotalShagaiKingakuSotogaki, "#,###,###,###,###", 19, True))
            '合計　社外流出その他
            ReportText(report, "TotalShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NTotalShagaiKingaku, "#,###,###,###,##0", 19, True))

            ' Adjustments between the total and the net total. Total and outflow amounts only,
            ' blank when zero.
            ReportText(report, "ChukanKurimodoshiKampuSaigaiKessonEkikinSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NChukanKurimodoshiKampuSaigaiKessonEkikinSogaku, "#,###,###,###,###", 19, True))
            ReportText(report, "ChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku, "#,###,###,###,###", 19, True))

            ReportText(report, "ItenShisanJotoRiekiSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NItenShisanJotoRiekiSogaku, "#,###,###,###,###", 19, True))
            ReportText(report, "ItenShisanJotoRiekiShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NItenShisanJotoRiekiShagaiKingaku, "#,###,###,###,###", 19, True))
            '差引計　総額
            ReportText(report, "SashihikiTotalSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSashihikiTotalSogaku, "#,###,###,###,##0", 19, True))
            '差引計　留保
            ReportText(report, "SashihikiTotalRyuho", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSashihikiTotalRyuho, "#,###,###,###,##0", 19, True))
            '差引計　流出外書き
            ReportText(report, "SashihikiTotalShagaiKingakuSotogaki", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSashihikiTotalShagaiKingakuSotogaki, "#,###,###,###,###", 19, True))
            '差引計　流出その他
            ReportText(report, "SashihikiTotalShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSashihikiTotalShagaiKingaku, "#,###,###,###,##0", 19, True))

            ' The loss-carryforward block mixes both patterns. Item amounts (312, 313, 318, 319)
            ' leave zero blank, while the net-total lines (314–317) print 0 like the other totals.
            ReportText(report, "KessonKinSonkinSannyugaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKessonKinSonkinSannyugaku, "#,###,###,###,###", 19, True))
            ReportText(report, "KessonKinSonkinSannyugakuShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKessonKinSonkinSannyugakuShagaiKingaku, "#,###,###,###,###", 19, True))
            ReportText(report, "KessonKinSashihikiTotalSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKessonKinSashihikiTotalSogaku, "#,###,###,###,##0", 19, True))
            ReportText(report, "KessonKinSashihikiTotalRyuho", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKessonKinSashihikiTotalRyuho, "#,###,###,###,##0", 19, True))
            ReportText(report, "KessonKinSashihikiTotalShagaiKingakuSotogaki", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKessonKinSashihikiTotalShagaiKingakuSotogaki, "#,###,###,###,###", 19, True))
            ReportText(report, "KessonKinSashihikiTotalShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKessonKinSashihikiTotalShagaiKingaku, "#,###,###,###,##0", 19, True))
            ReportText(report, "KessonKinTokiKojogakuSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKessonKinTokiKojogakuSogaku, "#,###,###,###,###", 19, True))
            ReportText(report, "KessonKinTokiKojogakuShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKessonKinTokiKojogakuShagaiKingaku, "#,###,###,###,###", 19, True))
            '総計　総額
            ReportText(report, "SokeiSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSokeiSogaku, "#,###,###,###,##0", 19, True))
            '総計　留保
            ReportText(report, "SokeiRyuho", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSokeiRyuho, "#,###,###,###,##0", 19, True))
            '総計　社外流出外書き
            ReportText(report, "SokeiShagaiKingakuSotogaki", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSokeiShagaiKingakuSotogaki, "#,###,###,###,###", 19, True))
            '総計　社外流出その他
            ReportText(report, "SokeiShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSokeiShagaiKingaku, "#,###,###,###,##0", 19, True))
            ' Residual-asset adjustment after the grand total, written as total and retained
            ' columns with zero left blank.
            ReportText(report, "SonkinSannyuZanyoZaisanSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSonkinSannyuZanyoZaisanSogaku, "#,###,###,###,###", 19, True))
            ReportText(report, "SonkinSannyuZanyoZaisanRyuho", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSonkinSannyuZanyoZaisanRyuho, "#,###,###,###,###", 19, True))

            '（所得金額又は欠損金額）　総額
            ReportText(report, "ShotokuKingakuSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NShotokuKingakuSogaku, "#,###,###,###,##0", 19, True))
            '（所得金額又は欠損金額）　留保
            ReportText(report, "ShotokuKingakuRyuho", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NShotokuKingakuRyuho, "#,###,###,###,##0", 19, True))
            '（所得金額又は欠損金額）　流出外書き
            ReportText(report, "ShotokuKingakuShagaiKingakuSotogaki", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NShotokuKingakuShagaiKingakuSotogaki, "#,###,###,###,###", 19, True))
            '（所得金額又は欠損金額）　流出その他
            ReportText(report, "ShotokuKingakuShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NShotokuKingakuShagaiKingaku, "#,###,###,###,##0", 19, True))

            '明細（加算・減算）
            Dim rowNo As Integer
            ' Accumulators for the overflow subtotal slots, kept separate for addition and
            ' subtraction. Each side has total, retained, ※-marked outflow and plain outflow.
            ' Decimal keeps the money sums exact.
            Dim genzanRyuhoSum As Decimal = 0
            Dim genzanShagaiSum As Decimal = 0
            Dim genzanShagaiSonkinSum As Decimal = 0
            Dim genzanSogakuSum As Decimal = 0
            Dim kasanRyuhoSum As Decimal = 0
            Dim kasanShagaiSum As Decimal = 0
            Dim kasanShagaiSonkinSum As Decimal = 0
            Dim kasanSogakuSum As Decimal = 0

            ' Runs only when JiyoKasan is True and the table has at least B04KaniKasanCnt + 1
            ' rows. Example with 5 rows: the label of slot 06 gets the next-page subtotal caption,
            ' and rows 4 and 5 are summed into slot 06.
            If JiyoKasan = True AndAlso (b04Kasan.M_HtsB04KasanMeisai.Count >= B04KaniKasanCnt + 1) Then
                'kasan明細が5行以上の場合
                ReportText(report, "WA-B040-000-K-KBN-MEI(06)", "（次　葉　小　計）")

                ' rowNo is reused here as a 1-based position counter. Summing starts at position
                ' B04KaniKasanCnt, the same position the detail loop below stops before, so no row
                ' is both printed and summed.
                rowNo = 0
                For Each row As HtsB04KasanMeisaiData.M_HtsB04KasanMeisaiRow In b04Kasan.M_HtsB04KasanMeisai
                    rowNo += 1
                    If rowNo >= B04KaniKasanCnt Then
                        Dim kasanShagaiKbn As String = row.KasanMeisaiShagaiKbn
                        ' A ※ anywhere in the outflow class sends the amount to the ※ accumulator;
                        ' otherwise it goes to the plain one. Total and retained are summed for
                        ' every overflow row regardless. Example: row 4 marked ※ with 300 and row
                        ' 5 unmarked with 200 give KS 300 and KH 200.
                        If kasanShagaiKbn.IndexOf("※") <> -1 Then
                            kasanShagaiSonkinSum += row.KasanMeisaiShagaiKingaku
                        Else
                            kasanShagaiSum += row.KasanMeisaiShagaiKingaku
                        End If

                        kasanSogakuSum += row.KasanMeisaiSogaku
                        kasanRyuhoSum += row.KasanMeisaiRyuho
                    End If
                Next

                ' All four subtotals are written to slot 06 even when zero. The all-# pattern
                ' leaves a zero sum blank, so only non-zero columns show.
                ReportText(report, "WA-B040-000-K-01(06)", HtsReportCommon.NRSetFormat(kasanSogakuSum, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B040-000-K-02(06)", HtsReportCommon.NRSetFormat(kasanRyuhoSum, "#,###,###,###,###", 19, True))
                ReportText(report, "ETC-B040-000-KS-KIN(06)", HtsReportCommon.NRSetFormat(kasanShagaiSonkinSum, "#,###,###,###,###", 19, True))
                ReportText(report, "ETC-B040-000-KH-KIN(06)", HtsReportCommon.NRSetFormat(kasanShagaiSum, "#,###,###,###,###", 19, True))

                ' If any ※ amount was summed, the ※ class field of slot 06 gets the 外※ label.
                ' Otherwise only the plain class field is cleared, and the ※ class field is not
                ' written at all.
                If kasanShagaiSonkinSum <> 0 Then
                    ReportText(report, "ETC-B040-000-KS-KBN(06)", "外※")
                Else
                    ReportText(report, "ETC-B040-000-KH-KBN(06)", "")
                End If
            End If

            ' The upper bound is every row when count ≤ B04KaniKasanCnt, otherwise B04KaniKasanCnt
            ' - 1, which keeps the last slot free for the subtotal. Examples: 2 rows print slots
            ' 03–04; 4 rows print 03–06; 7 rows print 03–05. A count of 0 skips the loop.
            For rowNo = 1 To If(b04Kasan.M_HtsB04KasanMeisai.Count <= B04KaniKasanCnt, b04Kasan.M_HtsB04KasanMeisai.Count, B04KaniKasanCnt - 1)
                ' Slot number is the row position plus 2, because slots 01 and 02 hold the fixed
                ' items. It is formatted as two digits, so row 1 becomes "03" and the tag reads
                ' K-KBN-MEI(03).
                Dim rowNoChk As Integer = rowNo + 2
                ReportText(report, "WA-B040-000-K-KBN-MEI(" & (rowNoChk.ToString("00") & ")"), b04Kasan.M_HtsB04KasanMeisai(rowNo - 1).NKasanMeisaiKbn)
                ReportText(report, "WA-B040-000-K-01(" & (rowNoChk.ToString("00") & ")"), HtsReportCommon.NRSetFormat(b04Kasan.M_HtsB04KasanMeisai(rowNo - 1).NKasanMeisaiSogaku, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B040-000-K-02(" & (rowNoChk.ToString("00") & ")"), HtsReportCommon.NRSetFormat(b04Kasan.M_HtsB04KasanMeisai(rowNo - 1).NKasanMeisaiRyuho, "#,###,###,###,###", 19, True))
                Dim kasanShagaiKbn As String = b04Kasan.M_HtsB04KasanMeisai(rowNo - 1).KasanMeisaiShagaiKbn
                ' Each row writes all four outflow fields, filling either the ※ pair or the plain
                ' pair and blanking the other. A slot therefore never shows amounts in both
                ' columns, even if the form had text there before.
                If kasanShagaiKbn.IndexOf("※") <> -1 Then
                    ReportText(report, "ETC-B040-000-KS-KBN(" & (rowNoChk.ToString("00") & ")"), b04Kasan.M_HtsB04KasanMeisai(rowNo - 1).NKasanMeisaiShagaiKbn)
                    ReportText(report, "ETC-B040-000-KH-KBN(" & (rowNoChk.ToString("00") & ")"), "")
                    ReportText(report, "ETC-B040-000-KS-KIN(" & (rowNoChk.ToString("00") & ")"), HtsReportCommon.NRSetFormat(b04Kasan.M_HtsB04KasanMeisai(rowNo - 1).NKasanMeisaiShagaiKingaku, "#,###,###,###,###", 19, True))
                    ReportText(report, "ETC-B040-000-KH-KIN(" & (rowNoChk.ToString("00") & ")"), "")
                Else
                    ReportText(report, "ETC-B040-000-KS-KBN(" & (rowNoChk.ToString("00") & ")"), "")
                    ReportText(report, "ETC-B040-000-KH-KBN(" & (rowNoChk.ToString("00") & ")"), b04Kasan.M_HtsB04KasanMeisai(rowNo - 1).NKasanMeisaiShagaiKbn)
                    ReportText(report, "ETC-B040-000-KS-KIN(" & (rowNoChk.ToString("00") & ")"), "")
                    ReportText(report, "ETC-B040-000-KH-KIN(" & (rowNoChk.ToString("00") & ")"), HtsReportCommon.NRSetFormat(b04Kasan.M_HtsB04KasanMeisai(rowNo - 1).NKasanMeisaiShagaiKingaku, "#,###,###,###,###", 19, True))
                End If
            Next

            ' Subtraction counterpart of the block above. It needs JiyoGensan True and at least
            ' B04KaniGensanCnt + 1 rows, and uses slot 04 for the caption and sums. Example with 6
            ' rows: rows 4–6 are summed into slot 04.
            If JiyoGensan = True AndAlso (b04Gensan.M_HtsB04GenzanMeisai.Count >= B04KaniGensanCnt + 1) Then
                'gensan明細が5行以上の場合
                ReportText(report, "WA-B040-000-G-KBN-MEI(04)", "（次　葉　小　計）")

                ' As on the addition side, summing starts at position B04KaniGensanCnt, which is
                ' the first row the subtraction detail loop does not print.
                rowNo = 0
                For Each row As HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisaiRow In b04Gensan.M_HtsB04GenzanMeisai
                    rowNo += 1
                    If rowNo >= B04KaniGensanCnt Then
                        Dim genzanShagaiKbn As String = row.GenzanMeisaiShagaiKbn
                        ' Same ※ routing as for additions. Example: rows 4 and 5 both marked ※
                        ' with 100 and 50 give GS 150 and GH 0, and the GH zero prints blank.
                        If genzanShagaiKbn.IndexOf("※") <> -1 Then
                            genzanShagaiSonkinSum += row.GenzanMeisaiShagaiKingaku
                        Else
                            genzanShagaiSum += row.GenzanMeisaiShagaiKingaku
                        End If

                        genzanSogakuSum += row.GenzanMeisaiSogaku
                        genzanRyuhoSum += row.GenzanMeisaiRyuho
                    End If
                Next

                ' The subtraction subtotals land in slot 04, the slot the detail loop leaves free
                ' when the table overflows.
                ReportText(report, "WA-B040-000-G-01(04)", HtsReportCommon.NRSetFormat(genzanSogakuSum, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B040-000-G-02(04)", HtsReportCommon.NRSetFormat(genzanRyuhoSum, "#,###,###,###,###", 19, True))
                ReportText(report, "ETC-B040-000-GS-KIN(04)", HtsReportCommon.NRSetFormat(genzanShagaiSonkinSum, "#,###,###,###,###", 19, True))
                ReportText(report, "ETC-B040-000-GH-KIN(04)", HtsReportCommon.NRSetFormat(genzanShagaiSum, "#,###,###,###,###", 19, True))

                ' The 外※ label goes into the ※ class field only when ※ amounts exist. Otherwise
                ' the plain class field of slot 04 is cleared.
                If genzanShagaiSonkinSum <> 0 Then
                    ReportText(report, "ETC-B040-000-GS-KBN(04)", "外※")
                Else
                    ReportText(report, "ETC-B040-000-GH-KBN(04)", "")
                End If
            End If

            ' Same bound rule as for additions. Here the slot number equals the row position
            ' because no fixed items precede the G columns: 3 rows print slots 01–03, 4 rows print
            ' 01–04, and 6 rows print 01–03.
            For rowNo = 1 To If(b04Gensan.M_HtsB04GenzanMeisai.Count <= B04KaniGensanCnt, b04Gensan.M_HtsB04GenzanMeisai.Count, B04KaniGensanCnt - 1)
                ReportText(report, "WA-B040-000-G-KBN-MEI(" & (rowNo.ToString("00") & ")"), b04Gensan.M_HtsB04GenzanMeisai(rowNo - 1).NGenzanMeisaiKbn)
                ReportText(report, "WA-B040-000-G-01(" & (rowNo.ToString("00") & ")"), HtsReportCommon.NRSetFormat(b04Gensan.M_HtsB04GenzanMeisai(rowNo - 1).NGenzanMeisaiSogaku, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B040-000-G-02(" & (rowNo.ToString("00") & ")"), HtsReportCommon.NRSetFormat(b04Gensan.M_HtsB04GenzanMeisai(rowNo - 1).NGenzanMeisaiRyuho, "#,###,###,###,###", 19, True))
                Dim genzanShagaiKbn As String = b04Gensan.M_HtsB04GenzanMeisai(rowNo - 1).GenzanMeisaiShagaiKbn
                ' Each subtraction slot fills exactly one outflow pair, ※ or plain, and blanks the
                ' other. This mirrors the addition rows so the two sides read the same way on the
                ' form.
                If genzanShagaiKbn.IndexOf("※") <> -1 Then
                    ReportText(report, "ETC-B040-000-GS-KBN(" & (rowNo.ToString("00") & ")"), b04Gensan.M_HtsB04GenzanMeisai(rowNo - 1).NGenzanMeisaiShagaiKbn)
                    ReportText(report, "ETC-B040-000-GH-KBN(" & (rowNo.ToString("00") & ")"), "")
                    ReportText(report, "ETC-B040-000-GS-KIN(" & (rowNo.ToString("00") & ")"), HtsReportCommon.NRSetFormat(b04Gensan.M_HtsB04GenzanMeisai(rowNo - 1).NGenzanMeisaiShagaiKingaku, "#,###,###,###,###", 19, True))
                    ReportText(report, "ETC-B040-000-GH-KIN(" & (rowNo.ToString("00") & ")"), "")
                Else
                    ReportText(report, "ETC-B040-000-GS-KBN(" & (rowNo.ToString("00") & ")"), "")
                    ReportText(report, "ETC-B040-000-GH-KBN(" & (rowNo.ToString("00") & ")"), b04Gensan.M_HtsB04GenzanMeisai(rowNo - 1).NGenzanMeisaiShagaiKbn)
                    ReportText(report, "ETC-B040-000-GS-KIN(" & (rowNo.ToString("00") & ")"), "")
                    ReportText(report, "ETC-B040-000-GH-KIN(" & (rowNo.ToString("00") & ")"), HtsReportCommon.NRSetFormat(b04Gensan.M_HtsB04GenzanMeisai(rowNo - 1).NGenzanMeisaiShagaiKingaku, "#,###,###,###,###", 19, True))
                End If

            Next

            '様式の適用年度
            ReportText(report, "DEN-TEKIYONENDO", "令七・四・一")
        End Sub

        ''' <summary>
        ''' レポートの編集関数
        ''' </summary>
        ''' <param name="report">レポートエンジン</param>
        ''' <param name="objname">タグ名称</param>
        ''' <param name="value">値</param>
        ''' <remarks>指定したタグと、タグ名称に-Sを付けたタグに値をセットする
        ''' </remarks>
        Private Sub ReportText(ByVal report As FrameWork.Report.Engine.EngineBase, ByVal objname As String, ByVal value As Object)
            ' Every value is written to the tag and to the same tag with -S appended, so either
            ' copy of a field on the form receives the same text. A missing tag is left to the
            ' engine's Text handling.
            report.Text(objname, value)
            report.Text(objname & "-S", value)
        End Sub
    End Class
End Namespace

' Prints a form, one "CORET401" page per pass, with an addition-side detail list and a
' subtraction-side detail list side by side. OutputEdit pages through both lists together. On each
' page it writes the header, then calls one detail function per side; each function prints up to
' MeisaiCnt rows and returns the index of the next unprinted row. Once a side's rows run out, a
' subtotal row is printed for it a single time, either summed here or taken from stored totals.
' The caller's Kani, JiyoKasan and JiyoGensan settings and the two subtotal flags are the only
' state shared across pages. Every field is written through ReportText.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.Report2025
''' <summary>
''' The caller must set Kani, JiyoKasan and JiyoGensan before OutputEdit: Kani chooses the first
''' detail row, and the other two decide whether each side is printed at all.
''' </summary>
<ClassVersionAttribute("11.2.0")> _
Public Class HtsB04xJiyoDenEdit
      Inherits EditBase
    '************************************************************************************
    '　機能： 特例措置対象法人の交際費等の損金算入の計算明細書（令和7年4月1日改正対応版）(別表十五(四十)エディット処理クラス)
    '****プロシージャ呼び出し****
    '　① OutputEdit                        -   エディット
    '　② OutPutPageB04JiyoHeader			  -	ヘッダ部出力
    '　③ OutPutPageB04KasanDetail          - 	加算側明細部出力
    '　④ OutPutPageB04GensanDetail		  -	減算側明細部出力
    '****他クラス****
    '　①	HtsDataXXX - Dataクラス
    '****履歴****
    '　　作成日　:　2025/03/03
    '************************************************************************************
    Private Const ClassName As String = "HtsB04xJiyoDenEdit"

    ' 加算側明細の開始番号
    Private Const B04KasanCnt As Integer = 1
    ' 減算側明細の開始番号
    Private Const B04GensanCnt As Integer = 1
    ' 加算側明細の開始番号（簡易控除適用の場合）
    Private Const B04KaniKasanCnt As Integer = 4
    ' 減算側明細の開始番号（簡易控除適用の場合）
    Private Const B04KaniGensanCnt As Integer = 4
    '<!~~20230403　UPG 令和5年4月1日施行改正対応　STR~~>
    ' 明細部1に印字する明細行数
    Private Const MeisaiCnt As Integer = 20
    '<!~~20230403　UPG 令和5年4月1日施行改正対応　END~~>
    ' 簡易控除フラグ
    Private m_Kani As Boolean
    ' 事業年度.加算側_最新更新フラグ
    Private m_JiyoKasan As Boolean
    ' 事業年度.減算側_最新更新フラグ
    Private m_JiyoGensan As Boolean
    '<!~~ 20210107 処理追加 STR~~>
    ' 小計印字フラグ
    Private m_shokeiKasan As Boolean = False
    ''' <summary>
    ''' A side whose rows have run out is still called on every later page while the other side
    ''' continues, so this flag is what stops its subtotal from being written again.
    ''' </summary>
    Private m_shokeiGensan As Boolean = False
    '<!~~ 20210107 処理追加 END~~>

    Friend Property Kani() As Boolean
        Get
            Return m_Kani
        End Get
        Set(ByVal value As Boolean)
            m_Kani = value
        End Set
    End Property
    ''' <summary>
    ''' When False, OutputEdit skips the addition side entirely, printing neither its rows nor its
    ''' subtotal.
    ''' </summary>
    Friend Property JiyoKasan() As Boolean
        Get
            Return m_JiyoKasan
        End Get
        Set(ByVal Value As Boolean)
            m_JiyoKasan = Value
        End Set
    End Property
    ''' <summary>
    ''' When False, the subtraction side is skipped entirely, printing neither its rows nor its
    ''' subtotal.
    ''' </summary>
    Friend Property JiyoGensan() As Boolean
        Get
            Return m_JiyoGensan
        End Get
        Set(ByVal Value As Boolean)
            m_JiyoGensan = Value
        End Set
    End Property
    ''' <summary>
    ''' Each detail function returns the 1-based index of the next unprinted row. With 45 addition
    ''' rows, 10 subtraction rows and Kani False, the addition side prints rows 1–20, 21–40 and
    ''' 41–45 over three pages. The subtraction side prints all 10 rows plus its subtotal on page
    ''' one, then nothing on pages two and three.
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
        'NEXTレコードコード
        Dim nextKasanCode As Integer = 0
        Dim nextGensanCode As Integer = 0

        ' These copies are used only for the row counts in the loop test; the detail functions
        ' merge their own copies from info.Data on every page.
        Dim B04Kasan As New HtsB04KasanMeisaiData
        Dim B04Gensan As New HtsB04GenzanMeisaiData
        '<!~~ 20240901　UPG　STR~~>
        Dim basicInfo As New HtsBasicInfoData
        '<!~~ 20240901 UPG END~~>

        B04Kasan.Merge(info.Data.Tables("M_HtsB04KasanMeisai"))
        B04Gensan.Merge(info.Data.Tables("M_HtsB04GenzanMeisai"))
        '<!~~ 20240901 UPG STR~~>
        basicInfo.Merge(info.Data.Tables("M_HtsBasicInfo"))
        '<!~~ 20240901 UPG END~~>
        '<!~~ 20210107 UPG 明細数変更 STR~~>
        If Kani = True Then
            ' In Kani mode both sides start at the 4th row, so rows 1–3 are never printed as
            ' detail lines; the Kani subtotal sums below skip the same first three rows.
            nextKasanCode = B04KaniKasanCnt
            nextGensanCode = B04KaniGensanCnt
        Else
            nextKasanCode = B04KasanCnt
            nextGensanCode = B04GensanCnt
        End If
        '<!~~ 20210107 UPG 明細数変更 END~~>

        '共通項目
        Dim Common As New CmmKomonsakiInfoData
        'データをマージする
        Common.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))

        ' The loop runs while either side still has a row at or after its next index. If both
        ' sides have fewer rows than their start index from the outset, no page is opened: for
        ' example, Kani with 3 rows on each side gives 3 < 4 on both sides and prints nothing.
        While Not (B04Kasan.M_HtsB04KasanMeisai.Count < nextKasanCode And B04Gensan.M_HtsB04GenzanMeisai.Count < nextGensanCode)

            ' The Finally below closes this page even if writing a field throws, so a failure
            ' never leaves a form open.
            Report.FormOpen("CORET401", False)

            Try
                PositionSetting(Report, info)

                ' The header is repeated on every page.
                OutPutPageB04JiyoHeader(Report, Common, basicInfo)

                If JiyoKasan = True Then
                    '加算側印字
                    nextKasanCode = OutPutPageB04KasanDetail(Report, info, nextKasanCode)
                Else
                    ' When this side is not printed, its counter moves past the last row, so
                    ' only the other side keeps the loop going.
                    nextKasanCode = B04Kasan.M_HtsB04KasanMeisai.Count + 1
                End If
                If JiyoGensan = True Then
                    '減算側印字
                    nextGensanCode = OutPutPageB04GensanDetail(Report, info, nextGensanCode)
                Else
                    nextGensanCode = B04Gensan.M_HtsB04GenzanMeisai.Count + 1
                End If
                ' Layers are chosen after the page's content is written and before the page is
                ' closed.
                SetLayer(Report)

            Finally

                Report.FormClose()

            End Try
        End While
    End Sub
    Private Sub SetLayer(ByVal report As EngineBase)
        ' Only the InBusinessTaxFormal print kind changes the layers, to "A,C";
        ' InResidentTaxFormal and every other kind leave the form as it is.
        Select Case ReportCommonInfo.Instance.PrintSyurui
            Case PrintSyurui.InResidentTaxFormal '第六号様式
            Case PrintSyurui.InBusinessTaxFormal '第二十号様式
                report.LayerSet("A,C")
        End Select
    End Sub
    '****************************************
    '* 機能         :特例措置対象法人の交際費等の損金算入の計算明細書（中小企業者等）ヘッダー部出力
    '****************************************
    Private Sub OutPutPageB04JiyoHeader(ByVal report As EngineBase, ByVal common As CmmKomonsakiInfoData, ByVal basicInfo As HtsBasicInfoData)

        ' The fiscal year start and end come from the current user context rather than from
        ' info.Data, formatted by CreateDateString with both flags False.
        ReportText(report, "WR-B000-000-ZGYO-ZI", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, False, False))
        '事業年度(終了)
        ReportText(report, "WR-B000-000-ZGYO-IT", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, False, False))
        ReportText(report, "WA-B000-000-H-MEI", UserContext.Komonsaki.Name)
        ' This is a fixed literal, identical on every page whatever the data.
        ReportText(report, "DEN-TEKIYONENDO", "令七・四・一")
    End Sub
    '****************************************
    '* 機能         :特例措置対象法人の交際費等の損金算入の計算明細書（中小企業者等）加算側の明細部出力
    '****************************************
    Private Function OutPutPageB04KasanDetail(ByVal report As EngineBase, ByVal info As OutputInfoItem, ByVal KasanMeisaiId As Integer) As Integer
        ' detailID is the print slot on the current page (1 to MeisaiCnt) and restarts at 1 on
        ' each call, while KasanMeisaiId indexes rows across all pages.
        Dim detailID As Integer = 1

        Dim B04 As New HtsB04Data
        Dim B04Kasan As New HtsB04KasanMeisaiData
        Dim B04Beppyo As New HtsBeppyoRelationData

        ' The tables are merged afresh from info.Data on each call, so each page works on its own
        ' copies.
        B04.Merge(info.Data.Tables("M_HtsB04"))
        B04Kasan.Merge(info.Data.Tables("M_HtsB04KasanMeisai"))
        B04Beppyo.Merge(info.Data.Tables("M_HtsBeppyoRelation"))


        '<!~~ 20240901 UPG STR~~>
        While B04Kasan.M_HtsB04KasanMeisai.Count >= KasanMeisaiId _
        AndAlso MeisaiCnt >= detailID

            ' Item takes a 0-based position, hence the -1 on the 1-based row index.
            OutoutKasanDetailRow(report, detailID, B04Kasan.M_HtsB04KasanMeisai.Item(KasanMeisaiId - 1))

            KasanMeisaiId = KasanMeisaiId + 1
            detailID = detailID + 1
        End While
        '<!~~ 20240901 UPG END~~>

        '小計行を追加
        Dim SyokeiKingaku As Decimal
        Dim SyokeiShagaiKingaku As Decimal
        Dim SyokeiShagaiKingakuSoto As Decimal
        Dim SyokeiShagaiKingakuIchiran As Decimal

        ' The subtotal goes on the page where the last addition row was printed, that is, once the
        ' index has passed the row count: 45 rows printed from index 41 end at 46, and 45 < 46
        ' triggers it. Both branches index the first row of their table, so M_HtsBeppyoRelation,
        ' and in the second branch M_HtsB04, must each hold at least one row.
        If B04Kasan.M_HtsB04KasanMeisai.Count < KasanMeisaiId And Not m_shokeiKasan Then
            '加算側の明細をすべて出力した場合小計行を追加する

            '<!~~ 20240901 UPG STR~~>
            If B04Beppyo.M_HtsBeppyoRelation.Item(0).ShotokuCalcStyleKbn = "1" Then
                '<!~~ 20240901 UPG END~~>
                '簡易控除を適用している場合
                m_Kani = True
                ' i counts rows from 1 in table order, so only the 4th row onward is summed: for
                ' Sogaku values 100, 200, 300, 400 and 500, the first subtotal is 400 + 500 = 900.
                ' m_Kani is set True just above, but OutputEdit reads Kani only before its loop,
                ' so the change affects later OutputEdit calls rather than the current paging.
                Dim i As Integer
                i = 0
                For Each row As HtsB04KasanMeisaiData.M_HtsB04KasanMeisaiRow In B04Kasan.M_HtsB04KasanMeisai
                    i = i + 1
                    '4以降を足しこむ
                    If i >= B04KaniKasanCnt Then
                        ' The sums add the plain amount columns, while each detail row prints the
                        ' N-prefixed columns.
                        SyokeiShagaiKingakuIchiran = SyokeiShagaiKingakuIchiran + row.KasanMeisaiSogaku
                        SyokeiKingaku = SyokeiKingaku + row.KasanMeisaiRyuho
                        ' Amounts whose classification contains "※" go to a separate sum, which is
                        ' printed in the KIGOU field and, when nonzero, adds the "外※" mark.
                        If row.KasanMeisaiShagaiKbn.IndexOf("※") <> -1 Then
                            SyokeiShagaiKingakuSoto = SyokeiShagaiKingakuSoto + row.KasanMeisaiShagaiKingaku
                        Else
                            SyokeiShagaiKingaku = SyokeiShagaiKingaku + row.KasanMeisaiShagaiKingaku
                        End If
                    End If
                Next
                ReportText(report, "WA-B040-001-KG-01", HtsReportCommon.NRSetFormat(SyokeiShagaiKingakuIchiran, "#,###,###,###,##0", 19, True))
                ReportText(report, "WA-B040-001-KG-02", HtsReportCommon.NRSetFormat(SyokeiKingaku, "#,###,###,###,##0", 19, True))
                ReportText(report, "WA-B040-001-KG-03", HtsReportCommon.NRSetFormat(SyokeiShagaiKingaku, "#,###,###,###,##0", 19, True))
                If SyokeiShagaiKingakuSoto <> 0 Then
                    ReportText(report, "WA-SOTO-KOME", "外" & "※")
                End If
                ' This pattern ends in "#" rather than the "0" used for the three totals above.
                ReportText(report, "WA-B040-001-KG-03-KIGOU", HtsReportCommon.NRSetFormat(SyokeiShagaiKingakuSoto, "#,###,###,###,###", 19, True))
            Else
                '個別計算の場合
                ReportText(report, "WA-B040-001-KG-01", HtsReportCommon.NRSetFormat(B04.M_HtsB04(0).NKasanJiyoTotalSogaku, "#,###,###,###,##0", 19, True))
                ' In this branch the subtotals are copied from the stored totals in the first
                ' M_HtsB04 row instead of being summed here.
                ReportText(report, "WA-B040-001-KG-02", HtsReportCommon.NRSetFormat(B04.M_HtsB04(0).NKasanJiyoTotalRyuho, "#,###,###,###,##0", 19, True))
                ',**20040618商工会議所対応**
                If B04.M_HtsB04(0).KasanJiyoTotalShagaiKingakuSotogaki <> 0 Then
                    ReportText(report, "WA-SOTO-KOME", "外" & "※")
                End If
                ReportText(report, "WA-B040-001-KG-03", HtsReportCommon.NRSetFormat(B04.M_HtsB04(0).NKasanJiyoTotalShagaiKingaku, "#,###,###,###,##0", 19, True))
                ReportText(report, "WA-B040-001-KG-03-KIGOU", HtsReportCommon.NRSetFormat(B04.M_HtsB04(0).NKasanJiyoTotalShagaiKingakuSotogaki, "#,###,###,###,###", 19, True))
                ',**end**
            End If
            ' Set in both branches, so after this page the subtotal is not written again for this
            ' instance.
            m_shokeiKasan = True
        End If

        ' OutputEdit resumes the next page at this index, and a value above the row count tells it
        ' that this side is finished.
        Return KasanMeisaiId
    End Function
    Private Sub OutoutKasanDetailRow(ByVal report As EngineBase, ByVal detailid As Integer, ByVal rowKasan As HtsB04KasanMeisaiData.M_HtsB04KasanMeisaiRow)
        ' Every field name gets the two-digit slot suffix: slot 7 writes names ending in "(07)".
        ReportText(report, "WA-B040-001-KM-KBN-MEI(" & detailid.ToString("00") & ")", rowKasan.KasanMeisaiKbn)
        ReportText(report, "WA-B040-001-KM-01(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowKasan.NKasanMeisaiSogaku, "#,###,###,###,###", 19, True))
        ReportText(report, "WA-B040-001-KM-02(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowKasan.NKasanMeisaiRyuho, "#,###,###,###,###", 19, True))

        Dim KasanMeisaiShagaiKbn As String = rowKasan.KasanMeisaiShagaiKbn
        ' The classification decides which column pair receives the amount, the KS pair when it
        ' contains "※" and the KH pair otherwise. The other pair is written with "", so each slot
        ' shows only one of them.
        If KasanMeisaiShagaiKbn.IndexOf("※") <> -1 Then
            ReportText(report, "ETC-B040-001-KS-KBN(" & detailid.ToString("00") & ")", rowKasan.KasanMeisaiShagaiKbn)
            ReportText(report, "ETC-B040-001-KH-KBN(" & detailid.ToString("00") & ")", "")
            ReportText(report, "ETC-B040-001-KS-KIN(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowKasan.NKasanMeisaiShagaiKingaku, "#,###,###,###,###", 19, True))
            ReportText(report, "ETC-B040-001-KH-KIN(" & detailid.ToString("00") & ")", "")
        Else
            ReportText(report, "ETC-B040-001-KS-KBN(" & detailid.ToString("00") & ")", "")
            ReportText(report, "ETC-B040-001-KH-KBN(" & detailid.ToString("00") & ")", rowKasan.KasanMeisaiShagaiKbn)
            ReportText(report, "ETC-B040-001-KS-KIN(" & detailid.ToString("00") & ")", "")
            ReportText(report, "ETC-B040-001-KH-KIN(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowKasan.NKasanMeisaiShagaiKingaku, "#,###,###,###,###", 19, True))
        End If
    End Sub
    '****************************************
    '* 機能         :特例措置対象法人の交際費等の損金算入の計算明細書（中小企業者等）減算側の明細部出力
    '****************************************
    Private Function OutPutPageB04GensanDetail(ByVal report As EngineBase, ByVal info As OutputInfoItem, ByVal GensanMeisaiId As Integer) As Integer
        ' This follows the same paging as the addition side: detailID is the slot on this page,
        ' GensanMeisaiId is the 1-based row index across pages, and the next index is returned.
        Dim detailID As Integer = 1

        Dim B04 As New HtsB04Data
        Dim B04Gensan As New HtsB04GenzanMeisaiData
        Dim B04Beppyo As New HtsBeppyoRelationData

        B04.Merge(info.Data.Tables("M_HtsB04"))
        B04Gensan.Merge(info.Data.Tables("M_HtsB04GenzanMeisai"))
        B04Beppyo.Merge(info.Data.Tables("M_HtsBeppyoRelation"))

        '<!~~ 20240901 UPG STR~~>
        While B04Gensan.M_HtsB04GenzanMeisai.Count >= GensanMeisaiId _
        AndAlso MeisaiCnt >= detailID

            ' Item takes a 0-based position, hence the -1.
            OutoutGensanDetailRow(report, detailID, B04Gensan.M_HtsB04GenzanMeisai.Item(GensanMeisaiId - 1))

            GensanMeisaiId = GensanMeisaiId + 1
            detailID = detailID + 1
        End While
        '<!~~ 20240901 UPG END~~>

        '小計行を追加
        Dim SyokeiKingaku As Decimal
        Dim SyokeiShagaiKingaku As Decimal
        Dim SyokeiShagaiKingakuSoto As Decimal
        Dim SyokeiShagaiKingakuIchiran As Decimal

        ' The same once-only rule applies here: the subtotal is printed when the index passes the
        ' row count and m_shokeiGensan is still False.
        If B04Gensan.M_HtsB04GenzanMeisai.Count < GensanMeisaiId And Not m_shokeiGensan Then
            '減算側の明細をすべて出力した場合小計行を追加する

            '<!~~ 20240901 UPG STR~~>
            If B04Beppyo.M_HtsBeppyoRelation.Item(0).ShotokuCalcStyleKbn = "1" Then
                '<!~~ 20240901 UPG END~~>
                '簡易控除を適用している場合
                m_Kani = True

                Dim i As Integer
                i = 0
                For Each row As HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisaiRow In B04Gensan.M_HtsB04GenzanMeisai
                    ' As on the addition side, i counts rows from 1 and the test below keeps only
                    ' the 4th row onward.
                    i = i + 1
                    '4以降を足しこむ
                    If B04KaniGensanCnt <= i Then
                        SyokeiShagaiKingakuIchiran = SyokeiShagaiKingakuIchiran + row.GenzanMeisaiSogaku
                        SyokeiKingaku = SyokeiKingaku + row.GenzanMeisaiRyuho

                        ' "※" rows feed the separate sum printed in the KIGOU field; all other
                        ' rows feed the GG-03 total.
                        If row.GenzanMeisaiShagaiKbn.IndexOf("※") <> -1 Then
                            SyokeiShagaiKingakuSoto = SyokeiShagaiKingakuSoto + row.GenzanMeisaiShagaiKingaku
                        Else
                            SyokeiShagaiKingaku = SyokeiShagaiKingaku + row.GenzanMeisaiShagaiKingaku
                        End If

                    End If
                Next
                ReportText(report, "WA-B040-001-GG-01", HtsReportCommon.NRSetFormat(SyokeiShagaiKingakuIchiran, "#,###,###,###,##0", 19, True))
                ReportText(report, "WA-B040-001-GG-02", HtsReportCommon.NRSetFormat(SyokeiKingaku, "#,###,###,###,##0", 19, True))
                ReportText(report, "WA-B040-001-GG-03", HtsReportCommon.NRSetFormat(SyokeiShagaiKingaku, "#,###,###,###,##0", 19, True))
                ReportText(report, "WA-B040-001-GG-03-KIGOU", HtsReportCommon.NRSetFormat(SyokeiShagaiKingakuSoto, "#,###,###,###,###", 19, True))
            Else
                '個別計算の場合
                ReportText(report, "WA-B040-001-GG-01", HtsReportCommon.NRSetFormat(B04.M_HtsB04(0).NGenzanJiyoTotalSogaku, "#,###,###,###,##0", 19, True))
                ' These totals come from the first M_HtsB04 row instead of being summed.
                ReportText(report, "WA-B040-001-GG-02", HtsReportCommon.NRSetFormat(B04.M_HtsB04(0).NGenzanJiyoTotalRyuho, "#,###,###,###,##0", 19, True))
                ',**20040618商工会議所対応**
                ReportText(report, "WA-B040-001-GG-03-KIGOU", HtsReportCommon.NRSetFormat(B04.M_HtsB04(0).NGenzanJiyoTotalShagaiKingakuSotogaki, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B040-001-GG-03", HtsReportCommon.NRSetFormat(B04.M_HtsB04(0).NGenzanJiyoTotalShagaiKingaku, "#,###,###,###,##0", 19, True))
                ',**end**
            End If
            ' This stops later pages, where this side has no rows left, from printing the subtotal
            ' again.
            m_shokeiGensan = True
        End If

        Return GensanMeisaiId
    End Function
    Private Sub OutoutGensanDetailRow(ByVal report As EngineBase, ByVal detailid As Integer, ByVal rowGensan As HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisaiRow)
        ReportText(report, "WA-B040-001-GM-KBN-MEI(" & detailid.ToString("00") & ")", rowGensan.GenzanMeisaiKbn)
        ReportText(report, "WA-B040-001-GM-01(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowGensan.NGenzanMeisaiSogaku, "#,###,###,###,###", 19, True))
        ReportText(report, "WA-B040-001-GM-02(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowGensan.NGenzanMeisaiRyuho, "#,###,###,###,###", 19, True))

        Dim GensanMeisaiShagaiKbn As String = rowGensan.GenzanMeisaiShagaiKbn
        ' As on the addition side, "※" routes the amount to the GS pair and otherwise to the GH
        ' pair, and the unused pair is written with "".
        If GensanMeisaiShagaiKbn.IndexOf("※") <> -1 Then
            ReportText(report, "ETC-B040-001-GS-KBN(" & detailid.ToString("00") & ")", rowGensan.GenzanMeisaiShagaiKbn)
            ReportText(report, "ETC-B040-001-GH-KBN(" & detailid.ToString("00") & ")", "")
            ReportText(report, "ETC-B040-001-GS-KIN(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowGensan.NGenzanMeisaiShagaiKingaku, "#,###,###,###,###", 19, True))
            ReportText(report, "ETC-B040-001-GH-KIN(" & detailid.ToString("00") & ")", "")
        Else
            ReportText(report, "ETC-B040-001-GS-KBN(" & detailid.ToString("00") & ")", "")
            ReportText(report, "ETC-B040-001-GH-KBN(" & detailid.ToString("00") & ")", rowGensan.GenzanMeisaiShagaiKbn)
            ReportText(report, "ETC-B040-001-GS-KIN(" & detailid.ToString("00") & ")", "")
            ReportText(report, "ETC-B040-001-GH-KIN(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowGensan.NGenzanMeisaiShagaiKingaku, "#,###,###,###,###", 19, True))
        End If
    End Sub
    'テキスト項目の書き込み
    Private Sub ReportText(ByVal report As EngineBase, ByVal objname As String, ByVal value As Object)

        ' Each value is written twice, to the named object and to the same name plus "-S", so
        ' every field this class fills has a "-S" twin on the form.
        report.Text(objname, value)
        report.Text(objname & "-S", value)
    End Sub
End Class
End Namespace

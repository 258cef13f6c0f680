' Fills the breakdown form of the base amount for one business year: a header with the year span
' and name, then pages of addition rows and deduction rows, at most sixteen of each per page.
' OutputEdit drives a page loop. Each pass opens the form, prints the header, and lets the
' addition and deduction functions advance their own 1-based record positions. Each side prints
' its column totals once, on the page where its table runs out. Rows and totals are range-checked
' and text is length-checked, and a failure sets a shared page flag that SetLayer turns into a
' layer choice before the page closes.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.Report2025

    ''' <summary>
    '''（HtsB04xJiyoEdit）算定基礎額の内訳版
    ''' 
    ''' 　＜ヘッダー項目＞
    '''  事業年度-事業年度（自）
    '''  事業年度-事業年度（至）
    '''  氏名又は名称
    ''' 
    ''' 　＜明細項目＞
    '''  １+２＝３
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    '''  ver.11.2.0 (2012.7) 簡易版対応
    '''  ver.11.1.0 (2011.10)
    ''' </history>
    <ClassVersionAttribute("11.2.0")> _
    Public Class HtsB04xJiyoEdit
        Inherits EditBase

#Region "定数定義 "

        '<remarks>クラス名</remarks> 
        Private Const ClassName As String = "HtsB04xJiyoEdit"

        '加算／減算欄最大数
        Private Const B04KasanCnt As Integer = 1
        ''' <summary>
        ''' The deduction counterpart of the addition start value above, used by the individual
        ''' version.
        ''' </summary>
        Private Const B04GensanCnt As Integer = 1
        ''' <summary>
        ''' Although they sit under the column-maximum heading, OutputEdit uses these four values as
        ''' the 1-based position of the first record to print. A value of 1 starts at the first row.
        ''' A value of 5 makes the simple version begin at the fifth row, so this class prints none
        ''' of the first four rows of either table.
        ''' </summary>
        Private Const B04KaniKasanCnt As Integer = 5
        Private Const B04KaniGensanCnt As Integer = 5

        '<remarks>帳票テンプレートの明細行数</remarks>
        Private Const MeisaiCnt As Integer = 16

        '<remarks>金額の上限値／下限値</remarks>
        Private Const limitMaxVal As Decimal = 999999999999D
        ''' <summary>
        ''' An amount outside plus or minus 999,999,999,999, longer than twelve digits, does not
        ''' stop output. It only marks the page for the alternative layer, and the value is still
        ''' printed.
        ''' </summary>
        Private Const limitMinVal As Decimal = -999999999999D

#End Region

#Region "フィールド "
        ''' <summary>
        ''' Per-page marker. OutputEdit clears it as each page opens, the row and total routines set
        ''' it when a value fails a check, and SetLayer reads it before the page closes. A bad value
        ''' therefore affects only the layer of its own page.
        ''' </summary>
        Private layerFlag As Boolean = False

        '<remarks>簡易版のフラグ</remarks>
        Private m_Kani As Boolean

        '<remarks>事業年度の加算欄を表示するフラグ</remarks>
        Private m_JiyoKasan As Boolean

        '<remarks>事業年度の減算欄を表示するフラグ</remarks>
        Private m_JiyoGensan As Boolean

        '<remarks>事業年度小計の加算欄</remarks>
        Private m_shokeiKasan As Boolean = False

        '<remarks>事業年度小計の減算欄</remarks>
        Private m_shokeiGensan As Boolean = False

#End Region

#Region "プロパティ "

        '<summary>
        '簡易版
        '</summary>
        Friend Property Kani() As Boolean
            Get
                ' The caller sets this before OutputEdit runs. True makes both tables start
                ' printing at their fifth record instead of their first.
                Return Me.m_Kani
            End Get
            Set(value As Boolean)
                Me.m_Kani = value
            End Set
        End Property

        '<summary>
        '事業年度の加算欄
        '</summary>
        Friend Property JiyoKasan() As Boolean
            Get
                ' When False, OutputEdit prints no addition rows or addition totals, and it treats
                ' the addition table as exhausted after the first page.
                Return Me.m_JiyoKasan
            End Get
            Set(value As Boolean)
                Me.m_JiyoKasan = value
            End Set
        End Property

        '<summary>
        '事業年度の減算欄
        '</summary>
        Friend Property JiyoGensan() As Boolean
            Get
                ' When False, the deduction side is skipped in the same way: no deduction rows or
                ' totals, and the table counts as exhausted after the first page.
                Return Me.m_JiyoGensan
            End Get
            Set(value As Boolean)
                Me.m_JiyoGensan = value
            End Set
        End Property

#End Region

#Region "メソッド "

        ''' <summary>
        ''' 編集処理のメインメソッド
        ''' </summary>
        ''' <param name="Report">レポートエンジン</param>
        ''' <param name="info">データクラス</param>
        ''' <remarks></remarks>
        Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
            ' Each counter holds the 1-based position of the next record to print in its table.
            ' Each detail function takes the current position and returns it advanced, so the
            ' position carries over from one page to the next.
            Dim kasanCount As Integer = 0
            Dim gensanCount As Integer = 0
            Dim htsB04KasanMeisai As New HtsB04KasanMeisaiData
            Dim htsB04GensanMeisai As New HtsB04GenzanMeisaiData
            Dim basicInfo As New HtsBasicInfoData
            ' Each source table is copied into a typed dataset so its rows can be counted and
            ' indexed. The detail functions repeat this copy on every page for their own reading.
            htsB04KasanMeisai.Merge(info.Data.Tables("M_HtsB04KasanMeisai"))
            htsB04GensanMeisai.Merge(info.Data.Tables("M_HtsB04GenzanMeisai"))
            basicInfo.Merge(info.Data.Tables("M_HtsBasicInfo"))

            If Kani Then
                '簡易版
                kasanCount = B04KaniKasanCnt
                gensanCount = B04KaniGensanCnt
            Else
                '個別版
                kasanCount = B04KasanCnt
                gensanCount = B04GensanCnt
            End If

            Dim common As New CmmKomonsakiInfoData
            common.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))

            ' The loop runs while either table still holds a record at its current position.
            ' Example, individual version with 20 addition rows and 3 deduction rows. Page 1
            ' prints additions 1 to 16, plus deductions 1 to 3 with the deduction totals, leaving
            ' positions 17 and 4. Page 2 prints additions 17 to 20 with their totals, and the
            ' deduction side prints nothing. Positions 21 and 4 then end the loop. If both tables
            ' are shorter than their start position, no page is printed.
            Do Until (Not htsB04KasanMeisai.M_HtsB04KasanMeisai.Count >= kasanCount And Not htsB04GensanMeisai.M_HtsB04GenzanMeisai.Count >= gensanCount)
                ' Each pass fills one page of the form. The Finally block closes the page even
                ' when filling it throws.
                Report.FormOpen("CORHT401", False)

                ' レイヤー用フラグ(変更がない場合はAレイヤー、
                '                 変更がある場合は[Bレイヤー]を表示するように制御)
                layerFlag = False

                Try
                    '帳票フォームの初期設定
                    PositionSetting(Report, info, "HtsB04EditControl")
                    ' The header is repeated on every page, so continuation pages carry the same
                    ' year span and name.
                    OutPutPageB04JiyoHeader(Report, common, basicInfo)
                    '加算欄
                    If JiyoKasan Then
                        ' Prints up to sixteen rows from the current position and returns the
                        ' position just after the last row printed.
                        kasanCount = OutPutPageB04KasanDetail(Report, info, kasanCount)
                    Else
                        ' With the column hidden, the number moves past the last record, so
                        ' this side's loop condition fails at once.
                        kasanCount = htsB04KasanMeisai.M_HtsB04KasanMeisai.Count + 1
                    End If
                    '減算欄
                    If JiyoGensan Then
                        ' Runs after the addition side on the same page, so both columns share the
                        ' page and its layer flag.
                        gensanCount = OutPutPageB04GensanDetail(Report, info, gensanCount)
                    Else
                        gensanCount = htsB04GensanMeisai.M_HtsB04GenzanMeisai.Count + 1
                    End If
                    'レイヤー設定
                    SetLayer(Report, layerFlag)

                Finally
                    ' Closing follows SetLayer, so the layer choice is made while the page is
                    ' still open.
                    Report.FormClose()
                End Try
            Loop

        End Sub

        ''' <summary>
        ''' レイヤー設定
        ''' </summary>
        ''' <param name="report">レポートエンジン</param>
        ''' <param name="layerFlag">レイヤー用フラグ</param>
        ''' <remarks></remarks>
        Private Sub SetLayer(ByVal report As EngineBase, ByVal layerFlag As Boolean)
            ' Only the URA print type chooses layers, and JYOHOU or any other value leaves the
            ' form's layers untouched. Layer C is shown in both URA cases, and the flag picks B
            ' instead of A.
            Select Case ReportCommonInfo.Instance.PrintSyurui
                Case PrintSyurui.JYOHOU
                    'レイヤー設定なし
                Case PrintSyurui.URA
                    Dim layerName As String
                    If layerFlag Then
                        layerName = "B,C"
                    Else
                        layerName = "A,C"
                    End If
                    report.LayerSet(layerName)
            End Select
        End Sub

        ''' <summary>
        ''' （01-02-s）ヘッダー項目
        ''' </summary>
        ''' <param name="report">レポートエンジン</param>
        ''' <remarks></remarks>
        Private Sub OutPutPageB04JiyoHeader(ByVal report As EngineBase, ByVal common As CmmKomonsakiInfoData, ByVal basicInfo As HtsBasicInfoData)
            ' The header values come from the client record in UserContext, not from the tables
            ' passed in. ReportText writes each value to both the plain field and its -S twin.
            ReportText(report, "WR-B000-000-ZGYO-ZI", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, False, False))
            ReportText(report, "WR-B000-000-ZGYO-IT", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, False, False))
            ReportText(report, "WA-B000-000-H-MEI", UserContext.Komonsaki.Name)

            ' This fixed text goes only to the single DEN-TEKIYONENDO field, with no -S copy, and
            ' only when the Etax setting is on.
            If ReportCommonInfo.Instance.Etax Then
                report.Text("DEN-TEKIYONENDO", "令七・四・一")
            End If
        End Sub

        ''' <summary>
        ''' （02-01～05-1～5-01～02）加算欄
        ''' </summary>
        ''' <param name="report">レポートエンジン</param>
        ''' <param name="info">データクラス</param>
        ''' <param name="kasanMeisaiId">現在データ明細数</param>
        ''' <remarks></remarks>
        Private Function OutPutPageB04KasanDetail(ByVal report As EngineBase, ByVal info As OutputInfoItem, _
                                                       ByVal kasanMeisaiId As Integer) As Integer
            'データインスタンス生成
            Dim htsB04KasanMeisai As New HtsB04KasanMeisaiData
            Dim htsB04 As New HtsB04Data
            htsB04KasanMeisai.Merge(info.Data.Tables("M_HtsB04KasanMeisai"))
            htsB04.Merge(info.Data.Tables("M_HtsB04"))

            ' detailIdx is the row slot on the page, from 1 to 16, and is separate from the record
            ' position. The loop stops at whichever runs out first.
            Dim detailIdx As Integer = 1
            While htsB04KasanMeisai.M_HtsB04KasanMeisai.Count >= kasanMeisaiId AndAlso _
                    detailIdx <= MeisaiCnt
                ' Positions are 1-based while rows are indexed from zero, so position 5 reads the
                ' row at index 4.
                OutoutKasanDetailRow(report, detailIdx, htsB04KasanMeisai.M_HtsB04KasanMeisai(kasanMeisaiId - 1))
                kasanMeisaiId += 1
                detailIdx += 1
            End While
            ' Totals print once, on the first call where the position has passed the last record.
            ' That is the page holding the final rows, or the first page if the table is shorter
            ' than its start position. m_shokeiKasan records that the totals were printed, and
            ' nothing in this class clears it.
            If htsB04KasanMeisai.M_HtsB04KasanMeisai.Count < kasanMeisaiId And m_shokeiKasan = False Then
                '合計出力
                'テキスト合計（個別版）
                ' (2011/09/28)
                ReportText(report, "WA-B040-001-KG-01", HtsReportCommon.NRSetFormat(htsB04.M_HtsB04(0).NKasanJiyoTotalSogaku, "#,###,###,###,##0", 19, True))
                ReportText(report, "WA-B040-001-KG-02", HtsReportCommon.NRSetFormat(htsB04.M_HtsB04(0).NKasanJiyoTotalRyuho, "#,###,###,###,##0", 19, True))
                ' The KIGOU field is written only for a non-zero amount, so a zero leaves it
                ' blank. The plain amount field is always written.
                If htsB04.M_HtsB04(0).KasanJiyoTotalShagaiKingakuSotogaki <> Decimal.Zero Then
                    ReportText(report, "WA-B040-001-KG-03-KIGOU", HtsReportCommon.NRSetFormat(htsB04.M_HtsB04(0).NKasanJiyoTotalShagaiKingakuSotogaki, "#,###,###,###,###", 19, True))
                End If
                ReportText(report, "WA-B040-001-KG-03", HtsReportCommon.NRSetFormat(htsB04.M_HtsB04(0).NKasanJiyoTotalShagaiKingaku, "#,###,###,###,##0", 19, True))

                ' These checks use the plain amounts, while the printed fields use the N-prefixed
                ' ones. Any out-of-range total marks the current page.
                If limitMaxVal < htsB04.M_HtsB04(0).KasanJiyoTotalSogaku OrElse _
                   htsB04.M_HtsB04(0).KasanJiyoTotalSogaku < limitMinVal Then
                    layerFlag = True
                End If
                If limitMaxVal < htsB04.M_HtsB04(0).KasanJiyoTotalRyuho OrElse _
                   htsB04.M_HtsB04(0).KasanJiyoTotalRyuho < limitMinVal Then
                    layerFlag = True
                End If
                If limitMaxVal < htsB04.M_HtsB04(0).KasanJiyoTotalShagaiKingakuSotogaki OrElse _
                   htsB04.M_HtsB04(0).KasanJiyoTotalShagaiKingakuSotogaki < limitMinVal Then
                    layerFlag = True
                End If
                If limitMaxVal < htsB04.M_HtsB04(0).KasanJiyoTotalShagaiKingaku OrElse _
                   htsB04.M_HtsB04(0).KasanJiyoTotalShagaiKingaku < limitMinVal Then
                    layerFlag = True
                End If

                m_shokeiKasan = True
            End If
            ' The returned position becomes kasanCount in OutputEdit, which both the loop test and
            ' the next page use.
            Return kasanMeisaiId
        End Function

        ''' <summary>
        ''' （02-01～05-6～15-1～02）加算明細（行）
        ''' </summary>
        ''' <param name="report">レポートエンジン</param>
        ''' <param name="detailid">表示ID</param>
        ''' <param name="rowKasan">データレコード</param>
        ''' <remarks></remarks>
        Private Sub OutoutKasanDetailRow(ByVal report As EngineBase, ByVal detailid As Integer, ByVal rowKasan As HtsB04KasanMeisaiData.M_HtsB04KasanMeisaiRow)
            'バリデーションチェック
            If limitMaxVal < rowKasan.KasanMeisaiSogaku OrElse _
               rowKasan.KasanMeisaiSogaku < limitMinVal Then
                ' These checks run before printing and only raise the page flag. An out-of-range
                ' row amount is still written to the form.
                layerFlag = True
            End If
            If limitMaxVal < rowKasan.KasanMeisaiRyuho OrElse _
               rowKasan.KasanMeisaiRyuho < limitMinVal Then
                layerFlag = True
            End If
            If limitMaxVal < rowKasan.KasanMeisaiShagaiKingaku OrElse _
               rowKasan.KasanMeisaiShagaiKingaku < limitMinVal Then
                layerFlag = True
            End If
            'バイト数チェック
            If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(Trim(rowKasan.KasanMeisaiKbn)) >= 27 Then
                ' Shift_JIS counts a full-width character as two bytes and a half-width one as
                ' one. So 13 full-width characters (26 bytes) pass, while 14 (28 bytes) set the
                ' flag. Spaces are trimmed only for counting, and the untrimmed text is what gets
                ' printed.
                layerFlag = True
            End If

            '1-B.加算項目名称等（摘要，「項目名」・・・項目番号）
            ReportText(report, "WA-B040-001-KM-KBN-MEI(" & detailid.ToString("00") & ")", rowKasan.KasanMeisaiKbn)
            '2-B.加算項目
            'ア　当事業年度の加算額　１　総額
            ReportText(report, "WA-B040-001-KM-01(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowKasan.NKasanMeisaiSogaku, "#,###,###,###,###", 19, True))
            'イ　当事業年度の加算額　２　留保金額
            ReportText(report, "WA-B040-001-KM-02(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowKasan.NKasanMeisaiRyuho, "#,###,###,###,###", 19, True))
            ' Field names carry the two-digit slot: slot 3 gives WA-B040-001-KM-ETC-KBN(03). Slots
            ' run from 01 to 16 because MeisaiCnt caps the calling loop.
            ReportText(report, "WA-B040-001-KM-ETC-KBN(" & detailid.ToString("00") & ")", rowKasan.KasanMeisaiShagaiKbn)
            ' Row amounts use a pattern with no forced digit, while the totals end in ##0.
            ReportText(report, "WA-B040-001-KM-03(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowKasan.NKasanMeisaiShagaiKingaku, "#,###,###,###,###", 19, True))
        End Sub

        ''' <summary>
        ''' （02-07～16-1～02）減算欄
        ''' </summary>
        ''' <param name="report">レポートエンジン</param>
        ''' <param name="info">データクラス</param>
        ''' <param name="gensanMeisaiId">現在データ明細数</param>
        ''' <remarks></remarks>
        Private Function OutPutPageB04GensanDetail(ByVal report As EngineBase, ByVal info As OutputInfoItem, _
                                                        ByVal gensanMeisaiId As Integer) As Integer
            'データインスタンス生成
            Dim htsB04GensanMeisai As New HtsB04GenzanMeisaiData
            Dim htsB04 As New HtsB04Data
            htsB04GensanMeisai.Merge(info.Data.Tables("M_HtsB04GenzanMeisai"))
            htsB04.Merge(info.Data.Tables("M_HtsB04"))

            Dim detailIdx As Integer = 1
            ' This mirrors the addition side, with its own position, its own table and its own
            ' totals flag. The two sides advance independently, so one may run out pages before
            ' the other.
            While htsB04GensanMeisai.M_HtsB04GenzanMeisai.Count >= gensanMeisaiId AndAlso _
                    detailIdx <= MeisaiCnt
                ' Positions are 1-based here as well, so the row at index gensanMeisaiId minus one
                ' is printed into slot detailIdx.
                OutoutGensanDetailRow(report, detailIdx, htsB04GensanMeisai.M_HtsB04GenzanMeisai(gensanMeisaiId - 1))
                gensanMeisaiId += 1
                detailIdx += 1
            End While
            ' Deduction totals print once, on the page where the position first passes the last
            ' deduction record. m_shokeiGensan keeps them from repeating on later pages that print
            ' only additions.
            If htsB04GensanMeisai.M_HtsB04GenzanMeisai.Count < gensanMeisaiId And m_shokeiGensan = False Then
                '合計出力
                'テキスト合計
                ' 個別版のみ (2011/09/28)
                ReportText(report, "WA-B040-001-GG-01", HtsReportCommon.NRSetFormat(htsB04.M_HtsB04(0).NGenzanJiyoTotalSogaku, "#,###,###,###,##0", 19, True))
                ReportText(report, "WA-B040-001-GG-02", HtsReportCommon.NRSetFormat(htsB04.M_HtsB04(0).NGenzanJiyoTotalRyuho, "#,###,###,###,##0", 19, True))
                ' As on the addition side, the KIGOU field appears only for a non-zero amount.
                If htsB04.M_HtsB04(0).GenzanJiyoTotalShagaiKingakuSotogaki <> Decimal.Zero Then
                    ReportText(report, "WA-B040-001-GG-03-KIGOU", HtsReportCommon.NRSetFormat(htsB04.M_HtsB04(0).NGenzanJiyoTotalShagaiKingakuSotogaki, "#,###,###,###,###", 19, True))
                End If
                ReportText(report, "WA-B040-001-GG-03", HtsReportCommon.NRSetFormat(htsB04.M_HtsB04(0).NGenzanJiyoTotalShagaiKingaku, "#,###,###,###,##0", 19, True))

                ' Any out-of-range deduction total marks the current page, even when the addition
                ' side found nothing wrong.
                If limitMaxVal < htsB04.M_HtsB04(0).GenzanJiyoTotalSogaku OrElse _
                   htsB04.M_HtsB04(0).GenzanJiyoTotalSogaku < limitMinVal Then
                    layerFlag = True
                End If
                If limitMaxVal < htsB04.M_HtsB04(0).GenzanJiyoTotalRyuho OrElse _
                   htsB04.M_HtsB04(0).GenzanJiyoTotalRyuho < limitMinVal Then
                    layerFlag = True
                End If
                If limitMaxVal < htsB04.M_HtsB04(0).GenzanJiyoTotalShagaiKingakuSotogaki OrElse _
                   htsB04.M_HtsB04(0).GenzanJiyoTotalShagaiKingakuSotogaki < limitMinVal Then
                    layerFlag = True
                End If
                If limitMaxVal < htsB04.M_HtsB04(0).GenzanJiyoTotalShagaiKingaku OrElse _
                   htsB04.M_HtsB04(0).GenzanJiyoTotalShagaiKingaku < limitMinVal Then
                    layerFlag = True
                End If

                m_shokeiGensan = True
            End If
            ' The returned position becomes gensanCount in OutputEdit and is tested in the loop
            ' condition.
            Return gensanMeisaiId
        End Function

        ''' <summary>
        ''' （02-01～05-6～15-1～02）明細（行）
        ''' </summary>
        ''' <param name="report">レポートエンジン</param>
        ''' <param name="detailid">表示ID</param>
        ''' <param name="rowGensan">データレコード</param>
        ''' <remarks></remarks>
        Private Sub OutoutGensanDetailRow(ByVal report As EngineBase, ByVal detailid As Integer, ByVal rowGensan As HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisaiRow)
            'バリデーションチェック
            If limitMaxVal < rowGensan.GenzanMeisaiSogaku OrElse _
                rowGensan.GenzanMeisaiSogaku < limitMinVal Then
                ' As on the addition side, a failed check only marks the page, and the amount is
                ' still printed.
                layerFlag = True
            End If
            If limitMaxVal < rowGensan.GenzanMeisaiRyuho OrElse _
                rowGensan.GenzanMeisaiRyuho < limitMinVal Then
                layerFlag = True
            End If
            If limitMaxVal < rowGensan.GenzanMeisaiShagaiKingaku OrElse _
                rowGensan.GenzanMeisaiShagaiKingaku < limitMinVal Then
                layerFlag = True
            End If
            'バイト数チェック
            If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(Trim(rowGensan.GenzanMeisaiKbn)) >= 27 Then
                ' This applies the same 27-byte Shift_JIS threshold to the deduction item name,
                ' measured after trimming.
                layerFlag = True
            End If

            '2-A-2(01-07-1～15-2）減算額欄 
            '「項目１。２−Ａ　減算額欄」
            '-------------------------------------------------------------------------------
            '1-B.減算項目名称等（摘要，「項目名」・・・項目番号）
            ReportText(report, "WA-B040-001-GM-KBN-MEI(" & detailid.ToString("00") & ")", rowGensan.GenzanMeisaiKbn)
            '2-B.減算項目
            'ア　当事業年度の減算額　１　総額
            ReportText(report, "WA-B040-001-GM-01(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowGensan.NGenzanMeisaiSogaku, "#,###,###,###,###", 19, True))
            'イ　当事業年度の減算額　２　留保金額
            ReportText(report, "WA-B040-001-GM-02(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowGensan.NGenzanMeisaiRyuho, "#,###,###,###,###", 19, True))
            ' Slot numbers are formatted with two digits, so slot 12 gives
            ' WA-B040-001-GM-ETC-KBN(12).
            ReportText(report, "WA-B040-001-GM-ETC-KBN(" & detailid.ToString("00") & ")", rowGensan.GenzanMeisaiShagaiKbn)
            ReportText(report, "WA-B040-001-GM-03(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowGensan.NGenzanMeisaiShagaiKingaku, "#,###,###,###,###", 19, True))
        End Sub

        ''' <summary>
        ''' テキストの出力
        ''' </summary>
        ''' <param name="report">レポートエンジン</param>
        ''' <param name="objname">オブジェクト名</param>
        ''' <param name="value">出力値</param>
        ''' <remarks></remarks>
        Private Sub ReportText(ByVal report As EngineBase, ByVal objname As String, ByVal value As Object)
            ' Every value goes to two fields, the named one and the same name with -S appended, so
            ' both copies on the form show the same text.
            report.Text(objname, value)
            report.Text(objname & "-S", value)
        End Sub

        ''' <summary>
        ''' 年号変換
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function CreateDataStringYear(ByVal dt As Object) As String
            ' 測定年月日が未設定の場合
            If dt Is DBNull.Value Then
                Return "元.."
            End If

            Dim dateUtil As New Framework.Library.DateUtil
            Dim wJE As New Framework.Library.JapaneseEra

            wJE = dateUtil.ToJapaneseEra(CType(dt, DateTime))

            If wJE.Year = 1 Then
                Return wJE.Era & ("元.") & RSet(wJE.Month.ToString("##"), 2) & "." & RSet(wJE.Day.ToString("##"), 2)
            Else
                Return wJE.Era & RSet(wJE.Year.ToString("##"), 2) & "." & RSet(wJE.Month.ToString("##"), 2) & "." & RSet(wJE.Day.ToString("##"), 2)
            End If
        End Function

#End Region

    End Class
End Namespace

' Resets carried-over data so a new year's corporate tax forms start clean. Each Clear method
' takes the result data set `transdata` and edits it in place. On single-row forms it edits row 0
' to turn flags off and null amounts. Detail tables are either emptied outright or rebuilt against
' the pre-transfer snapshot `mBeforeTransData`. For the two test-research detail tables, rows
' whose start date is within three years of the end of the current period are kept. Older or empty
' rows are cleared, the surviving rows are moved to the front, and the first free row receives the
' current period. B06x15 and B06x23 shift two carry-forward slots depending on
' `JigyoNendoTsukiRoundUp`.
Option Strict Off

Imports Jalnorex.Pap05.Framework.Library
Imports System.Data
Imports Jalnorex.Pap05.Common.Data
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.BusinessLogic2025
Partial Public Class HtsTransferHojinLogic


#Region "個別転記クリア処理"

#Region "B06x03第1表フラグクリア"
    ''' <summary>
    ''' B06x03第1表フラグクリア
    ''' </summary>
    ''' <param name="transdata">HtsTransferHojinLogicResultData</param>
    ''' <remarks>以下はクリア。
    ''' HojinzeiKojoGendogakuKbn
    ''' </remarks>
    Private Sub ClearHtsB06x03fx01(ByVal transdata As HtsTransferHojinLogicResultData)
        ' An empty table has no row 0 to reset, so the method returns without changing anything
        ' instead of failing on the index below.
        If 0 = transdata.HtsB06x03fx01Data.M_HtsB06x03fx01.Count Then
            Exit Sub 'エラー
        End If

        ' The form keeps its values in a single row, so only the first row is touched; any further
        ' rows are left as they are.
        Dim drHtsB06x03fx01 As HtsB06x03fx01Data.M_HtsB06x03fx01Row = transdata.HtsB06x03fx01Data.M_HtsB06x03fx01(0)
        With drHtsB06x03fx01
            '法人税額から控除する特別控除額 （課税土地譲渡利益金額から計算する法人税額）
            .HojinzeiKojoGendogakuKbn = False
        End With
    End Sub
#End Region

#Region "B06x04第4表（仮装経理に基づく過大申告更生に伴う控除法人税額）クリア"
    ''' <summary>
    ''' B06x04第4表（仮装経理に基づく過大申告更生に伴う控除法人税額）クリア
    ''' </summary>
    ''' <param name="transdata">HtsTransferHojinLogicResultData</param>
    ''' <remarks>
    ''' HtsB06x04Meisaiのクリア
    ''' </remarks>
    Private Sub ClearHtsB06x04Meisai(ByVal transdata As HtsTransferHojinLogicResultData)
        ' Removes every detail line, so the form is transferred with no itemised entries at all.
        transdata.HtsB06x04MeisaiData.M_HtsB06x04Meisai.Clear()
    End Sub
#End Region

#Region "【】控除法人税額等の計算Clear"
    ''' <summary>
    ''' 【】控除法人税額等の計算Clear
    ''' </summary>
    ''' <param name="transdata">HtsTransferHojinLogicResultData</param>
    ''' <remarks>
    ''' 以下のフラグoff、項目をクリア
    ''' NofuKojoForeignHojinZeigakuKbn
    ''' MinashiKojoForeignHojinZeigakuKbn
    ''' </remarks>
    Private Sub ClearHtsB06x04(ByVal transdata As HtsTransferHojinLogicResultData)
        ' Same empty-table guard as the other single-row clears: without it the (0) index below
        ' would fail.
        If 0 = transdata.HtsB06x04Data.M_HtsB06x04.Count Then
            Exit Sub 'エラー
        End If

        Dim drHtsB06x04 As HtsB06x04Data.M_HtsB06x04Row = transdata.HtsB06x04Data.M_HtsB06x04(0)
        With drHtsB06x04
            '納付の特例の適用に伴う控除外国法人税額
            .SetNofuKojoForeignHojinZeigakuNull()
            ' The amount is nulled and its flag turned off together, so the row never has the flag
            ' on while the amount is empty.
            .NofuKojoForeignHojinZeigakuKbn = False

            '納付税額の不足額納付等に伴う控除外国法人税額
            .SetMinashiKojoForeignHojinZeigakuNull()
            .MinashiKojoForeignHojinZeigakuKbn = False

        End With
    End Sub
#End Region

#Region "B06x09第別表8（2）リース譲渡に係る特別税額控除"
    ''' <summary>
    ''' B06x09第別表8（2）リース譲渡に係る特別税額控除クリア
    ''' </summary>
    ''' <param name="transdata">HtsTransferHojinLogicResultData</param>
    ''' <remarks></remarks>
    Private Sub ClearHtsB06x09(ByVal transdata As HtsTransferHojinLogicResultData)
        ' Returns silently when the form has no row, leaving the table empty.
        If 0 = transdata.HtsB06x09Data.M_HtsB06x09.Count Then
            Exit Sub 'エラー
        End If

        ' Only the three listed values on row 0 are reset; every other column keeps its
        ' transferred value.
        Dim drHtsB06x09 As HtsB06x09Data.M_HtsB06x09Row = transdata.HtsB06x09Data.M_HtsB06x09(0)
        With drHtsB06x09
            '加算前の繰延リース資産譲渡利益額又はリース資産の賃貸料収入額（合計表から転記）
            .SetKojoTaishoTokubetsuShikenKenkyuhiGakuNull()

            '当期課税土地譲渡利益金額の100分の5相当額
            .TokiHojinzeigakuKbn = False

            '設立事業年度等の場合の調整額等の計算
            .SetsuritsuJigyonendoKbn = False

        End With

    End Sub
#End Region

#Region "B06x10第別表8（10）エネルギー需給構造改革投資促進税制"
    ''' <summary>
    ''' B06x10第別表8（10）エネルギー需給構造改革投資促進税制
    ''' </summary>
    ''' <param name="transdata">HtsTransferHojinLogicResultData</param>
    ''' <remarks></remarks>
    Private Sub ClearHtsB06x10(ByVal transdata As HtsTransferHojinLogicResultData)
        ' Returns without change when the form has no row.
        If 0 = transdata.HtsB06x10Data.M_HtsB06x10.Count Then
            Exit Sub 'エラー
        End If

        Dim drHtsB06x10 As HtsB06x10Data.M_HtsB06x10Row = transdata.HtsB06x10Data.M_HtsB06x10(0)
        With drHtsB06x10
            '課税標準額に対する法人税額
            .TokiHojinzeigakuKbn = False
            ' This table and B06x09 are cleared with the same two kinds of step: a flag off and
            ' the same research amount nulled.
            .SetKojoTaishoTokubetsuShikenKenkyuhiGakuNull()
        End With
    End Sub
#End Region

#Region "B06x12第別表8（14）沖縄の特別自由貿易地域内に本店を有する法人等の所得の金額の課税の特例（特別控除税額）"
    ''' <summary>
    ''' B06x12第別表8（14）沖縄の特別自由貿易地域内に本店を有する法人等の所得の金額の課税の特例（特別控除税額）
    ''' </summary>
    ''' <param name="transdata">HtsTransferHojinLogicResultData</param>
    ''' <remarks></remarks>
    Private Sub ClearHtsB06x12(ByVal transdata As HtsTransferHojinLogicResultData)
        ' Returns without change when the form has no row.
        If 0 = transdata.HtsB06x12Data.M_HtsB06x12.Count Then
            Exit Sub 'エラー
        End If

        Dim drHtsB06x12 As HtsB06x12Data.M_HtsB06x12Row = transdata.HtsB06x12Data.M_HtsB06x12(0)
        With drHtsB06x12
            '課税標準額に対する法人税額(1)
            .TokiHojinzeigakuKbn = False
        End With
    End Sub
#End Region

#Region "B06x12Meisai2fx01第別表8（14）の2沖縄の経済金融活性化特別地区内に本店を有する法人等の所得の金額の課税の特例（特別税額控除額）"
    ''' <summary>
    ''' B06x12Meisai2fx01第別表8（14）の2沖縄の経済金融活性化特別地区内に本店を有する法人等の所得の金額の課税の特例（特別税額控除額）
    ''' </summary>
    ''' <param name="transdata">HtsTransferHojinLogicResultData</param>
    ''' <remarks></remarks>
    Private Sub ClearHtsB06x12Meisai2(ByVal transdata As HtsTransferHojinLogicResultData)
        Dim drHtsB06x12Meisai2 As HtsB06x12Meisai2Data.M_HtsB06x12Meisai2Row
        ' Every row is reset, not only row 0, and no count guard is needed because an empty table
        ' simply skips the loop.
        For Each drHtsB06x12Meisai2 In transdata.HtsB06x12Meisai2Data.M_HtsB06x12Meisai2
            With drHtsB06x12Meisai2
                ' The indicator is a string column, so it is reset to the text "0" rather than to
                ' False.
                .SohoGaitoKbn = "0"
                .SetTokubetsuShikenKenkyuhiNaiyoNull()
                .SetTokubetsuShikenKenkyuhiGakuNull()
            End With
        Next
    End Sub
#End Region

#Region "B06x11x事業税額の計算のもととなる所得の金額又は収入金額の計算に関する明細書（特定の事業の所得の金額又は収入金額の計算に関する明細書）試験研究費の税額控除（所得税額の特別控除）に関する明細書"
    ''' <summary>
    ''' B06x11x事業税額の計算のもととなる所得の金額又は収入金額の計算に関する明細書（特定の事業の所得の金額又は収入金額の計算に関する明細書）試験研究費の税額控除（所得税額の特別控除）に関する明細書
    ''' </summary>
    ''' <param name="transdata">HtsTransferHojinLogicResultData</param>
    ''' <remarks></remarks>
    Private Sub ClearHtsB06x11xShikenMeisai(ByVal transdata As HtsTransferHojinLogicResultData)
        ' Rows are read twice: once as the row being rebuilt and once as the matching row of the
        ' pre-transfer snapshot.
        Dim drMotodeta As HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisaiRow
        Dim drCopydeta As HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisaiRow
        Dim temp As DateTime
        Dim currentFiscalYear As DateTime

        Dim i As Integer = 0

        ' Start and end of the current period; they become the dates of the free row filled at the
        ' end.
        Dim fromJigyonendo As DateTime = Komon.FromJigyoNendo
        Dim toJigyonendo As DateTime = Komon.ToJigyoNendo

        '事業年度から期間を計算
        Dim resultJigyoNendo As TsukisuUtil.JigyoNendo = TsukisuUtil.JigyoNendoCalc(Komon.ToJigyoNendo, 12)
        Dim fromJigyonendo3 As DateTime = resultJigyoNendo.FromJigyoNendo

        i = 0
        ' First pass: `i` pairs each row with the snapshot row at the same position, so both
        ' tables must hold the same rows in the same order or `Item(i)` goes out of range.
        For Each drMotodeta In transdata.HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisai
            drCopydeta = mBeforeTransData.HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisai.Item(i)

            If Not drCopydeta.IsChoseiJigyoNendoFromNull Then
                ' The cutoff is the day after the period end moved back three years. A period
                ' ending on the last day of a month, year Y, gives the first day of the next month
                ' in year Y−3. A snapshot row starting on or after that day is kept.
                currentFiscalYear = toJigyonendo.AddDays(1)
                temp = currentFiscalYear.AddYears(-3)
                If DateTime.Compare(temp, drCopydeta.ChoseiJigyoNendoFrom) <= 0 Then
                    ' Inside the window the four values are copied from the snapshot through their
                    ' N-prefixed properties; `ChoseiKaiteiShikenGaku` is not among them.
                    drMotodeta.NChoseiJigyoNendoFrom = drCopydeta.NChoseiJigyoNendoFrom
                    drMotodeta.NChoseiJigyoNendoTo = drCopydeta.NChoseiJigyoNendoTo
                    drMotodeta.NChoseiKin = drCopydeta.NChoseiKin
                    drMotodeta.NChoseiRenketsuGetsusu = drCopydeta.NChoseiRenketsuGetsusu
                Else
                    ' Too old: both dates and the amount are nulled and the month count goes back
                    ' to 12, which makes the row blank for the compaction below.
                    drMotodeta.SetChoseiJigyoNendoFromNull()
                    drMotodeta.SetChoseiJigyoNendoToNull()
                    drMotodeta.SetChoseiKinNull()
                    drMotodeta.ChoseiRenketsuGetsusu = 12
                    drMotodeta.SetChoseiKaiteiShikenGakuNull()
                End If
            Else
                ' A snapshot row with no start date is treated like an expired one and reset to
                ' the same blank state.
                drMotodeta.SetChoseiJigyoNendoFromNull()
                drMotodeta.SetChoseiJigyoNendoToNull()
                drMotodeta.SetChoseiKinNull()
                drMotodeta.ChoseiRenketsuGetsusu = 12
                drMotodeta.SetChoseiKaiteiShikenGakuNull()
            End If
            i = i + 1
        Next drMotodeta

        Dim drInsertRow As HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisaiRow
        i = 0
        ' Second pass moves non-blank rows to the front in order. With rows [blank, B, C], B's
        ' values go to row 0 and C's to row 1, and rows B and C are then cleared, leaving [B, C,
        ' blank].
        For Each drMotodeta In transdata.HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisai
            If IsBlankRowHtsB06x11xShikenMeisai(drMotodeta) = False Then
                ' `i` advances only on non-blank rows, so the target is always the current row or
                ' an earlier one, and values are never written past rows already read.
                drInsertRow = transdata.HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisai(i)
                drInsertRow.ChoseiJigyoNendoFrom = drMotodeta.ChoseiJigyoNendoFrom
                drInsertRow.ChoseiJigyoNendoTo = drMotodeta.ChoseiJigyoNendoTo
                drInsertRow.ChoseiKin = drMotodeta.ChoseiKin
                drInsertRow.ChoseiRenketsuGetsusu = drMotodeta.ChoseiRenketsuGetsusu
                drInsertRow.ChoseiKaiteiShikenGaku = drMotodeta.ChoseiKaiteiShikenGaku

                ' When the target is the row itself the values stay; otherwise the source row is
                ' cleared so it becomes blank in its old place.
                If drInsertRow.MeisaiID <> drMotodeta.MeisaiID Then
                    drMotodeta.SetChoseiJigyoNendoFromNull()
                    drMotodeta.SetChoseiJigyoNendoToNull()
                    drMotodeta.SetChoseiKinNull()
                    drMotodeta.ChoseiRenketsuGetsusu = 12
                    drMotodeta.SetChoseiKaiteiShikenGakuNull()
                End If
                i = i + 1
            End If
        Next drMotodeta

        '空行に値を入れる
        Dim drBlankRow As HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisaiRow = GetBlankHtsB06x11xShikenMeisaiRow(transdata.HtsB06x11xShikenMeisaiData)
        ' When every row is in use no free row exists and the current period is not added.
        If drBlankRow IsNot Nothing Then
            drBlankRow.ChoseiJigyoNendoFrom = fromJigyonendo
            drBlankRow.ChoseiJigyoNendoTo = toJigyonendo
            ' The amount comes from row 0 of the snapshot's basic information, so that table must
            ' hold at least one row.
            drBlankRow.NChoseiKin = mBeforeTransData.HtsBasicInfoData.M_HtsBasicInfo.Item(0).NShikenKenkyuhi
            ' The month count is the snapshot's rounded-up period month count rather than the
            ' fixed 12 used when resetting rows.
            drBlankRow.NChoseiRenketsuGetsusu = mBeforeTransData.HtsBasicInfoData.M_HtsBasicInfo.Item(0).NJigyoNendoTsukiRoundUp
        End If

    End Sub

    ''' <summary>
    ''' 空行のDataRowを返します。
    ''' </summary>
    ''' <param name="shikenMeisai">B06x11x事業税額の計算のもととなる所得の金額又は収入金額の計算に関する明細書（特定の事業の所得の金額又は収入金額の計算に関する明細書）試験研究費の税額控除（所得税額の特別控除）に関する明細書Data</param>
    ''' <returns>DataRow</returns>
    ''' <remarks></remarks>
    Private Function GetBlankHtsB06x11xShikenMeisaiRow(ByVal shikenMeisai As HtsB06x11xShikenMeisaiData) As HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisaiRow
        '空行ハッケン
        For Each dr As HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisaiRow In shikenMeisai.M_HtsB06x11xShikenMeisai
            ' The first blank row in table order is returned; after compaction that is the row
            ' right after the kept ones.
            If IsBlankRowHtsB06x11xShikenMeisai(dr) = True Then
                Return dr
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' 空行かどうかチェック
    ''' </summary>
    ''' <param name="row"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsBlankRowHtsB06x11xShikenMeisai(ByVal row As HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisaiRow) As Boolean
        ' A row counts as blank only when both dates are null; a row with just one date set is
        ' treated as in use.
        If row.IsChoseiJigyoNendoFromNull = False OrElse row.IsChoseiJigyoNendoToNull = False Then
            Return False
        End If
        Return True
    End Function
#End Region

#Region "B06x11x事業税額の計算のもととなる所得の金額又は収入金額の計算に関する明細書（特定の事業の所得の金額又は収入金額の計算に関する明細書）特別新事業開拓事業者に対し特定事業活動として支出した研究開発費の額の特別税額控除に係る所得税額の控除額の計算に関する明細書"
    ''' <summary>
    ''' B06x11x事業税額の計算のもととなる所得の金額又は収入金額の計算に関する明細書（特定の事業の所得の金額又は収入金額の計算に関する明細書）特別新事業開拓事業者に対し特定事業活動として支出した研究開発費の額の特別税額控除に係る所得税額の控除額の計算に関する明細書
    ''' </summary>
    ''' <param name="transdata">HtsTransferHojinLogicResultData</param>
    ''' <remarks></remarks>
    Private Sub ClearHtsB06x11xUriageMeisai(ByVal transdata As HtsTransferHojinLogicResultData)
        ' Follows the same steps as the test-research detail clear, applied to the sales columns
        ' of the other detail table.
        Dim drMotodeta As HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisaiRow
        Dim drCopydeta As HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisaiRow
        Dim temp As DateTime
        Dim currentFiscalYear As DateTime

        Dim i As Integer = 0

        Dim fromJigyonendo As DateTime = Komon.FromJigyoNendo
        Dim toJigyonendo As DateTime = Komon.ToJigyoNendo

        '事業年度から期間を計算
        Dim resultJigyoNendo As TsukisuUtil.JigyoNendo = TsukisuUtil.JigyoNendoCalc(Komon.ToJigyoNendo, 12)
        Dim fromJigyonendo3 As DateTime = resultJigyoNendo.FromJigyoNendo

        i = 0
        For Each drMotodeta In transdata.HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisai
            ' The snapshot row at the same position is used, so both tables must match in row
            ' count and order.
            drCopydeta = mBeforeTransData.HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisai.Item(i)

            If Not drCopydeta.IsUriageJigyoNendoFromNull Then
                ' Same three-year cutoff as the test-research table, measured from the day after
                ' the current period ends.
                currentFiscalYear = toJigyonendo.AddDays(1)
                temp = currentFiscalYear.AddYears(-3)
                If DateTime.Compare(temp, drCopydeta.UriageJigyoNendoFrom) <= 0 Then
                    drMotodeta.NUriageJigyoNendoFrom = drCopydeta.NUriageJigyoNendoFrom
                    drMotodeta.NUriageJigyoNendoTo = drCopydeta.NUriageJigyoNendoTo
                    drMotodeta.NUriageKin = drCopydeta.NUriageKin
                    drMotodeta.NRenketsuGetsusu = drCopydeta.NRenketsuGetsusu
                Else
                    drMotodeta.SetUriageJigyoNendoFromNull()
                    drMotodeta.SetUriageJigyoNendoToNull()
                    drMotodeta.SetUriageKinNull()
                    ' Resetting the month count to 12 and nulling the dates makes the row blank
                    ' for the move-to-front pass.
                    drMotodeta.RenketsuGetsusu = 12
                    drMotodeta.SetKaiteiUriageNull()
                End If
            Else
                drMotodeta.SetUriageJigyoNendoFromNull()
                drMotodeta.SetUriageJigyoNendoToNull()
                drMotodeta.SetUriageKinNull()
                drMotodeta.RenketsuGetsusu = 12
                drMotodeta.SetKaiteiUriageNull()
            End If
            i = i + 1
        Next drMotodeta

        Dim drInsertRow As HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisaiRow
        i = 0
        ' Moves non-blank rows to the front; a moved row's original position is then cleared and
        ' becomes free.
        For Each drMotodeta In transdata.HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisai
            If IsBlankRowHtsB06x11xUriageMeisai(drMotodeta) = False Then
                drInsertRow = transdata.HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisai(i)
                drInsertRow.UriageJigyoNendoFrom = drMotodeta.UriageJigyoNendoFrom
                drInsertRow.UriageJigyoNendoTo = drMotodeta.UriageJigyoNendoTo
                drInsertRow.UriageKin = drMotodeta.UriageKin
                drInsertRow.RenketsuGetsusu = drMotodeta.RenketsuGetsusu
                drInsertRow.KaiteiUriage = drMotodeta.KaiteiUriage

                If drInsertRow.MeisaiID <> drMotodeta.MeisaiID Then
                    drMotodeta.SetUriageJigyoNendoFromNull()
                    drMotodeta.SetUriageJigyoNendoToNull()
                    drMotodeta.SetUriageKinNull()
                    drMotodeta.RenketsuGetsusu = 12
                    drMotodeta.SetKaiteiUriageNull()
                End If
                i = i + 1
            End If
        Next drMotodeta

        '空行に値を入れる
        Dim drBlankRow As HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisaiRow = GetBlankHtsB06x11xUriageMeisaiRow(transdata.HtsB06x11xUriageMeisaiData)
        If drBlankRow IsNot Nothing Then
            drBlankRow.UriageJigyoNendoFrom = fromJigyonendo
            drBlankRow.UriageJigyoNendoTo = toJigyonendo
            ' Unlike the test-research table, the free row's amount comes from the current-period
            ' column of the B06x11 snapshot form.
            drBlankRow.NUriageKin = mBeforeTransData.HtsB06x11Data.M_HtsB06x11.Item(0).NKaiteiUriageToki
            drBlankRow.NRenketsuGetsusu = mBeforeTransData.HtsBasicInfoData.M_HtsBasicInfo.Item(0).NJigyoNendoTsukiRoundUp
        End If

    End Sub

    ''' <summary>
    ''' 空行のDataRowを返します。
    ''' </summary>
    ''' <param name="uriageMeisai">B06x11x事業税額の計算のもととなる所得の金額又は収入金額の計算に関する明細書（特定の事業の所得の金額又は収入金額の計算に関する明細書）特別新事業開拓事業者に対し特定事業活動として支出した研究開発費の額の特別税額控除に係る所得税額の控除額の計算に関する明細書Data</param>
    ''' <returns>DataRow</returns>
    ''' <remarks></remarks>
    Private Function GetBlankHtsB06x11xUriageMeisaiRow(ByVal uriageMeisai As HtsB06x11xUriageMeisaiData) As HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisaiRow
        '空行ハッケン
        For Each dr As HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisaiRow In uriageMeisai.M_HtsB06x11xUriageMeisai
            ' Returns the first row whose two sales dates are both null, or Nothing if every row
            ' is in use.
            If IsBlankRowHtsB06x11xUriageMeisai(dr) = True Then
                Return dr
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' 空行かどうかチェック
    ''' </summary>
    ''' <param name="row"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsBlankRowHtsB06x11xUriageMeisai(ByVal row As HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisaiRow) As Boolean
        ' Blank means both dates are null; one date alone keeps the row in use.
        If row.IsUriageJigyoNendoFromNull = False OrElse row.IsUriageJigyoNendoToNull = False Then
            Return False
        End If
        Return True
    End Function
#End Region

#Region "B06x11事業税額の計算のもととなる所得の金額又は収入金額の計算に関する明細書2"
    ''' <summary>
    ''' B06x11事業税額の計算のもととなる所得の金額又は収入金額の計算に関する明細書2
    ''' </summary>
    ''' <param name="transdata">HtsTransferHojinLogicResultData</param>
    ''' <remarks></remarks>
    Private Sub ClearHtsB06x11(ByVal transdata As HtsTransferHojinLogicResultData)
        ' Returns without change when the form has no row.
        If 0 = transdata.HtsB06x11Data.M_HtsB06x11.Count Then
            Exit Sub 'エラー
        End If

        Dim drHtsB06x11 As HtsB06x11Data.M_HtsB06x11Row = transdata.HtsB06x11Data.M_HtsB06x11(0)
        With drHtsB06x11
            ' Only the current-period sales amount is nulled; it is the value that feeds the free
            ' detail row above.
            .SetKaiteiUriageTokiNull()
        End With
    End Sub
#End Region

#Region "B06x15第1－(4)表（繰越欠損金又は災害損失金の損金算入等に関する明細書）Meisai"
    ''' <summary>
    ''' B06x15第1－(4)表（繰越欠損金又は災害損失金の損金算入等に関する明細書）Meisai
    ''' </summary>
    ''' <param name="transdata">HtsTransferHojinLogicResultData</param>
    ''' <remarks></remarks>
    Private Sub ClearHtsB06x15Meisai(ByVal transdata As HtsTransferHojinLogicResultData)
        ' Removes every detail line of this form.
        transdata.HtsB06x15MeisaiData.M_HtsB06x15Meisai.Clear()
    End Sub
#End Region

#Region "B06x15第1－(4)表（繰越欠損金又は災害損失金の損金算入等に関する明細書）"
    ''' <summary>
    ''' B06x15第1－(4)表（繰越欠損金又は災害損失金の損金算入等に関する明細書）
    ''' </summary>
    ''' <param name="transdata">HtsTransferHojinLogicResultData</param>
    ''' <remarks></remarks>
    Private Sub ClearHtsB06x15(ByVal transdata As HtsTransferHojinLogicResultData)
        ' Returns without change when the form has no row.
        If 0 = transdata.HtsB06x15Data.M_HtsB06x15.Count Then
            Exit Sub 'エラー
        End If

        Dim drHtsB06x15 As HtsB06x15Data.M_HtsB06x15Row = transdata.HtsB06x15Data.M_HtsB06x15(0)
        With drHtsB06x15
            .SetShutokuToukiShotokuHojinZeiNull()
            .ShutokuToukiShotokuHojinZeiKbn = False
            .ZenkiKijunZanGakuKbn = False

            ' The two carry-forward slots shift according to the rounded-up month count. Values of
            ' 6 or less take the first branch and values of 7 or more take the second, so every
            ' value falls into one of them. At 6 or less, slot 1 takes slot 2's period and slot 2
            ' takes the current period. At 7 or more, slot 1 takes the current period and slot 2
            ' is emptied.
            If JigyoNendoTsukiRoundUp <= 6 Then
                ' 事業年度月数丸めが 1～6 の場合
                .NYokukiChoka1JigyoNendoFrom = .NYokukiChoka2JigyoNendoFrom
            ElseIf 7 <= JigyoNendoTsukiRoundUp Then
                ' 事業年度月数丸めが 7～12 の場合
                .YokukiChoka1JigyoNendoFrom = Komon.FromJigyoNendo
            End If
            If JigyoNendoTsukiRoundUp <= 6 Then
                ' 事業年度月数丸めが 1～6 の場合
                .NYokukiChoka1JigyoNendoTo = .NYokukiChoka2JigyoNendoTo
            ElseIf 7 <= JigyoNendoTsukiRoundUp Then
                ' 事業年度月数丸めが 7～12 の場合
                .YokukiChoka1JigyoNendoTo = Komon.ToJigyoNendo
            End If
            ' Short period example: if slot 2's next-period carry is 100 and its outside part is
            ' 20, slot 1's prior carry becomes 120. In a longer period the sum comes from the
            ' current year's next-period carry instead.
            If JigyoNendoTsukiRoundUp <= 6 Then
                ' 事業年度月数丸めが 1～6 の場合
                .NYokukiChoka1ZenkiKurikoshi = .YokukiChoka2YokukiKurikoshi + .YokukiChoka2YokukiKurikoshiSoto
            ElseIf 7 <= JigyoNendoTsukiRoundUp Then
                ' 事業年度月数丸めが 7～12 の場合
                .NYokukiChoka1ZenkiKurikoshi = .YokukiChokaToukiShutokuYokukiKurikoshi + .YokukiChokaToukiShutokuYokukiKurikoshiSoto
            End If

            ' Slot 2 is overwritten only after slot 1 has read its period and carry above;
            ' reversing the order would copy the current period into both slots.
            If JigyoNendoTsukiRoundUp <= 6 Then
                ' 事業年度月数丸めが 1～6 の場合
                .NYokukiChoka2JigyoNendoFrom = Komon.FromJigyoNendo
            ElseIf 7 <= JigyoNendoTsukiRoundUp Then
                ' 事業年度月数丸めが 7～12 の場合
                .SetYokukiChoka2JigyoNendoFromNull()
            End If
            If JigyoNendoTsukiRoundUp <= 6 Then
                ' 事業年度月数丸めが 1～6 の場合
                .NYokukiChoka2JigyoNendoTo = Komon.ToJigyoNendo
            ElseIf 7 <= JigyoNendoTsukiRoundUp Then
                ' 事業年度月数丸めが 7～12 の場合
                .SetYokukiChoka2JigyoNendoToNull()
            End If
            ' Slot 2's new prior carry is the current year's next-period carry plus its outside
            ' part, the same sum slot 1 uses for periods of 7 months or more.
            If JigyoNendoTsukiRoundUp <= 6 Then
                ' 事業年度月数丸めが 1～6 の場合
                .NYokukiChoka2ZenkiKurikoshi = .YokukiChokaToukiShutokuYokukiKurikoshi + .YokukiChokaToukiShutokuYokukiKurikoshiSoto
            ElseIf 7 <= JigyoNendoTsukiRoundUp Then
                ' 事業年度月数丸めが 7～12 の場合
                .SetYokukiChoka2ZenkiKurikoshiNull()
            End If
            ' Slot 2's current-year deduction is nulled in every case.
            .SetYokukiChoka2ToukiKojoNull()
            ' Slot 2's next-period carries are nulled only for periods of 7 months or more; for
            ' shorter periods they keep the values already read into slot 1.
            If 7 <= JigyoNendoTsukiRoundUp AndAlso 7 <= JigyoNendoTsukiRoundUp Then
                ' 事業年度月数丸め・計算事業年度月数丸めが 7～12 の場合
                .SetYokukiChoka2YokukiKurikoshiNull()
            End If
            If 7 <= JigyoNendoTsukiRoundUp AndAlso 7 <= JigyoNendoTsukiRoundUp Then
                ' 事業年度月数丸め・計算事業年度月数丸めが 7～12 の場合
                .SetYokukiChoka2YokukiKurikoshiSotoNull()
            End If
            ' The combined next-period total is nulled in every case.
            .SetYokukiChokaTotalYokukiKurikoshiNull()
            .SetMachineGaiyoNull()
        End With
    End Sub
#End Region

#Region "B06x23第7－(9)の2表（法人税額の特別控除限度額の計算に関する明細書）Meisai"
    ''' <summary>
    ''' B06x23第7－(9)の2表（法人税額の特別控除限度額の計算に関する明細書）Meisai
    ''' </summary>
    ''' <param name="transdata">HtsTransferHojinLogicResultData</param>
    ''' <remarks></remarks>
    Private Sub ClearHtsB06x23Meisai(ByVal transdata As HtsTransferHojinLogicResultData)
        ' Removes every detail line of this form.
        transdata.HtsB06x23MeisaiData.M_HtsB06x23Meisai.Clear()
    End Sub
#End Region

#Region "B06x23第7－(9)の2表（法人税額の特別控除限度額の計算に関する明細書）"
    ''' <summary>
    ''' B06x23第7－(9)の2表（法人税額の特別控除限度額の計算に関する明細書）
    ''' </summary>
    ''' <param name="transdata">HtsTransferHojinLogicResultData</param>
    ''' <remarks></remarks>
    Private Sub ClearHtsB06x23(ByVal transdata As HtsTransferHojinLogicResultData)
        ' Returns without change when the form has no row.
        If 0 = transdata.HtsB06x23Data.M_HtsB06x23.Count Then
            Exit Sub 'エラー
        End If

        Dim drHtsB06x23 As HtsB06x23Data.M_HtsB06x23Row = transdata.HtsB06x23Data.M_HtsB06x23(0)
        With drHtsB06x23
            .SetHojinTokiTatemonoGakuNull()
            .SetHojinTokuteiChushoKigyoshaNull()
            ' The limit numerator is a string column and is reset to the text "0".
            .HojinTokiKojoLimitBunshi = "0"
            .HojinTokiKojoLimitKbn = False
            .SetHojinTokiShotokuHojinzeigakuNull()
            .HojinTokiShotokuHojinzeigakuKbn = False

            ' Same slot shift as B06x15: at 6 months or less, slot 1 inherits slot 2 and slot 2
            ' takes the current period; at 7 or more, slot 1 takes the current period.
            If JigyoNendoTsukiRoundUp <= 6 Then
                ' 事業年度月数丸めが 1～6 の場合
                .NYokuki1JigyoNendoFrom = .NYokuki2JigyoNendoFrom
            ElseIf 7 <= JigyoNendoTsukiRoundUp Then
                ' 事業年度月数丸めが 7～12 の場合
                .Yokuki1JigyoNendoFrom = Komon.FromJigyoNendo
            End If
            If JigyoNendoTsukiRoundUp <= 6 Then
                ' 事業年度月数丸めが 1～6 の場合
                .NYokuki1JigyoNendoTo = .NYokuki2JigyoNendoTo
            ElseIf 7 <= JigyoNendoTsukiRoundUp Then
                ' 事業年度月数丸めが 7～12 の場合
                .Yokuki1JigyoNendoTo = Komon.ToJigyoNendo
            End If
            ' Example for 6 months or less: a slot 2 next-period carry of 300 with outside part 50
            ' gives slot 1 a prior carry of 350.
            If JigyoNendoTsukiRoundUp <= 6 Then
                ' 事業年度月数丸めが 1～6 の場合
                .NYokuki1ZenkiKurikoshigaku = .Yokuki2YokukiKurikoshigaku + .Yokuki2YokukiKurikoshigakuSoto
            ElseIf 7 <= JigyoNendoTsukiRoundUp Then
                ' 事業年度月数丸めが 7～12 の場合
                .NYokuki1ZenkiKurikoshigaku = .YokukiTokiYokukiKurikoshigaku + .YokukiTokiYokukiKurikoshigakuSoto
            End If

            ' Runs after slot 1 has copied slot 2's period and carry, so those values are read
            ' before they are replaced.
            If JigyoNendoTsukiRoundUp <= 6 Then
                ' 事業年度月数丸めが 1～6 の場合
                .NYokuki2JigyoNendoFrom = Komon.FromJigyoNendo
            ElseIf 7 <= JigyoNendoTsukiRoundUp Then
                ' 事業年度月数丸めが 7～12 の場合
                .SetYokuki2JigyoNendoFromNull()
            End If
            If JigyoNendoTsukiRoundUp <= 6 Then
                ' 事業年度月数丸めが 1～6 の場合
                .NYokuki2JigyoNendoTo = Komon.ToJigyoNendo
            ElseIf 7 <= JigyoNendoTsukiRoundUp Then
                ' 事業年度月数丸めが 7～12 の場合
                .SetYokuki2JigyoNendoToNull()
            End If
            If JigyoNendoTsukiRoundUp <= 6 Then
                ' 事業年度月数丸めが 1～6 の場合
                .NYokuki2ZenkiKurikoshigaku = .YokukiTokiYokukiKurikoshigaku + .YokukiTokiYokukiKurikoshigakuSoto
            ElseIf 7 <= JigyoNendoTsukiRoundUp Then
                ' 事業年度月数丸めが 7～12 の場合
                .SetYokuki2ZenkiKurikoshigakuNull()
            End If
            ' Unlike B06x15, no next-period carries are nulled here; only the description and the
            ' flags below are reset.
            .SetSetsubiGaiyoNull()
            ' Every provided-amount flag is turned off, including the mixed one.
            .TeikyoGaku00603Kbn = False
            .TeikyoGaku00720Kbn = False
            .TeikyoGaku00721Kbn = False
            .TeikyoGaku00722Kbn = False
            .TeikyoGaku00723Kbn = False
            .TeikyoGakuKonzaiKbn = False
        End With

    End Sub
#End Region

#Region "【】地方税の特例」のB06x24-14,20,24,35も対象になります。"

    ''' <summary>
    ''' B06x24クリア
    ''' </summary>
    ''' <param name="transdata">HtsTransferHojinLogicResultData</param>
    ''' <remarks></remarks>
    Private Sub ClearHtsB06x24(ByVal transdata As HtsTransferHojinLogicResultData)

        ' Returns without change when the form has no row.
        If 0 = transdata.HtsB06x24Data.M_HtsB06x24.Count Then Exit Sub

        Dim drHtsB06x24 As HtsB06x24Data.M_HtsB06x24Row = transdata.HtsB06x24Data.M_HtsB06x24(0)
        Dim drHtsB06x07 As HtsB06x07Data.M_HtsB06x07Row = Nothing
        If 0 < transdata.HtsB06x07Data.M_HtsB06x07.Count Then drHtsB06x07 = transdata.HtsB06x07Data.M_HtsB06x07(0)

        With drHtsB06x24
            ' Turns off the rate flags and nulls the related amounts on row 0, so these values
            ' start unset.
            .KoyoshaKyuyoShikyuZokaRateKbn = False
            '雇用者給与等支給額が増加した場合の法人税額の特別控除額の特例（第28条の2(H-23表A(D)欄・(E)欄)
            .KeizokuKoyoshaKyuyoShikyuZokaRateKbn = False
            '国内雇用者に対する給与等の支給額が増加した場合の法人税額の能力開発のための教育訓練費の特別控除額の特例(第28条の2(N-23表(J)欄)
            .SetKyoikuKunrenhiGakuNull()
            '教育訓練費が増加した場合の法人税額の特別控除額の特例（第28条の2(Q-23表(N)欄)
            .KyoikuKunrenhiZokaRateKbn = False
            .KoyoshaKyuyoHiKyoikuKunrenhiRateKbn = False
            '給与等支給額が増加した場合の法人税額の特別控除額の特例（第28条の2(B-23表A(L)欄)
            .SetKoyoshaKyuyoShikyuZokaKojoGakuNull()

            ' The pre-adjustment tax flag is turned off along with the others.
            .HojinZeugakuChoseimaeHojinzeiGakuKbn = False

        End With

    End Sub
#End Region
#End Region
End Class
End Namespace

' Holds helper logic for a depreciation detail grid. It tests whether any detail row holds input,
' decides each grid cell's entry state from the row's check flag, start date and applicability
' flag, and inserts new detail rows while renumbering their MeisaiID values. CheckData works on a
' data set passed in as an argument, while GetCellState and CreateNewHtsB16x02MeisaiRow work on
' the form's own B16x02MeisaiData. SheetRedrawChange keeps a nesting count in redrawChaneCount, so
' each call with False must later be matched by a call with True. MoveScrollEvent and
' SetScrollBarMaximum drive and size the horizontal scroll bar from the detail row count.
Imports Jalnorex.Pap05.Hts.UI2025
Imports Jalnorex.Pap05.Framework.Core
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.Form
Imports Jalnorex.Pap05.Framework.UI.Base
Imports Jalnorex.Pap05.Hts.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.UI2025.Biz
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Gsk.Data
Imports System.Windows.Forms
Imports Jalnorex.Pap05.Framework.UI.Control
Imports Jalnorex.Pap05.Framework.UI.Const
Imports Jalnorex.Pap05.Framework.UI.Factory

Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Public Class frmHtsB16x02
    Inherits frmHtsTreePageBase

#Region "チェック処理"
    ''' <summary>
    ''' データ存在チェック(B16x02)
    ''' </summary>
    ''' <param name="data">対象のデータ</param>
    ''' <returns>チェック結果(True=データなし、False=データあり)</returns>
    ''' <remarks></remarks>
    Private Function CheckData(ByVal data As HtsShinkokushoInputData) As Boolean
        ' Scans the detail rows in order and returns False at the first field that holds anything.
        ' It returns True only when every checked field of every row is empty, which includes the
        ' case of a table with no rows, where the loop body never runs.
        Dim index As Integer '添え字
        For index = 0 To data.HtsB16x02MeisaiData.M_HtsB16x02Meisai.Count - 1
            ' Flag and division fields are tested only for null, so any stored value, even False,
            ' counts as input.
            If Not data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).IsInputMethodKbnNull Then '入力方法区分
                Return False
            End If

            ' For text fields, both null and an empty string count as empty. The null test comes
            ' first and AndAlso short-circuits, so the typed property is not read while the column
            ' is null.
            If Not data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).IsTokiSanshutsuGakuRoundKbnNull _
               AndAlso Not data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).TokiSanshutsuGakuRoundKbn.Equals("") Then '期計算出額区分
                Return False
            End If

            If Not data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).IsShisanShuruiNull _
               AndAlso Not data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).ShisanShurui.Equals("") Then '資産種類
                Return False
            End If
            If Not data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).IsShisanKouzouNull _
               AndAlso Not data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).ShisanKouzou.Equals("") Then '資産構造
                Return False
            End If
            If Not data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).IsShisanSaimokuNull _
               AndAlso Not data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).ShisanSaimoku.Equals("") Then '資産細目
                Return False
            End If
            ' Dates count as input as soon as they are non-null, whatever the date.
            If Not data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).IsShutokuDateNull Then '取得日
                Return False
            End If
            If Not data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).IsJyogyoDateNull Then '償却開始日
                Return False
            End If
            ' Numeric fields count as input only when the converted value is nonzero, so a value
            ' explicitly entered as 0 is treated the same as a blank.
            If NullReplace.NInt(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).TaiyoNensu) <> 0 Then '耐用年数
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).ShutokuGakuSoto) <> 0 Then '取得額(計算過程の括弧外側)
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).ShutokuGaku) <> 0 Then '取得額
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).AsshukuTsumitateGaku) <> 0 Then '圧縮積立額
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).SashihikiShutokuGakuUchi) <> 0 Then '差引取得額(括弧内)
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).SashihikiShutokuGaku) <> 0 Then '差引取得額
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).KisoKimatsuKiso) <> 0 Then '基礎・期末の基礎
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).KisoKimatsuTsumitate) <> 0 Then '基礎・期末の積立
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).KisoTsumitateTorikuzushi) <> 0 Then '基礎・取崩
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).KisoSashihikiKisoSoto) <> 0 Then '基礎・差引計(期末の基礎括弧外)
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).KisoSashihikiKiso) <> 0 Then '基礎・差引計(期末の基礎)
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).KisoSonkinKeijo) <> 0 Then '基礎・損金経理
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).KisoZenkiKurikoshiSoto) <> 0 Then '基礎・前期繰越額(括弧外)
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).KisoZenkiKurikoshi) <> 0 Then '基礎・前期繰越額
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).KisoTotal) <> 0 Then '基礎・計
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).KisoZenkiKurikoshiSpecialUchi) <> 0 Then '基礎・前期繰越額(特 内)
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).KisoZenkiKurikoshiSpecial) <> 0 Then '基礎・前期繰越額(特)
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).KisoShokyakuGakuKiso) <> 0 Then '基礎・償却額(基)
                Return False
            End If
            ' Each amount has its own division column, and that column is tested for null
            ' separately from the amount. A row with amount 0 but a set division is therefore
            ' still reported as holding data.
            If Not data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).IsKisoShokyakuGakuKisoKbnNull Then  '基礎・償却額(基)区分
                Return False
            End If

            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).KyuSashihikiShutoku) <> 0 Then '旧・差引取得価額
                Return False
            End If
            If Not data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).IsKyuSashihikiShutokuKbnNull Then '旧・差引取得価額区分
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).KyuShokyakuRitsu) <> 0 Then '旧・償却率 
                Return False
            End If
            If NullReplace.NInt(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).KyuSanshutsuGaku1) <> 0 Then '旧・算出額１
                Return False
            End If
            If Not data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).IsKyuSanshutsuGaku1KbnNull Then '旧算出額１区分
                Return False
            End If
            If NullReplace.NInt(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).KyuZokaRitsu) <> 0 Then '旧・増加償却率 
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).KyuZokaGaku) <> 0 Then '旧・増加償却額
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).KyuNormalShokyakuLimit) <> 0 Then '旧・普通償却限度額
                Return False
            End If
            If Not data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).IsKyuNormalShokyakuLimitKbnNull Then  '旧・普通償却限度額区分
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).KyuSanshutsuGaku2) <> 0 Then '旧・算出額２
                Return False
            End If
            If Not data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).IsKyuSanshutsuGaku2KbnNull Then '旧・算出額２区分
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).ShokyakuRitsuKakko) <> 0 Then '償却率 (括弧内)
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).ShokyakuRitsu) <> 0 Then '償却率
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).ChoseimaeShokyakuGakuKakko) <> 0 Then '調整前償却額(括弧内)
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).ChoseimaeShokyakuGaku) <> 0 Then '調整前償却額
                Return False
            End If
            If NullReplace.NInt(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).HoshoRitsu) <> 0 Then '保証率
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).ShokyakuHoshoRitsu) <> 0 Then  '償却保証率
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).KaiteiShutokuGaku) <> 0 Then '改訂取得価額
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).KaiteiShokyakuRitsu) <> 0 Then '改訂償却率
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).KaiteiShokyakuGaku) <> 0 Then '改訂償却額
                Return False
            End If
            If Not data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).IsKaiteiShokyakuGakuKbnNull Then '改訂償却額区分
                Return False
            End If
            If NullReplace.NInt(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).ZokaRitsu) <> 0 Then '増加償却率
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).ZokaGaku) <> 0 Then '増加償却額
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).NormalShokyakuLimit) <> 0 Then '普通償却限度額
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).TokiNormalShokyakuLimit) <> 0 Then '期通常の償却限度額
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).TokiAllShokyakuLimitTotal) <> 0 Then '期  全ての償却限度額合計
                Return False
            End If
            ' The free-text fields for division number and description follow the same
            ' null-or-empty rule as the asset type fields above.
            If Not data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).IsKubunNumberNull _
                AndAlso Not data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).KubunNumber.Equals("") Then  '区分番号
                Return False
            End If
            If Not data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).IsTekiyoJoNull _
                AndAlso Not data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).TekiyoJo.Equals("") Then '摘要
                Return False
            End If
            If Not data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).IsTekiyoJo2Null _
                AndAlso Not data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).TekiyoJo2.Equals("") Then  '摘要２
                Return False
            End If
            If Not data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).IsTekiyoKoNull _
                AndAlso Not data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).TekiyoKo.Equals("") Then  '適用(項目)
                Return False
            End If
            If Not data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).IsTekiyoKbnNull Then  '適用(項目)区分
                Return False
            End If
            If NullReplace.NInt(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).TekiyoJoKoShokyakuRitsu) <> 0 Then '摘要項目 (償却率)
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).SpecialShokyakuLimitSoto) <> 0 Then '特別償却限度額(計算過程括弧外)
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).SpecialShokyakuLimit) <> 0 Then '特別償却限度額
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).ZenkiFusokuGakuUchi) <> 0 Then  '前期不足額(内)
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).ZenkiFusokuGaku) <> 0 Then '前期不足額
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).TokiAllShokyakuLimitTotal) <> 0 Then  '期  全ての償却限度額合計
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).TokiShokyakuGaku) <> 0 Then '期償却額
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).SashihikiShokyakuGakuFusoku) <> 0 Then '差引期償却額(不足)
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).SashihikiShokyakuGakuChoka) <> 0 Then  '差引期償却額(超過)
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).ChokaZenkiKurikoshiGakuSoto) <> 0 Then '超過・前期繰越額(括弧外)
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).ChokaZenkiKurikoshiGaku) <> 0 Then  '超過・前期繰越額(括弧内)
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).ChokaTokiNinyoFusokuGaku) <> 0 Then '超過・期中認容不足額
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).ChokaTokiNinyoTsumitateGaku) <> 0 Then  '超過・期中認容積立額
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).ChokaYokukiKurikoshiGaku) <> 0 Then  '超過・翌期繰越額
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).FusokuYokukiKurikoshiFusokuGaku) <> 0 Then  '不足・翌期繰越額(不足額)
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).FusokuTokiRoundGaku) <> 0 Then '不足・期中認容額（ラウンド作成用）
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).FusokuYokukiKurikoshiGaku) <> 0 Then '不足・翌期繰越額
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).FusokuYokukiKurikoshiZenkiGaku) <> 0 Then '不足・翌期繰越額（前期，認容額）
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).FusokuYokukiKurikoshiTokiGaku) <> 0 Then '不足・翌期繰越額（期中,認容額）
                Return False
            End If
            ' The division for the carry-forward shortfall amount is tested for null only, like
            ' the other division columns.
            If Not data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).IsFusokuYokukiKurikoshiTokiGakuKbnNull Then '不足・翌期繰越額区分
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).MergerSpecialShokyakuFusokuGaku) <> 0 Then '合併・特別償却不足額
                Return False
            End If
            If Not data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).IsTekiyoNull _
               AndAlso Not data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).Tekiyo.Equals("") Then  '摘要
                Return False
            End If

            ' The remaining division columns are tested for null only, so any row whose divisions
            ' were ever written counts as holding data even when all amounts are zero.
            If Not data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).IsKyuZokaGakuKbnNull Then '旧増加償却額区分
                Return False
            End If
            If Not data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).IsChoseimaeShokyakuGakuKakkoKbnNull Then '調整前償却額（括弧内）区分
                Return False
            End If
            If Not data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).IsChoseimaeShokyakuGakuKbnNull Then '調整前償却額区分
                Return False
            End If
            If Not data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).IsShokyakuHoshoRitsuKbnNull Then '償却保証率区分
                Return False
            End If
            If Not data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).IsZokaGakuKbnNull Then '増加償却額区分
                Return False
            End If
            If Not data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).IsNormalShokyakuLimitKbnNull Then '普通償却限度額区分
                Return False
            End If
            If Not data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).IsTokiNormalShokyakuLimitKbnNull Then '期通常の償却限度額区分
                Return False
            End If
            If Not data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).IsTokiAllShokyakuLimitTotalKbnNull Then '期全ての償却限度額合計区分
                Return False
            End If
            If Not data.HtsB16x02MeisaiData.M_HtsB16x02Meisai(index).IsTokiShokyakuGakuKbnNull Then '期償却額区分
                Return False
            End If

        Next
        ' Reached only when no row returned early.
        Return True
    End Function

#End Region 'チェック処理

#Region "セル制御メソッド"

    '■フィールドに応じて、入力の必要可否を返す関数
    Private Function GetCellState(ByVal targetIndex As Integer, ByVal row As Integer) As CellState
        'Index取得
        Dim htsB16x02Row As HtsB16x02MeisaiData.M_HtsB16x02MeisaiRow
        ' targetIndex selects the detail record in the form's table, and row is the grid line
        ' number of the field being asked about. The returned state depends on both.
        htsB16x02Row = Me.B16x02MeisaiData.M_HtsB16x02Meisai.Item(targetIndex)

        'チェックマークが外されていた場合
        If htsB16x02Row.InputMethodKbn = False Then

            Select Case row
                Case 1, 2, 3, 4, 5, 6, 7, 9, 10, 11, 12, 13, 15, 16, 17, 18, 20, 21, 22, 24, 25
                    Return CellState.Syudo
                Case 14, 19
                    Return CellState.RendoOnly
                Case 8, 23, 26
                    Return CellState.RendoUwagaki
                Case Else
                    If htsB16x02Row.NJyogyoDate Is DBNull.Value OrElse htsB16x02Row.JyogyoDate <= CDate("2007/3/31") Then
                        '償却開始日<=2007/3/31の場合
                        Select Case row
                            Case 28, 30
                                Return CellState.Syudo
                            Case 27, 29, 31, 32, 33
                                Return CellState.RendoUwagaki
                            Case 34, 35, 36, 37, 38, 39, 40, 41, 42, 43, 44, 45
                                Return CellState.GrayOut
                        End Select
                    ElseIf CDate("2007/4/1") <= htsB16x02Row.JyogyoDate Then
                        '償却開始日>=2007/4/1の場合
                        Select Case row
                            Case 34, 35, 38, 40, 41, 43
                                Return CellState.Syudo
                            Case 27, 28, 29, 30, 31, 32, 33
                                Return CellState.GrayOut
                            Case 36, 37, 39, 42, 44, 45
                                Return CellState.RendoUwagaki
                        End Select
                    End If
                    ' Every line from 27 to 45 already returned above, so this Select in practice
                    ' handles the lines after 45. Lines listed in no Case, such as 47 or 53, run
                    ' off the end of the function and get the default CellState value.
                    Select Case row

                        Case 50, 54, 59, 60, 61, 62, 70
                            Return CellState.Syudo

                        Case 46, 55, 56
                            Return CellState.RendoUwagaki

                        Case 57, 58, 63
                            Return CellState.RendoOnly

                        Case 49
                            Return CellState.GrayOut

                        Case 48, 51, 52, 65, 69
                            If htsB16x02Row.TekiyoKbn Then
                                Return CellState.GrayOut
                            Else
                                Return CellState.Syudo
                            End If
                        Case 68 '連動用（上書き入力可）
                            If htsB16x02Row.TekiyoKbn Then
                                Return CellState.GrayOut
                            Else
                                Return CellState.RendoUwagaki
                            End If
                        Case 64, 66, 67 '連動用（上書き入力不可）
                            If htsB16x02Row.TekiyoKbn Then
                                Return CellState.GrayOut
                            Else
                                Return CellState.RendoOnly
                            End If
                    End Select
            End Select

        Else

            ' With the check mark set, the start date plays no part. This first Select returns
            ' manual entry for its listed lines, and everything else goes on to the second Select.
            Select Case row
                Case 1, 3, 9, 10, 11, 12, 13, 18, 19, 23, 26, 29, 31, 32, 33, 36, 37, 39, 40, 42, 44, 45, 47
                    Return CellState.Syudo
            End Select

            Select Case row
                Case 50, 54, 56, 57, 58, 59, 60, 61, 62, 63, 70
                    Return CellState.Syudo
                Case 2, 4, 5, 6, 7, 8, 15, 16, 17, 20, 21, 22, 24, 25, 27, 28, 30, 34, 35, 38, 41, 43, 49, 67, 68
                    Return CellState.GrayOut
                Case 14
                    Return CellState.RendoOnly
                Case 46, 55
                    Return CellState.RendoUwagaki
                Case 48, 51, 52, 64, 65, 69
                    If htsB16x02Row.TekiyoKbn Then
                        Return CellState.GrayOut
                    Else
                        Return CellState.Syudo
                    End If
                Case 66
                    If htsB16x02Row.TekiyoKbn Then
                        Return CellState.GrayOut
                    Else
                        Return CellState.RendoOnly
                    End If

            End Select

        End If

    End Function

    ''' <summary>
    ''' 指定行に対して通常償却OCX上の操作を許可するか否かを判定します。
    ''' </summary>
    ''' <param name="rowNumber">行番号（１始まり）</param>
    Private Function CheckUsuallyField(ByVal rowNumber As Integer) As Boolean
        ' Only the listed line numbers return True. Every other value, including 0 or a negative
        ' number, returns False.
        Select Case rowNumber

            Case 1, 3, 9, 10, 11, 12, 13, 18, 46, 50, 53, 54, 55, 59, 60, 61, 62, 70

                Return True
            Case Else

                Return False

        End Select

    End Function

    '■グローバル配列のレコードの、行番号を振り直す関数
    Private Sub CreateNewHtsB16x02MeisaiRow(ByVal newIndex As Integer, ByVal meisaiID As Integer)

        Dim tmpRow As HtsB16x02MeisaiData.M_HtsB16x02MeisaiRow
        ' The new row stays detached from the table until it is added or inserted below.
        tmpRow = Me.B16x02MeisaiData.M_HtsB16x02Meisai.NewM_HtsB16x02MeisaiRow     '新しい行を作成

        '事務所ID、内部IDのログインユーザーのデータのみを対象
        tmpRow.JimushoID = UserContext.JimushoID
        ' Office ID and internal ID are copied from the current UserContext, so a new row always
        ' belongs to the signed-in user's data.
        tmpRow.NaibuID = UserContext.Komonsaki.NaibuID

        tmpRow.MeisaiID = meisaiID

        ' When newIndex is at or beyond the current count, the row is appended, so an index past
        ' the end does not fail. Otherwise the rows from the end down to newIndex get MeisaiID + 1
        ' and the new row goes into the gap.
        If Me.B16x02MeisaiData.M_HtsB16x02Meisai.Count <= newIndex Then
            Me.B16x02MeisaiData.M_HtsB16x02Meisai.AddM_HtsB16x02MeisaiRow(tmpRow)
        Else
            Dim index As Integer
            ' Shifting from the last row downward means no row is raised onto an ID that a
            ' not-yet-shifted row still holds. Example: IDs 1,2,3 with newIndex 1 and meisaiID 2
            ' become 1,3,4, then the insert gives 1,2,3,4.
            For index = Me.B16x02MeisaiData.M_HtsB16x02Meisai.Count - 1 To newIndex Step -1
                '行番号のふりなおし
                Me.B16x02MeisaiData.M_HtsB16x02Meisai(index).MeisaiID += 1
            Next
            ' InsertAt places the row at that position in the collection, so table order matches
            ' the renumbered MeisaiID order.
            Me.B16x02MeisaiData.M_HtsB16x02Meisai.Rows.InsertAt(tmpRow, newIndex)

        End If

        ' MaxMeisaiID grows by one on both the append and the insert path, independent of the
        ' meisaiID value passed in.
        Me.MaxMeisaiID = Me.MaxMeisaiID + 1

    End Sub
#End Region 'セル制御メソッド

#Region "共通処理"

    ''' <summary>
    ''' 描画処理を中止します
    ''' </summary>
    ''' <param name="redrawKbn">描画した後の状態を指定します</param>
    Private Sub SheetRedrawChange(ByVal redrawKbn As Boolean)

        ' False increments redrawChaneCount and turns Redraw off only on the first, outermost
        ' call, so nested suspends stay cheap.
        If redrawKbn = False Then

            If Me.redrawChaneCount = 0 Then
                Me.shtGenkaShokyaku.Redraw = False
            End If
            Me.redrawChaneCount = Me.redrawChaneCount + 1
        Else
            ' Redraw comes back only when the count drops from 1 to 0. Example: False, False,
            ' True, True turns drawing off at the first call and on at the last. Each False must
            ' be paired with a True, or the count never returns to 1 and the sheet stays frozen.
            If Me.redrawChaneCount = 1 Then
                Me.shtGenkaShokyaku.Redraw = True
            End If
            Me.redrawChaneCount = Me.redrawChaneCount - 1
        End If

    End Sub

    ''' <summary>
    ''' スクロールイベント処理を行います
    ''' </summary>
    Private Sub MoveScrollEvent(ByVal type As ScrollEventType, ByVal newValue As Integer)
        'スクロール処理（左）
        Dim eventArgs As New ScrollEventArgs(type, newValue)
        ' Calls the scroll bar's handler directly with a built ScrollEventArgs, so the handler's
        ' logic runs as if the user had scrolled. The scroll bar's own Value is not set here.
        hsbGenkaShokyaku_Scroll(hsbGenkaShokyaku, eventArgs)
    End Sub

    ''' <summary>
    '''  スクロールバーの最大値を設定します
    ''' </summary>
    Private Sub SetScrollBarMaximum()
        '明細数
        Dim meisaisu As Integer
        ' The maximum is the number of detail rows beyond MaxDisplayCount. Example: 12 rows with
        ' MaxDisplayCount 10 gives 2, while 8 rows gives -2.
        meisaisu = Me.B16x02MeisaiData.M_HtsB16x02Meisai.Count - MaxDisplayCount

        ' A zero or negative surplus clamps Maximum to 0 and disables the bar. Both properties are
        ' set on each call, so the bar follows the row count after rows are inserted or removed.
        If 0 < meisaisu Then
            hsbGenkaShokyaku.Maximum = meisaisu
            hsbGenkaShokyaku.Enabled = True
        Else
            hsbGenkaShokyaku.Maximum = 0
            hsbGenkaShokyaku.Enabled = False
        End If

    End Sub

#End Region '共通処理
End Class 'CostDepreciationForm
End Namespace

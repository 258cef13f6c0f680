' Holds the row and column layout of the depreciation sheet shtGenkaShokyaku and the helpers that
' work on its three detail blocks. Rows are addressed through MeisaiRow and its subset TotalRow.
' Columns are addressed by finding the block start (0, 7 or 14) with GetMeisaiStartIndex and
' adding a ColumnIndexDate offset to reach the era, year, month and day cells. GetDateValue,
' ValidDateBySheet and DateClearErrorBySheet pass these computed columns to HtsCommon, and the
' last two act only on the acquisition-date and retirement-date rows. CallTekiyogakuJokoGuide
' opens the applicable-clause guide and, on OK, writes the chosen clause number and
' article/paragraph/item text into rows 47 and 48 of the block that was active.
Imports Jalnorex.Pap05.Common.UI
Imports Jalnorex.Pap05.Common2.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports GrapeCity.Win.ElTabelle
Partial Public Class frmHtsB16x02
    Inherits frmHtsTreePageBase

    Private Enum InputMethodKbn
        ''' <summary>明細</summary>
        Meisai
        ''' <summary>合計</summary>
        Total
    End Enum

    ''' <summary>
    ''' Each value is a zero-based row index in shtGenkaShokyaku. Elsewhere in this file, rows 47
    ''' and 48 are also written with literal numbers, so renumbering rowTekiyoJoKoKubunNumber or
    ''' rowTekiyoJoKo here would not move those writes.
    ''' </summary>
    Private Enum MeisaiRow
        ''' <summary>3:項目名(3段目)</summary>
        rowColNumber = 0
        ''' <summary>6:入力方法</summary>
        rowInputMethodKbn = 1
        rowTokiSanshutsuGakuRoundKbn = 2
        rowShisanShurui = 3
        ''' <summary>13:資産構造</summary>
        rowShisanKouzou = 4
        ''' <summary>14:資産細目</summary>
        rowShisanSaimoku = 5
        ''' <summary>15:取得年月日</summary>
        rowShutokuDate = 6
        ''' <summary>15:除却年月日</summary>
        rowJyogyoDate = 7
        ''' <summary>22:異動前期間</summary>
        rowTokiShokyakuTsuki = 8
        ''' <summary>23:対象資産就業期間</summary>
        rowTaiyoNensu = 9
        ''' <summary>50:取得金額表面</summary>
        rowShutokuGakuSoto = 10
        ''' <summary>30:取得価額内書</summary>
        rowShutokuGaku = 11
        rowAsshukuTsumitateGaku = 12
        ''' <summary>43:差引取得価額内書</summary>
        rowSashihikiShutokuGakuUchi = 13
        ''' <summary>31:差引取得価額</summary>
        rowSashihikiShutokuGaku = 14
        ''' <summary>37:木造1(期首有形減価償却累計額)</summary>
        rowKisoKimatsuKiso = 15
        ''' <summary>37:木造2(期首有形減価償却累計額)</summary>
        rowKisoKimatsuTsumitate = 16
        ''' <summary>37:木造3(期首有形減価償却累計額)</summary>
        rowKisoTsumitateTorikuzushi = 17
        ''' <summary>37:木造4(控除割合に応ずる減価償却額)</summary>
        rowKisoSashihikiKisoSoto = 18
        ''' <summary>37:木造5(控除割合に応ずる減価償却額)</summary>
        rowKisoSashihikiKiso = 19
        ''' <summary>35:木造6(算定した普通減価償却額)</summary>
        rowKisoSonkinKeijo = 20
        ''' <summary>37:木造7(前期繰越金表面)</summary>
        rowKisoZenkiKurikoshiSoto = 21
        ''' <summary>37:木造8(前期繰越金内書)</summary>
        rowKisoZenkiKurikoshi = 22
        ''' <summary>37:木造9(計)</summary>
        rowKisoTotal = 23
        ''' <summary>37:木造10(前期繰越金の（内書）特別償却)(内書)</summary>
        rowKisoZenkiKurikoshiSpecialUchi = 24
        ''' <summary>37:木造11(前期繰越金の（内書）特別償却)</summary>
        rowKisoZenkiKurikoshiSpecial = 25
        ''' <summary>37:木造12(償却額)</summary>
        rowKisoShokyakuGakuKiso = 26
        ''' <summary>38:旧定額法1(期首取得価額)</summary>
        rowKyuSashihikiShutoku = 27
        ''' <summary>38:旧定額法2(償却率)</summary>
        rowKyuShokyakuRitsu = 28
        ''' <summary>38:旧定額法3(算定した普通減価償却額)</summary>
        rowKyuSanshutsuGaku1 = 29
        ''' <summary>38:旧定額法4(増加償却率)</summary>
        rowKyuZokaRitsu = 30
        ''' <summary>38:旧定額法5(増加償却額)</summary>
        rowKyuZokaGaku = 31
        ''' <summary>38:旧定額法6(普通償却限度額（省令第48条の２第2項第１号）)</summary>
        rowKyuNormalShokyakuLimit = 32
        ''' <summary>38:旧定額法7(算定した普通減価償却額)</summary>
        rowKyuSanshutsuGaku2 = 33
        ''' <summary>26:償却率(かっこ書き)</summary>
        rowShokyakuRitsuKakko = 34
        ''' <summary>26:償却率</summary>
        rowShokyakuRitsu = 35
        ''' <summary>27:調整前償却額(かっこ書き)</summary>
        rowChoseimaeShokyakuGakuKakko = 36
        ''' <summary>27:調整前償却額</summary>
        rowChoseimaeShokyakuGaku = 37
        ''' <summary>28:保障率</summary>
        rowHoshoRitsu = 38
        ''' <summary>28:償却保証額に対応する償却率</summary>
        rowShokyakuHoshoRitsu = 39
        ''' <summary>29:改定取得価額</summary>
        rowKaiteiShutokuGaku = 40
        ''' <summary>29:改定償却率</summary>
        rowKaiteiShokyakuRitsu = 41
        ''' <summary>29:改定償却額</summary>
        rowKaiteiShokyakuGaku = 42
        ''' <summary>31:増加償却率</summary>
        rowZokaRitsu = 43
        ''' <summary>31:増加償却額</summary>
        rowZokaGaku = 44
        ''' <summary>32:普通償却限度額（省令第48条の２第２項第１号）</summary>
        rowNormalShokyakuLimit = 45
        ''' <summary>30:限度額（特別償却を適用しないで計算した普通減価償却限度額（省令第48条の２第２項第１号））</summary>
        rowTokiNormalShokyakuLimit = 46
        ''' <summary>11:特例適用条文番号</summary>
        rowTekiyoJoKoKubunNumber = 47
        ''' <summary>11:条項(節)</summary>
        rowTekiyoJoKo = 48
        ''' <summary>11:30:特別償却限度額適用区分 1＝産業競争力強化法第19条 2＝租税特別措置法附則第139条 3＝租税特別措置法第45条の２</summary>
        rowTekiyoKbn = 49
        ''' <summary>12:適用条項に規定する割合、普通償却率の特別な償却率</summary>
        rowTekiyoJoKoShokyakuRitsu = 50
        ''' <summary>34:特別償却限度（特別償却付加償却額）(外書)</summary>
        rowSpecialShokyakuLimitSoto = 51
        ''' <summary>34:特別償却限度（特別償却付加償却額）</summary>
        rowSpecialShokyakuLimit = 52
        ''' <summary>35:期中売却等による資産の一部損失の金額(内書)</summary>
        rowZenkiFusokuGakuUchi = 53
        ''' <summary>35:期中売却等による資産の一部損失の金額</summary>
        rowZenkiFusokuGaku = 54
        ''' <summary>51:特別償却限度額＋(特別償却不足額)</summary>
        rowTokiAllShokyakuLimitTotal = 55
        ''' <summary>36:当期分の普通償却額＋特別償却額(内書)</summary>
        rowTokiShokyakuGaku = 56
        ''' <summary>57:差引事業年度償却額(不足)</summary>
        rowSashihikiShokyakuGakuFusoku = 57
        ''' <summary>57:差引事業年度償却額(超過)</summary>
        rowSashihikiShokyakuGakuChoka = 58
        ''' <summary>58:前期繰越額(表面)</summary>
        rowChokaZenkiKurikoshiGakuSoto = 59
        ''' <summary>58:前期繰越額</summary>
        rowChokaZenkiKurikoshiGaku = 60
        ''' <summary>59:当期認容額(不足)</summary>
        rowChokaTokiNinyoFusokuGaku = 61
        ''' <summary>59:当期認容額(積立)</summary>
        rowChokaTokiNinyoTsumitateGaku = 62
        ''' <summary>60:翌期繰越額</summary>
        rowChokaYokukiKurikoshiGaku = 63
        ''' <summary>52:翌期繰越額(不足)</summary>
        rowFusokuYokukiKurikoshiFusokuGaku = 64
        ''' <summary>33:当期認容額（１円未満切捨て）</summary>
        rowFusokuTokiRoundGaku = 65
        ''' <summary>52:当期認容額</summary>
        rowFusokuYokukiKurikoshiGaku = 66
        ''' <summary>52:前期において利等に算入することを認容された金額</summary>
        rowFusokuYokukiKurikoshiZenkiGaku = 67
        ''' <summary>52:当期において利等に算入することを認容された金額</summary>
        rowFusokuYokukiKurikoshiTokiGaku = 68
        ''' <summary>25:特別償却の不足額の累積額</summary>
        rowMergerSpecialShokyakuFusokuGaku = 69
        ''' <summary>摘要</summary>
        rowTekiyo = 70
    End Enum

    ''' <summary>
    ''' Reuses the MeisaiRow numbers for the same-named members, so either enum addresses the same
    ''' sheet row. It leaves out rows 0–9, 28, 30, 34, 35, 38, 41, 43, 47–50 and 70, so TotalRow
    ''' cannot be used to reach those rows.
    ''' </summary>
    Private Enum TotalRow
        ''' <summary>50:取得金額表面</summary>
        rowShutokuGakuSoto = 10
        ''' <summary>30:取得価額内書</summary>
        rowShutokuGaku = 11
        rowAsshukuTsumitateGaku = 12
        ''' <summary>43:差引取得価額内書</summary>
        rowSashihikiShutokuGakuUchi = 13
        ''' <summary>31:差引取得価額</summary>
        rowSashihikiShutokuGaku = 14
        ''' <summary>37:木造1(期首有形減価償却累計額)</summary>
        rowKisoKimatsuKiso = 15
        ''' <summary>37:木造2(期首有形減価償却累計額)</summary>
        rowKisoKimatsuTsumitate = 16
        ''' <summary>37:木造3(期首有形減価償却累計額)</summary>
        rowKisoTsumitateTorikuzushi = 17
        ''' <summary>37:木造4(控除割合に応ずる減価償却額)</summary>
        rowKisoSashihikiKisoSoto = 18
        ''' <summary>37:木造5(控除割合に応ずる減価償却額)</summary>
        rowKisoSashihikiKiso = 19
        ''' <summary>35:木造6(算定した普通減価償却額)</summary>
        rowKisoSonkinKeijo = 20
        ''' <summary>37:木造7(前期繰越金表面)</summary>
        rowKisoZenkiKurikoshiSoto = 21
        ''' <summary>37:木造8(前期繰越金内書)</summary>
        rowKisoZenkiKurikoshi = 22
        ''' <summary>37:木造9(計)</summary>
        rowKisoTotal = 23
        ''' <summary>37:木造10(前期繰越金の（内書）特別償却)(内書)</summary>
        rowKisoZenkiKurikoshiSpecialUchi = 24
        ''' <summary>37:木造11(前期繰越金の（内書）特別償却)</summary>
        rowKisoZenkiKurikoshiSpecial = 25
        ''' <summary>37:木造12(償却額)</summary>
        rowKisoShokyakuGakuKiso = 26
        ''' <summary>38:旧定額法1(期首取得価額)</summary>
        rowKyuSashihikiShutoku = 27
        ''' <summary>38:旧定額法3(算定した普通減価償却額)</summary>
        rowKyuSanshutsuGaku1 = 29
        ''' <summary>38:旧定額法5(増加償却額)</summary>
        rowKyuZokaGaku = 31
        ''' <summary>38:旧定額法6(普通償却限度額（省令第48条の２第2項第１号）)</summary>
        rowKyuNormalShokyakuLimit = 32
        ''' <summary>38:旧定額法7(算定した普通減価償却額)</summary>
        rowKyuSanshutsuGaku2 = 33
        ''' <summary>27:調整前償却額(かっこ書き)</summary>
        rowChoseimaeShokyakuGakuKakko = 36
        ''' <summary>27:調整前償却額</summary>
        rowChoseimaeShokyakuGaku = 37
        ''' <summary>28:償却保証額に対応する償却率</summary>
        rowShokyakuHoshoRitsu = 39
        ''' <summary>29:改定取得価額</summary>
        rowKaiteiShutokuGaku = 40
        ''' <summary>29:改定償却額</summary>
        rowKaiteiShokyakuGaku = 42
        ''' <summary>31:増加償却額</summary>
        rowZokaGaku = 44
        ''' <summary>32:普通償却限度額（省令第48条の２第２項第１号）</summary>
        rowNormalShokyakuLimit = 45
        ''' <summary>30:限度額（特別償却を適用しないで計算した普通減価償却限度額（省令第48条の２第２項第１号））</summary>
        rowTokiNormalShokyakuLimit = 46
        ''' <summary>34:特別償却限度（特別償却付加償却額）(外書)</summary>
        rowSpecialShokyakuLimitSoto = 51
        ''' <summary>34:特別償却限度（特別償却付加償却額）</summary>
        rowSpecialShokyakuLimit = 52
        ''' <summary>35:期中売却等による資産の一部損失の金額(内書)</summary>
        rowZenkiFusokuGakuUchi = 53
        ''' <summary>35:期中売却等による資産の一部損失の金額</summary>
        rowZenkiFusokuGaku = 54
        ''' <summary>51:特別償却限度額＋(特別償却不足額)</summary>
        rowTokiAllShokyakuLimitTotal = 55
        ''' <summary>36:当期分の普通償却額＋特別償却額(内書)</summary>
        rowTokiShokyakuGaku = 56
        ''' <summary>57:差引事業年度償却額(不足)</summary>
        rowSashihikiShokyakuGakuFusoku = 57
        ''' <summary>57:差引事業年度償却額(超過)</summary>
        rowSashihikiShokyakuGakuChoka = 58
        ''' <summary>58:前期繰越額(表面)</summary>
        rowChokaZenkiKurikoshiGakuSoto = 59
        ''' <summary>58:前期繰越額</summary>
        rowChokaZenkiKurikoshiGaku = 60
        ''' <summary>59:当期認容額(不足)</summary>
        rowChokaTokiNinyoFusokuGaku = 61
        ''' <summary>59:当期認容額(積立)</summary>
        rowChokaTokiNinyoTsumitateGaku = 62
        ''' <summary>60:翌期繰越額</summary>
        rowChokaYokukiKurikoshiGaku = 63
        ''' <summary>52:翌期繰越額(不足)</summary>
        rowFusokuYokukiKurikoshiFusokuGaku = 64
        ''' <summary>33:当期認容額（１円未満切捨て）</summary>
        rowFusokuTokiRoundGaku = 65
        ''' <summary>52:当期認容額</summary>
        rowFusokuYokukiKurikoshiGaku = 66
        ''' <summary>52:前期において利等に算入することを認容された金額</summary>
        rowFusokuYokukiKurikoshiZenkiGaku = 67
        ''' <summary>52:当期において利等に算入することを認容された金額</summary>
        rowFusokuYokukiKurikoshiTokiGaku = 68
        ''' <summary>25:特別償却の不足額の累積額</summary>
        rowMergerSpecialShokyakuFusokuGaku = 69

    End Enum

    ''' <summary>
    ''' First column of each detail block. GetMeisaiStartIndex relies on these values increasing in
    ''' the order Meisai1, Meisai2, Meisai3, because its Select Case tests them as ascending upper
    ''' bounds.
    ''' </summary>
    Private Enum MeisaiColumnStartIndex
        Meisai1 = 0
        Meisai2 = 7
        Meisai3 = 14
    End Enum

    Private Enum CellState
        ''' <summary>手動入力セル</summary>
        Syudo
        ''' <summary>連動入力セル（表面或いは明細1のみ）</summary>
        RendoUwagaki
        ''' <summary>連動入力セル</summary>
        RendoOnly
        ''' <summary>入力不可</summary>
        GrayOut
    End Enum

    ''' <summary>
    ''' Offsets added to a block start to reach the date cells. For example, in the block starting
    ''' at column 7 the era is in column 7, the year in 8, the month in 10 and the day in 12.
    ''' Offsets 2 and 4 are not passed to any of the date helpers here.
    ''' </summary>
    Private Enum ColumnIndexDate
        ''' <summary>元号 </summary>
        Era = 0
        ''' <summary>年</summary>
        Year = 1
        ''' <summary>月</summary>
        Month = 3
        ''' <summary>日</summary>
        Day = 5
    End Enum

    ''' <summary>
    ''' 適用金額入力補助画面呼び出し処理
    ''' </summary>
    ''' <returns>OK/キャンセル</returns>
    Private Function CallTekiyogakuJokoGuide() As Boolean

        ' The guide form is created on every call, so no selection carries over from an earlier
        ' call.
        Dim frm As New frmCmmTekiyogakuJokoGuide()    '適用金額入力補助画面
        ' Starts as Cancel so that nothing is written unless the dialog actually returns OK.
        Dim dr As DialogResult = DialogResult.Cancel

        ' The active cell is captured before the dialog opens, and all clause cells below are
        ' written relative to this column: +1 for the clause number, +0, +2 and +4 for article,
        ' paragraph and item.
        Dim pos As Position = shtGenkaShokyaku.ActivePosition

        '補助画面の宣言
        frm.CallFormKbn = frmCmmTekiyogakuJokoGuide.CallFormKind.SettlementOfAccounts
        ' The guide is told which screen is calling it and which depreciation kind applies. The
        ' shared clause data is then handed over so the dialog can list its choices from it.
        frm.ShokyakuMethodKbn = frmCmmTekiyogakuJokoGuide.ShokyakuMethodKind.Genka
        '適用条項補助画面のデータ設定
        frm.CmmTekiyogakuJokoGuide = ShinkokushoInputData.CmmTekiyogakuJokoGuideData

        ' The dialog is shown modally through FormController, and execution waits here until the
        ' user closes it.
        dr = FormController.Instance.ShowDialog(frm, Me.TreeBase, Nothing)

        '２回入力を防止する
        shtGenkaShokyaku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.EndEdit)

        'OKボタン押下の時に、選択した適用金額入力補助データを取得する
        If dr = DialogResult.OK Then


            ' The row selected in the guide is read only on OK, because the Cancel path never
            ' touches it.
            Dim row As Jalnorex.Pap05.Common2.Data.CmmTekiyogakuJokoGuideData.M_CmmTekiyogakuJokoGuideRow = frm.SelectTekiyogakuJokoGuide

            '新たに「条項(節)」の設定を行う.
            '◆特例適用条文番号（項目番号）
            shtGenkaShokyaku.SetDBValue(New Position(pos.Column + 1, 47), row.NKubunNumber, False, False, "オーバーフローが発生しました。")

            '条項(節)の設定
            KubunNumberSub(shtGenkaShokyaku.ActivePosition.Column \ MeisaiColumnCount) = row.NKubunNumberSub

            '第○条
            If Not row.TekiyojokoJo.Equals(String.Empty) Then
                ' When the article text is present, the prefix "第" is added before writing it to
                ' row 48. An empty article clears the cell to DBNull, so a value left from an
                ' earlier selection does not remain.
                SetSheetDBValue(pos.Column, 48, "第" & row.TekiyojokoJo)
            Else
                SetSheetDBValue(pos.Column, 48, DBNull.Value)
            End If

            '第○項
            If Not row.TekiyojokoJoKo.Equals(String.Empty) Then
                ' Only the first element of the array returned by StringDivide (arguments 1 and
                ' 10) is written, two columns to the right. An empty paragraph clears that cell
                ' instead.
                SetSheetDBValue(pos.Column + 2, 48, Jalnorex.Pap05.Framework.Library.Strings.StringDivide(row.TekiyojokoJoKo, 1, 10)(0))
            Else
                SetSheetDBValue(pos.Column + 2, 48, DBNull.Value)
            End If

            '第○号
            If Not row.TekiyoJokoKo.Equals(String.Empty) Then
                ' The item text gets the same "第" prefix as the article and goes four columns to
                ' the right. An empty item clears that cell.
                SetSheetDBValue(pos.Column + 4, 48, "第" & row.TekiyoJokoKo)
            Else
                SetSheetDBValue(pos.Column + 4, 48, DBNull.Value)
            End If

            ' The cells above are set by code rather than typed by the user, so the sheet is
            ' flagged as changed here explicitly.
            shtGenkaShokyaku.Modified = True

            ' True tells the caller that clause values were written. Every non-OK result falls
            ' through to the False below with the sheet left unchanged.
            Return True

        End If

        Return False

    End Function

    ''' <summary>
    ''' 列位置から対応する添字を返します。
    ''' </summary>
    ''' <param name="col">列位置</param>
    ''' <returns>添字名</returns>
    Private Function GetMeisaiStartIndex(ByVal col As Integer) As Integer
        ' The cases act as ascending upper bounds: col 3 gives 0, col 9 gives 7 and col 16 gives
        ' 14, provided MaxColumns is above 16.
        Select Case col
            Case Is < MeisaiColumnStartIndex.Meisai2
                Return MeisaiColumnStartIndex.Meisai1
            Case Is < MeisaiColumnStartIndex.Meisai3
                Return MeisaiColumnStartIndex.Meisai2
            Case Is < shtGenkaShokyaku.MaxColumns
                Return MeisaiColumnStartIndex.Meisai3
        End Select
        ' A column at or beyond MaxColumns matches no case and maps to block 0, the same as the
        ' first block.
        Return 0
    End Function
    ''' <summary>
    ''' 日付項目の想定される値を返す
    ''' (年は西暦で返す)
    ''' </summary>
    ''' <param name="col"></param>
    ''' <param name="row"></param>
    ''' <returns></returns>
    Private Function GetDateValue(col As Integer, row As Integer) As Object
        ' The block is taken from the column passed in, not from the active cell. For col 16 the
        ' date is read from columns 14 (era), 15 (year), 17 (month) and 19 (day) of the given row.
        Dim meisaiStartIndex As Integer = GetMeisaiStartIndex(col)
        Dim ret As Object

        ' The return value is whatever HtsCommon.GetNDateValue produces, passed back unchanged as
        ' Object.
        ret = HtsCommon.GetNDateValue(Me.shtGenkaShokyaku, _
                        row, _
                        meisaiStartIndex + ColumnIndexDate.Era, _
                        meisaiStartIndex + ColumnIndexDate.Year, _
                        meisaiStartIndex + ColumnIndexDate.Month, _
                        meisaiStartIndex + ColumnIndexDate.Day)
        Return ret
    End Function
    ''' <summary>
    ''' 日付項目の整合性チェック
    ''' </summary>
    ''' <param name="isLeaveCell">セルフォーカス離脱によるチェックか </param>
    ''' <param name="newPos">フォーカス移動先 </param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ValidDateBySheet(ByVal isLeaveCell As Boolean, newPos As Position) As Integer
        ' 基本チェックエラー判定
        ' -2 : 未チェック
        ' -1 : エラー無し
        ' 不整合があれば、列のインデックスを返す
        ' (列のインデックス 0始まり)
        Dim ret As Integer = -2

        ' Unlike DateClearErrorBySheet, the block here is chosen from the currently active cell.
        ' newPos, the focus destination, is only forwarded to HtsCommon.
        Dim meisaiStartIndex As Integer = GetMeisaiStartIndex(Me.shtGenkaShokyaku.ActivePosition.Column)

        '非適用、未計算のとき
        If isFunctionShoriKbn = False Then
            ' The check is limited to the acquisition-date row (6) and the retirement-date row
            ' (7). Note that MPosition takes the row first, whereas the sheet's Position takes the
            ' column first.
            ret = HtsCommon.ValidDate(Me.shtGenkaShokyaku, _
                                meisaiStartIndex + ColumnIndexDate.Era, _
                                meisaiStartIndex + ColumnIndexDate.Year, _
                                meisaiStartIndex + ColumnIndexDate.Month, _
                                meisaiStartIndex + ColumnIndexDate.Day, _
                                New Integer() {MeisaiRow.rowShutokuDate, MeisaiRow.rowJyogyoDate}, _
                                Me.shtGenkaShokyaku.MaxColumns, _
                                isLeaveCell, _
                                New MPosition(newPos.Row, newPos.Column, 0))
        End If
        Return ret
    End Function
    ''' <summary>
    ''' 日付項目のエラー解除
    ''' </summary>
    ''' <param name="isPageSelect"></param>
    ''' <param name="pos"></param>
    ''' <remarks></remarks>
    Private Sub DateClearErrorBySheet(ByVal isPageSelect As Boolean, pos As Position)
        ' The block is chosen from the pos argument rather than the active cell. Error clearing
        ' therefore applies to the block containing pos.
        Dim meisaiStartIndex As Integer = GetMeisaiStartIndex(pos.Column)
        ' The same block columns and the same two date rows as ValidDateBySheet are passed, so
        ' errors flagged there are the ones cleared here. MPosition is again built row-first.
        HtsCommon.DateClearError(Me.shtGenkaShokyaku, _
                                 meisaiStartIndex + ColumnIndexDate.Era, _
                                 meisaiStartIndex + ColumnIndexDate.Year, _
                                 meisaiStartIndex + ColumnIndexDate.Month, _
                                 meisaiStartIndex + ColumnIndexDate.Day, _
                                 New Integer() {MeisaiRow.rowShutokuDate, MeisaiRow.rowJyogyoDate}, _
                                 Me.shtGenkaShokyaku.MaxColumns, _
                                 isPageSelect, _
                                 New MPosition(pos.Row, pos.Column, 0))

    End Sub


End Class

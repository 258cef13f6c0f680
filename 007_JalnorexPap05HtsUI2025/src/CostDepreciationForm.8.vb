' Handles the cell logic of a grid sheet of depreciable-item detail columns (shtGenkaShokyaku) and
' its totals sheet. It decides whether a detail row holds any data, and it chooses which rows need
' a recalculation. It switches each column group between detail and total input modes and
' reformats amount cells for read-only display. The two calculation methods share
' ShinkokushoInputData: they convert it to a DataSet, send it to the HtsB16x02CalcLogicGW gateway
' with UserContext, and merge the result back through HtsCommon.SetCalcData. CalcBeppyoHtsB16x02
' can also pull sheet values in with GetData before the call and push the results back to the
' sheet with SetData after it.
Option Explicit On

Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors


Partial Public Class frmHtsB16x02
    Inherits frmHtsTreePageBase

#Region "メソッド"

    ''' <summary>
    ''' 空白の明細かどうかをチェックする
    ''' </summary>
    ''' <param name="rowB16x02Meisai">チェック対象の明細</param>
    ''' <param name="allKbn">区分もチェックするかどうか</param>
    ''' <returns>True:空白 False:空白じゃない</returns>
    ''' <remarks>True:空白 False:空白じゃない</remarks>
    Private Function IsBlankMeisai(ByVal rowB16x02Meisai As HtsB16x02MeisaiData.M_HtsB16x02MeisaiRow, _
                                   ByVal allKbn As Boolean) As Boolean
        ' blank starts True and is returned only when every check below passes; the first filled
        ' field returns False at once, so a fully empty row gives True.
        Dim blank As Boolean = True
        ' When allKbn is True, both category columns must also be null; with False, a row whose
        ' only data is in these two columns still counts as blank.
        If allKbn = True Then
            If rowB16x02Meisai.IsInputMethodKbnNull = False Then
                Return False
            End If
            If rowB16x02Meisai.IsTokiSanshutsuGakuRoundKbnNull = False Then
                Return False
            End If
        End If
        ' String columns count as filled as soon as they differ from String.Empty.
        If rowB16x02Meisai.ShisanShurui.Equals(String.Empty) = False Then
            Return False
        End If
        If rowB16x02Meisai.ShisanKouzou.Equals(String.Empty) = False Then
            Return False
        End If
        If rowB16x02Meisai.ShisanSaimoku.Equals(String.Empty) = False Then
            Return False
        End If
        ' The two date columns are tested against DBNull.Value by reference, so any stored date
        ' makes the row non-blank.
        If rowB16x02Meisai.NShutokuDate Is DBNull.Value = False Then
            Return False
        End If
        If rowB16x02Meisai.NJyogyoDate Is DBNull.Value = False Then
            Return False
        End If
        ' Numeric columns use <> 0, so a negative amount also counts as data; for example,
        ' ShutokuGaku = -1 returns False.
        If rowB16x02Meisai.TokiShokyakuTsuki <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.TaiyoNensu <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.ShutokuGakuSoto <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.ShutokuGaku <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.AsshukuTsumitateGaku <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.SashihikiShutokuGakuUchi <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.SashihikiShutokuGaku <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.KisoKimatsuKiso <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.KisoKimatsuTsumitate <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.KisoTsumitateTorikuzushi <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.KisoSashihikiKisoSoto <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.KisoSashihikiKiso <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.KisoSonkinKeijo <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.KisoZenkiKurikoshiSoto <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.KisoZenkiKurikoshi <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.KisoTotal <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.KisoZenkiKurikoshiSpecialUchi <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.KisoZenkiKurikoshiSpecial <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.KisoShokyakuGakuKiso <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.KyuSashihikiShutoku <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.KyuShokyakuRitsu <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.KyuSanshutsuGaku1 <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.KyuZokaRitsu <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.KyuZokaGaku <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.KyuNormalShokyakuLimit <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.KyuSanshutsuGaku2 <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.ShokyakuRitsuKakko <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.ShokyakuRitsu <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.ChoseimaeShokyakuGakuKakko <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.ChoseimaeShokyakuGaku <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.HoshoRitsu <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.ShokyakuHoshoRitsu <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.KaiteiShutokuGaku <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.KaiteiShokyakuRitsu <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.KaiteiShokyakuGaku <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.ZokaRitsu <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.ZokaGaku <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.NormalShokyakuLimit <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.TokiNormalShokyakuLimit <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.KubunNumber.Equals(String.Empty) = False Then
            Return False
        End If
        If rowB16x02Meisai.TekiyoJo.Equals(String.Empty) = False Then
            Return False
        End If
        If rowB16x02Meisai.TekiyoJo2.Equals(String.Empty) = False Then
            Return False
        End If
        If rowB16x02Meisai.TekiyoKo.Equals(String.Empty) = False Then
            Return False
        End If
        ' IsTekiyoKbnNull is checked whatever allKbn is, unlike the two category columns at the
        ' top.
        If rowB16x02Meisai.IsTekiyoKbnNull = False Then
            Return False
        End If
        If rowB16x02Meisai.TekiyoJoKoShokyakuRitsu <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.SpecialShokyakuLimitSoto <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.SpecialShokyakuLimit <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.ZenkiFusokuGakuUchi <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.ZenkiFusokuGaku <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.TokiAllShokyakuLimitTotal <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.TokiShokyakuGaku <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.SashihikiShokyakuGakuFusoku <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.SashihikiShokyakuGakuChoka <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.ChokaZenkiKurikoshiGakuSoto <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.ChokaZenkiKurikoshiGaku <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.ChokaTokiNinyoFusokuGaku <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.ChokaTokiNinyoTsumitateGaku <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.ChokaYokukiKurikoshiGaku <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.FusokuYokukiKurikoshiFusokuGaku <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.FusokuTokiRoundGaku <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.FusokuYokukiKurikoshiGaku <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.FusokuYokukiKurikoshiZenkiGaku <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.FusokuYokukiKurikoshiTokiGaku <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.MergerSpecialShokyakuFusokuGaku <> 0 Then
            Return False
        End If
        If rowB16x02Meisai.Tekiyo.Equals(String.Empty) = False Then
            Return False
        End If
        ' Reached only after every field has been found empty, null or zero.
        Return blank
    End Function

    ''' <summary>
    ''' コントロール計算ロジックの呼び出し
    ''' </summary>
    Private Sub CalcControlHtsB16x02()
        ' Recalculates on the current in-memory data only; unlike CalcBeppyoHtsB16x02, it neither
        ' reloads from the sheet nor refreshes it, so the caller must sync the sheet if the
        ' results are to be shown.
        Dim log0400CalcLogicGW As New HtsB16x02CalcLogicGW
        Dim dsCalcData As New DataSet
        dsCalcData = log0400CalcLogicGW.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        HtsCommon.SetCalcData(dsCalcData, ShinkokushoInputData)
        ' Only the merged result set is released; ShinkokushoInputData keeps the values copied in
        ' by SetCalcData.
        dsCalcData.Dispose()
        dsCalcData = Nothing
        log0400CalcLogicGW = Nothing

    End Sub

    ''' <summary>
    ''' 別表計算ロジックの呼び出し
    ''' </summary>
    ''' <remarks>DBからデータを再取得後呼び出す</remarks>
    Private Sub CalcBeppyoHtsB16x02(Optional ByVal getKbn As Boolean = True, Optional ByVal setKbn As Boolean = True)
        ' getKbn (default True) first refreshes ShinkokushoInputData through GetData(False), so
        ' the gateway sees the latest input; setKbn (default True) writes the results back to the
        ' sheet. Passing False for either lets a caller that already synced skip that step.
        Dim log0400CalcLogicGW As New HtsB16x02CalcLogicGW
        Dim dsCalcData As New DataSet
        If getKbn Then
            GetData(False)
        End If

        ' The gateway receives a DataSet built from the current input data and returns a DataSet
        ' with the calculated values.
        dsCalcData = log0400CalcLogicGW.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        HtsCommon.SetCalcData(dsCalcData, ShinkokushoInputData)
        ' SetData must run after SetCalcData; calling it earlier would redisplay the values from
        ' before the calculation.
        If setKbn Then
            SetData(False)
        End If
        dsCalcData.Dispose()
        dsCalcData = Nothing
        log0400CalcLogicGW = Nothing

    End Sub
#End Region

#Region "シート制御関連"

    ''' <summary>
    ''' 有効化
    ''' </summary>
    Private Sub EnabledFunction()
        ' Labels and enables F6–F8 and Shift+F6/F7 for the column and detail commands; nothing
        ' happens when no function bar is attached.
        If IsNothing(Me.UclBaseFunction) = False Then
            Me.UclBaseFunction.F6KeyText = "列追加"
            Me.UclBaseFunction.F6Enabled = True
            Me.UclBaseFunction.F7KeyText = "列挿入"
            Me.UclBaseFunction.F7Enabled = True
            Me.UclBaseFunction.F8KeyText = "列削除"
            Me.UclBaseFunction.F8Enabled = True
            Me.UclBaseFunction.SF6KeyText = "明細前進"
            Me.UclBaseFunction.SF6Enabled = True
            Me.UclBaseFunction.SF7KeyText = "明細後退"
            Me.UclBaseFunction.SF7Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Enables only the Shift+F2/F3 guide keys, so guide navigation can be toggled apart from the
    ''' column commands.
    ''' </summary>
    Private Sub EnabledFunctionGuide()
        If IsNothing(Me.UclBaseFunction) = False Then
            Me.UclBaseFunction.SF2KeyText = "案内前進"
            Me.UclBaseFunction.SF2Enabled = True
            Me.UclBaseFunction.SF3KeyText = "案内後退"
            Me.UclBaseFunction.SF3Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Enables only F5, labelled for switching the overwrite mode.
    ''' </summary>
    Private Sub EnabledFunctionResult()
        If IsNothing(Me.UclBaseFunction) = False Then
            Me.UclBaseFunction.F5KeyText = "上書切替"
            Me.UclBaseFunction.F5Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' 無効化
    ''' </summary>
    Private Sub DisabledFunction()
        If IsNothing(Me.UclBaseFunction) = False Then
            Me.UclBaseFunction.F6KeyText = ""
            Me.UclBaseFunction.F6Enabled = False
            Me.UclBaseFunction.F7KeyText = ""
            Me.UclBaseFunction.F7Enabled = False
            Me.UclBaseFunction.F8KeyText = ""
            Me.UclBaseFunction.F8Enabled = False
            Me.UclBaseFunction.SF6KeyText = ""
            Me.UclBaseFunction.SF6Enabled = False
            Me.UclBaseFunction.SF7KeyText = ""
            Me.UclBaseFunction.SF7Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Clears and disables the Shift+F2/F3 pair set by EnabledFunctionGuide.
    ''' </summary>
    Private Sub DisabledFunctionGuide()
        If IsNothing(Me.UclBaseFunction) = False Then
            Me.UclBaseFunction.SF2KeyText = ""
            Me.UclBaseFunction.SF2Enabled = False
            Me.UclBaseFunction.SF3KeyText = ""
            Me.UclBaseFunction.SF3Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Clears and disables F5, undoing EnabledFunctionResult.
    ''' </summary>
    Private Sub DisabledFunctionResult()
        If IsNothing(Me.UclBaseFunction) = False Then
            Me.UclBaseFunction.F5KeyText = ""
            Me.UclBaseFunction.F5Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' 明細の入力モードを確認し設定を復旧する
    ''' </summary>
    ''' <param name="col"></param>
    ''' <param name="kbn"></param>
    Private Sub ChangeMeisaiSetting(ByVal col As Integer, ByVal kbn As Object)
        ' A DBNull mode (never set) gets the same detail layout as an explicit Meisai value; any
        ' other value gets the total layout. CInt throws if kbn is not numeric.
        If TypeOf kbn Is DBNull Then
            SetColumnStateInputKbnMeisai(col)
        Else
            If CInt(kbn) = InputMethodKbn.Meisai Then
                SetColumnStateInputKbnMeisai(col)
            Else
                SetColumnStateInputKbnTotal(col)
            End If
        End If
    End Sub

    ''' <summary>
    ''' 計算ロジックを呼ぶ必要があるかどうか調べる
    ''' </summary>
    ''' <param name="col">調べる列</param>
    ''' <param name="row">調べる行</param>
    ''' <returns>呼ぶ必要がある場合True</returns>
    Private Function IsCalcCallNeed(ByVal col As Integer, ByVal row As Integer) As Boolean
        ' The mode comes from the first column of the group that col belongs to, so any column in
        ' a group gives the same answer.
        Dim kbn As InputMethodKbn = GetInputMethodKbn(col)

        If kbn = InputMethodKbn.Meisai Then
            '明細の場合はキーロック以外呼ぶ
            Select Case row
                ' In detail mode, rows 14, 19, 48, 49, 57, 58, 63, 64, 66 and 67 are excluded, as
                ' is any row outside 1–69; for example, row 19 returns False here.
                Case 1, 2, 3, 4, 5, 6, 7, 8, 9, 10, _
                     11, 12, 13, 15, 16, 17, 18, 20, 21, 22, _
                     23, 24, 25, 26, 27, 28, 29, 30, 31, 32, _
                     33, 34, 35, 36, 37, 38, 39, 40, 41, 42, _
                     43, 44, 45, 46, 47, 50, 51, 52, 53, 54, _
                     55, 56, 59, 60, 61, 62, 65, 68, 69
                    Return True
                Case Else
                    Return False
            End Select
        Else
            '合計の場合は必要最小限計算式がある行
            Select Case row
                ' Total mode uses a different list: row 19 returns True here, while row 2, which
                ' triggers a calculation in detail mode, returns False.
                Case 1, 3, 9, 10, 11, 12, 13, 18, 19, 23, _
                     26, 29, 31, 32, 33, 36, 37, 39, 40, 42, _
                     44, 45, 46, 47, 50, 51, 52, 53, 54, 55, _
                     56, 57, 58, 59, 60, 61, 62, 63, 64, 65, _
                     69
                    Return True
                Case Else
                    Return False
            End Select
        End If
    End Function

    ''' <summary>
    ''' 選択した列に設定されている入力モードを返す
    ''' </summary>
    ''' <param name="col">選択された列</param>
    ''' <returns>入力モードの列挙値</returns>
    Private Function GetInputMethodKbn(ByVal col As Integer) As InputMethodKbn
        '選択された列の一列目に入力モードが入力されている
        col = col - (col Mod MeisaiColumnCount)

        '一度も設定されていない列は明細を返す
        If shtGenkaShokyaku(col, 1).Text.Length = 0 OrElse
            CInt(shtGenkaShokyaku(col, 1).Value) = InputMethodKbn.Meisai Then
            ' col has been rounded down to its group start, so with a group width of 5, column 7
            ' reads row 1 of column 5; an empty cell or the Meisai value both give Meisai.
            Return InputMethodKbn.Meisai
        ElseIf CInt(shtGenkaShokyaku(col, 1).Value) = InputMethodKbn.Total Then
            Return InputMethodKbn.Total
        End If
    End Function

    ''' <summary>
    ''' シートを初期表示用に初期化する
    ''' </summary>
    Private Sub InitshtGenkaShokyaku()
        '全てのセットを呼ぶ
        ChangeMeisaiSetting(MeisaiColumnStartIndex.Meisai1, DBNull.Value)
        ' Together with the call above, this gives all three column groups the detail-mode cell
        ' state, because DBNull maps to Meisai in ChangeMeisaiSetting.
        ChangeMeisaiSetting(MeisaiColumnStartIndex.Meisai2, DBNull.Value)
        ChangeMeisaiSetting(MeisaiColumnStartIndex.Meisai3, DBNull.Value)

        'スクロールバーの初期設定
        hsbGenkaShokyaku.Maximum = ShinkokushoInputData.HtsB16x02MeisaiData.M_HtsB16x02Meisai.Count - MaxDisplayCount
        hsbGenkaShokyaku.Minimum = 0
        hsbGenkaShokyaku.Value = hsbGenkaShokyaku.Minimum
        ' When all details fit (count ≤ MaxDisplayCount), Maximum is clamped to 0 and the bar is
        ' disabled; this method never re-enables it.
        If hsbGenkaShokyaku.Maximum <= 0 Then
            hsbGenkaShokyaku.Maximum = 0
            hsbGenkaShokyaku.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' 入力不可セルの金額セルのフォーマットを変更する
    ''' </summary>
    ''' <param name="shtEx">対象のシート</param>
    ''' <param name="pos">対象のセル座標</param>
    ''' <param name="isReadOnly">入力不可の場合Trueを設定</param>
    Private Sub SetKingakuFormat(ByVal shtEx As JalnorexSheetEx,
                                 ByVal pos As Position,
                                 ByVal isReadOnly As Boolean)
        ' The cell's editor must be a NumberEditor, or DirectCast throws; both the edit and the
        ' display formats are converted.
        Dim kingakuEditer As NumberEditor = DirectCast(shtEx(pos.Column, pos.Row).Editor, NumberEditor)
        kingakuEditer.Format = ConvertKingakuFormat(kingakuEditer.Format, isReadOnly)
        kingakuEditer.DisplayFormat = ConvertKingakuFormat(kingakuEditer.DisplayFormat, isReadOnly)
        ' Assigning the editor back to the cell makes the changed formats take effect on that
        ' cell.
        shtEx(pos.Column, pos.Row).Editor = kingakuEditer
    End Sub

    ''' <summary>
    ''' 数値エディタのフォーマットの文字列を入力不可セル用に変換する
    ''' </summary>
    ''' <param name="format">変換前</param>
    ''' <param name="isRendoOnly">入力不可の場合Trueを設定</param>
    ''' <returns>変換後</returns>
    Private Function ConvertKingakuFormat(ByVal format As NumberFormat,
                                          ByVal isRendoOnly As Boolean) As NumberFormat
        ' A digit pattern with a '.' after its first character is treated as a non-amount format
        ' and returned unchanged; the digit string must be non-empty for the Substring calls
        ' below.
        Dim digit As String = format.Digit
        If 0 < digit.IndexOf("."c) Then
            '金額ではない為そのまま返す
            Return format
        Else
            '小数点以下が定義されて居ない為フォーマットを変換する
            If isRendoOnly Then
                ' Read-only cells end in '0', so a zero amount still shows; for example, "#,##0"
                ' stays "#,##0".
                digit = digit.Substring(0, digit.Length - 1) + "0"
            Else
                ' Editable cells end in '#', so a zero amount shows blank; for example, "#,##0"
                ' becomes "#,###".
                digit = digit.Substring(0, digit.Length - 1) + "#"
            End If
            ' The new format keeps the original positive and negative prefixes and suffixes and
            ' passes String.Empty for the last two arguments.
            format = New NumberFormat(digit, format.PositivePrefix, format.PositiveSuffix,
                                      format.NegativePrefix, format.NegativeSuffix,
                                      String.Empty, String.Empty)
        End If
        Return format
    End Function

    ''' <summary>
    ''' 備考のキーロック処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub txtBiko_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtBiko.KeyExit
        ' Only Down or Right leave the remark box toward the sheet; other exit keys are ignored.
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Down OrElse
               e.Key = GrapeCity.Win.Input.ExitKeys.Right Then
                ' Focus goes to column 14 on the sheet's last row, and the detail scroll jumps to
                ' its end to match.
                Me.shtGenkaShokyaku.ActivePosition = New Position(14, Me.shtGenkaShokyaku.MaxRows - 1)
                Me.MoveScrollEvent(ScrollEventType.ThumbPosition, Me.hsbGenkaShokyaku.Maximum)
            End If
        Catch ex As Exception
            ' Errors are shown in a message box instead of propagating out of the event handler.
            Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 連動上書き処理を行う場合に連動上書きセルを設定する
    ''' </summary>
    ''' <param name="col">列番号</param>
    ''' <param name="row">行番号</param>
    ''' <param name="isOverWrite">連動上書きする場合にTrue</param>
    Private Sub SetOverWriteCell(ByVal col As Integer, ByVal row As Integer, ByVal isOverWrite As Boolean)
        ' Only cells already in the linked-overwrite state are switched; any other cell is left
        ' unchanged whatever isOverWrite is.
        If IsCellStateRendoUwagaki(col, row) Then
            shtGenkaShokyaku.Controller.SetCellWriteOnly(New Position(col, row), isOverWrite)
        End If
    End Sub

    ''' <summary>
    ''' セルのDBValueを取得する
    ''' </summary>
    ''' <param name="col"></param>
    ''' <param name="row"></param>
    ''' <returns>値</returns>
    Private Function GetSheetDBValue(ByVal col As Integer, ByVal row As Integer) As Object
        ' Reads through the sheet controller, not the cell's Value.
        Return shtGenkaShokyaku.Controller.GetDBValue(New Position(col, row))
    End Function

    ''' <summary>
    ''' セルの上書き用の値を設定する
    ''' </summary>
    ''' <param name="col"></param>
    ''' <param name="row"></param>
    ''' <param name="val"></param>
    Private Sub SetSheetDBValue(ByVal col As Integer,
                                ByVal row As Integer,
                                ByVal val As Object)
        ' Date values are written directly to the cell's Value; Nothing and every other type,
        ' including DBNull, go through the controller's SetDBValue.
        If (Not val Is Nothing) AndAlso TypeOf val Is Date Then
            shtGenkaShokyaku(col, row).Value = val
        Else
            shtGenkaShokyaku.Controller.SetDBValue(New Position(col, row), val)
        End If
    End Sub

    ''' <summary>
    ''' セルの上書き用の値を設定する
    ''' </summary>
    ''' <param name="col"></param>
    ''' <param name="row"></param>
    ''' <param name="val"></param>
    Private Sub SetTotalSheetDBValue(ByVal col As Integer,
                                ByVal row As Integer,
                                ByVal val As Object)
        ' Same rule as SetSheetDBValue, but on the totals sheet shtGenkaShokyakuGokei.
        If (Not val Is Nothing) AndAlso TypeOf val Is Date Then
            shtGenkaShokyakuGokei(col, row).Value = val
        Else
            shtGenkaShokyakuGokei.Controller.SetDBValue(New Position(col, row), val)
        End If
    End Sub
    ''' <summary>
    ''' 計算式の値をシートコントローラより取得する
    ''' </summary>
    ''' <param name="col"></param>
    ''' <param name="row"></param>
    ''' <returns></returns>
    Private Function GetCalcValue(ByVal col As Integer, ByVal row As Integer) As Decimal
        ' Returns the controller's calculated value for the cell, which can differ from the stored
        ' value that GetSheetDBValue returns.
        Return shtGenkaShokyaku.Controller.GetCalculateValue(New Position(col, row))
    End Function
#End Region

End Class

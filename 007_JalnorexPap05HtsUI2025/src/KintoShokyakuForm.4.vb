' Controls the cell states of the shtKintoShokyaku sheet, where each block of MeisaiColumnCount
' columns is one entry and row 1 holds its input mode (blank or 0 for detail entry, any other
' value for total entry). ChangeMeisaiSetting switches a block between modes. It clears the
' block's input rows and enables or disables them, and it moves its result rows between read-only
' and manual through SetResultStateKbn, SetResultTextState and SetDisplayFormat. IsCalcCallNeed
' and GetInputMethodKbn read the same row 1 value to pick which rows trigger recalculation and
' which mode applies. When blocks are inserted or deleted, ReWriteColNumber renumbers row 0, and
' the ReSetResult routines reapply row 10's state through SetResultRow with shifted detail indexes
' while IsSettingData is held True. SetScroll and getMaxMeisaiID are small helpers for panel
' scrolling and for reading the largest MeisaiID of a table.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI2025.HtsCommon
Imports GrapeCity.Win.ElTabelle.Editors

Partial Public Class frmHtsB16x06_2
    Inherits frmHtsTreePageBase

#Region "変数"

    ''' <summary>
    ''' Vertical scroll offsets for pnlKurikoshiShokyaku chosen by SetScroll: 410 for current rows
    ''' 10–20, 800 for rows 21–30 and 1000 beyond row 30.
    ''' </summary>
    Private Const ScrollMidUeValue As Integer = 410
    Private Const ScrollMidShitaValue As Integer = 800
    Private Const ScrollMaxValue As Integer = 1000

#End Region

#Region "明細設定無効化"
    ''' <summary>
    ''' 明細入力設定無効化制御
    ''' </summary>
    ''' <param name="col"></param>
    ''' <param name="kbn"></param>
    ''' <remarks></remarks>
    Private Sub ChangeMeisaiSetting(ByVal col As Integer, ByVal kbn As Object)
        Dim blnEnabled As Boolean

        ' DBNull means no mode has been chosen yet and counts as detail entry. A Nothing kbn also
        ' goes through CType as 0, so only a non-zero value disables the rows.
        If TypeOf kbn Is System.DBNull Then
            blnEnabled = True
        Else
            blnEnabled = CType(kbn, Integer) = 0
        End If
        ' Values are cleared before the cells are disabled, so a block switched to total entry
        ' keeps no detail figures in rows 2, 4, 6, 7, 28 and 29.
        If blnEnabled = False Then
            ' 来期納入額を除く
            shtKintoShokyaku(col, 2).Value = Nothing
            shtKintoShokyaku(col, 4).Value = Nothing
            shtKintoShokyaku(col, 6).Value = Nothing
            shtKintoShokyaku(col, 7).Value = Nothing
            shtKintoShokyaku(col, 28).Value = Nothing
            shtKintoShokyaku(col, 29).Value = Nothing
        End If
        ' The same flag drives all six cleared rows, so they are editable exactly when the block
        ' is in detail mode.
        SetEnable(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(col, 2), blnEnabled, UIUtil.TextState.Manual)  ' 当期事業税額
        SetEnable(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(col, 4), blnEnabled, UIUtil.TextState.Manual)  ' 当期事業所税額
        SetEnable(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(col, 6), blnEnabled, UIUtil.TextState.Manual)  ' 当期特別法人事業税額
        SetEnable(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(col, 7), blnEnabled, UIUtil.TextState.Manual)  ' 当期控除対象所得税額等相当額
        SetEnable(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(col, 28), blnEnabled, UIUtil.TextState.Manual) '前期事業年度分の事業税額の納入額
        SetEnable(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(col, 29), blnEnabled, UIUtil.TextState.Manual) '前期事業年度分の事業所税額の納入額

        ' Detail mode: rows 19, 20, 23 and 25 become read-only and take a pattern whose last
        ' placeholder is 0 instead of #. Row 10 is flagged as a result cell only if it is not one
        ' already, and row 37 becomes read-only.
        If blnEnabled Then
            SetResultStateKbn(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(col, 19), False, False, True)
            SetDisplayFormat(shtKintoShokyaku, col, 19, "###,###,###,##0")
            SetResultStateKbn(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(col, 20), False, False, True)
            SetDisplayFormat(shtKintoShokyaku, col, 20, "###,###,###,##0")
            SetResultStateKbn(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(col, 23), False, False, True)
            SetDisplayFormat(shtKintoShokyaku, col, 23, "###,###,###,##0")
            SetResultStateKbn(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(col, 25), False, False, True)
            SetDisplayFormat(shtKintoShokyaku, col, 25, "###,###,###,##0")
            If shtKintoShokyaku.Controller.IsResultCell(New GrapeCity.Win.ElTabelle.Position(col, 10)) = False Then
                shtKintoShokyaku.Controller.SetResultCell(New GrapeCity.Win.ElTabelle.Position(col, 10), True)
            End If
            SetResultStateKbn(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(col, 37), False, False, True)
        Else
            ' Total mode: rows 19, 20, 23 and 25 become manual with an all-# pattern. Rows 3, 5,
            ' 18, 21, 22, 10 and 32–36 also end up Manual, because setManual outranks setKbn in
            ' SetResultStateKbn.
            SetResultStateKbn(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(col, 19), False, True, False)
            SetDisplayFormat(shtKintoShokyaku, col, 19, "###,###,###,###")
            SetResultStateKbn(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(col, 20), False, True, False)
            SetDisplayFormat(shtKintoShokyaku, col, 20, "###,###,###,###")
            SetResultStateKbn(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(col, 23), False, True, False)
            SetDisplayFormat(shtKintoShokyaku, col, 23, "###,###,###,###")
            SetResultStateKbn(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(col, 25), False, True, False)
            SetDisplayFormat(shtKintoShokyaku, col, 25, "###,###,###,###")
            SetResultStateKbn(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(col, 3), True, True, False)
            SetResultStateKbn(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(col, 5), True, True, False)
            SetResultStateKbn(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(col, 18), True, True, False)
            SetResultStateKbn(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(col, 21), True, True, False)
            SetResultStateKbn(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(col, 22), True, True, False)
            ' Row 10 loses its result-cell flag before it is set to manual, which reverses what
            ' the detail branch does.
            If shtKintoShokyaku.Controller.IsResultCell(New GrapeCity.Win.ElTabelle.Position(col, 10)) Then
                shtKintoShokyaku.Controller.SetResultCell(New GrapeCity.Win.ElTabelle.Position(col, 10), False)
            End If
            SetResultStateKbn(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(col, 10), True, True, False)
            SetResultStateKbn(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(col, 32), True, True, False)
            SetResultStateKbn(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(col, 33), True, True, False)
            SetResultStateKbn(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(col, 34), True, True, False)
            SetResultStateKbn(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(col, 35), True, True, False)
            SetResultStateKbn(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(col, 36), True, True, False)
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the cell's NumberFormat with a new digit pattern and carries over the existing
    ''' prefixes, suffixes, zero text and null text. A cell whose editor is not a NumberEditor is
    ''' left untouched.
    ''' </summary>
    Private Sub SetDisplayFormat(ByVal shtEx As JalnorexSheetEx, ByVal col As Integer, ByVal row As Integer, ByVal digit As String)
        Dim formater As NumberEditor
        Dim plus, minus, null, zero, intPrefix, intSuffix As String

        If TypeOf shtEx(col, row).Editor Is NumberEditor Then
            formater = CType(shtEx(col, row).Editor, NumberEditor)
            'フォーマットを取得
            intPrefix = formater.DisplayFormat.PositivePrefix
            intSuffix = formater.DisplayFormat.PositiveSuffix
            plus = formater.DisplayFormat.NegativePrefix
            minus = formater.DisplayFormat.NegativeSuffix
            zero = formater.DisplayFormat.Zero
            null = formater.DisplayFormat.Null

            formater.DisplayFormat = New GrapeCity.Win.ElTabelle.Editors.NumberFormat(digit, intPrefix, intSuffix, plus, minus, zero, null)
            shtEx(col, row).Editor = formater
        End If
    End Sub

#End Region

#Region "数値チェック"

    ''' <summary>
    ''' Tells whether an edit in the given row of a block should trigger recalculation. Blank and 0
    ''' in row 1 share one row list, and any other value uses the total list, which adds rows 19 and
    ''' 20 and drops 4, 6, 7, 28 and 29. This matches what ChangeMeisaiSetting opens and closes in
    ''' total mode; for example, row 19 returns True only in total mode.
    ''' </summary>
    Private Function IsCalcCallNeed(ByVal col As Integer, ByVal row As Integer) As Boolean
        If shtKintoShokyaku(col, 1).Text.Length > 0 Then
            ' The text is checked first so that CInt only runs on a filled cell. Any non-zero
            ' value counts as total entry here.
            If CInt(shtKintoShokyaku(col, 1).Value) = 0 Then
                '明細入力
                Select Case row
                    Case 4, 5, 6, 7, 8, 9, 10, 11, 13, 14, 15, 16, 18, 21, 22, 23, 25, 26, 28, 29, 30, 33, 34, 35, 36
                        Return True
                End Select
            Else
                '合計入力
                Select Case row
                    Case 5, 8, 9, 10, 11, 13, 14, 15, 16, 18, 19, 20, 21, 22, 23, 25, 26, 30, 33, 34, 35, 36
                        Return True
                End Select
            End If
        Else
            '未入力
            Select Case row
                Case 4, 5, 6, 7, 8, 9, 10, 11, 13, 14, 15, 16, 18, 21, 22, 23, 25, 26, 28, 29, 30, 33, 34, 35, 36
                    Return True
            End Select
        End If
        Return False
    End Function

#End Region

#Region "結果項目のセル設定"

    ''' <summary>
    ''' 結果項目のセルの状態設定
    ''' </summary>
    ''' <param name="shtEx">設定を行うシート</param>
    ''' <param name="pos">設定するセルの位置</param>
    ''' <param name="txtstate">設定する状態</param>
    Private Sub SetResultTextState(ByVal shtEx As JalnorexSheetEx,
                            ByVal pos As GrapeCity.Win.ElTabelle.Position,
                            ByVal txtstate As UIUtil.TextState)

        ' Only Manual and ReadOnly change the cell, while InputKbn and CalcAble fall through with
        ' no effect. Both acting branches unlock the cell by briefly lifting sheet protection, and
        ' protection is always left on afterwards. The two branches differ only in colors and in
        ' whether the cell can be activated.
        Select Case txtstate
            Case UIUtil.TextState.Manual
                shtEx.Controller.SetCellBackColor(pos, shtEx.BackColor)
                shtEx.Controller.SetCellForeColor(pos, shtEx.ForeColor)

                shtEx.Protect = False
                shtEx(pos.Column, pos.Row).Lock = False
                shtEx.Protect = True

                shtEx(pos.Column, pos.Row).CanActivate = True
            Case UIUtil.TextState.InputKbn
            Case UIUtil.TextState.CalcAble
            Case UIUtil.TextState.ReadOnly
                shtEx.Controller.SetCellBackColor(pos, shtEx.DisabledBackColor)
                shtEx.Controller.SetCellForeColor(pos, shtEx.DisabledForeColor)

                shtEx.Protect = False
                shtEx(pos.Column, pos.Row).Lock = False
                shtEx.Protect = True

                shtEx(pos.Column, pos.Row).CanActivate = False
        End Select
    End Sub

    ''' <summary>
    ''' 結果項目セルに対して状態を設定
    ''' </summary>
    ''' <param name="shtEx">対象のシート</param>
    ''' <param name="pos">対象の位置</param>
    ''' <param name="setKbn">入力区分設定を許可する場合、True</param>
    ''' <param name="setManual">手入力設定を許可する場合、True</param>
    ''' <remarks></remarks>
    Sub SetResultStateKbn(ByVal shtEx As JalnorexSheetEx,
                          ByVal pos As GrapeCity.Win.ElTabelle.Position,
                          ByVal setKbn As Boolean,
                          ByVal setManual As Boolean,
                          ByVal setReadOnly As Boolean)
        ' Precedence runs read-only, then manual, then input-category, then calculable; for
        ' example, setKbn True with setManual True yields Manual. Because SetResultTextState
        ' ignores InputKbn and CalcAble, a call with setManual and setReadOnly both False changes
        ' nothing.
        If setReadOnly Then
            SetResultTextState(shtEx, pos, Framework.UI.UIUtil.TextState.ReadOnly)
        ElseIf setManual Then
            SetResultTextState(shtEx, pos, Framework.UI.UIUtil.TextState.Manual)
        Else
            If setKbn Then
                SetResultTextState(shtEx, pos, Framework.UI.UIUtil.TextState.InputKbn)
            Else
                SetResultTextState(shtEx, pos, Framework.UI.UIUtil.TextState.CalcAble)
            End If
        End If

    End Sub

#End Region
#Region "入力モード取得"
    ''' <summary>
    ''' 入力モードの取得
    ''' </summary>
    ''' <param name="col">列</param>
    ''' <returns>入力モード区分</returns>
    ''' <remarks></remarks>
    Private Function GetInputMethodKbn(ByVal col As Integer) As InputMethodKbn
        ' Blank or 0 in row 1 means detail entry and 1 means total entry. The blank test comes
        ' first, so CInt never sees empty text.
        If shtKintoShokyaku(col, 1).Text.Length = 0 OrElse CInt(shtKintoShokyaku(col, 1).Value) = 0 Then
            Return InputMethodKbn.Meisai
        ElseIf CInt(shtKintoShokyaku(col, 1).Value) = 1 Then
            Return InputMethodKbn.Total
        End If
    End Function
#End Region
#Region "セットリスト制御"
    ''' <summary>
    ''' 法人列番号再採番処理
    ''' </summary>
    ''' <param name="col">処理列番号</param>
    ''' <remarks>法人の採番を行う処理</remarks>
    Private Sub ReWriteColNumber(ByVal col As Integer)
        Dim blnBackRedrawValue As Boolean

        '再描画モードのバックアップを取得
        blnBackRedrawValue = shtKintoShokyaku.Redraw
        ' Redraw is suspended during the loop and turned back on only if it was on before, so a
        ' caller that had already switched it off keeps it off.
        If blnBackRedrawValue Then shtKintoShokyaku.Redraw = False
        ' Writes a 1-based entry number into row 0 of every block from col rightwards, so the
        ' block starting at column k × MeisaiColumnCount gets k + 1 (the third block shows 3). The
        ' / division gives whole numbers only when col is a block's first column.
        For i As Integer = col To shtKintoShokyaku.MaxColumns - 1 Step MeisaiColumnCount
            shtKintoShokyaku(i, 0).Value = i / MeisaiColumnCount + 1
        Next
        '再描画
        If blnBackRedrawValue <> shtKintoShokyaku.Redraw Then shtKintoShokyaku.Redraw = True

    End Sub

#End Region

#Region " IMEモード設定 "

    ''' <summary>
    ''' 結果の行データの設定
    ''' </summary>
    ''' <param name="insertcol"></param>
    ''' <remarks></remarks>
    Private Sub ReSetResultInsertRow(ByVal insertcol As Integer)
        Dim target As Integer

        IsSettingData = True
        '各列の設定をシフト

        For col As Integer = 0 To shtKintoShokyaku.MaxColumns - 1 Step MeisaiColumnCount
            ' target is the block index. With an insert at block 1, blocks 0, 1 and 2 get detail
            ' indexes 0, -1 and 1, so the new block has no detail entry and later blocks reuse the
            ' index they had before the shift.
            target = col \ MeisaiColumnCount

            If insertcol = col Then
                '入力対象列なら-1で採番しなおす
                SetResultRow(col, -1)
            ElseIf insertcol < col Then
                '入力対象列より右にある列は１つ左にシフトして採番しなおす
                SetResultRow(col, target - 1)
            Else
                '入力対象列より左の列は元の番号のまま
                SetResultRow(col, target)
            End If
        Next

        IsSettingData = False

    End Sub

    ''' <summary>
    ''' 結果の行データの設定
    ''' </summary>
    ''' <param name="deletecol">削除列番号</param>
    ''' <remarks></remarks>
    Private Sub ReSetResultDeleteRow(ByVal deletecol As Integer)
        Dim target As Integer

        IsSettingData = True
        '各列の設定をシフト

        For col As Integer = 0 To shtKintoShokyaku.MaxColumns - 1 Step MeisaiColumnCount
            ' Deleting at block 1 gives blocks 0, 1 and 2 the indexes 0, 2 and 3. The deleted
            ' block and every block to its right look one index further on, while blocks to its
            ' left keep their own index.
            target = col \ MeisaiColumnCount

            If deletecol = col Then
                '削除対象列なら+1してなおす
                SetResultRow(col, target + 1)
            ElseIf deletecol < col Then
                '削除対象列より右にある列は１つ左にシフトして採番しなおす
                SetResultRow(col, target + 1)
            Else
                '削除対象列より左の列は元の番号のまま
                SetResultRow(col, target)
            End If
        Next

        IsSettingData = False

    End Sub

    Private Sub SetResultRow(ByVal col As Integer, ByVal meisaiid As Integer)

        ' Row 10 becomes Manual in total mode. In detail mode it is CalcAble only when meisaiid
        ' names an existing detail entry whose TokiShokyakuLimitKbn is True, and InputKbn
        ' otherwise, so -1 or an index at or past Count yields InputKbn. AndAlso keeps the list
        ' from being indexed out of range.
        If GetInputMethodKbn(col) = InputMethodKbn.Meisai Then
            '明細入力の場合、設定を見て10行目（明細入力）の表示内容の切り替え
            If -1 < meisaiid AndAlso (meisaiid + 1) <= ShinkokushoInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.Count AndAlso ShinkokushoInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(meisaiid).TokiShokyakuLimitKbn = True Then
                UIUtil.SetResultTextStateEX(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(col, 10), UIUtil.TextState.CalcAble)
            Else
                UIUtil.SetResultTextStateEX(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(col, 10), UIUtil.TextState.InputKbn)
            End If
        Else
            UIUtil.SetResultTextStateEX(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(col, 10), UIUtil.TextState.Manual)
        End If

    End Sub

    ''' <summary>
    ''' スクロール制御
    ''' </summary>
    ''' <param name="currentRow"></param>
    ''' <remarks></remarks>
    Private Sub SetScroll(ByVal currentRow As Integer)
        Dim pt As System.Drawing.Point
        pt = Me.pnlKurikoshiShokyaku.AutoScrollPosition

        ' Rows 0–9 scroll to the top; for example, current row 25 falls in 21–30 and sets Y to
        ' 800. Only Y is replaced, and X stays as read from AutoScrollPosition.
        If 9 < currentRow AndAlso currentRow <= 20 Then
            pt.Y = ScrollMidUeValue
        ElseIf 20 < currentRow AndAlso currentRow <= 30 Then
            pt.Y = ScrollMidShitaValue
        ElseIf 30 < currentRow Then
            pt.Y = ScrollMaxValue
        Else
            pt.Y = 0
        End If

        Me.pnlKurikoshiShokyaku.AutoScrollPosition = pt
    End Sub

#End Region

#Region " Helper "

    ''' <summary>
    ''' 最大MeisaiIDの取得
    ''' </summary>
    ''' <param name="table"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function getMaxMeisaiID(ByVal table As DataTable) As Integer
        ' Returns -1 for an empty table. Otherwise it sorts a view by MeisaiID descending and
        ' returns the top value, so IDs 0, 3 and 1 give 3.
        If table.Rows.Count <= 0 Then
            Return -1
        End If

        Dim dv As New DataView(table)

        dv.Sort = "MeisaiID DESC"
        ' A DBNull in the top sorted row also yields -1 instead of reaching CInt.
        If IsDBNull(dv(0)("MeisaiID")) Then
            Return -1
        End If
        Return CInt(dv(0)("MeisaiID"))
    End Function

#End Region

End Class

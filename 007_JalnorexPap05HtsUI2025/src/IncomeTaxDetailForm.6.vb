' Provides the sheet-level helpers for a tree-page form that edits withholding-tax detail tables,
' with each record occupying a pair of sheet rows. CopyFlexibleRow and SetDefaultEra work on those
' pairs, and CopyFlexibleRow brackets its edits with SheetEditStrat and SheetEditEnd so that
' redraw is suspended and focus is restored. IsBlankRow, ValidDateBySheet and
' DateClearErrorBySheet inspect the active row, passing columns 2, 3, 5 and 7 to HtsCommon as the
' date cells. The function-key helpers enable and label F5 to F8 and Shift+F6 to Shift+F8.
' CalcBeppyo runs a full round trip from the screen to ShinkokushoInputData, through the
' calculation gateway, and back to the screen, while CalcControl recalculates only the stored
' input data.
Option Strict On

Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Framework.Report.Manager
Imports Jalnorex.Pap05.Hts.Data2025
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors
Imports Gsk.Common.UI

Partial Public Class frmHtsB06x01_2
    Inherits frmHtsTreePageBase

#Region "定数"
#End Region

#Region "列挙体"
    ''' <summary>簡便法明細の列番号</summary>
    Private Enum KanbenCol
        ''' <summary>
        ''' Members are numbered from 0 in declaration order, so each value is the column index of
        ''' that field in the simplified-method sheet, for example TsukiwariKbn is 6 and
        ''' SashihikiGamponTsukiwari is 7.
        ''' </summary>
        ShotokuKbn
        MeigaraName
        ShunyuKin
        KazeiShotokuZei
        KimatsuGamponSu
        KishuGamponSu
        TsukiwariKbn
        SashihikiGamponTsukiwari
        ShoyuKikanRate
        KojoShotokuZei
        InyoKbn
    End Enum

    ''' <summary>個別法明細の列番号</summary>
    Private Enum KobetsuCol
        ''' <summary>
        ''' Numbered from 0 like KanbenCol, so KojoShotokuZei is column 7 of the individual-method
        ''' sheet.
        ''' </summary>
        ShotokuKbn
        MeigaraName
        ShunyuKin
        KazeiShotokuZei
        CalcBasicTsuki
        GamponShoyuTsuki
        ShoyuKikanRate
        KojoShotokuZei
        InyoKbn
    End Enum

    ''' <summary>その他明細の列番号</summary>
    Private Enum OtherCol
        HojinName
        Address
        ''' <summary>
        ''' ShiharaiDate is column 2, the same column that SetDefaultEra fills and that IsBlankRow
        ''' treats as a date through GetNDateValue.
        ''' </summary>
        ShiharaiDate
        ''' <summary>
        ''' The explicit 9 skips columns 3 to 8, so KojoShotokuZei becomes 10 and Sanko becomes 11.
        ''' </summary>
        ShunyuKin = 9
        KojoShotokuZei
        Sanko
    End Enum

#End Region

#Region "変数"
#End Region

#Region "明細行の複写"

    ''' <summary>
    ''' Copies the record above the active one onto the active two-row pair and returns the top row
    ''' of the following pair, or -1 when the cursor is on the first record. When the target is the
    ''' last pair, it also appends a fresh pair built from the template in rows 0 and 1.
    ''' </summary>
    Private Function CopyFlexibleRow(ByVal sht As JalnorexSheetEx) As Integer
        Dim currentRow As Integer
        Dim bankNumber As Integer
        Dim dataRowCount As Integer
        Dim pos As Position
        Dim canActivateAddCol As Boolean
        Dim canActivateDelCol As Boolean
        '現在の行
        pos = sht.ActivePosition
        'データ部の行に修正
        currentRow = pos.Row
        ' Rows are paired as (even, odd), so an odd row is moved up to its pair's top row. For
        ' example, row 5 becomes 4.
        If currentRow Mod 2 = 1 Then
            currentRow -= 1
        End If

        ' Row 0 is the first record and has no record above it to copy from.
        If currentRow = 0 Then
            Return -1
        End If
        '空行を取得する始まる行
        dataRowCount = sht.MaxRows - 2
        bankNumber = currentRow \ 2
        '画面編集処理開始
        Call SheetEditStrat(sht)
        Try
            '明細に行を挿入
            sht.Copy(sht, New Range(0, currentRow - 2, sht.MaxColumns - 1, currentRow - 1), New Position(0, currentRow))
            ''書き込み不可設定
            If sht.Name.Equals(shtKanbenHo1.Name) Then
                ' The copy does not carry these cell flags, so the target's result-cell flag is
                ' forced on and its write-only state is taken from the source pair at currentRow -
                ' 2.
                If Not sht.Controller.IsResultCell(New Position(KanbenCol.TsukiwariKbn, currentRow)) Then
                    sht.Controller.SetResultCell(New Position(KanbenCol.TsukiwariKbn, currentRow), True)
                End If
                canActivateAddCol = sht.Controller.IsCellWriteOnly(New Position(KanbenCol.TsukiwariKbn, currentRow - 2))
                sht.Controller.SetCellWriteOnly(New Position(KanbenCol.TsukiwariKbn, currentRow), canActivateAddCol)
                If Not sht.Controller.IsResultCell(New Position(KanbenCol.SashihikiGamponTsukiwari, currentRow)) Then
                    sht.Controller.SetResultCell(New Position(KanbenCol.SashihikiGamponTsukiwari, currentRow), True)
                End If
                canActivateAddCol = sht.Controller.IsCellWriteOnly(New Position(KanbenCol.SashihikiGamponTsukiwari, currentRow - 2))
                sht.Controller.SetCellWriteOnly(New Position(KanbenCol.SashihikiGamponTsukiwari, currentRow), canActivateAddCol)
            ElseIf sht.Name.Equals(shtKobetsuHo1.Name) Then
                If Not sht.Controller.IsResultCell(New Position(KobetsuCol.KojoShotokuZei, currentRow)) Then
                    sht.Controller.SetResultCell(New Position(KobetsuCol.KojoShotokuZei, currentRow), True)
                End If
                canActivateAddCol = sht.Controller.IsCellWriteOnly(New Position(KobetsuCol.KojoShotokuZei, currentRow - 2))
                sht.Controller.SetCellWriteOnly(New Position(KobetsuCol.KojoShotokuZei, currentRow), canActivateAddCol)
            End If

            '最終行の場合は行を追加
            If currentRow = dataRowCount Then
                sht.Controller.AddLine()
                sht.Controller.AddLine()
                '最終行
                sht.Copy(New Range(0, 0, sht.MaxColumns - 1, 1), New Position(0, sht.MaxRows - 2))
                'その他
                If (sht.Name.Equals(shtSonota1.Name)) Then
                    ' Only the other-detail sheet has an era column to seed, and only for the
                    ' newly added top row.
                    SetDefaultEra(sht, sht.MaxRows - 2)
                End If
                '簡便法明細
                If sht.Name.Equals(shtKanbenHo1.Name) Then
                    ''月割区分
                    If Not sht.Controller.IsResultCell(New Position(KanbenCol.TsukiwariKbn, sht.MaxRows - 2)) Then
                        sht.Controller.SetResultCell(New Position(KanbenCol.TsukiwariKbn, sht.MaxRows - 2), True)
                    End If
                    sht.Controller.SetCellWriteOnly(New Position(KanbenCol.TsukiwariKbn, sht.MaxRows - 2), False)
                    ''差引元本月割
                    If Not sht.Controller.IsResultCell(New Position(KanbenCol.SashihikiGamponTsukiwari, sht.MaxRows - 2)) Then
                        sht.Controller.SetResultCell(New Position(KanbenCol.SashihikiGamponTsukiwari, sht.MaxRows - 2), True)
                    End If
                    sht.Controller.SetCellWriteOnly(New Position(KanbenCol.SashihikiGamponTsukiwari, sht.MaxRows - 2), False)

                ElseIf sht.Name.Equals(shtKobetsuHo1.Name) Then
                    '控除を受ける所得税額
                    If Not sht.Controller.IsResultCell(New Position(KobetsuCol.KojoShotokuZei, sht.MaxRows - 2)) Then
                        sht.Controller.SetResultCell(New Position(KobetsuCol.KojoShotokuZei, sht.MaxRows - 2), True)
                    End If
                    sht.Controller.SetCellWriteOnly(New Position(KobetsuCol.KojoShotokuZei, sht.MaxRows - 2), False)

                End If
            End If

        Finally
            '画面編集処理終了
            Call SheetEditEnd(sht)
        End Try

        ' For example, copying onto rows 4 and 5 returns 6, the top row of the next record.
        Return currentRow + 2
    End Function
#End Region

#Region "空行判定"
    ''' <summary>
    ''' 空行判定
    ''' </summary>
    Private Function IsBlankRow(ByVal sht As JalnorexSheetEx, ByVal row As Integer) As Boolean
        ' Only cells that are editable are checked: not label editors, activatable and unlocked.
        ' The function returns False at the first such cell that holds data and True if none does.
        Dim i As Integer
        For i = 0 To sht.MaxColumns - 1
            '表示のみではなく、操作できるセルで
            If Not TypeOf sht(i, row).Editor Is LabelEditor _
                AndAlso sht(i, row).CanActivate = True _
                AndAlso sht(i, row).Lock = False Then
                If Not TypeOf sht(i, row).Editor Is NumberEditor Then
                    ' The payment date is split across several cells, so it is read as one
                    ' combined value, and DBNull means it is empty.
                    If sht Is shtSonota1 AndAlso i = OtherCol.ShiharaiDate Then
                        Dim v As Object = HtsCommon.GetNDateValue(sht, row, 2, 3, 5, 7)
                        If Not v Is DBNull.Value Then
                            Return False
                        End If
                    Else
                        ' A text cell counts as empty when its value is Nothing or its text is
                        ' only spaces.
                        If Not sht(i, row).Value Is Nothing AndAlso Not Framework.Library.Strings.RemoveSpace(sht(i, row).Text).Equals(String.Empty) Then
                            Return False
                        End If
                    End If
                Else
                    ' A numeric cell holding 0 counts as empty, just as Nothing does.
                    If Not sht(i, row).Value Is Nothing AndAlso CDec(sht(i, row).Value) <> 0 Then
                        Return False
                    End If
                End If
            End If
        Next
        Return True
    End Function
#End Region

#Region "表編集開始・終了処理"
    ''' <summary>
    ''' 表編集開始
    ''' </summary>
    Private Sub SheetEditStrat(ByVal sht As JalnorexSheetEx)
        ''確定状態にするため
        sht.KeyAction(CType(16, GrapeCity.Win.ElTabelle.KeyAction))
        ’キーアクションはフォーカスがあるコントロールに動作するため、フォーカスを共通項目にセット
        AffermButton.Focus()
        ' Painting stays off until SheetEditEnd, so the intermediate steps of a multi-row edit are
        ' not drawn.
        sht.Redraw = False

    End Sub

    ''' <summary>
    ''' 表編集終了
    ''' </summary>
    Private Sub SheetEditEnd(ByVal sht As JalnorexSheetEx)
        sht.Redraw = True
        ' SheetEditStrat moved focus to AffermButton, so it is returned to the sheet here.
        sht.Focus()
    End Sub
#End Region


#Region "表を検証"
    ''' <summary>
    ''' 表の検証
    ''' </summary>
    Private Function ValidDateBySheet(ByVal sht As JalnorexSheetEx, ByVal isLeaveCell As Boolean, ByVal newPos As Position) As Integer
        ' Stays -2 when isFunctionShoriKbn is set, meaning no validation runs. Otherwise it holds
        ' the result of HtsCommon.ValidDate for the active row only.
        Dim retErrorRow As Integer = -2

        If Not isFunctionShoriKbn Then
            retErrorRow = HtsCommon.ValidDate(sht, 2, 3, 5, 7, New Integer() {sht.ActivePosition.Row}, sht.MaxColumns, isLeaveCell, New MPosition(newPos.Row, newPos.Column, 0))
        End If

        Return retErrorRow

    End Function
#End Region

#Region "表遷移時に表の日付エラーをクリア"
    ''' <summary>
    ''' 表遷移時に表の日付エラーをクリア
    ''' </summary>
    ''' <param name="sht">遷移時の表オブジェクト</param>
    ''' <param name="isPageSelect">画面遷移ならTrue</param>
    ''' <param name="pos">遷移先のポジション</param>
    Private Sub DateClearErrorBySheet(ByVal sht As JalnorexSheetEx, _
                                      ByVal isPageSelect As Boolean, _
                                      ByVal pos As Position)

        ' Only the active row's date cells are cleared. The target position is passed as an
        ' MPosition with a third argument of 0.
        HtsCommon.DateClearError(sht, 2, 3, 5, 7, New Integer() {sht.ActivePosition.Row}, sht.MaxColumns, isPageSelect, New MPosition(pos.Row, pos.Column, 0))

    End Sub
#End Region

#Region "初期化処理"
    ''' <summary>
    ''' シート初期化
    ''' </summary>
    Private Sub InitializeSheet(ByVal sht As JalnorexSheetEx)
        'デフォルトの行高を記憶している行のサイズに設定
        sht.Rows.SetAllRowsHeight(sht.Rows(0).Height)
        sht.Controller.IsFocusMoveOnEnter = False
        sht.Controller.IsCellMoveOnTab = True
        sht.Controller.IsMoveOnTab = False
        sht.Controller.InitCell()
    End Sub
#End Region

#Region "元号の設定"
    ''' <summary>
    ''' シート内の支払期間年の編集設定
    ''' </summary>
    Private Sub SetEraComboEditor(ByVal sht As JalnorexSheetEx, ByVal colIndex As Integer)
        Try
            sht.Redraw = False

            ' One editor instance, sized to the column width, is shared by every row of the
            ' column.
            Dim editor As GrapeCity.Win.ElTabelle.Editors.SuperiorComboEditor = HtsCommon.SheetEraComboBoxEditor(sht.Columns(colIndex).Width)

            Dim rowIndex As Integer
            For rowIndex = 0 To sht.MaxRows - 1
                sht(colIndex, rowIndex).Editor = editor
            Next rowIndex

        Finally
            sht.Redraw = True
        End Try
    End Sub

    ''' <summary>
    ''' 年"元号"、"昭和"のデフォルトをセットする
    ''' </summary>
    Private Sub SetDefaultEra(ByVal sht As JalnorexSheetEx, Optional ByVal rowIndex As Integer = -1)
        Dim redrawState As Boolean

        ' The caller's Redraw state is saved so that, when called inside a suspended edit such as
        ' CopyFlexibleRow, this method does not turn painting back on early.
        redrawState = sht.Redraw

        Dim startRowIndex As Integer
        Dim lastRowIndex As Integer

        '開始行の初期化
        startRowIndex = 0
        '最終行の初期化
        lastRowIndex = sht.MaxRows - 2

        ' A rowIndex of -1 means every record. Otherwise only that one row is seeded.
        If -1 < rowIndex Then
            startRowIndex = rowIndex
            lastRowIndex = rowIndex
        End If

        Try
            If redrawState Then
                sht.Redraw = False
            End If

            Dim i As Integer
            ' Step 2 visits only the top row of each pair. For example, MaxRows 8 visits rows 0,
            ' 2, 4 and 6. Column 2 is filled with m_DefaultEra only where it is empty, so an
            ' existing era is never overwritten.
            For i = startRowIndex To lastRowIndex Step 2
                If String.IsNullOrEmpty(sht(2, i).Text) Then
                    sht(2, i).Text = m_DefaultEra
                End If
            Next

        Finally
            If redrawState Then
                sht.Redraw = True
            End If
        End Try
    End Sub
#End Region

#Region "ファンクション制御処理"
    ''' <summary>
    ''' 上書き連動機能を変更するメソッド
    ''' </summary>
    Private Sub SetUwagakiRendoFunctionEnabled(ByVal isEnabled As Boolean)
        ' F5 carries the overwrite toggle only while it is enabled, and its label is cleared
        ' otherwise so that a disabled key shows no text.
        If isEnabled Then
            UclBaseFunction.F5KeyText = "上書切替"
            UclBaseFunction.F5Enabled = True
        Else
            UclBaseFunction.F5KeyText = String.Empty
            UclBaseFunction.F5Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' 表ファンクションの制御処理
    ''' </summary>
    Private Sub SetSheetFunctionEnabled(ByVal isEnabled As Boolean)
        ' The function bar can be Nothing, in which case nothing changes. Otherwise all six sheet
        ' keys are enabled or disabled together, and their labels are set or cleared to match.
        If Not UclBaseFunction Is Nothing Then
            UclBaseFunction.F6Enabled = isEnabled
            UclBaseFunction.F7Enabled = isEnabled
            UclBaseFunction.F8Enabled = isEnabled
            UclBaseFunction.SF6Enabled = isEnabled
            UclBaseFunction.SF7Enabled = isEnabled
            UclBaseFunction.SF8Enabled = isEnabled
            If isEnabled Then
                UclBaseFunction.F6KeyText = "行追加"
                UclBaseFunction.F7KeyText = "行挿入"
                UclBaseFunction.F8KeyText = "行削除"
                UclBaseFunction.SF6KeyText = "明細前進"
                UclBaseFunction.SF7KeyText = "明細後退"
                UclBaseFunction.SF8KeyText = "行複写"
            Else
                UclBaseFunction.F6KeyText = String.Empty
                UclBaseFunction.F7KeyText = String.Empty
                UclBaseFunction.F8KeyText = String.Empty
                UclBaseFunction.SF6KeyText = String.Empty
                UclBaseFunction.SF7KeyText = String.Empty
                UclBaseFunction.SF8KeyText = String.Empty
            End If
        End If

    End Sub
#End Region

#Region "イベントハンドラ設定"
    Private Sub SetEventHandler()

        '所得金額（所得税及び復興特別所得税の源泉徴収税額に関する明細書）
        Dim txtResultNumericEditor() As JalnorexResultNumericEditor = New JalnorexResultNumericEditor() _
            { _
            txtReikiHaitoShunyu1, _
            txtReikiHaitoKazeiShotoku1, _
            txtReikiHaitoKojoShotoku1, _
            txtShintakuShuekiShunyu1, _
            txtShintakuShuekiKazeiShotoku1, _
            txtShintakuShuekiKojoShotoku1, _
            txtWaribikisaiShunyu1, _
            txtWaribikisaiKazeiShotoku1, _
            txtWaribikisaiKojoShotoku1 _
            }
        ' Each of the nine result editors shares the same four handlers. Every call attaches
        ' another copy of each handler, so calling this twice would make each event run its
        ' handler twice.
        For Each obj As JalnorexResultNumericEditor In txtResultNumericEditor
            AddHandler obj.Enter, AddressOf ResultNumericEditor_Enter
            AddHandler obj.Leave, AddressOf ResultNumericEditor_Leave
            AddHandler obj.OverWriteCheckedChanged, AddressOf ResultNumericEditor_OverWriteCheckedChanged
            AddHandler obj.Validated, AddressOf ResultNumericEditor_Validated
        Next
        ' Leaving this total field by key is routed to the same handler used for the control
        ' before a sheet.
        AddHandler txtKojoShotokuTotal1Uchi.KeyExit, AddressOf SheetPreviousInputControl_KeyExit
    End Sub

#End Region

#Region "計算処理"

    ''' <summary>
    ''' 別表のみ計算
    ''' </summary>
    Private Sub CalcBeppyo()
        '計算前に画面上のデータを申告書入力データに反映する
        Call GetData()
        Call GetMeisaiData(False)

        '計算処理実行
        Dim calcDs As DataSet = New HtsB06x01CalcLogicGW().CalcBeppyo(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))

        '計算結果を申告書入力データに反映する
        Call HtsCommon.SetCalcData(calcDs, Me.ShinkokushoInputData)

        '計算後のデータを画面に反映する
        Call SetData()
        ' The recalculated values are pushed back into both the header fields and the detail
        ' sheets, in the same order in which they were read.
        Call SetMeisaiData(False)

        calcDs.Dispose()
    End Sub

    ''' <summary>
    ''' 各画面から再計算
    ''' </summary>
    Private Sub CalcControl()
        '計算処理実行
        Dim calcDs As DataSet = New HtsB06x01CalcLogicGW().CalcControl(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))

        '計算結果を申告書入力データに反映する
        Call HtsCommon.SetCalcData(calcDs, Me.ShinkokushoInputData)

        calcDs.Dispose()
    End Sub

#End Region

End Class

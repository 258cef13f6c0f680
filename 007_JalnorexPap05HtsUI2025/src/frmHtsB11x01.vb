' Drives an input page built from two linked grids. The detail sheet has one column per entry,
' with rows fixed by MeisaiRow. The one-column totals sheet uses TotalRow, whose indices equal the
' MeisaiRow rows of the same items, so the two sheets scroll together by top row. GetData reads
' both sheets into ShinkokushoInputData, and SetData writes it back under the IsSettingData flag
' so cell and overwrite events stay quiet meanwhile. Leaving an edited input row runs
' CalcBeppyoHtsB11x01, which calls GetData, the service calculation and SetData in that order.
' Function keys add, insert and delete columns and toggle the overwrite state of row 21; each
' column change then renumbers the headers and re-applies the overwrite states, so column index
' and detail index stay aligned.
Imports Jalnorex.Pap05.Framework
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.UIUtil
Imports GrapeCity.Win.ElTabelle.Editors
Imports Jalnorex.Pap05.Framework.Library.StringLibrary
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Framework.Data.FwkConst
''' <summary>
''' 別表十一(一) 
''' </summary>
''' <remarks></remarks>
<Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("11.4.0")> _
Partial Public Class frmHtsB11x01
    Inherits frmHtsTreePageBase

#Region "Declaration"

    ''' <summary>
    ''' Set False in shtSonekiSannyu_EnteredCell and True at the very start of
    ''' shtSonekiSannyu_LeaveCell, before its IsSettingData check.
    ''' </summary>
    Private IsLeavingCell As Boolean = False
    ''' <summary>
    ''' True while F6 or F7 rebuilds columns. CalcBeppyoHtsB11x01 returns at once while it is set,
    ''' so a focus move or cell leave during the rebuild does not send a half-shifted sheet to the
    ''' calculation service.
    ''' </summary>
    Private IsInsertColumn As Boolean = False

    '定数
    '-------------------------------------------------------------------------------
    ' Panel内コンポーネントの初期位置
    '-------------------------------------------------------------------------------
    Private Const LineHeight As Integer = 40
    '-------------------------------------------------------------------------------
    ' VertcalScrollBarのスクロール値
    '-------------------------------------------------------------------------------
    Private Const ScrollBaseValue As Integer = 0
    Private Const ScrollMaxValue As Integer = 1100
    '-------------------------------------------------------------------------------
    ' 項目位置
    '-------------------------------------------------------------------------------
    Private Const AddressRow As Integer = 1
    ''' <summary>
    ''' IsBlankColumn2 compares row 5 against this value, so a row-5 cell holding it does not stop a
    ''' column from counting as blank.
    ''' </summary>
    Private Const defaultString5 As String = " _" '事由号の初期値

#End Region

    ''' <summary>
    ''' Only builds the designer controls; the sheet setup and the result-cell flags are applied
    ''' later, in the Load handler.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' 申告書入力データ
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData() As Jalnorex.Pap05.Hts.Data2025.HtsShinkokushoInputData
        Get
            ' DirectCast throws if the base page's HtsData holds another type, and Nothing passes
            ' through as Nothing; PageAfterSelect checks for Nothing before using it.
            Return DirectCast(HtsData, Jalnorex.Pap05.Hts.Data2025.HtsShinkokushoInputData)
        End Get
    End Property

#Region "共通メソッド"

    ''' <summary>
    ''' フォームロード
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>新規作成　2016/08/19</remarks>
    Private Sub frmHtsB11x01_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Every handler in this form wraps its work in the same Try, which reports the exception
        ' message through ShowErrorMessage so the error does not escape the event.
        Try

            'Initialize sheet
            shtSonekiSannyu.Controller.IsFocusMoveOnEnter = False

            ' Tab movement is switched off inside the sheet so that shtSonekiSannyu_KeyDown can
            ' drive Enter and Tab itself, walking down one column and then on to the next.
            shtSonekiSannyu.Controller.IsCellMoveOnTab = False
            shtSonekiSannyu.Controller.IsMoveOnTab = False

            shtSonekiSannyu.Controller.InitCell()

            ' Runs after InitCell and flags row 21 (rowKashidaoreTotalKasanGaku) of every column
            ' as a result cell that starts without overwrite.
            Call InitResultCell()

        Catch ex As Exception
            Dim ErrMsg As String = ex.Message
            ShowErrorMessage(GetErrorMessage(ErrMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' Shift control to left when MeisaiScroll event occure
    ''' </summary>
    ''' <param name="sender">E <see cref="System.EventArgs"/> </param>
    ''' <param name="e"> <see cref="System.EventArgs"/></param>
    ''' <remarks>
    ''' Shift control to left when MeisaiScroll event occure
    ''' </remarks>
    ''' <history>新規作成　2016/08/19</history>
    Private Sub shtSonekiSannyu_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtSonekiSannyu.Scroll

        ' The totals sheet follows the detail sheet's top row and stays pinned to its only column,
        ' 0. This keeps items level because TotalRow values equal the MeisaiRow values of the same
        ' items; for example, row 21 holds both each entry's amount and the matching total.
        Try

            'Column Scroll
            shtSonekiSannyuGokei.TopLeft = New Position(0, shtSonekiSannyu.TopLeft.Row)


        Catch ex As Exception
            Dim ErrMsg As String = ex.Message
            ShowErrorMessage(GetErrorMessage(ErrMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' Shift control to left when MainScroll event occure
    ''' </summary>
    ''' <param name="sender">E <see cref="System.EventArgs"/> </param>
    ''' <param name="e"> <see cref="System.EventArgs"/></param>
    ''' <remarks>
    ''' Shift control to left when MainScroll event occure
    ''' </remarks>
    ''' <history>新規作成　2016/08/19</history>
    Private Sub shtSonekiSannyuGokei_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtSonekiSannyuGokei.Scroll

        Try

            ' Reverse link: vertical scrolling in the totals sheet moves the detail sheet to the
            ' same top row but keeps its current left column, so the horizontal position among
            ' entries is not lost.
            shtSonekiSannyu.TopLeft = New Position(shtSonekiSannyu.TopLeft.Column, shtSonekiSannyuGokei.TopLeft.Row)

        Catch ex As Exception
            Dim ErrMsg As String = ex.Message
            ShowErrorMessage(GetErrorMessage(ErrMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' シート上でキーを押した際に起こるイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>新規作成：2016/08/13</remarks>
    Private Sub shtSonekiSannyu_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles shtSonekiSannyu.KeyDown
        Try
            Dim Page As frmHtsTreePageBase = Me
            Dim sheet As JalnorexSheetEx = shtSonekiSannyu
            ' Always True here, so SetMeisaiScroll at the end repositions the outer panel after
            ' every key that is not a Ctrl combination.
            Dim isHorizonScroll As Boolean = True
            Dim isUp As Boolean = False
            ' Row 1 is the first data row. Row 0 holds the column numbers that ReWriteColNumber
            ' writes, so the Enter/Tab walk never stops there.
            Dim NEXT_ROW As Integer = 1
            ' Ctrl combinations leave before the Select, so they get the sheet's default handling
            ' and no panel scroll.
            If e.Control Then
                Exit Sub
            End If
            Select Case e.KeyCode
                ' Enter and Tab walk the sheet column by column over rows 1 to MaxRows-2. With two
                ' columns, Enter at row MaxRows-2 of column 0 lands on (1, 1). At the same row of
                ' column 1 it hands focus to the next control on the form.
                Case System.Windows.Forms.Keys.Enter, System.Windows.Forms.Keys.Tab '《RETURN》 《↓》
                    ' Shift reverses the walk. From row 1 it goes to row MaxRows-2 of the previous
                    ' column, and from row 1 of column 0 it moves focus back to the previous
                    ' control.
                    If (e.Shift) Then
                        If (sheet.ActivePosition.Row = NEXT_ROW) Then
                            If sheet.ActivePosition.Column = 0 Then
                                ' In SelectNextControl the False argument moves backward in tab
                                ' order. The True arguments restrict the move to tab-stop
                                ' controls, search nested controls and wrap around.
                                Page.SelectNextControl(sheet, False, True, True, True)
                            Else
                                sheet.ActivePosition = New Position(sheet.ActivePosition.Column - 1, sheet.MaxRows - 2)
                            End If
                        Else
                            sheet.KeyAction(KeyAction.MoveUp)
                        End If
                    Else
                        ' Row MaxRows-2 is the last stop of the walk, so the bottom row MaxRows-1
                        ' is never visited by Enter or Tab.
                        If (sheet.ActivePosition.Row = (sheet.MaxRows - 2)) Then
                            If sheet.ActivePosition.Column = (sheet.MaxColumns - 1) Then
                                Page.SelectNextControl(sheet, True, True, True, True)

                            Else
                                sheet.ActivePosition = New Position(sheet.ActivePosition.Column + 1, NEXT_ROW)
                            End If
                        Else
                            sheet.KeyAction(KeyAction.MoveDown)
                        End If
                    End If
                    ' Marking the key handled keeps the sheet from applying its own Enter or Tab
                    ' movement on top of the move made here.
                    e.Handled = True 'セルアクセス動作はシートで行う

                ' Up and Down are taken over only on row 5 (rowKobetsuJiyuGo). On every other row
                ' the key is left unhandled and the sheet moves as usual.
                Case System.Windows.Forms.Keys.Up
                    'セルの移動は5行目と6行目の間で行われる。
                    If (sheet.ActivePosition.Row = 5) Then 'row=6
                        sheet.KeyAction(KeyAction.MoveUp)
                        e.Handled = True 'セルアクセス動作はシートで行う
                    End If

                Case System.Windows.Forms.Keys.Down
                    'セルの移動は5行目と6行目の間で行われる。
                    If (sheet.ActivePosition.Row = 5) Then 'row=6
                        sheet.KeyAction(KeyAction.MoveDown)
                        e.Handled = True 'セルアクセス動作はシートで行う
                    End If

            End Select
            ' For the keys handled above, the active position has already moved when this runs, so
            ' the panel scroll follows the new row.
            Call SetMeisaiScroll(isHorizonScroll)

        Catch ex As Exception
            Dim ErrMsg As String = ex.Message
            ShowErrorMessage(GetErrorMessage(ErrMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' F5キー押下時に発生する動作
    ''' セルの入出力モードのを切り替える
    ''' </summary>
    ''' <remarks>新規作成：2016/08/19</remarks>
    Private Sub frmHtsB11x01_F5KeyDown() Handles Me.F5KeyDown

        Try
            ' F5 is enabled only while the active row is 21 (see EnabledFunctionResult), so in
            ' practice this toggles the rowKashidaoreTotalKasanGaku cell.
            If FunctionControler.F5Enabled = False Then
                Return
            End If

            Dim pos As Position = shtSonekiSannyu.ActivePosition
            ' Flips the write-only state of the active cell. Write-only is the state SetResultRow
            ' gives a checked overwrite, and GetData later stores it as
            ' NKashidaoreTotalKasanGakuKbn.
            Dim cellWriteOnly = shtSonekiSannyu.Controller.IsCellWriteOnly(New Position(pos.Column, pos.Row))
            shtSonekiSannyu.Controller.SetCellWriteOnly(New Position(pos.Column, pos.Row), Not cellWriteOnly)

        Catch ex As Exception
            Dim ErrMsg As String = ex.Message
            ShowErrorMessage(GetErrorMessage(ErrMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F6キー押下時に発生する動作
    ''' </summary>
    ''' <remarks>新規作成：2016/08/19</remarks>
    Private Sub frmHtsB11x01_F6KeyDown() Handles Me.F6KeyDown

        '2024.08.22 修正 Start　処理変更のため修正

        Dim Col As Integer
        Dim COL_WID As Integer

        Try
            If FunctionControler.F6Enabled = False Then
                Exit Sub
            End If

            ' Raised before GetData and the focus move below, so any Leave or LeaveCell fired in
            ' between skips CalcBeppyoHtsB11x01.
            IsInsertColumn = True

            ' With False, every column is saved, blank ones included. Detail index i therefore
            ' equals column i when ReSetResultAddRow reads the overwrite flags back.
            Call GetData(False)

            With shtSonekiSannyu

                ' Moving focus to the confirm button takes focus off the sheet, which raises its
                ' Leave handler before the columns change.
                btnAffirmation.Focus()
                .Redraw = False

                .KeyAction(KeyAction.StopEdit)

                '空列があればその空列に列を挿入する。
                Col = GetBlankColumn()

                ' A blank column found by GetBlankColumn is reused as the added column. Only when
                ' every column holds data does the sheet grow by one.
                If -1 < Col Then
                    COL_WID = Col
                Else
                    '  空列がない場合、配列を1つ追加し、最終列にコピーする。
                    .MaxColumns += 1
                    ' The new last column receives whole cells copied from column 0 in Cell mode
                    ' (unlike the CellContents mode F7 uses for its shift), plus column 0's width.
                    ' InitCell then sets up the resized sheet.
                    Dim copyrange As Range = New Range(0, 0, 0, .MaxRows - 1)
                    COL_WID = .MaxColumns - 1
                    .Copy(copyrange, New Position(COL_WID, 0), DataTransferMode.Cell)
                    .Columns(COL_WID).Width = .Columns(0).Width

                    shtSonekiSannyu.Controller.InitCell()
                End If

                If -1 < COL_WID Then
                    '列を挿入した場合
                    'コピー元列の行番号を設定
                    ReWriteColNumber(COL_WID)

                    '追加された列のアクティブセルをコピー元列と同じ行にする
                    .ActivePosition = New Position(COL_WID, 1)

                    'コピー元列のスクロール位置をコピー列へ設定
                    .TopLeft = New Position(shtSonekiSannyu.TopLeft.Column, 0)

                    ' The added column gets an unchecked result cell. Every other column gets back
                    ' the overwrite flag of the detail row with its own index.
                    ReSetResultAddRow(COL_WID)
                End If

                ' The cursor ends on row 1 of the added column, the first stop of the Enter/Tab
                ' walk.
                .ActivePosition = New Position(COL_WID, 1)

                '上書き切替セルの状態セット
                .Select()
                .Redraw = True

            End With
            ' Cleared only after the rebuild. F6 itself runs no calculation; the next edited cell
            ' that is left triggers one.
            IsInsertColumn = False

        Catch ex As Exception
            Dim ErrMsg As String = ex.Message
            ShowErrorMessage(GetErrorMessage(ErrMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

        '2024.08.22 修正 End

    End Sub

    ''' <summary>
    ''' If there are the blank column in sheet, return its order in sheet
    ''' </summary>
    ''' <returns>column order of first find blank column. If didn't find, return -1</returns>
    ''' <history>新規作成　2016/08/19</history>
    ''' 
    Private Function GetBlankColumn() As Integer
        ' The last column index, so the loop checks every column from left to right.
        Dim sheetMaxCols As Integer = shtSonekiSannyu.MaxColumns - 1

        For i As Integer = 0 To sheetMaxCols
            If IsBlankColumn2(i) Then
                ' The first blank column wins. With columns 0 to 3 where 2 and 3 are blank, the
                ' result is 2.
                Return i
            End If
        Next

        ' -1 tells the caller that every column holds data.
        Return -1
    End Function

    ''' <summary>
    ''' F7キー押下時に発生する動作
    ''' </summary>
    ''' <remarks>新規作成：2016/08/19</remarks>
    Private Sub frmHtsB11x01_F7KeyDown() Handles Me.F7KeyDown

        Dim COL_WID As Integer
        Dim END_COL As Integer
        Dim copyrange As Range

        Try

            If FunctionControler.F7Enabled = False Then
                Exit Sub
            End If
            ' Blocks recalculation for the whole insert, as F6 does.
            IsInsertColumn = True

            ' Saves all columns first, so detail index i equals column i before the shift;
            ' ReSetResultInsertRow depends on this.
            Call GetData(False)

            With shtSonekiSannyu
                ' Layout stays suspended until the ResumeLayout near the end of the With block.
                Me.SuspendLayout()

                btnAffirmation.Focus()
                .Redraw = False
                .KeyAction(KeyAction.StopEdit)
                ' The new column is opened at the active column; END_COL is the current last
                ' column.
                COL_WID = .ActivePosition.Column
                END_COL = .MaxColumns - 1

                '空列がない場合、最終列にコピーする。
                If (Not IsBlankColumn2(END_COL) OrElse COL_WID = END_COL) Then

                    ' The sheet grows only when the last column holds data or is the active column
                    ' itself; otherwise the blank last column absorbs the shift below. The active
                    ' column's whole cells and column 0's width go to the new last column.
                    .MaxColumns += 1
                    copyrange = New Range(COL_WID, 0, COL_WID, .MaxRows - 1)
                    .Copy(copyrange, New Position(.MaxColumns - 1, 0), DataTransferMode.Cell)
                    .Columns(.MaxColumns - 1).Width = .Columns(0).Width

                    shtSonekiSannyu.Controller.InitCell()
                End If

                ' Moves the contents of columns COL_WID to MaxColumns-2 one place right, vacating
                ' COL_WID. Example: four columns, column 1 active, column 3 blank: columns 1 and 2
                ' move to 2 and 3. If column 3 held data, a fifth column is added first and
                ' columns 1 to 3 move to 2 to 4.
                copyrange = New Range(COL_WID, 0, .MaxColumns - 2, .MaxRows - 1)
                .Move(copyrange, New Position(COL_WID + 1, 0), DataTransferMode.CellContents)

                If -1 < COL_WID Then
                    '空列挿入を行ったとき

                    '行番号を書き直す入力中は再描画しない
                    shtSonekiSannyu.Redraw = False
                    'シフトされたための行番号の書き直し
                    ReWriteColNumber(COL_WID)
                    'コピー元列のアクティブセルをコピー先列へ設定
                    shtSonekiSannyu.ActivePosition = New Position(COL_WID, 1)
                    'コピー元列のスクロール位置をコピー先に設定
                    shtSonekiSannyu.TopLeft = New Position(shtSonekiSannyu.TopLeft.Column, 0)
                    '上書き切替セルの状態セット
                    ReSetResultInsertRow(COL_WID)

                    shtSonekiSannyu.Redraw = True
                End If
                ' Cleared before the sheet regains focus, so cell events after the insert can
                ' recalculate again.
                IsInsertColumn = False
                .Select()

                .Redraw = True

                Me.ResumeLayout()
            End With

        Catch ex As Exception
            Dim ErrMsg As String = ex.Message
            ShowErrorMessage(GetErrorMessage(ErrMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' F8キー押下時に発生する動作
    ''' i)指定されたカラムを削除する。
    ''' </summary>
    ''' <remarks>新規作成：2016/09/20</remarks>
    Private Sub frmHtsB11x01_F8KeyDown() Handles Me.F8KeyDown

        Dim colid As Integer '列番号
        Dim delCol As Integer

        Try
            If FunctionControler.F8Enabled = False Then
                Exit Sub
            End If

            '現在の位置を移動先として設定
            delCol = shtSonekiSannyu.ActivePosition.Column

            ' Saves every column, blank ones included, so after the deletion the remaining columns
            ' can read their overwrite flags back by detail index.
            Call GetData(False)

            '列を削除する
            colid = DeleteColumn(Me, shtSonekiSannyu, 1, 4)


            ' A negative result skips the renumbering and overwrite reset, but the recalculation
            ' below runs either way. The reset uses delCol, the column that was active before
            ' DeleteColumn ran, not the returned colid.
            If -1 < colid Then

                '行番号を書き直す入力中は再描画しない
                shtSonekiSannyu.Redraw = False
                'シフトされたための行番号の書き直し
                ReWriteColNumber(colid)
                'アクティブセルをシフト先に設定
                shtSonekiSannyu.ActivePosition = New Position(colid, 1)
                'スクロール位置をシフト先へ設定
                shtSonekiSannyu.TopLeft = New Position(shtSonekiSannyu.TopLeft.Column, 0)
                'シフト先の上書き切替をチェック
                ReSetResultDeleteRow(delCol)

                shtSonekiSannyu.Redraw = True
            End If


            '削除後の合計計算
            CalcBeppyoHtsB11x01()


        Catch ex As Exception
            Dim ErrMsg As String = ex.Message
            ShowErrorMessage(GetErrorMessage(ErrMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 明細前進時に発生する動作
    ''' </summary>
    ''' <remarks>新規作成：2016/08/19</remarks>
    Private Sub frmHtsB11x01_SF6KeyDown() Handles Me.SF6KeyDown

        Try
            If FunctionControler.SF6Enabled = False Then
                Exit Sub
            End If

            ' PageScrollColumn receives the sheet and a direction: True here, False for SF7. The
            ' other two arguments are the same for both keys.
            PageScrollColumn(shtSonekiSannyu, True, 2, -1)

        Catch ex As Exception
            Dim ErrMsg As String = ex.Message
            ShowErrorMessage(GetErrorMessage(ErrMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 明細後退時に発生する動作
    ''' </summary>
    ''' <remarks>新規作成：2016/08/19</remarks>
    Private Sub frmHtsB11x01_SF7KeyDown() Handles Me.SF7KeyDown

        Try
            If FunctionControler.SF7Enabled = False Then
                Exit Sub
            End If

            PageScrollColumn(shtSonekiSannyu, False, 2, -1)

        Catch ex As Exception
            Dim ErrMsg As String = ex.Message
            ShowErrorMessage(GetErrorMessage(ErrMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "別表十一（一）"

    ''' <summary>
    ''' シートへのフォーカス移動時のファンクションキー制御
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtSonekiSannyu_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtSonekiSannyu.Enter

        ' Entering the sheet labels and enables F6 to F8, SF6 and SF7. F5 is offered only when the
        ' cursor is on row 21, the rowKashidaoreTotalKasanGaku result cell.
        Try
            '別表十一（一）
            EnabledFunction()


            If shtSonekiSannyu.ActivePosition.Row = 21 Then
                EnabledFunctionResult()
            End If


        Catch ex As Exception
            Dim ErrMsg As String = ex.Message
            ShowErrorMessage(GetErrorMessage(ErrMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Sheetからのフォーカス移動
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtSonekiSannyu_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtSonekiSannyu.Leave

        Try
            '別表十一（一）
            DisabledFunction()

            ' Undoes shtSonekiSannyu_Enter: the column and paging keys are always disabled, and F5
            ' only when leaving from row 21.
            If shtSonekiSannyu.ActivePosition.Row = 21 Then
                DisabledFunctionResult()
            End If

            ' Rows holding computed amounts are skipped. Input rows recalculate only if the sheet
            ' reports a change. shtSonekiSannyu_LeaveCell uses the same split of rows.
            Select Case shtSonekiSannyu.ActivePosition.Row
                Case MeisaiRow.rowHasseiJiki, MeisaiRow.rowMikomiTotal, MeisaiRow.rowSashihikiSaikenGaku, _
                     MeisaiRow.rowKuriireLimit9611Gaku, MeisaiRow.rowKuriireLimit9612Gaku, MeisaiRow.rowKuriireLimit9613Gaku, _
                     MeisaiRow.rowKuriireLimit9614Gaku, MeisaiRow.rowKuriireLimitChokaGaku
                    'Ignore processing to prevent circular reference.
                    Exit Select
                Case MeisaiRow.rowKobetsuJiyuGo, MeisaiRow.rowTokiKuriireGaku, MeisaiRow.rowKobetsuGaku, _
                     MeisaiRow.rowKobetsu5YearsGaku, MeisaiRow.rowTampokenMikomiGaku, MeisaiRow.rowOtherHoshoMikomiGaku, _
                     MeisaiRow.rowOtherMikomiGaku, MeisaiRow.rowSaikenJogaiGaku, MeisaiRow.rowKashidaoreTotalKasanGaku, _
                     MeisaiRow.rowZenkiKobetsuGaku, MeisaiRow.rowZenkiKobetsuUrikakeGaku, _
                     MeisaiRow.rowZenkiKobetsuUrikakeTokiKashidaoreGaku, MeisaiRow.rowZenkiKobetsuUrikakeTokiTaishoGaku
                    If Not shtSonekiSannyu.Modified Then
                        Exit Select
                    End If

                    ' Modified is held True for the call and cleared afterward. The next Leave or
                    ' LeaveCell therefore does not recalculate unless a new edit happens.
                    shtSonekiSannyu.Modified = True
                    CalcBeppyoHtsB11x01()
                    shtSonekiSannyu.Modified = False

            End Select

        Catch ex As Exception
            Dim ErrMsg As String = ex.Message
            ShowErrorMessage(GetErrorMessage(ErrMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Every newly entered cell starts unmodified, so the following LeaveCell or Leave recalculates
    ''' only if this cell was edited.
    ''' </summary>
    Private Sub shtSonekiSannyu_EnteredCell(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtSonekiSannyu.EnteredCell
        'セル入力開始時、最後に入力していた場所から再度末尾の再計算を行ってしまうため

        IsLeavingCell = False
        shtSonekiSannyu.Modified = False

        Try
            Dim pos As Position = shtSonekiSannyu.ActivePosition

            '別表十一（一）
            EnabledFunction()
            If shtSonekiSannyu.ActivePosition.Row = 21 Then
                EnabledFunctionResult()
            End If


        Catch ex As Exception
            Dim ErrMsg As String = ex.Message
            ShowErrorMessage(GetErrorMessage(ErrMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub shtSonekiSannyu_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtSonekiSannyu.LeaveCell

        ' Raised before the IsSettingData check, so it is set even for cell moves caused by
        ' SetData.
        IsLeavingCell = True

        ' While SetData writes cells, the moves it causes change no function keys and start no
        ' recalculation.
        If IsSettingData Then
            Return
        End If

        Dim pos As Position = shtSonekiSannyu.ActivePosition

        '別表十一（一）
        DisabledFunction()
        If shtSonekiSannyu.ActivePosition.Row = 21 Then
            DisabledFunctionResult()
        End If

        Try


            ' Same row split as shtSonekiSannyu_Leave: computed rows are left alone, and input
            ' rows recalculate only when Modified is set.
            Select Case shtSonekiSannyu.ActivePosition.Row
                Case MeisaiRow.rowHasseiJiki, MeisaiRow.rowMikomiTotal, MeisaiRow.rowSashihikiSaikenGaku, _
                     MeisaiRow.rowKuriireLimit9611Gaku, MeisaiRow.rowKuriireLimit9612Gaku, MeisaiRow.rowKuriireLimit9613Gaku, _
                     MeisaiRow.rowKuriireLimit9614Gaku, MeisaiRow.rowKuriireLimitChokaGaku
                    '循環参照を防ぐため、何もせず終了
                    Exit Select
                Case MeisaiRow.rowKobetsuJiyuGo, MeisaiRow.rowTokiKuriireGaku, MeisaiRow.rowKobetsuGaku, _
                     MeisaiRow.rowKobetsu5YearsGaku, MeisaiRow.rowTampokenMikomiGaku, MeisaiRow.rowOtherHoshoMikomiGaku, _
                     MeisaiRow.rowOtherMikomiGaku, MeisaiRow.rowSaikenJogaiGaku, MeisaiRow.rowKashidaoreTotalKasanGaku, _
                     MeisaiRow.rowZenkiKobetsuGaku, MeisaiRow.rowZenkiKobetsuUrikakeGaku, _
                     MeisaiRow.rowZenkiKobetsuUrikakeTokiKashidaoreGaku, MeisaiRow.rowZenkiKobetsuUrikakeTokiTaishoGaku
                    'Itは他のシートと同じように実行する
                    If Not shtSonekiSannyu.Modified Then
                        Exit Select
                    End If

                    shtSonekiSannyu.Modified = True
                    ' CalcBeppyoHtsB11x01 ends with SetData, which raises IsSettingData. Any
                    ' LeaveCell fired during that write returns at the check above.
                    CalcBeppyoHtsB11x01()
                    shtSonekiSannyu.Modified = False

            End Select

        Catch ex As Exception
            Dim ErrMsg As String = ex.Message
            ShowErrorMessage(GetErrorMessage(ErrMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
    '別表十一（一）参照機能上書きチェック変更時の処理
    Private Sub shtSonekiSannyu_OverWriteCheckedChanged(ByVal CellPosition As GrapeCity.Win.ElTabelle.Position) Handles shtSonekiSannyu.OverWriteCheckedChanged
        Try
            ' Flag changes caused by SetData loading saved data are ignored.
            If IsSettingData Then
                Return
            End If
            ' Recalculates only when the cell ends up not write-only, the unchecked state in
            ' SetResultRow, so only clearing the overwrite check triggers a calculation.
            If Not shtSonekiSannyu.Controller.IsCellWriteOnly(CellPosition) Then
                CalcBeppyoHtsB11x01()
            End If
        Catch ex As Exception
            Dim ErrMsg As String = ex.Message
            ShowErrorMessage(GetErrorMessage(ErrMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '2024.09.25 追加 Start
    '参照セル出力追加前指摘#AMM-08-03924対応
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Dim columnCnt As Integer
        Dim rowCnt As Integer
        Dim pst As Position

        ' Tab and Shift+Tab from the confirm button wrap into the sheet at the two ends of the
        ' walk in shtSonekiSannyu_KeyDown: Tab goes to row 1 of column 0, and Shift+Tab goes to
        ' row MaxRows-2 of the last column.
        If Me.ActiveControl.Name = btnAffirmation.Name Then
            If keyData = Keys.Tab Then

                '基礎データセルに遷移
                shtSonekiSannyu.ActivePosition = New Position(0, 1)
                shtSonekiSannyu.Focus()
                SetMeisaiScroll(True)
                ' Returning True marks the key as processed, so the form does not move focus a
                ' second time.
                Return True

            ElseIf keyData = Keys.Shift + Keys.Tab Then
                ' Reached for Shift+Tab. Adding Keys.Shift and Keys.Tab gives the same value as
                ' combining the two flags.
                rowCnt = shtSonekiSannyu.MaxRows - 2
                columnCnt = shtSonekiSannyu.MaxColumns - 1

                '集計セルに遷移
                shtSonekiSannyu.ActivePosition = New Position(columnCnt, rowCnt)
                shtSonekiSannyu.Focus()
                SetMeisaiScroll(True)
                Return True
            End If

        End If
        ' Every other key, and every key from any other control, keeps the base form's handling.
        Return MyBase.ProcessDialogKey(keyData)
    End Function


    ''' <summary>
    ''' Scrolls the outer panel so the band around the active detail row is in view; it does nothing
    ''' when isflg is False.
    ''' </summary>
    Private Sub SetMeisaiScroll(ByVal isflg As Boolean)
        ' Starts at the Integer default 0, which stays in effect for any row that no branch below
        ' matches.
        Dim Scroll As Integer

        If isflg = True Then

            With shtSonekiSannyu
                ' Row 11 scrolls to the top, row 12 to 360, row 14 to 480, and every row from 20
                ' down to 800; rows matching no branch keep 0. Example: the cursor on row 22
                ' (rowZenkiKobetsuGaku) gives 800.
                If .ActivePosition.Row = MeisaiRow.rowOtherHoshoMikomiGaku Then
                    Scroll = 0
                ElseIf .ActivePosition.Row = MeisaiRow.rowOtherMikomiGaku Then
                    Scroll = 360
                ElseIf .ActivePosition.Row = MeisaiRow.rowSaikenJogaiGaku Then
                    Scroll = 480
                ElseIf .ActivePosition.Row >= MeisaiRow.rowKuriireLimitChokaGaku Then
                    Scroll = 800
                End If
            End With

            With pnlScroll
                ' AutoScrollPosition takes a positive offset, so the panel content moves up by
                ' Scroll pixels.
                .AutoScrollPosition = New Point(0, Scroll)
            End With

        End If

    End Sub

    '2024.09.25 追加 End

    ''' <summary>
    ''' セルノーティフイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>貸倒損失（売取債権）の計算を行う項目のノーティファイ時の処理</remarks>
    Private Sub shtSonekiSannyu_CellNotify(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.CellNotifyEventArgs) Handles shtSonekiSannyu.CellNotify

        ' Only the SetData notification starts a recalculation; every other notification passes
        ' through.
        Select Case e.Name  'セルのイベント名
            Case CellNotifyEvents.SetData '代替キーでのデータの受け渡しまたはスプレッドシートインスタンス経由でデータを設定する
                CalcBeppyoHtsB11x01()

        End Select

    End Sub

    '入力項目がすべて未入力であればTrue返す
    Private Function IsBlankColumn(ByVal col As Integer) As Boolean
        '記入項目の各セルの値がNothingであることを確認
        If shtSonekiSannyu(col, MeisaiRow.rowAddress).Value Is Nothing AndAlso _
            shtSonekiSannyu(col, MeisaiRow.rowHojinName).Value Is Nothing AndAlso _
            shtSonekiSannyu(col, MeisaiRow.rowGaikokuSeifu).Value Is Nothing AndAlso _
            shtSonekiSannyu(col, MeisaiRow.rowKobetsuJiyuGo).Text.Equals("第_号_該当") AndAlso _
            shtSonekiSannyu(col, MeisaiRow.rowHasseiJiki).Value Is Nothing AndAlso _
            shtSonekiSannyu(col, MeisaiRow.rowTokiKuriireGaku).Value Is Nothing AndAlso _
            shtSonekiSannyu(col, MeisaiRow.rowKobetsuGaku).Value Is Nothing AndAlso _
            shtSonekiSannyu(col, MeisaiRow.rowKobetsu5YearsGaku).Value Is Nothing AndAlso _
            shtSonekiSannyu(col, MeisaiRow.rowTampokenMikomiGaku).Value Is Nothing AndAlso _
            shtSonekiSannyu(col, MeisaiRow.rowOtherHoshoMikomiGaku).Value Is Nothing AndAlso _
            shtSonekiSannyu(col, MeisaiRow.rowOtherMikomiGaku).Value Is Nothing AndAlso _
            shtSonekiSannyu(col, MeisaiRow.rowSaikenJogaiGaku).Value Is Nothing AndAlso _
            NDec(shtSonekiSannyu(col, MeisaiRow.rowKashidaoreTotalKasanGaku).Value) = 0 AndAlso _
            shtSonekiSannyu(col, MeisaiRow.rowZenkiKobetsuGaku).Value Is Nothing AndAlso _
            shtSonekiSannyu(col, MeisaiRow.rowZenkiKobetsuUrikakeGaku).Value Is Nothing AndAlso _
            shtSonekiSannyu(col, MeisaiRow.rowZenkiKobetsuUrikakeTokiKashidaoreGaku).Value Is Nothing AndAlso _
            shtSonekiSannyu(col, MeisaiRow.rowZenkiKobetsuUrikakeTokiTaishoGaku).Value Is Nothing Then
            ' GetData calls this only for a page-select save, to drop entries whose input rows are
            ' all empty. The reason cell counts as empty when it shows the text JiyuGoinJiyuGoSub
            ' builds from two DBNull parts. The overwrite result row counts as empty when NDec of
            ' its value is 0. Computed rows are not checked.
            Return True
        End If
        Return False

    End Function

    '見出し行以外のセルがすべて初期値であればTrue返す
    Private Function IsBlankColumn2(ByVal col As Integer) As Boolean
        Dim row As Integer
        With shtSonekiSannyu


            ' Row 0 holds the column number, so the scan starts at row 1. Unlike IsBlankColumn it
            ' covers every remaining row, computed ones included; F6 and F7 use it to find a
            ' column to reuse.
            For row = 1 To .MaxRows - 1

                If Not .Item(col, row).Value Is Nothing Then

                    ' A number or check box cell holding 0 counts as empty, so computed zero
                    ' amounts do not make a column non-blank.
                    If (TypeOf .Item(col, row).Editor Is GrapeCity.Win.ElTabelle.Editors.NumberEditor OrElse _
                        TypeOf .Item(col, row).Editor Is GrapeCity.Win.ElTabelle.Editors.CheckBoxEditor) AndAlso _
                        CDec(.Item(col, row).Value) = 0 Then
                        Continue For
                    ElseIf row = 5 AndAlso
                        .Item(col, row).Value.ToString() = defaultString5 Then
                        ' The reason row counts as empty when its value text equals
                        ' defaultString5.
                        Continue For

                    Else
                        ' Any other value, such as text in the address row or a nonzero amount,
                        ' makes the column non-blank at once.
                        Return False
                    End If

                End If

            Next row

        End With
        ' Reached only when every row from 1 down passed the checks above.
        Return True
    End Function

#End Region

#Region "再計算呼び出し"

    ''' <summary>
    ''' シートコントロール計算ファンクション呼び出し
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>2017/02/23 新規作成</history>
    Private Sub CalcControlHtsB11x01()


        ' Sends the whole input data set to the service's CalcControl and merges the returned
        ' DataSet into ShinkokushoInputData. The sheet is not refreshed; PageSave is the only
        ' caller.
        Dim ws As New Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsB11x01CalcLogicGW

        Dim dsCalcData As New DataSet

        dsCalcData = ws.CalcControl(UserContext, ToDataSetShinkokushoData(ShinkokushoInputData))

        Call SetCalcData(dsCalcData, ShinkokushoInputData)

        ' Disposed only after SetCalcData has copied its values into the input data.
        dsCalcData.Dispose()
        dsCalcData = Nothing

        ws = Nothing

    End Sub

    ''' <summary>
    ''' シートコントロール計算ファンクション呼び出し
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>2017/02/23 新規作成</history>
    Private Sub CalcBeppyoHtsB11x01()

        ' Column insertion is in progress and the sheet is mid-shift, so no calculation runs.
        If IsInsertColumn Then
            Return
        End If

        Dim ws As New Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsB11x01CalcLogicGW

        Dim dsCalcData As New DataSet

        ' The order matters: sheet to data, then the service calculation, then data back to the
        ' sheet. Without GetData the service would see stale values; without SetData the results
        ' would not reach the sheet.
        Call GetData(False)

        dsCalcData = ws.CalcBeppyo(UserContext, ToDataSetShinkokushoData(ShinkokushoInputData))

        Call SetCalcData(dsCalcData, ShinkokushoInputData)

        ' SetData(False) refreshes the values in the existing columns without rebuilding them.
        ' IsSettingData stays raised during the write, so the cell changes do not start another
        ' calculation.
        Call SetData(False)

        dsCalcData.Dispose()
        dsCalcData = Nothing

        ws = Nothing

    End Sub


#End Region

#Region "ページ選択"

    ''' <summary>
    ''' ページ選択前処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean

        Try
            ' A True PageCheck returns True at once and skips the save.
            If PageCheck() Then
                Return True
            End If

            ' Otherwise the page is saved with blank columns dropped, and F9 is disabled. The
            ' function then falls through and returns the Boolean default False.
            PageSave()
            SetF9KeyDisable()

        Catch ex As Exception
            Dim ErrMsg As String = ex.Message
            ShowErrorMessage(GetErrorMessage(ErrMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Function

    ''' <summary>
    ''' ページ選択後処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()

        Try
            ' Reloads only when a summary row exists. The data is first recalculated in full, then
            ' SetData(True) rebuilds the columns to match the detail count.
            If ShinkokushoInputData IsNot Nothing AndAlso ShinkokushoInputData.HtsB11x01Data IsNot Nothing _
                AndAlso 0 < ShinkokushoInputData.HtsB11x01Data.M_HtsB11x01.Count Then
                CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)
                SetData(True)
            End If

            ' Whether or not data was loaded, the cursor starts on row 1 of column 0 with the
            ' sheet scrolled to its top-left corner.
            shtSonekiSannyu.ActivePosition = New Position(0, 1)
            shtSonekiSannyu.TopLeft = New Position(0, 0)

            SetF9KeyEnable()

        Catch ex As Exception
            Dim ErrMsg As String = ex.Message
            ShowErrorMessage(GetErrorMessage(ErrMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 保存処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean

        ' GetData(True) omits blank columns and renumbers MeisaiID from 0. For example, columns 0,
        ' 2 and 3 with data and an empty column 1 become detail rows 0, 1 and 2. CalcControl then
        ' runs on the saved data, and the function returns the Boolean default False.
        Call GetData(True)
        Call CalcControlHtsB11x01()

    End Function

#End Region

#Region "ファンクションキーの制御"

    ''' <summary>
    ''' ファンクションキーの制御を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EnabledFunction()

        ' Labels and enables the column keys F6 to F8 and the paging keys SF6 and SF7;
        ' DisabledFunction clears exactly these five. Nothing happens when UclBaseFunction is
        ' Nothing.
        If Not IsNothing(UclBaseFunction) Then
            UclBaseFunction.F6KeyText = "列追加"
            UclBaseFunction.F6Enabled = True

            UclBaseFunction.F7KeyText = "列挿入"
            UclBaseFunction.F7Enabled = True

            UclBaseFunction.F8KeyText = "列削除"
            UclBaseFunction.F8Enabled = True

            UclBaseFunction.SF6KeyText = "明細前進"
            UclBaseFunction.SF6Enabled = True

            UclBaseFunction.SF7KeyText = "明細後退"
            UclBaseFunction.SF7Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' ファンクションキーの制御を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EnabledFunctionGuide()
        ' Follows the same pattern for SF2 and SF3, with DisabledFunctionGuide as its counterpart.
        If Not IsNothing(UclBaseFunction) Then

            UclBaseFunction.SF2KeyText = "案内前進"
            UclBaseFunction.SF2Enabled = True

            UclBaseFunction.SF3KeyText = "案内後退"
            UclBaseFunction.SF3Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' ファンクションキーの制御を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EnabledFunctionResult()

        ' F5 is handled apart from the other keys because it is offered only on row 21.
        If Not IsNothing(UclBaseFunction) Then

            UclBaseFunction.F5KeyText = "上書切替"
            UclBaseFunction.F5Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' ファンクションキーの制御を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DisabledFunction()

        ' Clears the labels and disables the five keys that EnabledFunction set, leaving F5 to
        ' DisabledFunctionResult.
        If Not IsNothing(UclBaseFunction) Then
            UclBaseFunction.F6KeyText = ""
            UclBaseFunction.F6Enabled = False

            UclBaseFunction.F7KeyText = ""
            UclBaseFunction.F7Enabled = False

            UclBaseFunction.F8KeyText = ""
            UclBaseFunction.F8Enabled = False

            UclBaseFunction.SF6KeyText = ""
            UclBaseFunction.SF6Enabled = False

            UclBaseFunction.SF7KeyText = ""
            UclBaseFunction.SF7Enabled = False


        End If

    End Sub

    ''' <summary>
    ''' ファンクションキーの制御を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DisabledFunctionGuide()
        If Not IsNothing(UclBaseFunction) Then

            UclBaseFunction.SF2KeyText = ""
            UclBaseFunction.SF2Enabled = False

            UclBaseFunction.SF3KeyText = ""
            UclBaseFunction.SF3Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' ファンクションキーの制御を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DisabledFunctionResult()

        If Not IsNothing(UclBaseFunction) Then

            UclBaseFunction.F5KeyText = ""
            UclBaseFunction.F5Enabled = False

        End If
    End Sub



    ''' <summary>
    '''　指定された結果セルの Enable, Disable 及び入力制御
    ''' 2016 08/10
    ''' </summary>
    ''' <param name="shtEx">入力対象のシート</param>
    ''' <param name="cellposition">入力対象のセル位置</param>
    ''' <param name="lTextState">入力状態</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub SetResultTextState(ByVal shtEx As JalnorexSheetEx, _
                                     ByVal cellposition As Position, _
                                     ByVal lTextState As UIUtil.TextState)

        ' Both states first make sure the cell is flagged as a result cell, then differ only in
        ' the write-only flag: HideUpInputOnly sets it and InputOnly clears it. Any other
        ' TextState leaves the cell unchanged.
        Select Case lTextState
            Case UIUtil.TextState.HideUpInputOnly
                'Disable by gray and input disable

                '結果セルに未設定の場合
                If shtEx.Controller.IsResultCell(cellposition) = False Then
                    shtEx.Controller.SetResultCell(cellposition, True)
                End If
                shtEx.Controller.SetCellWriteOnly(cellposition, True)

            Case UIUtil.TextState.InputOnly
                'Enable by input

                '結果セルに未設定の場合
                If shtEx.Controller.IsResultCell(cellposition) = False Then
                    shtEx.Controller.SetResultCell(cellposition, True)
                End If
                shtEx.Controller.SetCellWriteOnly(cellposition, False)

        End Select
    End Sub

    '2024.08.29 追加 Start
    Public Sub SetResultStateKbn(ByVal shtEx As JalnorexSheetEx, _
                                   ByVal pos As Position, _
                                   ByVal setKbn As Boolean, _
                                   ByVal setManual As Boolean, _
                                   ByVal setReadOnly As Boolean)

        ' setKbn True maps to InputOnly (write-only cleared), and False maps to HideUpInputOnly
        ' (write-only set).
        If setKbn Then
            Call SetResultTextState(shtEx, pos, UIUtil.TextState.InputOnly)
        Else
            Call SetResultTextState(shtEx, pos, UIUtil.TextState.HideUpInputOnly)
        End If

    End Sub
    '2024.08.29 追加 End

#End Region

#Region "見出し行番号書き直し"
    ''' <summary>
    ''' 見出しの再指定を行う
    ''' </summary>
    ''' <param name="col">再指定を行う列</param>
    ''' <remarks></remarks>
    Private Sub ReWriteColNumber(ByVal col As Integer)

        ' Numbers every column 1-based in row 0; with five columns, row 0 reads 1 to 5.
        With shtSonekiSannyu
            .Redraw = False

            For i As Integer = 0 To .MaxColumns - 1
                .Item(i, 0).Value = i + 1
            Next
            ' Redraw is left True on return, whatever it was on entry.
            .Redraw = True
        End With

    End Sub

#End Region

#Region "上書き切替"

    ''' <summary>
    ''' 按分項目上書きチェックセル属性設定
    ''' </summary>
    ''' <param name="col">操作対象列</param>
    ''' <param name="meisaiid">内部ID</param>
    ''' <remarks></remarks>
    ''' <history>新規作成　2016/08/19</history>
    Private Sub SetResultRow(col As Integer, meisaiid As Integer)

        ' The index is checked against the detail rows before reading, so -1 or an index past the
        ' last row falls to the unchecked state. Example: with four detail rows, meisaiid 4 gives
        ' InputOnly. A saved flag of True gives HideUpInputOnly, which makes the cell write-only.
        If -1 < meisaiid AndAlso meisaiid + 1 <= ShinkokushoInputData.HtsB11x01MeisaiData.M_HtsB11x01Meisai.Count _
            AndAlso ShinkokushoInputData.HtsB11x01MeisaiData.M_HtsB11x01Meisai.Item(meisaiid).KashidaoreTotalKasanGakuKbn = True Then

            '上書きチェック済み時の属性設定
            Call SetResultTextState(shtSonekiSannyu, New Position(col, MeisaiRow.rowKashidaoreTotalKasanGaku), UIUtil.TextState.HideUpInputOnly)

        Else
            '未チェック時の属性
            Call SetResultTextState(shtSonekiSannyu, New Position(col, MeisaiRow.rowKashidaoreTotalKasanGaku), UIUtil.TextState.InputOnly)

        End If

    End Sub

    ''' <summary>
    ''' 行挿入時上書切り替えセルの設定
    ''' </summary>
    ''' <param name="addcol">再設定を行う列</param>
    ''' <remarks></remarks>
    ''' <history>新規作成　2016/08/19</history>
    Private Sub ReSetResultAddRow(ByVal addcol As Integer)

        Dim meisaiid As Integer

        With shtSonekiSannyu

            ' The added column starts unchecked. Every other column takes the flag of the detail
            ' row with its own index, which matches because F6 saved all columns before adding.
            For cnt As Integer = 0 To .MaxColumns - 1
                'コピー先列
                If addcol = cnt Then
                    SetResultTextState(shtSonekiSannyu, New Position(cnt, MeisaiRow.rowKashidaoreTotalKasanGaku), UIUtil.TextState.InputOnly)
                Else
                    meisaiid = cnt
                    SetResultRow(cnt, meisaiid)

                End If
            Next

        End With

    End Sub

    ''' <summary>
    ''' 列挿入時合計項目の設定
    ''' </summary>
    ''' <param name="insertcol">再設定を行う列</param>
    ''' <remarks></remarks>
    ''' 新規作成　2024.8.30
    ''' <remarks></remarks>
    Private Sub ReSetResultInsertRow(ByVal insertcol As Integer)

        Dim meisaiid As Integer


        With shtSonekiSannyu

            ' Past the insert point, the column at cnt now holds what was detail row cnt-1.
            ' Example: inserting at 1 in five columns, column 0 reads row 0, column 1 is
            ' unchecked, and columns 2 to 4 read rows 1 to 3.
            For cnt As Integer = 0 To .MaxColumns - 1
                'コピー先列
                If insertcol = cnt Then
                    SetResultTextState(shtSonekiSannyu, New Position(cnt, MeisaiRow.rowKashidaoreTotalKasanGaku), UIUtil.TextState.InputOnly)
                ElseIf insertcol < cnt Then
                    'コピー先より後
                    meisaiid = cnt - 1
                    SetResultRow(cnt, meisaiid)
                Else
                    'コピー先より前
                    meisaiid = cnt
                    SetResultRow(cnt, meisaiid)
                End If
            Next

        End With

    End Sub

    ''' <summary>
    ''' 行削除時合計項目の設定
    ''' </summary>
    ''' <param name="deletecol">再設定を行う列</param>
    ''' <remarks></remarks>
    ''' <history>新規作成　2016/08/10</history>
    Private Sub ReSetResultDeleteRow(ByVal deletecol As Integer)

        Dim meisaiid As Integer

        With shtSonekiSannyu

            ' Columns at or after the deleted one now hold the next detail row. Example: deleting
            ' column 1 from four saved rows, column 0 reads row 0 and columns 1 and 2 read rows 2
            ' and 3. A column 3, if still present, asks for row 4, which the bound check in
            ' SetResultRow turns into the unchecked state.
            For cnt As Integer = 0 To .MaxColumns - 1
                'コピー先列
                If deletecol <= cnt Then
                    'コピー先より後
                    meisaiid = cnt + 1
                    SetResultRow(cnt, meisaiid)
                Else
                    'コピー先より前
                    meisaiid = cnt
                    SetResultRow(cnt, meisaiid)
                End If
            Next

        End With

    End Sub

    ''' <summary>
    ''' Initialize result cells
    ''' </summary>
    ''' <remarks>
    ''' Initialize result cells
    ''' </remarks>
    ''' <history>新規作成　2016/08/10</history>
    Private Sub InitResultCell()
        '　「実際との按分限度計算」セルの初期化
        For i As Integer = 0 To shtSonekiSannyu.MaxColumns - 1
            'Init result cells
            If shtSonekiSannyu.Controller.IsResultCell(New Position(i, MeisaiRow.rowKashidaoreTotalKasanGaku)) = False Then
                shtSonekiSannyu.Controller.SetResultCell(New Position(i, MeisaiRow.rowKashidaoreTotalKasanGaku), True)
            End If

            ' Write-only is cleared in every column, so all row-21 cells start unchecked until
            ' SetDataHtsB11x01Meisai applies the saved flags.
            shtSonekiSannyu.Controller.SetCellWriteOnly(New Position(i, MeisaiRow.rowKashidaoreTotalKasanGaku), False)

        Next
    End Sub

#End Region

#Region "監理報告のデータ操作"

    ''' <summary>
    ''' 別表十一(一)再表示処理
    ''' </summary>
    ''' <remarks>新規作成　2016/08/10</remarks>
    Private Sub InitshtSonekiSannyu()

        '一度空白にする
        '手動，自動入力の情報があるケースがある モード終了時には自動部とともにクリア予定
        shtSonekiSannyu.Clear(New Range(0, 0, shtSonekiSannyu.MaxColumns - 1, shtSonekiSannyu.MaxRows - 1), DataTransferMode.CellContents)

        'シートの列数を４列に設定
        shtSonekiSannyu.MaxColumns = 4

        '５列目以降のデータが存在する場合
        If shtSonekiSannyu.MaxColumns < ShinkokushoInputData.HtsB11x01MeisaiData.M_HtsB11x01Meisai.Count Then
            '・　データの列数に合わせ　複数列にする
            shtSonekiSannyu.MaxColumns = ShinkokushoInputData.HtsB11x01MeisaiData.M_HtsB11x01Meisai.Count
            ' At this point the sheet has been cleared and cut to four columns, and it grows to
            ' the detail count when there are more rows. Example: six detail rows give six
            ' columns, and columns 4 and 5 receive copies of column 0.
            AffermButton.Focus()
            'データの列数分、　コピー＆書き換え
            For i As Integer = 4 To shtSonekiSannyu.MaxColumns - 1

                '・５列目以降をコピー
                Dim copyrange As Range = New Range(0, 0, 0, shtSonekiSannyu.MaxRows - 1)
                ' Cell mode copies the whole column-0 cells into each extra column, and the width
                ' follows; InitCell then sets up the resized sheet once, after the loop.
                shtSonekiSannyu.Copy(copyrange, New Position(i, 0), DataTransferMode.Cell)
                shtSonekiSannyu.Columns.Item(i).Width = shtSonekiSannyu.Columns.Item(0).Width

            Next

            shtSonekiSannyu.Controller.InitCell()
            ' Focus returns to the sheet after the button held it during the copy.
            shtSonekiSannyu.Focus()
        End If

        '項目番号を書き換え
        Call ReWriteColNumber(0)


    End Sub

    ''' <summary>
    ''' The totals sheet never keeps focus; it passes focus straight to the detail sheet.
    ''' </summary>
    Private Sub shtSonekiSannyuGokei_Enter(sender As Object, e As EventArgs) Handles shtSonekiSannyuGokei.Enter
        Try
            shtSonekiSannyu.Focus()
        Catch ex As Exception
            Dim ErrMsg As String = ex.Message
            ShowErrorMessage(GetErrorMessage(ErrMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


#End Region

#Region "フレームの設定情報の取込、退避、データ設定処理"

    ''' <summary>
    ''' 項目位置列挙
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum MeisaiRow
        ''' <summary>
        ''' Row 0 holds column numbers, so items start at row 1.
        ''' </summary>
        rowAddress = 1
        rowHojinName
        rowGaikokuSeifu
        ''' <summary>
        ''' Row 4 has no item. Numbering jumps to 5 and then rises by one, giving 21 for
        ''' rowKashidaoreTotalKasanGaku and 26 for rowShisanSaimoku.
        ''' </summary>
        rowKobetsuJiyuGo = 5
        rowHasseiJiki
        rowTokiKuriireGaku
        rowKobetsuGaku
        rowKobetsu5YearsGaku
        rowTampokenMikomiGaku
        rowOtherHoshoMikomiGaku
        rowOtherMikomiGaku
        rowMikomiTotal
        rowSaikenJogaiGaku
        rowSashihikiSaikenGaku
        rowKuriireLimit9611Gaku
        rowKuriireLimit9612Gaku
        rowKuriireLimit9613Gaku
        rowKuriireLimit9614Gaku
        rowKuriireLimitChokaGaku
        ''' <summary>
        ''' The only row with an overwrite check; the literal 21 in the focus handlers and F5 refers
        ''' to this row.
        ''' </summary>
        rowKashidaoreTotalKasanGaku
        rowZenkiKobetsuGaku
        rowZenkiKobetsuUrikakeGaku
        rowZenkiKobetsuUrikakeTokiKashidaoreGaku
        rowZenkiKobetsuUrikakeTokiTaishoGaku
        rowShisanSaimoku

    End Enum

    ''' <summary>
    ''' 集計項目位置列挙
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum TotalRow
        ''' <summary>
        ''' Each value equals the MeisaiRow value of the same item (7 and 8, then 16 to 26), so a
        ''' total lines up with its items when both sheets share a top row. The last one, 26, sits
        ''' beside rowShisanSaimoku.
        ''' </summary>
        rowTokiKuriireTotal = 7
        rowKobetsuTotal = 8
        rowKuriireLimit9611Total = 16
        rowKuriireLimit9612Total = 17
        rowKuriireLimit9613Total = 18
        rowKuriireLimit9614Total = 19
        rowKuriireLimitChokaTotal = 20
        rowKashidaoreTotalKasanTotal = 21
        rowZenkiKobetsuTotal = 22
        rowZenkiKobetsuUrikakeTotal = 23
        rowZenkiKobetsuUrikakeTokiKashidaoreTotal = 24
        rowZenkiKobetsuUrikakeTokiTaishoTotal = 25
        rowSelect23Or24Total = 26
    End Enum


    ''' <summary>
    ''' [シートコントロールデータ]にデータを設定する 
    ''' </summary>
    ''' <remarks>
    ''' [シートコントロールデータ]にデータを設定する 
    ''' </remarks>
    Private Sub SetData(ByVal isPageSelect As Boolean)

        '別表十一(一)　
        IsSettingData = True
        ' IsSettingData brackets both writes, so GetData, LeaveCell and OverWriteCheckedChanged
        ' ignore the cell changes they cause. The totals are written first, then the details.
        Call SetDataHtsB11x01()
        Call SetDataHtsB11x01Meisai(isPageSelect)
        IsSettingData = False
    End Sub
    Private Sub SetDataHtsB11x01()

        '別表十一(一)
        With ShinkokushoInputData.HtsB11x01Data

            ' Without a summary row, the totals sheet is left as it is.
            If .M_HtsB11x01.Count > 0 Then


                ' Only the first summary row is used, and every total goes to column 0 of the
                ' totals sheet.
                With .M_HtsB11x01(0)
                    '期末保有帳簿価額		
                    SetNValue(shtSonekiSannyuGokei, New Position(0, TotalRow.rowTokiKuriireTotal), .NTokiKuriireTotal)


                    '個別評価額等		
                    SetNValue(shtSonekiSannyuGokei, New Position(0, TotalRow.rowKobetsuTotal), .NKobetsuTotal)


                    '①貸倒損失の額（9611） 
                    SetNValue(shtSonekiSannyuGokei, New Position(0, TotalRow.rowKuriireLimit9611Total), .NKuriireLimit9611Total)

                    '②貸倒れの額（9612） 
                    SetNValue(shtSonekiSannyuGokei, New Position(0, TotalRow.rowKuriireLimit9612Total), .NKuriireLimit9612Total)

                    '③部分対貸倒れの額（9613） 
                    SetNValue(shtSonekiSannyuGokei, New Position(0, TotalRow.rowKuriireLimit9613Total), .NKuriireLimit9613Total)

                    '④いわゆる一括評価金銭債権の額（9614） 
                    SetNValue(shtSonekiSannyuGokei, New Position(0, TotalRow.rowKuriireLimit9614Total), .NKuriireLimit9614Total)

                    '⑤前期末貸倒引当金繰入限度額
                    SetNValue(shtSonekiSannyuGokei, New Position(0, TotalRow.rowKuriireLimitChokaTotal), .NKuriireLimitChokaTotal)


                    '実際との按分                        
                    SetNValue(shtSonekiSannyuGokei, New Position(0, TotalRow.rowKashidaoreTotalKasanTotal), .NKashidaoreTotalKasanTotal) '実際との按分：帳簿価額等.

                    '２３又は２４による繰入額					
                    SetNValue(shtSonekiSannyuGokei, New Position(0, TotalRow.rowZenkiKobetsuTotal), .NZenkiKobetsuTotal)


                    '①売掛債権（未収収益を除く。）等							
                    SetNValue(shtSonekiSannyuGokei, New Position(0, TotalRow.rowZenkiKobetsuUrikakeTotal), .NZenkiKobetsuUrikakeTotal)

                    '② ①の売掛債権等のうち２４①に該当する部分の金額					
                    SetNValue(shtSonekiSannyuGokei, New Position(0, TotalRow.rowZenkiKobetsuUrikakeTokiKashidaoreTotal), .NZenkiKobetsuUrikakeTokiKashidaoreTotal)

                    '③ ②の金額のうち前期末貸倒引当金勘定の金額とするものとして計算した金額					
                    SetNValue(shtSonekiSannyuGokei, New Position(0, TotalRow.rowZenkiKobetsuUrikakeTokiTaishoTotal), .NZenkiKobetsuUrikakeTokiTaishoTotal)

                    '　指定されている場合					
                    SetNValue(shtSonekiSannyuGokei, New Position(0, TotalRow.rowSelect23Or24Total), .NSelect23Or24Total)


                End With
            End If

        End With


    End Sub

    Private Sub SetDataHtsB11x01Meisai(ByVal isPageSelect As Boolean)

        With shtSonekiSannyu


            '再描画の停止
            .Redraw = False '処理を実行する前に、シートの移動、スクロールなどが行われないようにする

            ' Ends any open cell edit before values are written into the cells.
            .KeyAction(KeyAction.StopEdit)

            ' Only page selection rebuilds the column count and resets the result cells. A refresh
            ' after recalculation writes into the columns already there.
            If isPageSelect Then

                '別表十一(一)
                InitshtSonekiSannyu()

                'セルの結果部属性を初期化
                InitResultCell()
            End If

            '②-01 債権の内容
            If ShinkokushoInputData.HtsB11x01MeisaiData.M_HtsB11x01Meisai.Count > 0 Then

                For i = 0 To ShinkokushoInputData.HtsB11x01MeisaiData.M_HtsB11x01Meisai.Count - 1

                    With ShinkokushoInputData.HtsB11x01MeisaiData.M_HtsB11x01Meisai(i)

                        ' Detail row i goes to column i, so detail index and column index stay
                        ' equal.
                        Dim col As Integer = (i * 1)

                        '住所又は所在地
                        SetNValue(shtSonekiSannyu, New Position(col, MeisaiRow.rowAddress), .NAddress)

                        '商号又は法人名
                        SetNValue(shtSonekiSannyu, New Position(col, MeisaiRow.rowHojinName), .NHojinName)

                        '国外所在の外国政府等の別
                        SetNValue(shtSonekiSannyu, New Position(col, MeisaiRow.rowGaikokuSeifu), .NGaikokuSeifu)

                        '事由
                        shtSonekiSannyu(col, MeisaiRow.rowKobetsuJiyuGo).Text = JiyuGoinJiyuGoSub(.NKobetsuJiyuGo, .NKobetsuJiyuGoSub)

                        SetNValue(shtSonekiSannyu, New Position(col, MeisaiRow.rowHasseiJiki), .NHasseiJiki)
                        SetNValue(shtSonekiSannyu, New Position(col, MeisaiRow.rowTokiKuriireGaku), .NTokiKuriireGaku)

                        SetNValue(shtSonekiSannyu, New Position(col, MeisaiRow.rowKobetsuGaku), .NKobetsuGaku)


                        SetNValue(shtSonekiSannyu, New Position(col, MeisaiRow.rowKobetsu5YearsGaku), .NKobetsu5YearsGaku)

                        '２５％損金不算入額に相当する額
                        SetNValue(shtSonekiSannyu, New Position(col, MeisaiRow.rowTampokenMikomiGaku), .NTampokenMikomiGaku)

                        '２５％損金不算入額に相当する額
                        SetNValue(shtSonekiSannyu, New Position(col, MeisaiRow.rowOtherHoshoMikomiGaku), .NOtherHoshoMikomiGaku)

                        '２５％損金不算入額に相当する額
                        SetNValue(shtSonekiSannyu, New Position(col, MeisaiRow.rowOtherMikomiGaku), .NOtherMikomiGaku)
                        SetNValue(shtSonekiSannyu, New Position(col, MeisaiRow.rowMikomiTotal), .NMikomiTotal)

                        '２３（５）までに掲げる金額
                        SetNValue(shtSonekiSannyu, New Position(col, MeisaiRow.rowSaikenJogaiGaku), .NSaikenJogaiGaku)

                        SetNValue(shtSonekiSannyu, New Position(col, MeisaiRow.rowSashihikiSaikenGaku), .NSashihikiSaikenGaku)

                        SetNValue(shtSonekiSannyu, New Position(col, MeisaiRow.rowKuriireLimit9611Gaku), .NKuriireLimit9611Gaku)

                        SetNValue(shtSonekiSannyu, New Position(col, MeisaiRow.rowKuriireLimit9612Gaku), .NKuriireLimit9612Gaku)
                        SetNValue(shtSonekiSannyu, New Position(col, MeisaiRow.rowKuriireLimit9613Gaku), .NKuriireLimit9613Gaku)
                        SetNValue(shtSonekiSannyu, New Position(col, MeisaiRow.rowKuriireLimit9614Gaku), .NKuriireLimit9614Gaku)

                        SetNValue(shtSonekiSannyu, New Position(col, MeisaiRow.rowKuriireLimitChokaGaku), .NKuriireLimitChokaGaku)

                        SetNValue(shtSonekiSannyu, New Position(col, MeisaiRow.rowKashidaoreTotalKasanGaku), .NKashidaoreTotalKasanGaku)
                        '上書チェックに対応
                        If (shtSonekiSannyu.Controller.IsResultCell(New Position(col, MeisaiRow.rowKashidaoreTotalKasanGaku))) Then
                            ' Applies the saved overwrite flag as write-only, but only to cells
                            ' already flagged as result cells; after a page select, InitResultCell
                            ' has flagged them all.
                            shtSonekiSannyu.Controller.SetCellWriteOnly(New Position(col, MeisaiRow.rowKashidaoreTotalKasanGaku), .KashidaoreTotalKasanGakuKbn)
                        End If


                        SetNValue(shtSonekiSannyu, New Position(col, MeisaiRow.rowZenkiKobetsuGaku), .NZenkiKobetsuGaku)
                        SetNValue(shtSonekiSannyu, New Position(col, MeisaiRow.rowZenkiKobetsuUrikakeGaku), .NZenkiKobetsuUrikakeGaku)
                        SetNValue(shtSonekiSannyu, New Position(col, MeisaiRow.rowZenkiKobetsuUrikakeTokiKashidaoreGaku), .NZenkiKobetsuUrikakeTokiKashidaoreGaku)
                        SetNValue(shtSonekiSannyu, New Position(col, MeisaiRow.rowZenkiKobetsuUrikakeTokiTaishoGaku), .NZenkiKobetsuUrikakeTokiTaishoGaku)

                        ' rowShisanSaimoku carries NSelectGaku23Or24, and GetData reads that value
                        ' back from the same row.
                        SetNValue(shtSonekiSannyu, New Position(col, MeisaiRow.rowShisanSaimoku), .NSelectGaku23Or24)


                    End With


                Next i


                '再描画の停止を解除
                .Redraw = True
                .KeyAction(KeyAction.StopEdit)

            End If

        End With

    End Sub

    ''' <summary>
    ''' 災害が生じた年月日
    ''' 事由号、事由該当において、“第○号”以降を編集します。
    ''' </summary>
    ''' <param name="JiyuGo">号</param>
    ''' <param name="JiyuGaitou">該当</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function JiyuGoinJiyuGoSub(ByVal JiyuGo As Object,
                                   ByVal JiyuGaitou As Object) As String


        Dim JiyugotmpNo As String
        Dim JiyugaitouTmp As String

        ' DBNull becomes "_". In the Else branch, PadLeft(1, "_") changes only an empty string,
        ' turning it into "_".
        If TypeOf (JiyuGo) Is System.DBNull Then
            JiyugotmpNo = "_"
        Else
            JiyugotmpNo = JiyuGo.ToString().PadLeft(1, "_"c)
        End If

        If TypeOf (JiyuGaitou) Is System.DBNull Then
            JiyugaitouTmp = "_"
        Else
            JiyugaitouTmp = JiyuGaitou.ToString().PadLeft(1, "_"c)
        End If

        ' Example: 3 and DBNull give "第3号_該当". Two DBNull values give "第_号_該当", the text
        ' IsBlankColumn treats as empty.
        Return "第" + JiyugotmpNo + "号" + JiyugaitouTmp + "該当"

    End Function

    ''' <summary>
    '事由号リバース
    ''' </summary>
    ''' <param name="JiyuGo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SplitJiyuGo(ByVal JiyuGo As String) As Object
        ' Index 1 is the number slot after "第". The "_" is removed, so an unset number yields an
        ' empty string. The text needs at least two characters, because Substring runs before the
        ' Try.
        Dim Jiyugosplit As String = JiyuGo.Substring(1, 1).Replace("_", "")

        Try
            If 0 < Jiyugosplit.Length Then
                Dim gokakunin As Integer = Integer.Parse(Jiyugosplit)

                ' Only 0 to 4 are kept. "第3号_該当" gives 3, "第7号_該当" gives DBNull, and a non-digit
                ' fails Integer.Parse and also lands on DBNull.
                If gokakunin < 0 Or gokakunin > 4 Then
                    Return DBNull.Value
                Else
                    Return Integer.Parse(Jiyugosplit)
                End If
            Else
                Return DBNull.Value
            End If
        Catch ex As Exception
            Return DBNull.Value
        End Try

    End Function

    ''' <summary>
    ''' 事由該当リバース
    ''' </summary>
    ''' <param name="JiyuGaitou"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function Splitgaitou(ByVal JiyuGaitou As String) As Object

        ' Index 3 follows "第", one number character and "号", so this reading fits the
        ' one-character layout JiyuGoinJiyuGoSub builds. Example: "第3号_該当" yields "_", which is
        ' removed, so the result is DBNull.
        Dim JiyuGaitoutmpSplit As String = JiyuGaitou.Substring(3, 1).Replace("_", "")

        Try
            If 0 < JiyuGaitoutmpSplit.Length Then
                ' Char.Parse accepts exactly one character, which the one-character Substring
                ' guarantees here.
                Return Char.Parse(JiyuGaitoutmpSplit)
            Else
                Return DBNull.Value
            End If
        Catch ex As Exception
            Return DBNull.Value
        End Try
    End Function

    ''' <summary>
    ''' [シートコントロールデータ]から各データを内部データ[ShinkokushoInputData]へ設定する 
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetData(ByVal isPageSelect As Boolean)

        'データセット中は操作できない
        If IsSettingData Then
            ' While SetData is writing, the sheet holds a mix of old and new values, so reading it
            ' back is skipped.
            Return
        End If


        '別表十一(一)
        Call GetDataHtsB11x01()
        Call GetDataHtsB11x01Meisai(isPageSelect)

    End Sub
    Private Sub GetDataHtsB11x01()
        ''----------------------------------------------------------------------------
        ''　別表十一(一)　個別評価金銭債権に係る貸倒引当金の損金算入に関する明細書
        ''２　個別評価金銭債権に係る貸倒引当金の損金算入額の計算に関する明細
        '----------------------------------------------------------------------------
        Dim dr As Jalnorex.Pap05.Hts.Data2025.HtsB11x01Data.M_HtsB11x01Row

        ' On the first save, a new summary row is made with the user's office and client IDs.
        ' Later saves overwrite row 0 in place.
        If 0 = ShinkokushoInputData.HtsB11x01Data.M_HtsB11x01.Count Then
            dr = ShinkokushoInputData.HtsB11x01Data.M_HtsB11x01.NewM_HtsB11x01Row
            dr.JimushoID = UserContext.JimushoID
            dr.NaibuID = UserContext.Komonsaki.NaibuID

        Else
            dr = ShinkokushoInputData.HtsB11x01Data.M_HtsB11x01(0)

        End If
        With dr

            .NTokiKuriireTotal = GetNValue(shtSonekiSannyuGokei, New Position(0, TotalRow.rowTokiKuriireTotal))
            .NKobetsuTotal = GetNValue(shtSonekiSannyuGokei, New Position(0, TotalRow.rowKobetsuTotal))
            .NKuriireLimit9611Total = GetNValue(shtSonekiSannyuGokei, New Position(0, TotalRow.rowKuriireLimit9611Total))
            .NKuriireLimit9612Total = GetNValue(shtSonekiSannyuGokei, New Position(0, TotalRow.rowKuriireLimit9612Total))
            .NKuriireLimit9613Total = GetNValue(shtSonekiSannyuGokei, New Position(0, TotalRow.rowKuriireLimit9613Total))
            .NKuriireLimit9614Total = GetNValue(shtSonekiSannyuGokei, New Position(0, TotalRow.rowKuriireLimit9614Total))
            .NKuriireLimitChokaTotal = GetNValue(shtSonekiSannyuGokei, New Position(0, TotalRow.rowKuriireLimitChokaTotal))
            .NKashidaoreTotalKasanTotal = GetNValue(shtSonekiSannyuGokei, New Position(0, TotalRow.rowKashidaoreTotalKasanTotal))
            .NZenkiKobetsuTotal = GetNValue(shtSonekiSannyuGokei, New Position(0, TotalRow.rowZenkiKobetsuTotal))
            .NZenkiKobetsuUrikakeTotal = GetNValue(shtSonekiSannyuGokei, New Position(0, TotalRow.rowZenkiKobetsuUrikakeTotal))
            .NZenkiKobetsuUrikakeTokiKashidaoreTotal = GetNValue(shtSonekiSannyuGokei, New Position(0, TotalRow.rowZenkiKobetsuUrikakeTokiKashidaoreTotal))
            .NZenkiKobetsuUrikakeTokiTaishoTotal = GetNValue(shtSonekiSannyuGokei, New Position(0, TotalRow.rowZenkiKobetsuUrikakeTokiTaishoTotal))
            .NSelect23Or24Total = GetNValue(shtSonekiSannyuGokei, New Position(0, TotalRow.rowSelect23Or24Total))

        End With

        ' The new row is added only after all totals are filled in; the count is still 0 here
        ' because dr has not been added yet.
        If 0 = ShinkokushoInputData.HtsB11x01Data.M_HtsB11x01.Count Then
            Call ShinkokushoInputData.HtsB11x01Data.M_HtsB11x01.AddM_HtsB11x01Row(dr)
        End If

        dr = Nothing

    End Sub

    Private Sub GetDataHtsB11x01Meisai(ByVal isPageSelect As Boolean)


        '編集の終了
        shtSonekiSannyu.KeyAction(KeyAction.StopEdit)

        '②-01 債権の内容
        Dim maxCols As Integer = ShinkokushoInputData.HtsB11x01MeisaiData.M_HtsB11x01Meisai.Count - 1
        ' The detail table is cleared and rebuilt from the sheet on every call, so no detail row
        ' outlives its column.
        ShinkokushoInputData.HtsB11x01MeisaiData.M_HtsB11x01Meisai.Clear()
        Dim meisaiId As Integer = 0


        Dim dr As Jalnorex.Pap05.Hts.Data2025.HtsB11x01MeisaiData.M_HtsB11x01MeisaiRow

        With shtSonekiSannyu

            ' With isPageSelect False, every column is kept; with True, columns that IsBlankColumn
            ' finds empty are dropped.
            For i As Integer = 0 To .MaxColumns - 1

                'Getする場合
                If Not isPageSelect OrElse Not IsBlankColumn(i) Then

                    dr = ShinkokushoInputData.HtsB11x01MeisaiData.M_HtsB11x01Meisai.NewM_HtsB11x01MeisaiRow
                    dr.JimushoID = UserContext.JimushoID
                    dr.NaibuID = UserContext.Komonsaki.NaibuID

                    dr.MeisaiID = meisaiId

                    '住所又は所在地
                    dr.NAddress = GetNValue(shtSonekiSannyu, New Position(i, MeisaiRow.rowAddress))

                    '商号又は法人名
                    dr.NHojinName = GetNValue(shtSonekiSannyu, New Position(i, MeisaiRow.rowHojinName))


                    '国外所在の外国政府等の別
                    dr.NGaikokuSeifu = GetNValue(shtSonekiSannyu, New Position(i, MeisaiRow.rowGaikokuSeifu))

                    '事由
                    dr.NKobetsuJiyuGo = SplitJiyuGo(shtSonekiSannyu(i, MeisaiRow.rowKobetsuJiyuGo).Text)

                    ' Both reason parts are split out of the one combined text in row 5.
                    dr.NKobetsuJiyuGoSub = Splitgaitou(shtSonekiSannyu(i, MeisaiRow.rowKobetsuJiyuGo).Text)

                    '最終の貸倒損失年月日
                    dr.NHasseiJiki = GetNValue(shtSonekiSannyu, New Position(i, MeisaiRow.rowHasseiJiki))

                    '当期において貸倒れにより 損金の額に算入した債権額
                    dr.NTokiKuriireGaku = GetNValue(shtSonekiSannyu, New Position(i, MeisaiRow.rowTokiKuriireGaku))

                    '個別評価額等
                    dr.NKobetsuGaku = GetNValue(shtSonekiSannyu, New Position(i, MeisaiRow.rowKobetsuGaku))

                    '５年以内に弁済見込みの金額を控除した金額
                    dr.NKobetsu5YearsGaku = GetNValue(shtSonekiSannyu, New Position(i, MeisaiRow.rowKobetsu5YearsGaku))

                    '２５％損金不算入額に相当する額
                    dr.NTampokenMikomiGaku = GetNValue(shtSonekiSannyu, New Position(i, MeisaiRow.rowTampokenMikomiGaku))

                    '２５％損金不算入額に相当する額
                    dr.NOtherHoshoMikomiGaku = GetNValue(shtSonekiSannyu, New Position(i, MeisaiRow.rowOtherHoshoMikomiGaku))

                    '２５％損金不算入額に相当する額
                    dr.NOtherMikomiGaku = GetNValue(shtSonekiSannyu, New Position(i, MeisaiRow.rowOtherMikomiGaku))
                    dr.NMikomiTotal = GetNValue(shtSonekiSannyu, New Position(i, MeisaiRow.rowMikomiTotal))

                    '２３（５）までに掲げる金額
                    dr.NSaikenJogaiGaku = GetNValue(shtSonekiSannyu, New Position(i, MeisaiRow.rowSaikenJogaiGaku))

                    dr.NSashihikiSaikenGaku = GetNValue(shtSonekiSannyu, New Position(i, MeisaiRow.rowSashihikiSaikenGaku))

                    dr.NKuriireLimit9611Gaku = GetNValue(shtSonekiSannyu, New Position(i, MeisaiRow.rowKuriireLimit9611Gaku))

                    '②貸倒れの額（9612） 
                    dr.NKuriireLimit9612Gaku = GetNValue(shtSonekiSannyu, New Position(i, MeisaiRow.rowKuriireLimit9612Gaku))

                    '③部分対貸倒れの額（9613） 
                    dr.NKuriireLimit9613Gaku = GetNValue(shtSonekiSannyu, New Position(i, MeisaiRow.rowKuriireLimit9613Gaku))

                    '④いわゆる一括評価金銭債権の額（9614） 
                    dr.NKuriireLimit9614Gaku = GetNValue(shtSonekiSannyu, New Position(i, MeisaiRow.rowKuriireLimit9614Gaku))

                    '⑤前期末貸倒引当金繰入限度額
                    dr.NKuriireLimitChokaGaku = GetNValue(shtSonekiSannyu, New Position(i, MeisaiRow.rowKuriireLimitChokaGaku))

                    ' The next statement stores the write-only state of this same cell as the
                    ' overwrite flag.
                    dr.NKashidaoreTotalKasanGaku = GetNValue(shtSonekiSannyu, New Position(i, MeisaiRow.rowKashidaoreTotalKasanGaku))

                    '上書チェックに対応
                    dr.NKashidaoreTotalKasanGakuKbn = shtSonekiSannyu.Controller.IsCellWriteOnly(New Position(i, MeisaiRow.rowKashidaoreTotalKasanGaku))

                    dr.NZenkiKobetsuGaku = GetNValue(shtSonekiSannyu, New Position(i, MeisaiRow.rowZenkiKobetsuGaku))                    '２３又は２４による繰入額
                    dr.NZenkiKobetsuUrikakeGaku = GetNValue(shtSonekiSannyu, New Position(i, MeisaiRow.rowZenkiKobetsuUrikakeGaku))                    '２３又は２４による繰入額
                    dr.NZenkiKobetsuUrikakeTokiKashidaoreGaku = GetNValue(shtSonekiSannyu, New Position(i, MeisaiRow.rowZenkiKobetsuUrikakeTokiKashidaoreGaku))                    '２３又は２４による繰入額
                    dr.NZenkiKobetsuUrikakeTokiTaishoGaku = GetNValue(shtSonekiSannyu, New Position(i, MeisaiRow.rowZenkiKobetsuUrikakeTokiTaishoGaku))                    '２３又は２４による繰入額

                    dr.NSelectGaku23Or24 = GetNValue(shtSonekiSannyu, New Position(i, MeisaiRow.rowShisanSaimoku))


                    Call ShinkokushoInputData.HtsB11x01MeisaiData.M_HtsB11x01Meisai.AddM_HtsB11x01MeisaiRow(dr)

                    ' The counter advances only for kept columns, so MeisaiID values run
                    ' consecutively from 0.
                    meisaiId = meisaiId + 1

                End If

            Next i

        End With

        dr = Nothing

    End Sub


#End Region

End Class

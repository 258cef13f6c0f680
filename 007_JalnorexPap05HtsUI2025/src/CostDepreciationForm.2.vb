' Handles the page events and grid events for a tree page that edits the B16x02 detail data held
' in the shared HTS input data. On entry, PageAfterSelect recalculates, loads the data into the
' main sheet shtGenkaShokyaku and picks a start cell. On leaving, PageBeforeSelect runs PageCheck
' and then PageSave, which reads the sheet back and recalculates. The main sheet and the totals
' sheet shtGenkaShokyakuGokei keep their top rows in step through their Scroll handlers. Cell
' events rebuild dates from era, year, month and day columns, and a row 49 checkbox switches a
' group of cells between grayed-out and editable states before recalculating.
Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors

Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsB16x02
    Inherits frmHtsTreePageBase

#Region "＜コントロール定義＞"
#End Region

#Region "＜メンバー定数・変数定義＞"
    '案内Observer(ガイド)
    '作表時IMEオンを許可するためのフラグ(ガイド)
    '明細ID最大値
    '前回表示時の状態を持つ

#End Region

#Region "＜プロパティ定義＞"
    ''' <summary>
    ''' HTS申告書入力データの参照
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            ' Casts the base HtsData to the input-data type; CType throws InvalidCastException if
            ' HtsData holds another type.
            Return CType(HtsData, HtsShinkokushoInputData)
        End Get
    End Property
#End Region

#Region "＜メソッド定義＞"

    ''' <summary>
    ''' B16 見積内訳書(工事原価償却費等明細書)の参照
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property B16x02MeisaiData() As HtsB16x02MeisaiData
        Get
            ' Each read goes through the current input data, so when PageCloseAfter replaces
            ' ShinkokushoInputData.HtsB16x02MeisaiData on cancel, the new object is seen here at
            ' once.
            Return ShinkokushoInputData.HtsB16x02MeisaiData
        End Get
    End Property

    ''' <summary>
    '''   明細ID最大値
    ''' </summary>
    ''' <value>Integer</value>
    ''' <returns>明細ID最大値</returns>
    ''' <remarks>明細ID最大値</remarks>
    Private Property MaxMeisaiID() As Integer
        Get
            Return m_MaxMeisaiID
        End Get

        Set(ByVal Value As Integer)
            m_MaxMeisaiID = Value
        End Set
    End Property

    ''' <summary>
    ''' ページ遷移時のチェック処理
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            'データチェック
            If PageCheck() Then
                ' A True result from PageCheck is passed straight back, so the save, the error
                ' clearing and the print disabling run only when the check returns False.
                Return True
            End If
            'ページ保存処理
            PageSave()
            'エラー情報クリア
            DateClearErrorBySheet(True, shtGenkaShokyaku.ActivePosition)
            '帳票印刷の無効化処理
            SetF9KeyDisable()
            Return False
        Catch e As Exception
            ' After the error is shown, no explicit value is returned, so the caller receives
            ' False, the Boolean default.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(e.Message, e), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    ''' <summary>
    ''' ページ遷移後の処理
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        Try
            'その他の無効項目を制御
            DisabledFunction()
            DisabledFunctionGuide()
            DisabledFunctionResult()

            'データ行読込処理
            If Me.ShinkokushoInputData IsNot Nothing AndAlso Me.ShinkokushoInputData.HtsB16x02Data IsNot Nothing AndAlso Me.ShinkokushoInputData.HtsB16x02Data.M_HtsB16x02.Count > 0 Then
                ' Full recalculation runs before SetData so that the sheet shows values derived
                ' from the current input data.
                HtsCommon.CalcHtsAllNoLimitCheck(Me.UserContext, Me.ShinkokushoInputData)
                SetData(True)
            End If
            If Me.ShinkokushoInputData.HtsB16x02MeisaiData.M_HtsB16x02Meisai.Count > 0 Then
                ' Position takes column, then row: when CheckData fails the cursor starts at
                ' column 1, row 3; otherwise, and when there are no detail rows, it starts at
                ' column 0, row 1.
                If Not CheckData(Me.ShinkokushoInputData) Then
                    shtGenkaShokyaku.ActivePosition = New Position(1, 3)
                Else
                    shtGenkaShokyaku.ActivePosition = New Position(0, 1)
                End If
            Else
                shtGenkaShokyaku.ActivePosition = New Position(0, 1)
            End If

            ' The view is scrolled to the top-left corner wherever the active cell was placed.
            shtGenkaShokyaku.TopLeft = New Position(0, 0)
            '帳票印刷の有効化処理
            SetF9KeyEnable()
        Catch e As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(e.Message, e), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ページ遷移時のページ保存処理
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean
        ' GetData pulls the sheet into the data before the calculation, so the calculation sees
        ' the latest edits; the result is always False.
        Me.GetData(True)
        '計算処理
        Me.CalcControlHtsB16x02()
        Return False
    End Function

    ''' <summary>
    ''' ダイアログキーの処理
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        ' Tab from the confirmation button wraps back to the sheet: row 0 is scrolled into view
        ' keeping the current column, column 1 of row 0 becomes active, and the horizontal
        ' scrollbar returns to its minimum.
        If Me.ActiveControl Is Me.btnAffirmation Then
            If keyData = Keys.Tab Then
                shtGenkaShokyaku.TopLeft = New Position(shtGenkaShokyaku.TopLeft.Column, 0)
                shtGenkaShokyaku.ActivePosition = New Position(0, 1)
                shtGenkaShokyaku.Focus()
                MoveScrollEvent(ScrollEventType.ThumbPosition, hsbGenkaShokyaku.Minimum)
            Else
                Return MyBase.ProcessDialogKey(keyData)
            End If
        Else
            Return MyBase.ProcessDialogKey(keyData)
        End If
        ' Returning True marks the Tab as handled so the base class does not also move focus.
        Return True
    End Function

    ''' <summary>
    ''' ページを閉じた後の処理
    ''' </summary>
    Public Overrides Sub PageCloseAfter(ByVal isCancel As Boolean)
        ' On cancel the snapshot in tempB16x02MeisaiData and tempMaxMeisaiID replaces the edited
        ' detail data and ID, and only this path calls the base PageCloseAfter; otherwise the
        ' snapshot is dropped and -1 marks that no maximum ID is kept.
        If isCancel Then
            ShinkokushoInputData.HtsB16x02MeisaiData = tempB16x02MeisaiData
            m_MaxMeisaiID = tempMaxMeisaiID
            MyBase.PageCloseAfter(isCancel)
        Else
            tempB16x02MeisaiData = Nothing
            tempMaxMeisaiID = -1
        End If
    End Sub

#End Region

#Region "＜イベント処理＞"

    ''' <summary>
    ''' ロード時の処理
    ''' </summary>
    Private Sub frmHtsB16x02_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            '入力制御
            Me.txtBiko.ImeMode = ImeMode.Hiragana
            ' Enter does not leave the sheet, and Tab moves between cells rather than to the next
            ' control.
            Me.shtGenkaShokyaku.Controller.IsFocusMoveOnEnter = False
            Me.shtGenkaShokyaku.Controller.IsCellMoveOnTab = True
            Me.shtGenkaShokyaku.Controller.IsMoveOnTab = False

            ' Redraw stays off while the editors are assigned; it is turned back on and InitCell
            ' is called once afterwards.
            Me.shtGenkaShokyaku.Redraw = False
            ' A single era combo editor sized to the width of column 0 is shared by rows 6 and 7
            ' of every column listed in MeisaiColumnStartIndex.
            Dim Combo1 As SuperiorComboEditor = HtsCommon.SheetEraComboBoxEditor(Me.shtGenkaShokyaku.Columns(0).Width)

            '明細のコンボボックス
            For Each idx As Integer In [Enum].GetValues(GetType(MeisaiColumnStartIndex))
                Me.shtGenkaShokyaku(idx, 6).Editor = Combo1
                Me.shtGenkaShokyaku(idx, 7).Editor = Combo1
            Next
            Me.shtGenkaShokyaku.Redraw = True
            Me.shtGenkaShokyaku.Controller.InitCell()

            ' The totals sheet no longer handles F2 as a shortcut.
            Me.shtGenkaShokyakuGokei.ShortCuts.Remove(Keys.F2)
            '案内
            Me.guiShurui.GuideTitle = HtsGuideObserver.GetKomokuGuideTitle(Me.UserContext, Me.ShinkokushoInputData.CmmKomokuGuideData, HtsGuideObserver.KomokuGuideShurui.ShuruiB16)
            Me.KouzouGuide.GuideTitle = HtsGuideObserver.GetKomokuGuideTitle(Me.UserContext, Me.ShinkokushoInputData.CmmKomokuGuideData, HtsGuideObserver.KomokuGuideShurui.KozoB16)
            ' The observers are created after the guide titles are set, binding each guide control
            ' to this form.
            Me.guiShuruiObserver = New HtsGuideObserver(Me, guiShurui)
            Me.guiKouzouObserver = New HtsGuideObserver(Me, KouzouGuide)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' スクロールバー制御
    ''' </summary>
    Private Sub shtGenkaShokyaku_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtGenkaShokyaku.Scroll
        ' Only the row is synchronised: the totals sheet is pinned to column 0 and follows the
        ' main sheet's top row.
        Try
            '合計行のスクロールを同期
            Me.shtGenkaShokyakuGokei.TopLeft = New Position(0, Me.shtGenkaShokyaku.TopLeft.Row)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' スクロールバー制御
    ''' </summary>
    Private Sub shtGenkaShokyakuGokei_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtGenkaShokyakuGokei.Scroll
        Try
            ' The reverse direction keeps the main sheet's current column and copies only the
            ' totals sheet's top row, so the main sheet's horizontal position is left unchanged.
            Me.shtGenkaShokyaku.TopLeft = New Position(Me.shtGenkaShokyaku.TopLeft.Column, Me.shtGenkaShokyakuGokei.TopLeft.Row)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try


    End Sub

    ''' <summary>
    ''' 工事原価償却費等明細書のセル通知時の処理（工事原価償却費等明細データ）
    ''' </summary>
    Private Sub shtGenkaShokyaku_CellNotify(ByVal sender As System.Object, ByVal e As GrapeCity.Win.ElTabelle.CellNotifyEventArgs) Handles shtGenkaShokyaku.CellNotify
        Try
            ' isComboBoxOpenKbn is True while a cell editor has focus and False once it loses
            ' focus.
            If e.Name = CellNotifyEvents.EditorGotFoucs Then
                isComboBoxOpenKbn = True
            ElseIf e.Name = CellNotifyEvents.EditorLostFoucs Then
                isComboBoxOpenKbn = False

                '2024年追加
            ElseIf e.Name = CellNotifyEvents.ActiveCellChanged Then
                ' 工事原価償却費等明細書【建設仮勘定含む】行
                If shtGenkaShokyaku.ActivePosition.Row = 1 OrElse shtGenkaShokyaku.ActivePosition.Row = 2 Then
                    '工事原価償却費の明細を適用
                    ' 同じ列を貼り付ける
                    shtGenkaShokyaku(shtGenkaShokyaku.ActivePosition.Column, shtGenkaShokyaku.ActivePosition.Row).Value = shtGenkaShokyaku.ActiveCell.Value
                    ' 再計算
                    CalcBeppyoHtsB16x02(True, True)
                ElseIf e.Position.Row = 6 OrElse e.Position.Row = 7 Then
                    '【内容】明細行へコピー
                    shtGenkaShokyaku(e.Position.Column, e.Position.Row).Text = shtGenkaShokyaku.ActiveCell.Text
                End If

            ElseIf e.Name = CellNotifyEvents.TextChanged Then
                '計算処理
                If e.Position.Row = 6 OrElse e.Position.Row = 7 Then
                    ' The remainder of the column by MeisaiColumnCount gives the offset within one
                    ' detail block: 0 era, 1 year, 3 month, 5 day. For a change at offset 5 the
                    ' helper gets the era at column-5, the year at column-4 and the month at
                    ' column-2; at offset 3 it gets the era at column-3 and the year at column-2.
                    Select Case e.Position.Column Mod MeisaiColumnCount
                        Case 1
                            '年度
                            HtsCommon.SheetYearTextChanged(shtGenkaShokyaku, e.Position.Column - 1)
                        Case 3
                            '月
                            HtsCommon.SheetMonthTextChanged(shtGenkaShokyaku, e.Position.Column - 3, e.Position.Column - 2)
                        Case 5
                            '日
                            HtsCommon.SheetDayTextChanged(shtGenkaShokyaku, e.Position.Column - 5, e.Position.Column - 4, e.Position.Column - 2)
                    End Select
                End If
            ElseIf e.Name = CellNotifyEvents.CheckBoxChanged Then
                ' Row 49 holds the checkbox; its column is the base column for the cells toggled
                ' below in rows 47, 48, 51, 52 and 64 to 69.
                If e.Position.Row = 49 Then

                    '合計欄チェックボックス変更時
                    '抵当権等が設定されているか否か
                    If CBool(shtGenkaShokyaku.ActiveCell.Value) Then
                        ' When checked, the dependent cells are grayed out, the amount in row 52
                        ' is set to 0 and formatted as disabled, and row 48 from this column to
                        ' six columns right gets a hair border in Color.Empty.
                        Me.SetCellState(e.Position.Column, 47, CellState.GrayOut)
                        Me.SetCellState(e.Position.Column + 1, 47, CellState.GrayOut)
                        Me.SetCellState(e.Position.Column, 48, CellState.GrayOut)
                        Me.SetCellState(e.Position.Column + 1, 48, CellState.GrayOut)
                        Me.SetCellState(e.Position.Column + 2, 48, CellState.GrayOut)
                        Me.SetCellState(e.Position.Column + 4, 48, CellState.GrayOut)
                        Me.SetCellState(e.Position.Column + 6, 48, CellState.GrayOut)
                        Me.SetCellState(e.Position.Column, 51, CellState.GrayOut)
                        Me.SetCellState(e.Position.Column, 52, CellState.GrayOut)
                        ' Zeroing row 52 means the recalculation at the end of this branch runs
                        ' with 0 in that cell.
                        shtGenkaShokyaku(e.Position.Column, 52).Value = 0

                        Me.SetKingakuFormat(shtGenkaShokyaku, New Position(e.Position.Column, 52), True)
                        Me.SetCellState(e.Position.Column, 64, CellState.GrayOut)
                        Me.SetCellState(e.Position.Column, 65, CellState.GrayOut)
                        Me.SetCellState(e.Position.Column, 66, CellState.GrayOut)
                        Me.SetCellState(e.Position.Column, 67, CellState.GrayOut)
                        Me.SetCellState(e.Position.Column, 68, CellState.GrayOut)
                        Me.SetCellState(e.Position.Column, 69, CellState.GrayOut)
                        shtGenkaShokyaku.SetBorder(New Range(e.Position.Column, 48, e.Position.Column + 6, 48, RangeStyle.NoFill), New BorderLine(System.Drawing.Color.Empty, BorderLineStyle.Hair), Borders.AllBorder)

                    Else
                        ' When unchecked, each cell gets its own state back: Syudo for most,
                        ' RendoOnly for rows 64, 66 and 67, and RendoUwagaki for row 68.
                        Me.SetCellState(e.Position.Column, 47, CellState.Syudo)
                        ' The cell one column right in row 47 is not restored to Syudo but only
                        ' given the sheet's disabled background colour.
                        shtGenkaShokyaku.Controller.SetCellBackColor(New Position(e.Position.Column + 1, 47), shtGenkaShokyaku.DisabledBackColor)
                        Me.SetCellState(e.Position.Column, 48, CellState.Syudo)
                        Me.SetCellState(e.Position.Column + 1, 48, CellState.Syudo)
                        Me.SetCellState(e.Position.Column + 2, 48, CellState.Syudo)
                        Me.SetCellState(e.Position.Column + 4, 48, CellState.Syudo)
                        Me.SetCellState(e.Position.Column + 6, 48, CellState.Syudo)
                        Me.SetCellState(e.Position.Column, 51, CellState.Syudo)
                        Me.SetCellState(e.Position.Column, 52, CellState.Syudo)
                        Me.SetKingakuFormat(shtGenkaShokyaku, New Position(e.Position.Column, 52), False)

                        Me.SetCellState(e.Position.Column, 64, CellState.RendoOnly)
                        Me.SetCellState(e.Position.Column, 65, CellState.Syudo)
                        Me.SetCellState(e.Position.Column, 66, CellState.RendoOnly)
                        Me.SetCellState(e.Position.Column, 67, CellState.RendoOnly)
                        Me.SetCellState(e.Position.Column, 68, CellState.RendoUwagaki)
                        Me.SetCellState(e.Position.Column, 69, CellState.Syudo)
                        ' The dashed light gray border replaces the hair border drawn on the same
                        ' row 48 range in the checked branch.
                        shtGenkaShokyaku.SetBorder(New Range(e.Position.Column, 48, e.Position.Column + 6, 48, RangeStyle.NoFill), New BorderLine(System.Drawing.Color.LightGray, BorderLineStyle.Dash), Borders.AllBorder)
                    End If
                    '①－１ 工事原価償却費等明細書【建設仮勘定を含む】
                    ' 再計算
                    CalcBeppyoHtsB16x02(True, True)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

End Class

' Drives an entry page for an asset detail sheet in which each detail takes a pair of columns: in
' rows 1 and 2 the even column is a guide code cell and the odd column holds the chosen name, rows
' 3 to 7 hold values in the even column, and row 0 shows the detail number. Screen values move
' into ShinkokushoInputData through GetData and back to the sheet through SetData, which raises
' IsSettingData so that GetData is ignored while the sheet is being filled. Edits to the amount
' rows run CalcBeppyoHtsB16x07, which saves, calls the calculation gateway and redisplays, while
' PageSave runs the CalcControl pass without redisplaying. Function keys add, insert, delete and
' scroll detail column pairs, and two guide observers handle code lookup for the kind and
' structure rows.
Imports System.Windows.Forms
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports FwkConst = Jalnorex.Pap05.Framework.Data.FwkConst
Imports GrapeCity.Win.ElTabelle

''' <summary>
''' 別表16(7)の入力画面
''' </summary>
''' <remarks></remarks>
<Framework.Library.Attribute.ClassVersionAttribute("10.0.1")> _
Public Class frmHtsB16x07
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Sheet row indexes within one detail; row 0 above them carries the detail number. Rows 1 and
    ''' 2 are the guide-entry rows, and the Enter/Tab logic treats row 6 as the last input row.
    ''' </summary>
    Private Enum MeisaiRow
        rowShisanShurui = 1
        rowShisanKozou
        rowShisanSaimoku
        rowShutokuDate
        rowShutokuGaku
        rowAsshukuHikiateGaku
        rowSashihikiShutokuGaku
    End Enum

    ''' <summary>
    ''' Default sheet width: five detail pairs of two columns each. InitshtGenkaShokyaku resets the
    ''' sheet to this width and widens it only when more details are stored. F8 passes it to the
    ''' column delete helper.
    ''' </summary>
    Private Const MeisaiDisplayColumn As Integer = 10


#Region "変数宣言"
    ''' <summary>
    ''' Observers that wrap the kind and structure guides. They are created in Load and used by the
    ''' cell enter, leave and guide-close handlers, so they stay Nothing until Load has run.
    ''' </summary>
    Private guiShuruiObserver As HtsGuideObserver
    Private guiKouzouObserver As HtsGuideObserver
    ' 列が挿入されたかどうか
    Private IsInsertColumn As Boolean = False
    ' 機能処理区分
    Private isFunctionShoriKbn As Boolean = False

#End Region

#Region "初期処理及び終了処理"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub
#End Region

    ''' <summary>
    ''' 申告書入力データ
    ''' </summary>
    ''' <remarks></remarks>
    Private ReadOnly Property ShinkokushoInputData() As Hts.Data2025.HtsShinkokushoInputData
        Get
            ' CType raises an exception if HtsData is not the 2025 input data type, so every data
            ' method below depends on the base page holding that type.
            Return CType(HtsData, Hts.Data2025.HtsShinkokushoInputData)
        End Get
    End Property

#Region "イベント"
    ''' <summary>
    ''' フォームLoad処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmHtsB16x07_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            'エンターキーでは移動しない。
            With shtGenkaShokyaku.Controller
                ' Enter does not move focus to another control, because KeyDown handles it. Tab
                ' moves between cells but does not leave the sheet.
                .IsFocusMoveOnEnter = False
                .IsCellMoveOnTab = True
                .IsMoveOnTab = False
                .InitCell()
            End With

            'アクティブセルの設定
            shtGenkaShokyaku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(1, 1)

            '種類 
            guiShurui.GuideTitle = HtsGuideObserver.GetKomokuGuideTitle(UserContext, _
                                                                ShinkokushoInputData.CmmKomokuGuideData, _
                                                                HtsGuideObserver.KomokuGuideShurui.ShuruiB16)

            '構造
            guiKouzou.GuideTitle = HtsGuideObserver.GetKomokuGuideTitle(UserContext, _
                                                                ShinkokushoInputData.CmmKomokuGuideData, _
                                                                HtsGuideObserver.KomokuGuideShurui.KozoB16)

            ' The observers are created after the guide titles are set. The sheet handlers below
            ' call these fields directly.
            guiShuruiObserver = New HtsGuideObserver(Me, guiShurui)
            guiKouzouObserver = New HtsGuideObserver(Me, guiKouzou)

        Catch ex As Exception
            ' The error is shown in a message box instead of being passed on, the same pattern
            ' used by most handlers in this form.
            Dim errmsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errmsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    '''  縦計欄セルのKeyDownイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtGenkaShokyaku_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtGenkaShokyaku.KeyDown

        ' Replaces the sheet's Enter/Tab movement with a walk through each detail. A name cell in
        ' row 1 or 2 goes to the code cell of the next row. Rows 3 to 6 use the sheet's own Enter
        ' action. After row 6 the walk jumps to row 1 of the next pair. Shift reverses these
        ' steps, and at the ends of the sheet focus passes to the previous or next form control.
        Try
            ' Refers to this form through the base page type, which is used to move focus to the
            ' neighbouring controls.
            Dim baseCategories As Hts.UI2025.frmHtsTreePageBase = Me
            Dim sht As Framework.UI.JalnorexSheetEx = shtGenkaShokyaku
            Dim KeyActionFlg As Boolean = False
            Dim colTemp As Integer = 1


            If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab Then
                Dim intRow As Integer
                Dim intColumn As Integer
                ' Holds MeisaiRow.rowAsshukuHikiateGaku (6). The code below compares it with the
                ' active row as the last input row.
                Dim intSheetMaxColumns As Integer = MeisaiRow.rowAsshukuHikiateGaku

                intRow = sht.ActivePosition.Row
                intColumn = sht.ActivePosition.Column

                '入力可行は圧縮記帳による損金の額の行まで
                If intRow = intSheetMaxColumns Then
                    ' Only the last detail pair qualifies here. With 10 columns, columns 8 and 9
                    ' match, so Enter or Tab on row 6 of the last detail leaves the sheet for the
                    ' next control instead of moving right.
                    If intColumn = sht.MaxColumns - 1 OrElse intColumn = sht.MaxColumns - 2 Then
                        If Not e.Shift Then
                            baseCategories.SelectNextControl(sht, True, True, True, True)
                            e.Handled = True
                            Exit Sub
                        End If
                    End If
                End If


                ' Going backward from the very first cell leaves the sheet, and the type
                ' guide observer is told of the Shift key.
                If intRow = 1 AndAlso intColumn = 0 AndAlso e.Shift Then
                    baseCategories.SelectNextControl(sht, False, True, True, True)
                    guiShuruiObserver.Notify(HtsGuideObserver.NotifyShurui.ShiftEnterOrTabKeyDown)
                    e.Handled = True
                    Exit Sub
                ElseIf intRow = 3 AndAlso e.Shift Then
                    sht.ActivePosition = New GrapeCity.Win.ElTabelle.Position(intColumn + 1, intRow - 1)
                    e.Handled = True
                    Exit Sub
                End If

                '左上可行以外は移動しない
                If intRow = MeisaiRow.rowShisanShurui OrElse intRow = MeisaiRow.rowShisanKozou Then
                    ' Even columns of rows 1 and 2 are guide code cells. The key is not marked
                    ' handled here, so the sheet's own key processing applies to it.
                    If intColumn Mod 2 = 0 Then
                        Exit Sub
                    End If
                End If

                '左上可行以外は移動しない
                If intRow = MeisaiRow.rowShisanShurui OrElse intRow = MeisaiRow.rowShisanKozou Then
                    ' Going forward from a name cell (odd column) drops to the code cell of the
                    ' next row. Column 5 row 1 goes to column 4 row 2, and column 5 row 2 goes to
                    ' column 4 row 3.
                    If intColumn Mod 2 = 1 AndAlso Not e.Shift Then
                        sht.ActivePosition = New GrapeCity.Win.ElTabelle.Position(intColumn - 1, intRow + 1)
                        e.Handled = True
                        Exit Sub
                    End If
                End If

                If intRow = MeisaiRow.rowShisanShurui OrElse intRow = MeisaiRow.rowShisanKozou Then
                    ' Shift from a name cell goes back to the code cell on its left in the same
                    ' row.
                    If intColumn Mod 2 = 1 AndAlso e.Shift Then
                        sht.ActivePosition = New GrapeCity.Win.ElTabelle.Position(intColumn - 1, intRow)
                        e.Handled = True
                        Exit Sub
                    End If
                End If

                '入力可行の最終行では次の明細へ移動する
                If intRow = intSheetMaxColumns AndAlso Not e.Shift Then
                    ' After row 6 the walk moves two columns right, to the row 1 code cell of the
                    ' next detail. For example, column 2 row 6 goes to column 4 row 1. The last
                    ' detail was already sent out of the sheet above.
                    sht.ActivePosition = New GrapeCity.Win.ElTabelle.Position(intColumn + 2, 1)
                ElseIf intRow = MeisaiRow.rowShisanShurui AndAlso intColumn Mod 2 = 0 AndAlso e.Shift Then
                    sht.ActivePosition = New GrapeCity.Win.ElTabelle.Position(intColumn - 2, intSheetMaxColumns)
                ElseIf e.Shift Then
                    ' The other rows use the sheet's own Enter and Shift+Enter key actions.
                    sht.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.ShiftEnter)
                Else
                    sht.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.Enter)
                End If

                ' Every Enter/Tab path that reaches this point marks the key handled, so the sheet
                ' does not process it again after the move made above.
                e.Handled = True
                Exit Sub

            ElseIf e.KeyCode = Keys.Delete Then
                ' Delete is swallowed only when the cell uses a read-only number editor, so such a
                ' cell keeps its value. Other editors process Delete normally.
                If sht.ActiveCell.Editor Is Nothing = False Then

                    Dim editor As GrapeCity.Win.ElTabelle.Editors.NumberEditor
                    If TypeOf (sht.ActiveCell.Editor) Is GrapeCity.Win.ElTabelle.Editors.NumberEditor Then
                        editor = CType(sht.ActiveCell.Editor, GrapeCity.Win.ElTabelle.Editors.NumberEditor)
                        If editor.ReadOnly = True Then
                            e.Handled = True
                        End If
                    End If
                End If

                Exit Sub
            Else

                '上矢印
                If TypeOf (sht.ActiveCell.Editor) Is GrapeCity.Win.ElTabelle.Editors.MaskEditor Then
                    If e.KeyCode = Keys.Up Then
                        sht.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.ShiftEnter)
                        e.Handled = True
                        Exit Sub
                    ElseIf e.KeyCode = Keys.Down Then
                        sht.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.Enter)
                        e.Handled = True
                        Exit Sub
                    End If
                End If
            End If

        Catch ex As Exception
            Dim errmsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errmsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
#End Region

#Region "ファンクションキー"

    ''' <summary>
    ''' Appends a detail column pair. GetData(False) first copies the screen into the data so typed
    ''' values are kept. IsInsertColumn makes CalcBeppyoHtsB16x07 return at once while the columns
    ''' change. isFunctionShoriKbn stops the guide close handlers from moving the cursor in the
    ''' meantime.
    ''' </summary>
    Private Sub frmHtsB16x07_F6KeyDown() Handles Me.F6KeyDown

        Try
            If FunctionControler.F6Enabled = False Then
                Exit Sub
            End If
            isFunctionShoriKbn = True

            'データの再表示と列が追加されたことを知らせるフラグをオンにする
            IsInsertColumn = True
            GetData(False)   '表示中の値を保持
            ' The 2 passed in matches the two columns per detail. Only a result above -1 is
            ' treated as a column to renumber from and move to.
            Dim intCol As Integer = HtsCommon.AddColumn(Me, shtGenkaShokyaku, 2)
            If -1 < intCol Then
                ' Detail numbers are rewritten from the new column onward. The cursor goes to
                ' (intCol+1, 1), and the view scrolls back to row 0 while keeping its horizontal
                ' position.
                ReWriteColNumber(intCol)    '追加された列番号を再表示する
                With shtGenkaShokyaku
                    .ActivePosition = New Position(intCol + 1, 1)
                    .TopLeft = New Position(.TopLeft.Column, 0)
                End With
            End If
            'データの再表示と列が追加されたことを知らせるフラグをオフにする
            IsInsertColumn = False
        Catch ex As Exception
            Dim errmsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errmsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' This reset sits in Finally, so guide-close movement is not left suppressed after an
            ' exception.
            isFunctionShoriKbn = False
        End Try

    End Sub

    ''' <summary>
    ''' Works the same way as F6, but inserts a pair at the cursor through InsertColumn. Redraw is
    ''' turned off while the numbers after the insertion point are rewritten and the cursor is
    ''' placed.
    ''' </summary>
    Private Sub frmHtsB16x07_F7KeyDown() Handles Me.F7KeyDown

        Try
            If FunctionControler.F7Enabled = False Then
                Exit Sub
            End If
            isFunctionShoriKbn = True
            'データの再表示と列が追加されたことを知らせるフラグをオンにする
            IsInsertColumn = True

            GetData(False)   '表示中の値を保持
            Dim intCol As Integer = HtsCommon.InsertColumn(Me, shtGenkaShokyaku, 2)
            If -1 < intCol Then
                Me.shtGenkaShokyaku.Redraw = False
                ReWriteColNumber(intCol)    '挿入された列番号を再表示する
                With shtGenkaShokyaku
                    .ActivePosition = New Position(intCol + 1, 1)
                    .TopLeft = New Position(.TopLeft.Column, 0)
                End With
                Me.shtGenkaShokyaku.Redraw = True
            End If
            'データの再表示と列が追加されたことを知らせるフラグをオフにする
            IsInsertColumn = False
        Catch ex As Exception
            Dim errmsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errmsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            isFunctionShoriKbn = False
        End Try

    End Sub

    ''' <summary>
    ''' Deletes the detail pair at the cursor after saving the screen. Unlike F6 and F7 it does not
    ''' set IsInsertColumn, so the CalcBeppyoHtsB16x07 call at the end runs once the pair is gone.
    ''' </summary>
    Private Sub frmHtsB16x07_F8KeyDown() Handles Me.F8KeyDown

        Try
            If FunctionControler.F8Enabled = False Then
                Exit Sub
            End If
            isFunctionShoriKbn = True
            Dim intCol As Integer '列
            Dim intColArg As Integer
            intColArg = shtGenkaShokyaku.ActivePosition.Column

            GetData(False)   '表示中の値を保持
            ' Besides the two-column width, MeisaiDisplayColumn is also passed. A result above -1
            ' is the column to renumber from and to place the cursor at.
            intCol = HtsCommon.DeleteColumn(Me, shtGenkaShokyaku, 2, MeisaiDisplayColumn)
            If -1 < intCol Then
                ReWriteColNumber(intCol)    '列番号を再表示する
                With shtGenkaShokyaku
                    .ActivePosition = New Position(intCol + 1, 1)
                    .TopLeft = New Position(.TopLeft.Column, 0)
                End With
            End If

            ' The recalculation saves the remaining columns with GetData(False) and redisplays
            ' them, so the data rows follow the new column layout.
            CalcBeppyoHtsB16x07()

        Catch ex As Exception
            Dim errmsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errmsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            isFunctionShoriKbn = False
        End Try

    End Sub

    ''' <summary>
    ''' Pages forward the guide that belongs to the active row: row 1 uses the kind guide, row 2 the
    ''' structure guide, and any other row does nothing.
    ''' </summary>
    Private Sub frmHtsB16x076_SF2KeyDown() Handles Me.SF2KeyDown

        Try
            If FunctionControler.SF2Enabled = False Then
                Exit Sub
            End If
            Dim row As Integer = shtGenkaShokyaku.ActivePosition.Row
            If row = MeisaiRow.rowShisanShurui Then
                guiShurui.PageScroll(True)

            ElseIf row = MeisaiRow.rowShisanKozou Then
                guiKouzou.PageScroll(True)
            End If

        Catch ex As Exception
            Dim errmsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errmsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Works the same way as SF2, but pages the guide backward.
    ''' </summary>
    Private Sub frmHtsB16x07_SF3KeyDown() Handles Me.SF3KeyDown

        Try
            If FunctionControler.SF3Enabled = False Then
                Exit Sub
            End If
            Dim row As Integer = shtGenkaShokyaku.ActivePosition.Row
            If row = MeisaiRow.rowShisanShurui Then
                guiShurui.PageScroll(False)

            ElseIf row = MeisaiRow.rowShisanKozou Then
                guiKouzou.PageScroll(False)
            End If

        Catch ex As Exception
            Dim errmsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errmsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Scrolls the sheet sideways by detail, passing the two-column pair width to
    ''' HtsCommon.PageScrollColumn.
    ''' </summary>
    Private Sub frmHtsB16x07_SF6KeyDown() Handles Me.SF6KeyDown

        Try
            If FunctionControler.SF6Enabled = False Then
                Exit Sub
            End If

            HtsCommon.PageScrollColumn(shtGenkaShokyaku, True, 2, -1)

        Catch ex As Exception
            Dim errmsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errmsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Works the same way as SF6, scrolling in the opposite direction.
    ''' </summary>
    Private Sub frmHtsB16x07_SF7KeyDown() Handles Me.SF7KeyDown

        Try
            If FunctionControler.SF7Enabled = False Then
                Exit Sub
            End If

            HtsCommon.PageScrollColumn(shtGenkaShokyaku, False, 2, -1)

        Catch ex As Exception
            Dim errmsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errmsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "EnteredCell/LeaveCell/Enter/Leave"
    ''' <summary>
    ''' When focus enters the sheet on a code cell of row 1 or 2, the matching guide gets its item
    ''' list and the sheet position, and then it is shown. The guide function keys are enabled first
    ''' and the column function keys after that.
    ''' </summary>
    Private Sub shtGenkaShokyaku_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtGenkaShokyaku.Enter

        Try
            If shtGenkaShokyaku.ActivePosition.Column Mod 2 = 0 Then
                If shtGenkaShokyaku.ActivePosition.Row = 1 Then
                    EnabledFunctionGuide()

                    '案内データを取得する
                    Dim result As New GuideResultData
                    result.GuideView = HtsGuideObserver.CreateKomokuGuideDataSet( _
                                                                    ShinkokushoInputData.CmmKomokuGuideData, _
                                                                    HtsGuideObserver.KomokuGuideShurui.ShuruiB16)

                    guiShurui.TargetWorkSheet = shtGenkaShokyaku
                    guiShurui.TargetWorkSheetPosition = shtGenkaShokyaku.ActivePosition

                    guiShuruiObserver.ShowGuide(result)

                    EnabledFunction()
                    Exit Sub
                End If
            End If

            If shtGenkaShokyaku.ActivePosition.Column Mod 2 = 0 Then
                If shtGenkaShokyaku.ActivePosition.Row = 2 Then
                    EnabledFunctionGuide()

                    '案内データを取得する
                    Dim result As New GuideResultData
                    result.GuideView = HtsGuideObserver.CreateKomokuGuideDataSet( _
                                                                    ShinkokushoInputData.CmmKomokuGuideData, _
                                                                    HtsGuideObserver.KomokuGuideShurui.KozoB16)

                    guiKouzou.TargetWorkSheet = shtGenkaShokyaku
                    guiKouzou.TargetWorkSheetPosition = shtGenkaShokyaku.ActivePosition

                    guiKouzouObserver.ShowGuide(result)

                End If
            End If

            EnabledFunction()

        Catch ex As Exception
            Dim errmsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errmsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Disables the function keys when focus leaves the sheet, and recalculates when the cell being
    ''' left is in an amount row and has been edited.
    ''' </summary>
    Private Sub shtGenkaShokyaku_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtGenkaShokyaku.Leave

        ' Captured on entry and used for the recalculation test below.
        Dim activePositionTemp As GrapeCity.Win.ElTabelle.Position = shtGenkaShokyaku.ActivePosition

        Try

            DisabledFunction()

            Dim row As Integer
            Dim col As Integer
            row = shtGenkaShokyaku.ActivePosition.Row
            col = shtGenkaShokyaku.ActivePosition.Column

            ' The guide paging keys are turned off only when focus leaves from a kind or structure
            ' code cell.
            If col Mod 2 = 0 AndAlso row = 1 Then
                DisabledFunctionGuide()

            ElseIf col Mod 2 = 0 AndAlso row = 2 Then
                DisabledFunctionGuide()
            End If

            ' Only rows 5 and 6 lead to recalculation, and only when Modified was set after
            ' EnteredCell reset it. Clearing Modified afterwards stops LeaveCell or Leave from
            ' recalculating the same edit a second time.
            If IsCalcCallNeed(activePositionTemp.Column, activePositionTemp.Row) Then
                If shtGenkaShokyaku.Modified Then
                    CalcBeppyoHtsB16x07()
                    shtGenkaShokyaku.Modified = False
                End If
            End If

        Catch ex As Exception
            Dim errmsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errmsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    Private Sub shtGenkaShokyaku_EnteredCell(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtGenkaShokyaku.EnteredCell

        ' Reset on every cell entry, so the Leave and LeaveCell tests see only edits made in this
        ' cell.
        shtGenkaShokyaku.Modified = False

        Try
            Dim row As Integer
            Dim col As Integer
            row = shtGenkaShokyaku.ActivePosition.Row
            col = shtGenkaShokyaku.ActivePosition.Column

            ' A code cell (even column, row 1 or 2) opens the kind or structure guide in the same
            ' way as the Enter handler. Any other cell only re-enables the column function keys.
            If col Mod 2 = 0 AndAlso row = 1 Then

                EnabledFunctionGuide()


                '案内データを取得する
                Dim result As New GuideResultData
                result.GuideView = HtsGuideObserver.CreateKomokuGuideDataSet( _
                                                                ShinkokushoInputData.CmmKomokuGuideData, _
                                                                HtsGuideObserver.KomokuGuideShurui.ShuruiB16)

                guiShurui.TargetWorkSheet = shtGenkaShokyaku
                guiShurui.TargetWorkSheetPosition = shtGenkaShokyaku.ActivePosition

                guiShuruiObserver.ShowGuide(result)

            ElseIf col Mod 2 = 0 AndAlso row = 2 Then
                EnabledFunctionGuide()

                '案内データを取得する
                Dim result As New GuideResultData
                result.GuideView = HtsGuideObserver.CreateKomokuGuideDataSet( _
                                                                ShinkokushoInputData.CmmKomokuGuideData, _
                                                                HtsGuideObserver.KomokuGuideShurui.KozoB16)

                guiKouzou.TargetWorkSheet = shtGenkaShokyaku
                guiKouzou.TargetWorkSheetPosition = shtGenkaShokyaku.ActivePosition

                guiKouzouObserver.ShowGuide(result)
            End If

            EnabledFunction()


        Catch ex As Exception
            Dim errmsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errmsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub shtGenkaShokyaku_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtGenkaShokyaku.LeaveCell
        ' Turns off the function keys for the cell being left. It tells the guide observer how a
        ' code cell was left, then recalculates when an edited amount cell is left.
        Try

            DisabledFunction()

            Dim row As Integer
            Dim col As Integer
            row = shtGenkaShokyaku.ActivePosition.Row
            col = shtGenkaShokyaku.ActivePosition.Column

            If col Mod 2 = 0 AndAlso row = 1 Then
                DisabledFunctionGuide()

                '既存データが修正を必要とする状態かを判断し、条件を満たせばデータオブジェクトへの反映を行う
                If e.MoveStatus = GrapeCity.Win.ElTabelle.MoveStatus.ByMouse AndAlso shtGenkaShokyaku.Focused Then
                    guiShuruiObserver.Notify(HtsGuideObserver.NotifyShurui.MoveStatusMouseClick)

                ElseIf e.MoveStatus = GrapeCity.Win.ElTabelle.MoveStatus.ByShiftTabOrShiftEnter AndAlso shtGenkaShokyaku.Focused Then
                    guiShuruiObserver.Notify(HtsGuideObserver.NotifyShurui.PrevCell)

                ElseIf e.MoveStatus = GrapeCity.Win.ElTabelle.MoveStatus.ByTabOrEnter AndAlso shtGenkaShokyaku.Focused Then
                    guiShuruiObserver.Notify(HtsGuideObserver.NotifyShurui.NextCell)
                End If
            ElseIf col Mod 2 = 0 AndAlso row = 2 Then
                DisabledFunctionGuide()

                '既存データが修正を必要とする状態かを判断し、条件を満たせばデータオブジェクトへの反映を行う
                If e.MoveStatus = GrapeCity.Win.ElTabelle.MoveStatus.ByMouse AndAlso shtGenkaShokyaku.Focused Then
                    guiKouzouObserver.Notify(HtsGuideObserver.NotifyShurui.MoveStatusMouseClick)

                ElseIf e.MoveStatus = GrapeCity.Win.ElTabelle.MoveStatus.ByShiftTabOrShiftEnter AndAlso shtGenkaShokyaku.Focused Then
                    guiKouzouObserver.Notify(HtsGuideObserver.NotifyShurui.PrevCell)

                ElseIf e.MoveStatus = GrapeCity.Win.ElTabelle.MoveStatus.ByTabOrEnter AndAlso shtGenkaShokyaku.Focused Then
                    guiKouzouObserver.Notify(HtsGuideObserver.NotifyShurui.NextCell)
                End If

            End If

            ' The active position is read again here for the recalculation test, with the same
            ' Modified reset as in Leave.
            Dim activePositionTemp As GrapeCity.Win.ElTabelle.Position = shtGenkaShokyaku.ActivePosition
            If IsCalcCallNeed(activePositionTemp.Column, activePositionTemp.Row) Then

                If shtGenkaShokyaku.Modified Then
                    CalcBeppyoHtsB16x07()
                    shtGenkaShokyaku.Modified = False
                End If

            End If

        Catch ex As Exception
            Dim errmsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errmsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "ガイド"

    ''' <summary>
    ''' 種類ガイドCloseイベントを受けます。
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <param name="IsOKClose"></param>
    ''' <remarks></remarks>
    Private Sub guiShurui_GuideClose(ByVal SelectData As Framework.UI.JalnorexGuide.GuideRowData, ByVal IsOKClose As Boolean) Handles guiShurui.GuideClose

        ' Handles the kind guide closing. A chosen name goes into the name cell next to the code
        ' cell, and the cursor moves according to the observer's focus result. The code cell is
        ' then emptied, so only the name stays on the sheet.
        Try

            With shtGenkaShokyaku

                .Redraw = False
                .KeyAction(GrapeCity.Win.ElTabelle.KeyAction.Insert)

                Dim curPosition As GrapeCity.Win.ElTabelle.Position = .ActivePosition
                Dim guideResult As HtsGuideObserver.GuideResult = guiShuruiObserver.GetGuideCloseInfo(SelectData, IsOKClose)

                If guideResult.NameSelected Then
                    shtGenkaShokyaku.Item(curPosition.Column + 1, 1).Text = SelectData.Name
                End If

                Select Case guideResult.FocusInfo
                    Case HtsGuideObserver.FocusMethod.PrevControl
                        Dim pos1 As GrapeCity.Win.ElTabelle.Position
                        pos1 = shtGenkaShokyaku.ActivePosition
                        ' Going backward from the first detail leaves the sheet. Otherwise the
                        ' cursor goes to row 6 of the previous detail; for example, a code cell in
                        ' column 4 goes to column 2 row 6.
                        If pos1.Column = 0 Then
                            Me.SelectNextControl(shtGenkaShokyaku, False, True, True, True)
                        Else

                            shtGenkaShokyaku.ActivePosition = New Position(curPosition.Column - 2, 6)
                        End If

                    Case HtsGuideObserver.FocusMethod.NameControl


                        'ファンクションキーによる列挿入、列削除の場合は移動しない
                        If isFunctionShoriKbn = False Then
                            shtGenkaShokyaku.ActivePosition = New Position(curPosition.Column + 1, 1)
                        End If

                    Case HtsGuideObserver.FocusMethod.NextControl

                        ' A selected name moves on to the structure code cell of the same detail.
                        ' An empty name goes to the kind name cell of this detail instead.
                        If SelectData.Name <> "" Then
                            shtGenkaShokyaku.ActivePosition = New Position(curPosition.Column, 2)
                        ElseIf SelectData.Name = "" Then
                            shtGenkaShokyaku.ActivePosition = New Position(curPosition.Column + 1, 1)
                        End If

                    Case HtsGuideObserver.FocusMethod.MouseClick

                End Select

                ' Cleared after the move, so the lookup code is not kept. GetDataB16x07Meisai
                ' reads the kind only from the odd column.
                shtGenkaShokyaku(curPosition.Column, 1).Value = Nothing

                .Redraw = True

            End With

        Catch ex As Exception
            Dim errmsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errmsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 構造ガイドCloseイベントを受けます。
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <param name="IsOKClose"></param>
    ''' <remarks></remarks>
    Private Sub guiKouzou_GuideClose(ByVal SelectData As Framework.UI.JalnorexGuide.GuideRowData, ByVal IsOKClose As Boolean) Handles guiKouzou.GuideClose

        ' Handles the structure guide closing, mirroring the kind handler for row 2. A backward
        ' move goes to the kind name cell of the same detail, and a selected name moves on to row
        ' 3. The structure code cell is cleared afterwards.
        Try

            With shtGenkaShokyaku

                .Redraw = False
                .KeyAction(GrapeCity.Win.ElTabelle.KeyAction.Insert)

                Dim curPosition As GrapeCity.Win.ElTabelle.Position = .ActivePosition
                Dim guideResult As HtsGuideObserver.GuideResult = guiKouzouObserver.GetGuideCloseInfo(SelectData, IsOKClose)

                If guideResult.NameSelected Then
                    shtGenkaShokyaku.Item(curPosition.Column + 1, 2).Text = SelectData.Name
                End If

                Select Case guideResult.FocusInfo
                    Case HtsGuideObserver.FocusMethod.PrevControl
                        shtGenkaShokyaku.ActivePosition = New Position(curPosition.Column + 1, 1)

                    Case HtsGuideObserver.FocusMethod.NameControl

                        'ファンクションキーによる列挿入、列削除の場合は移動しない
                        If isFunctionShoriKbn = False Then
                            shtGenkaShokyaku.ActivePosition = New Position(curPosition.Column + 1, 2)
                        End If

                    Case HtsGuideObserver.FocusMethod.NextControl

                        If SelectData.Name <> "" Then
                            shtGenkaShokyaku.ActivePosition = New Position(curPosition.Column, 3)
                        ElseIf SelectData.Name = "" Then
                            shtGenkaShokyaku.ActivePosition = New Position(curPosition.Column + 1, 2)
                        End If

                    Case HtsGuideObserver.FocusMethod.MouseClick

                End Select

                shtGenkaShokyaku(curPosition.Column, 2).Value = Nothing

                .Redraw = True

            End With
        Catch ex As Exception
            Dim errmsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errmsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
#End Region

#Region "プロセスキー"
    ''' <summary>
    ''' 各コントロールのプロセスキーを制御する
    ''' </summary>
    ''' <param name="keyData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        'アクティブコントロール処理
        If Me.ActiveControl.Name = Me.btnAffirmation.Name OrElse _
           Me.ActiveControl.Name = Me.txtKagakuTotal.Name Then

            ' Tab on btnAffirmation or txtKagakuTotal wraps into the sheet at column 0 row 1, the
            ' first detail's kind code cell. Returning True stops the normal Tab handling.
            If keyData = Keys.Tab Then  '下移動
                shtGenkaShokyaku.ActivePosition = New Position(0, 1)
                'フォーカス設定
                shtGenkaShokyaku.Focus()
                Return True
            End If

        End If

        'アクティブコントロール処理
        If Me.ActiveControl.Name = Me.btnAffirmation.Name Then

            ' keyData carries the modifier bits, so Shift+Tab arrives as Shift Or Tab. Either
            ' accepted value sends the cursor to row 6 of the last sheet column.
            If keyData = (System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Tab) OrElse _
               keyData = ((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.MButton) _
                        Or System.Windows.Forms.Keys.Tab) Then
                Dim intColumn As Integer
                Dim intRow As Integer
                intColumn = shtGenkaShokyaku.MaxColumns - 1
                intRow = MeisaiRow.rowAsshukuHikiateGaku
                shtGenkaShokyaku.ActivePosition = New Position(intColumn, intRow)       '右下へ移動する
                'フォーカス設定
                shtGenkaShokyaku.Focus()
                Return True

            End If
        End If

        ' Every other key, including Tab on other controls, goes through the base form's handling.
        Return MyBase.ProcessDialogKey(keyData)
    End Function

#End Region

#Region "タブ制御"
    ''' <summary>
    ''' 他画面へ移動する場合に、この画面に問題があれば最初にここの処理が実行される。
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean

        ' When PageCheck returns True, this returns True without saving. Otherwise it saves
        ' through PageSave, disables F9 and returns False. If an exception is caught and shown,
        ' the function returns its default value, False.
        Try
            If Me.PageCheck = True Then
                Return True
            End If
            PageSave()
            SetF9KeyDisable()
            Return False

        Catch ex As Exception
            Dim errmsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errmsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Function

    ''' <summary>
    ''' ページ選択フォーカス移動後に呼び出される処理です。
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()

        Try

            ' Function keys are switched off here. The sheet's Enter and EnteredCell handlers turn
            ' them back on when a cell takes focus.
            DisabledFunction()
            DisabledFunctionGuide()


            'エラーリスト選択の場合に後続の処理を行う
            If Not ShinkokushoInputData Is Nothing Then
                ' The page is recalculated and redrawn only when header data exists with at least
                ' one row. SetData(True) then clears the sheet and rebuilds its columns from the
                ' stored details.
                If Not ShinkokushoInputData.HtsB16x07Data Is Nothing Then
                    If 0 < ShinkokushoInputData.HtsB16x07Data.M_HtsB16x07.Count Then
                        HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)
                        SetData(True)
                    End If
                End If
            End If

            'アクティブセルの設定
            shtGenkaShokyaku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(1, 1)

            SetF9KeyEnable()

        Catch ex As Exception
            Dim errmsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errmsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' データ保存処理です。一時保存通常保存時に呼び出されます。
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean

        ' GetData(True) stores only the details that are not blank, then CalcControlHtsB16x07 runs
        ' the calculation on the stored data. The sheet itself is not redisplayed here.
        GetData(True)
        CalcControlHtsB16x07()
        Return False

    End Function

#End Region

#Region "データ操作"
    ''' <summary>
    ''' データ一式を補正する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData(ByVal isPageSelect As Boolean)
        ' While IsSettingData is True, GetData returns at once, so nothing triggered during
        ' filling copies half-filled sheet values back into the data.
        IsSettingData = True
        SetDataB16x07()
        SetDataB16x07Meisai(isPageSelect)
        IsSettingData = False
    End Sub

    ''' <summary>
    ''' B16x07用の値補正
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataB16x07()

        Dim table As Hts.Data2025.HtsB16x07Data = ShinkokushoInputData.HtsB16x07Data
        ' With no header row, txtKagakuTotal is left as it is.
        If table.M_HtsB16x07.Count <= 0 Then
            Exit Sub
        End If

        With table.M_HtsB16x07(0)
            ' Only the first header row is shown; its NTokiShutokuGakuTotal goes to
            ' txtKagakuTotal.
            HtsCommon.SetNValue(txtKagakuTotal, .NTokiShutokuGakuTotal)
        End With
        table = Nothing

    End Sub

    ''' <summary>
    ''' B16x07明細部の補正
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataB16x07Meisai(ByVal isPageSelect As Boolean)

        '列の追加が結構時間かかるため、再描画をさせないようにする
        With shtGenkaShokyaku
            .Redraw = False
            .KeyAction(GrapeCity.Win.ElTabelle.KeyAction.Insert)
        End With

        'それぞれのスプレッドの列数を応じて、追加及び初期化行う
        If isPageSelect Then
            ' Only a page selection clears and resizes the sheet. The redisplay after a
            ' recalculation (isPageSelect False) writes over the existing columns. These line up
            ' because GetData(False) kept one data row per column pair.
            InitshtGenkaShokyaku()
        End If

        Dim meisai As Hts.Data2025.HtsB16x07MeisaiData = ShinkokushoInputData.HtsB16x07MeisaiData
        Dim meisaiCount As Integer = meisai.M_HtsB16x07Meisai.Count - 1
        Dim rowMeisai As Hts.Data2025.HtsB16x07MeisaiData.M_HtsB16x07MeisaiRow
        Dim selColumn As Integer
        For i As Integer = 0 To meisaiCount

            rowMeisai = meisai.M_HtsB16x07Meisai(i)
            ' Detail i maps to columns 2i and 2i+1. For example, i = 2 puts the kind and structure
            ' names in column 5 and the other values in column 4, rows 3 to 7.
            selColumn = i * 2
            HtsCommon.SetNValue(shtGenkaShokyaku, New Position(selColumn + 1, 1), rowMeisai.NShisanShurui)   '資産の種類
            HtsCommon.SetNValue(shtGenkaShokyaku, New Position(selColumn + 1, 2), rowMeisai.NShisanKozou)   '資産の構造
            HtsCommon.SetNValue(shtGenkaShokyaku, New Position(selColumn, 3), rowMeisai.NShisanSaimoku)     '資産の細目
            HtsCommon.SetNValue(shtGenkaShokyaku, New Position(selColumn, 4), rowMeisai.NShutokuDate)       '取得年月日
            HtsCommon.SetNValue(shtGenkaShokyaku, New Position(selColumn, 5), rowMeisai.NShutokuGaku)       '取得価額
            HtsCommon.SetNValue(shtGenkaShokyaku, New Position(selColumn, 6), rowMeisai.NAsshukuHikiateGaku)      '圧縮記帳による損金の額
            HtsCommon.SetNValue(shtGenkaShokyaku, New Position(selColumn, 7), rowMeisai.NSashihikiShutokuGaku)    '差引取得価額
            rowMeisai = Nothing

        Next
        meisai = Nothing

        '再描画開始
        With shtGenkaShokyaku
            .Redraw = True
            .KeyAction(GrapeCity.Win.ElTabelle.KeyAction.Insert)
        End With

    End Sub


    ''' <summary>
    ''' 画面入力値をデータオブジェクトに反映する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetData(ByVal isPageSelect As Boolean)

        ' Ignored while SetData is filling the sheet.
        If IsSettingData Then
            Exit Sub
        End If
        GetDataB16x07()
        GetDataB16x07Meisai(isPageSelect)

    End Sub

    ''' <summary>
    ''' データ一式を反映する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataB16x07()

        Dim table As Hts.Data2025.HtsB16x07Data = ShinkokushoInputData.HtsB16x07Data

        Dim rowB16x07 As Hts.Data2025.HtsB16x07Data.M_HtsB16x07Row

        ' A header row is created only when none exists, with its total left null. An existing row
        ' is not changed here.
        If table.M_HtsB16x07.Count = 0 Then
            rowB16x07 = table.M_HtsB16x07.NewM_HtsB16x07Row()
            rowB16x07.JimushoID = UserContext.JimushoID
            rowB16x07.NaibuID = UserContext.Komonsaki.NaibuID
            rowB16x07.SetTokiShutokuGakuTotalNull()
        Else
            rowB16x07 = table.M_HtsB16x07(0)
        End If

        With table.M_HtsB16x07
            If .Count = 0 Then
                .AddM_HtsB16x07Row(rowB16x07)
            End If
        End With
        table = Nothing
        rowB16x07 = Nothing

    End Sub

    ''' <summary>
    ''' データオブジェクト（別表16(7)明細）に画面入力値を反映します
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataB16x07Meisai(ByVal isPageSelect As Boolean)

        shtGenkaShokyaku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.Insert)

        Dim meisaiId As Integer = 0
        ' All stored details are discarded and rebuilt from the sheet, so the stored rows follow
        ' the sheet's column order.
        ShinkokushoInputData.HtsB16x07MeisaiData.M_HtsB16x07Meisai.Clear()

        Dim rowMeisai As Hts.Data2025.HtsB16x07MeisaiData.M_HtsB16x07MeisaiRow

        ' Starts at column 0 (rowShisanShurui - 1) and takes one detail from each column pair up
        ' to the last column.
        For i As Integer = MeisaiRow.rowShisanShurui - 1 To shtGenkaShokyaku.MaxColumns - 1 Step 2

            rowMeisai = ShinkokushoInputData.HtsB16x07MeisaiData.M_HtsB16x07Meisai.NewM_HtsB16x07MeisaiRow()

            rowMeisai.JimushoID = UserContext.JimushoID
            rowMeisai.NaibuID = UserContext.Komonsaki.NaibuID
            rowMeisai.MeisaiID = meisaiId
            rowMeisai.NShisanShurui = HtsCommon.GetNValue(shtGenkaShokyaku, New Position(i + 1, MeisaiRow.rowShisanShurui))   '資産の種類
            rowMeisai.NShisanKozou = HtsCommon.GetNValue(shtGenkaShokyaku, New Position(i + 1, MeisaiRow.rowShisanKozou))   '資産の構造
            rowMeisai.NShisanSaimoku = HtsCommon.GetNValue(shtGenkaShokyaku, New Position(i, MeisaiRow.rowShisanSaimoku))     '資産の細目
            rowMeisai.NShutokuDate = HtsCommon.GetNValue(shtGenkaShokyaku, New Position(i, MeisaiRow.rowShutokuDate))       '取得年月日
            rowMeisai.NShutokuGaku = HtsCommon.GetNValue(shtGenkaShokyaku, New Position(i, MeisaiRow.rowShutokuGaku))       '取得価額
            rowMeisai.NAsshukuHikiateGaku = HtsCommon.GetNValue(shtGenkaShokyaku, New Position(i, MeisaiRow.rowAsshukuHikiateGaku))      '圧縮記帳による損金の額
            rowMeisai.NSashihikiShutokuGaku = HtsCommon.GetNValue(shtGenkaShokyaku, New Position(i, MeisaiRow.rowSashihikiShutokuGaku))    '差引取得価額

            '明細行を追加する
            If Not isPageSelect OrElse Not IsBlankMeisai(rowMeisai) Then
                ShinkokushoInputData.HtsB16x07MeisaiData.M_HtsB16x07Meisai.AddM_HtsB16x07MeisaiRow(rowMeisai)
                meisaiId += 1
            End If

        Next

        rowMeisai = Nothing

    End Sub

    ''' <summary>
    ''' 明細行のブランクチェックを行います
    ''' </summary>
    ''' <param name="rowB16x07Meisai">明細行オブジェクト</param>
    ''' <returns>ブランク行の場合はTrueを返す</returns>
    ''' <remarks></remarks>
    Private Overloads Function IsBlankMeisai(ByVal rowB16x07Meisai As Hts.Data2025.HtsB16x07MeisaiData.M_HtsB16x07MeisaiRow) As Boolean

        '資産の種類         
        If rowB16x07Meisai.ShisanShurui.Equals(String.Empty) = False Then
            ' Any non-empty text field makes the detail non-blank at once.
            Return False
        End If

        '資産の構造         
        If rowB16x07Meisai.ShisanKozou.Equals(String.Empty) = False Then
            Return False
        End If

        '資産の細目         
        If rowB16x07Meisai.ShisanSaimoku.Equals(String.Empty) = False Then
            Return False
        End If

        '取得年月日        
        If rowB16x07Meisai.NShutokuDate IsNot DBNull.Value Then
            ' The acquisition date counts as entered unless it is DBNull.
            Return False
        End If

        '取得価額           
        If rowB16x07Meisai.ShutokuGaku <> 0 Then
            Return False
        End If

        '圧縮記帳による損金の額           
        If rowB16x07Meisai.AsshukuHikiateGaku <> 0 Then
            Return False
        End If

        '差引取得価額           
        If rowB16x07Meisai.SashihikiShutokuGaku <> 0 Then
            Return False
        End If

        ' A detail is blank only when the three text fields are empty, the date is DBNull and all
        ' three amounts are zero.
        Return True

    End Function

#Region "金額再計算"

    ''' <summary>
    ''' 別表16(7)の再計算
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcControlHtsB16x07()

        ' The whole input data is converted to a DataSet and sent to the gateway's CalcControl.
        ' The returned set is merged back into ShinkokushoInputData, and the screen is not
        ' refreshed here.
        Dim control As New Hts.UI.ServiceGateway2025.HtsB16x07CalcLogicGW
        Dim dsHts As New DataSet
        dsHts = control.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        HtsCommon.SetCalcData(dsHts, ShinkokushoInputData)

        dsHts.Dispose()
        dsHts = Nothing
        control = Nothing

    End Sub

    ''' <summary>
    ''' 別表16(7)の再計算
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcBeppyoHtsB16x07()

        ' Returns at once while F6 or F7 has IsInsertColumn set, so no calculation runs while the
        ' columns are being changed.
        If IsInsertColumn Then
            Exit Sub
        End If

        Dim control As New Hts.UI.ServiceGateway2025.HtsB16x07CalcLogicGW
        Dim dsHts As New DataSet

        '計算処理前に、入力されているデータを保存する
        GetData(False)
        ' The order matters. Screen values are saved first so the calculation sees them, then
        ' SetData(False) shows the calculated values in place of what was typed.
        dsHts = control.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        HtsCommon.SetCalcData(dsHts, ShinkokushoInputData)

        '入力されているデータを取り消して計算結果を再表示する
        SetData(False)

        dsHts.Dispose()
        dsHts = Nothing
        control = Nothing

    End Sub

#End Region

#End Region

#Region "ファンクション制御"

    ''' <summary>
    ''' 有効なファンクションを設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EnabledFunction()
        ' Does nothing when UclBaseFunction is Nothing.
        If IsNothing(Me.UclBaseFunction) Then
            Exit Sub
        End If

        With Me.UclBaseFunction
            ' F6 to F8 and Shift+F6/F7 are labelled and enabled together. Each matching handler
            ' above checks its own enabled flag before acting.
            .F6KeyText = "列追加"
            .F6Enabled = True
            .F7KeyText = "列挿入"
            .F7Enabled = True
            .F8KeyText = "列削除"
            .F8Enabled = True
            .SF6KeyText = "明細前進"
            .SF6Enabled = True
            .SF7KeyText = "明細後退"
            .SF7Enabled = True
        End With
    End Sub

    ''' <summary>
    ''' 有効なファンクションを設定(案内画面中の場合)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EnabledFunctionGuide()
        If IsNothing(Me.UclBaseFunction) Then
            Exit Sub
        End If

        With Me.UclBaseFunction
            ' Guide paging keys, which the cell handlers turn on only while a kind or structure
            ' code cell is active.
            .SF2KeyText = "案内前進"
            .SF2Enabled = True
            .SF3KeyText = "案内後退"
            .SF3Enabled = True
        End With
    End Sub

    ''' <summary>
    ''' 無効なファンクションを設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DisabledFunction()
        If IsNothing(Me.UclBaseFunction) Then
            Exit Sub
        End If

        With Me.UclBaseFunction
            ' Labels are blanked as well as disabled, so the function bar shows no text for these
            ' keys.
            .F6KeyText = ""
            .F6Enabled = False
            .F7KeyText = ""
            .F7Enabled = False
            .F8KeyText = ""
            .F8Enabled = False
            .SF6KeyText = ""
            .SF6Enabled = False
            .SF7KeyText = ""
            .SF7Enabled = False
        End With
    End Sub

    ''' <summary>
    ''' 無効なファンクションを設定(案内画面中の場合)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DisabledFunctionGuide()
        If IsNothing(Me.UclBaseFunction) Then
            Exit Sub
        End If

        With Me.UclBaseFunction
            .SF2KeyText = ""
            .SF2Enabled = False
            .SF3KeyText = ""
            .SF3Enabled = False
        End With
    End Sub

    ''' <summary>
    ''' 再計算を実行する必要がある場合にTrueを返す
    ''' </summary>
    ''' <param name="col">列</param>
    ''' <param name="row">行</param>
    ''' <returns>再計算を実行する必要がある場合に</returns>
    ''' <remarks></remarks>
    Private Function IsCalcCallNeed(ByVal col As Integer, ByVal row As Integer) As Boolean

        ' Only the rowShutokuGaku and rowAsshukuHikiateGaku rows (5 and 6) need recalculation. The
        ' col argument is not used.
        If row = MeisaiRow.rowShutokuGaku _
        OrElse row = MeisaiRow.rowAsshukuHikiateGaku Then
            '金額
            Return True
        End If

        Return False

    End Function

#End Region

#Region "共通処理"

    ''' <summary>
    '''     再表示を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ReWriteColNumber(ByVal col As Integer)
        ' Rounds down to the even column of the pair, so 5 becomes 4. It then writes each pair's
        ' 1-based number into row 0: column 4 gets 3, column 6 gets 4.
        col = col - (col Mod 2)

        With Me.shtGenkaShokyaku
            .Redraw = False
            For i As Integer = col To .MaxColumns - 1 Step 2
                .Item(i, 0).Value = (i \ 2) + 1
            Next
            .Redraw = True
        End With
    End Sub

    ''' <summary>
    ''' 減価償却資産の情報初期化処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitshtGenkaShokyaku()

        Dim tmpMaxColData As Integer
        With shtGenkaShokyaku

            '全てのテキストを制御します
            .Clear(New GrapeCity.Win.ElTabelle.Range(0, 0, .MaxColumns - 1, .MaxRows - 1), GrapeCity.Win.ElTabelle.DataTransferMode.Text)
            .MaxColumns = MeisaiDisplayColumn

            ' Two columns per stored detail. For example, 7 details need 14 columns, so four
            ' columns are added beyond the default 10.
            tmpMaxColData = ShinkokushoInputData.HtsB16x07MeisaiData.M_HtsB16x07Meisai.Count * 2
            If .MaxColumns < tmpMaxColData Then
                .MaxColumns = tmpMaxColData   '取得件数分列追加を行う

                AffermButton.Focus()    'エンターキーで｢確定｣ボタンにフォーカスを行かすため

                Dim tmp As Integer

                ' Each new pair, starting at column 10, copies the format and widths of the first
                ' pair (columns 0 and 1).
                For tmp = MeisaiDisplayColumn To .MaxColumns - 1 Step 2   '増加する列分書式設定を行う

                    .Copy(New GrapeCity.Win.ElTabelle.Range(0, 0, 1, .MaxRows - 1), New GrapeCity.Win.ElTabelle.Position(tmp, 0), GrapeCity.Win.ElTabelle.DataTransferMode.Format)

                    .Columns(tmp).Width = .Columns(0).Width
                    .Columns(tmp + 1).Width = .Columns(1).Width
                Next tmp

                'セルの入力を可にする
                .Controller.InitCell()
                .Select()

            End If
        End With

        '列番号付け直し
        ReWriteColNumber(0)

    End Sub

#End Region


End Class

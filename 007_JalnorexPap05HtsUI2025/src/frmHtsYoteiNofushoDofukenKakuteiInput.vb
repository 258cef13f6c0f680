' Lets the user edit per-prefecture payment slip records, kept in HtsNofushoOutputData, on a sheet
' (shtNofusho) with two columns per record, and shows the combined amounts in a one-column totals
' sheet (shtNofushoGokei). PageAfterSelect sizes the sheet, fills it with SetDataToSheet and runs
' HtsNofushoDofukenCalc. That calculation writes the sheet back through SetSheetToData, sends the
' merged tables to the calculation gateway, refills the shared tables from the result and redraws
' the sheet. JigyoYoshikiKbn in the first basic-info row picks which of two record tables every
' read and write uses. A cell's write-only state marks a user override and is saved as the
' matching Kbn flag.
Option Explicit On

Imports System.Text
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports GrapeCity.Win.ElTabelle.Editors
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025


''' <summary>
''' A page of the tree-based screen that reads and writes the record tables only through
''' HtsNofushoOutputData. Cell addressing throughout is Cells(column, row), so the first index is
''' the column.
''' </summary>
<ClassVersionAttribute("11.4.2")>
Public Class frmHtsYoteiNofushoDofukenKakuteiInput
    Inherits frmHtsTreePageBase2
#Region "メンバ"
    ''' <summary>
    ''' The three tables start as empty placeholders. PageAfterSelect replaces them with the objects
    ''' HtsNofushoOutputData holds, so from then on a write through either reference reaches the
    ''' same table. tblHtsChihoBasicInfo is replaced again after F9, and row 0 of tblHtsBasicInfo
    ''' decides which record table is used.
    ''' </summary>
    Private tblHtsCmmKomonsakiBank As CmmKomonsakiBankData = New CmmKomonsakiBankData
    Private tblHtsChihoBasicInfo As HtsChihoBasicInfoData = New HtsChihoBasicInfoData
    Private tblHtsBasicInfo As HtsBasicInfoData = New HtsBasicInfoData
#End Region

#Region "プロパティ"
#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' Only designer setup runs here; tables, sheet layout and guide wiring are all done in
    ''' PageAfterSelect, which must run before any sheet event touches the record data.
    ''' </summary>
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub
#End Region

#Region "列挙体"
    ''' <summary>
    ''' Each member's value is a row index on shtNofusho (0 to 26) and also on the single column of
    ''' shtNofushoGokei. The row literals in the event handlers use the same numbers: 22
    ''' KazeiJimusho, 23 NofuBankName, 24 NofuShitenName, 25 NofuTorimatomeZipCode, 26
    ''' NofuTorimatome, and 5 to 14 for the overridable amounts. Inserting or reordering members
    ''' shifts every one of those literals and the zeroed totals rows 6 to 21.
    ''' </summary>
    Enum strNofusho
        TodofukenName 'シートの行位置
        NofuTodofukenCode '納付都道府県番号
        NofuKozaNumber '口座記号番号
        NofuKanyusha '勧誘者
        NofuShoriJiko '処理事項
        NofuKanriNumber '管理番号
        NofuHojinZeiwariGaku '法人税割額及び開票額
        NofudofuKintowari '納付道府県民税均等割
        NofudofuEntaikin '納付道府県民税延滞金
        NofudofuTotal '納付道府県民税合計
        NofuJigyoShotokuwari '納付事業税所得割
        NofuJigyoFukakatiwari '納付事業税付加価値割
        NofuJigyoShihonwari '納付事業税資本割
        NofuJigyoShunyuwari '納付事業税収入割
        NofuJigyoChihohojintokubetsu '納付事業税（地方法人特別）税額
        NofuJigyoChihohojintokubetsuTotal '納付事業税（地方法人特別）合計
        NofuJigyoEntaikin '納付事業税延滞金
        NofuJigyoKashoshinkokuKasan '納付事業税過少申告加算金
        NofuJigyoFushinkokuKasan '納付事業税不申告加算金
        NofuJigyoJukasan '納付事業税重加算金
        NofuJigyoTotal '納付事業税合計
        Total '事業税（地方法人特別）税額及び確定税額　合計
        KazeiJimusho '課税事務所
        NofuBankName '納付先（金融機関名）
        NofuShitenName '納付先（支店名）
        NofuTorimatomeZipCode '取りまとめ店銀行番号
        NofuTorimatome '取りまとめ店
    End Enum
#End Region

#Region "フォーム部品"
#End Region

#Region "デリゲード"
#End Region

#Region "イベントメソッド"
    ''' <summary>
    ''' Moves the active cell to the first record and focuses the button, which takes focus out of
    ''' the sheet when it had it. This lets shtNofusho_Leave rewrap text and recalculate before
    ''' SetSheetToData copies the cell values into the record table. The page's bank and local
    ''' basic-info table references are then written back to HtsNofushoOutputData.
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try

            ' With no records, the record columns were removed in PageAfterSelect and column 3
            ' does not exist, so the position is set only when records exist.
            If 0 < GetRecordCount() Then
                shtNofusho.ActivePosition = New Position(3, 1)
            End If
            btnAffirmation.Focus()

            SetSheetToData()

            ' Hands the page's table references back to the shared holder. The local basic-info
            ' table may have been replaced by F9, and this keeps HtsNofushoOutputData pointing at
            ' the same object the page now uses.
            HtsNofushoOutputData.CmmKomonsakiBankData = tblHtsCmmKomonsakiBank
            HtsNofushoOutputData.HtsChihoBasicInfoData = tblHtsChihoBasicInfo
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        End Try
    End Function
    ''' <summary>
    ''' Rebuilds the page each time it is shown: it takes the current tables from
    ''' HtsNofushoOutputData, resets both sheets, matches the record column count to the record
    ''' count, then fills and recalculates. Any exception is shown in a message box and not
    ''' rethrown, so a failure can leave the sheet half built.
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        Try
            tblHtsCmmKomonsakiBank = HtsNofushoOutputData.CmmKomonsakiBankData
            tblHtsChihoBasicInfo = HtsNofushoOutputData.HtsChihoBasicInfoData
            tblHtsBasicInfo = HtsNofushoOutputData.HtsBasicInfoData

            ' The count comes from whichever record table JigyoYoshikiKbn selects, so
            ' tblHtsBasicInfo must be assigned first. The line above does that.
            Dim getCount As Integer = GetRecordCount()

            ' The controller's own Enter and Tab movement is turned off because shtNofusho_KeyDown
            ' moves the active cell itself and skips calculated rows.
            shtNofusho.Controller.IsFocusMoveOnEnter = False
            shtNofusho.Controller.IsMoveOnTab = False

            ' Both sheets are reset before sizing and filling, so no values from an earlier visit
            ' remain in the cells.
            shtNofusho.Controller.InitCell()
            shtNofushoGokei.Controller.InitCell()

            ' The layout is 3 fixed columns plus 2 per record. The branches imply a designed sheet
            ' of six columns (0 to 5). Removing three from column 3 leaves 3 columns for zero
            ' records, and removing column 5 leaves 5 for one record. For more records, AddRecord
            ' deletes column 5 and adds two per extra record: 3 records give 5 + 2 × 2 = 9. A
            ' revisit with an unchanged count skips this block.
            If shtNofusho.MaxColumns <> 3 + getCount * 2 Then
                If getCount = 0 Then
                    shtNofusho.RemoveColumn(3, 3, False)
                ElseIf getCount = 1 Then
                    shtNofusho.RemoveColumn(5, 1, False)
                Else
                    AddRecord(getCount - 1)
                End If
            End If

            ' With records, the sheet is filled and then recalculated, so the amounts shown come
            ' from the calculation, not straight from storage. With none, SetDataToSheet never
            ' runs, so totals rows 6 to 21 in the totals column are set to zero here.
            If 0 < getCount Then
                SetDataToSheet()

                HtsNofushoDofukenCalc()
            Else
                shtNofushoGokei.Cells(0, 6).Value = 0D
                shtNofushoGokei.Cells(0, 7).Value = 0D
                shtNofushoGokei.Cells(0, 8).Value = 0D
                shtNofushoGokei.Cells(0, 9).Value = 0D
                shtNofushoGokei.Cells(0, 10).Value = 0D
                shtNofushoGokei.Cells(0, 11).Value = 0D
                shtNofushoGokei.Cells(0, 12).Value = 0D
                shtNofushoGokei.Cells(0, 13).Value = 0D
                shtNofushoGokei.Cells(0, 14).Value = 0D
                shtNofushoGokei.Cells(0, 15).Value = 0D
                shtNofushoGokei.Cells(0, 16).Value = 0D
                shtNofushoGokei.Cells(0, 17).Value = 0D
                shtNofushoGokei.Cells(0, 18).Value = 0D
                shtNofushoGokei.Cells(0, 19).Value = 0D
                shtNofushoGokei.Cells(0, 20).Value = 0D
                shtNofushoGokei.Cells(0, 21).Value = 0D
            End If

            ' Scrolls back to the top-left corner. The Scroll handler then lines the totals sheet
            ' up with it.
            shtNofusho.TopLeft = New Position(0, 0)

            ' Resets the function keys to the page baseline; F5 stays disabled until an
            ' overridable cell is entered.
            InitFunctionButton()
            'ワンタイムガイダンス
            ' ※訂正特有の改修
            Dim guiderSv As New HtsFixGuideLogicGW()
            ' The one-time guidance text is looked up by this form's Name and shown with the
            ' configured font family and size.
            Dim guideData As HtsFixGuideData = guiderSv.GetGuideData(UserContext, Name)
            lblKoteiGuide.Text = guideData.GetGuideinfo(Name)
            lblKoteiGuide.Font = New Font(HtsCommon.GetKoteiGuideFontFamily(), HtsCommon.GetKoteiGuideFontSize())

            'Guideの初期化
            guiNofuBankNameObserver = New HtsGuideObserver(Me, NofuBankNameGuide)
            ' The observer created on the line above ties NofuBankNameGuide to this form. It must
            ' exist before any EnteredCell or LeaveCell on the bank code row, because those call
            ' ShowGuide and Notify on it.
            NofuBankNameGuide.GuideTitle = GetKomosakiBankGuideTitle()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", ex)
        End Try
    End Sub
    ''' <summary>
    ''' Relabels two heading cells for clients whose FromJigyoNendo is on or after the cutoff date
    ''' in the condition. Cells(0, 10) is in column 0 of the row 10 heading, and Cells(1, 14) is in
    ''' column 1 of the row 14 heading.
    ''' </summary>
    Private Sub frmHtsNofushoDofukenKakuteiInput_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            If DateValue("2019/10/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                shtNofusho.Cells(0, 10).Text = "法人事業税  ・特別法人事業税"
                shtNofusho.Cells(1, 14).Text = "特別法人事業税"
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Dialogキー処理。
    ''' </summary>
    ''' <param name="keyData"></param>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' With no records there are no record cells to jump to, so the default dialog key handling
        ' is kept unchanged.
        If GetRecordCount() = 0 Then
            Return MyBase.ProcessDialogKey(keyData)
        End If
        ' From the button, Tab goes to column 3, row 1, the first record's first editable cell
        ' (row 0, the prefecture name, is skipped). Shift+Tab or Shift+Enter goes to the last
        ' column on row 23, the bank name cell of the last record. Returning True stops the
        ' default focus move.
        If Me.ActiveControl.Name() = btnAffirmation.Name Then
            If keyData = Keys.Tab Then
                shtNofusho.ActivePosition = New Position(3, 1)
                shtNofusho.Focus()
                Return True
            ElseIf keyData = (Keys.Shift Or Keys.Tab) OrElse _
                  keyData = (Keys.Shift Or Keys.Enter) Then
                shtNofusho.ActivePosition = New Position(shtNofusho.MaxColumns - 1, 23)
                shtNofusho.Focus()
                Return True
            End If
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    ''' <summary>
    ''' Runs on every cell change inside the sheet. It opens the bank guide, unwraps the two-line
    ''' text cells and enables F5 only on overridable rows.
    ''' </summary>
    Private Sub shtNofusho_EnteredCell(ByVal sender As System.Object, e As System.EventArgs) Handles shtNofusho.EnteredCell
        Dim baseFunction As JalnorexFunctionControl

        Try

            ' Record columns start at 3 and go up by two (3, 5, 7, …). On row 23 the odd column is
            ' therefore the bank code cell, and entering it opens the guide. The even column holds
            ' the bank name.
            If shtNofusho.ActivePosition.Row = 23 Then
                If shtNofusho.ActivePosition.Column Mod 2 = 1 Then
                    ShowNofuBankNameGuide()
                End If
            End If
            ' Rows 22 and 26 are shown wrapped over two lines. On entry the CRLF inserted by
            ' StrCrLfEdit is removed and the limit set to 40 characters, so the user edits one
            ' line. LeaveCell puts the break back and raises the limit to 42, leaving room for the
            ' two CRLF characters.
            If shtNofusho.ActivePosition.Row = 22 OrElse shtNofusho.ActivePosition.Row = 26 Then '課税事務所or取りまとめ記載欄
                'マスク解除
                shtNofusho.ActiveCell.Text = strNoCrLfEdit(shtNofusho.ActiveCell.Text)
                Dim TextEditor1 As New GrapeCity.Win.ElTabelle.Editors.TextEditor
                ' The editor created on the line above is replaced by the cell's own editor, so
                ' its other settings are kept and only MaxLength changes before it is assigned
                ' back.
                TextEditor1 = shtNofusho.ActiveCell.Editor()
                TextEditor1.MaxLength = 40
                shtNofusho.ActiveCell.Editor = TextEditor1
            End If

            ' F5 (overwrite toggle) is enabled only on rows 5, 6, 7 and 10 to 14. These are
            ' exactly the rows that have a Kbn flag in SetDataToSheet and SetSheetToData; on every
            ' other row the key is disabled and unlabelled.
            baseFunction = UIUtil.FindControl(Me.ParentForm, "uclBaseFunction")
            If shtNofusho.ActivePosition.Row = 6 OrElse _
                    shtNofusho.ActivePosition.Row = 7 OrElse _
                    shtNofusho.ActivePosition.Row = 10 OrElse _
                    shtNofusho.ActivePosition.Row = 11 OrElse _
                    shtNofusho.ActivePosition.Row = 12 OrElse _
                    shtNofusho.ActivePosition.Row = 14 OrElse _
                    shtNofusho.ActivePosition.Row = 13 OrElse _
                    shtNofusho.ActivePosition.Row = 5 Then

                baseFunction.F5Enabled = True
                baseFunction.F5KeyText = "上書切替"
            Else
                baseFunction.F5Enabled = False
                baseFunction.F5KeyText = ""
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' A mouse click away from the bank code cell (row 23, odd column) notifies the guide observer,
    ''' which can start the guide. Other ways of leaving are handled by KeyDown or by the guide
    ''' itself.
    ''' </summary>
    Private Sub shtNofusho_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtNofusho.LeaveCell
        If shtNofusho.ActivePosition.Row = 23 Then
            If shtNofusho.ActivePosition.Column Mod 2 = 1 AndAlso _
                e.MoveStatus = GrapeCity.Win.ElTabelle.MoveStatus.MouseClick Then
                'Guide起動
                guiNofuBankNameObserver.Notify(HtsGuideObserver.NotifyShurui.MoveStatusMouseClick)
            End If
        End If

        ' Puts the wrap back on the text rows. StrCrLfEdit(text, 20) inserts one CRLF before the
        ' character whose Shift_JIS bytes push the running count past 20, and the limit goes to 42
        ' for the added break.
        If shtNofusho.ActivePosition.Row = 22 OrElse shtNofusho.ActivePosition.Row = 26 Then '課税事務所or取りまとめ記載欄
            'マスク設定
            Dim TextEditor1 As New GrapeCity.Win.ElTabelle.Editors.TextEditor
            TextEditor1 = shtNofusho.ActiveCell.Editor()
            TextEditor1.MaxLength = 42
            shtNofusho.ActiveCell.Editor = TextEditor1
            shtNofusho.ActiveCell.Text = StrCrLfEdit(shtNofusho.ActiveCell.Text, 20)
        End If

        ' Leaving rows 5 to 19 (management number through the last surcharge) recalculates. Rows 0
        ' to 4 are identifiers, 20 and 21 are totals, and 22 upward are text and bank fields, so
        ' leaving those rows does not recalculate.
        If shtNofusho.ActivePosition.Row < 20 Then
            If 4 < shtNofusho.ActivePosition.Row Then

                HtsNofushoDofukenCalc()

            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs when focus enters the sheet from another control. It repeats EnteredCell's unwrap and
    ''' F5 setup for the cell already active, using the UclBaseFunction member instead of looking
    ''' the control up.
    ''' </summary>
    Private Sub shtNofusho_Enter(sender As System.Object, e As System.EventArgs) Handles shtNofusho.Enter
        Try

            If shtNofusho.ActivePosition.Row = 22 OrElse shtNofusho.ActivePosition.Row = 26 Then '課税事務所or取りまとめ記載欄
                'マスク解除
                shtNofusho.ActiveCell.Text = strNoCrLfEdit(shtNofusho.ActiveCell.Text)
                Dim TextEditor1 As New GrapeCity.Win.ElTabelle.Editors.TextEditor
                TextEditor1 = shtNofusho.ActiveCell.Editor()
                TextEditor1.MaxLength = 40
                shtNofusho.ActiveCell.Editor = TextEditor1
            End If

            If shtNofusho.ActivePosition.Row = 6 OrElse _
                   shtNofusho.ActivePosition.Row = 7 OrElse _
                   shtNofusho.ActivePosition.Row = 10 OrElse _
                   shtNofusho.ActivePosition.Row = 11 OrElse _
                   shtNofusho.ActivePosition.Row = 12 OrElse _
                   shtNofusho.ActivePosition.Row = 14 OrElse _
                   shtNofusho.ActivePosition.Row = 13 OrElse _
                   shtNofusho.ActivePosition.Row = 5 Then

                UclBaseFunction.F5Enabled = True
                UclBaseFunction.F5KeyText = "上書切替"
            Else
                UclBaseFunction.F5Enabled = False
                UclBaseFunction.F5KeyText = ""
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs when focus leaves the sheet and mirrors LeaveCell for the cell that was active. It then
    ''' resets the function keys so that an F5 enabled for an override row does not stay enabled
    ''' outside the sheet.
    ''' </summary>
    Private Sub shtNofusho_Leave(sender As System.Object, e As System.EventArgs) Handles shtNofusho.Leave
        Try
            If shtNofusho.ActivePosition.Row = 22 OrElse shtNofusho.ActivePosition.Row = 26 Then '課税事務所or取りまとめ記載欄
                'マスク設定
                Dim TextEditor1 As New GrapeCity.Win.ElTabelle.Editors.TextEditor
                TextEditor1 = shtNofusho.ActiveCell.Editor()
                TextEditor1.MaxLength = 42
                shtNofusho.ActiveCell.Editor = TextEditor1
                shtNofusho.ActiveCell.Text = StrCrLfEdit(shtNofusho.ActiveCell.Text, 20)
            End If

            ' Uses the same row range as LeaveCell, so leaving the sheet from an amount row also
            ' brings the totals up to date.
            If shtNofusho.ActivePosition.Row < 20 Then
                If 4 < shtNofusho.ActivePosition.Row Then

                    HtsNofushoDofukenCalc()

                End If
            End If

            InitFunctionButton()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Moves the active cell for Enter/Tab and for arrow keys on row 25, and sets e.Handled so the
    ''' sheet does not move as well. Movement goes down one record's rows, then on to the next
    ''' record's column pair.
    ''' </summary>
    Private Sub shtNofusho_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtNofusho.KeyDown
        Try
            Dim activePos As Position
            Dim column As Integer
            Dim row As Integer
            activePos = shtNofusho.ActivePosition
            column = activePos.Column
            row = activePos.Row
            ' With no records, only Tab is acted on: it sends focus to the button, and no cell
            ' movement is attempted.
            If GetRecordCount() = 0 Then
                If e.KeyCode = Keys.Tab Then
                    btnAffirmation.Focus()
                End If
                Exit Sub
            ElseIf e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then 'Return
                If Not e.Shift Then
                    ' Forward movement skips rows the calculation fills. 8 → 10 skips 9, 14 → 16
                    ' skips 15, and 19 → 22 skips 20 and 21. From row 26 it goes to row 1 of the
                    ' next record: column 3, row 26 becomes column 5, row 1.
                    Select Case row
                        Case 26
                            column = column + 2
                            row = 1
                        Case 23
                            ' The odd column on row 23 is the bank code, whose guide handles the
                            ' keys, so nothing is done here. From the even name column, forward
                            ' goes back one column and down to row 24, the branch name.
                            If column Mod 2 = 1 Then
                                Exit Sub
                            End If
                            column = column - 1
                            row = 24
                        Case 8
                            row = 10
                        Case 14
                            row = 16
                        Case 19
                            row = 22
                        Case Else
                            row = row + 1
                    End Select
                ElseIf e.Shift Then 'Shift + Return
                    ' Backward movement mirrors the forward rules. Row 1 goes to row 26 of the
                    ' previous record (column − 2), and 22, 10 and 16 jump back over the
                    ' calculated rows to 19, 8 and 14.
                    Select Case row
                        Case 1
                            column = column - 2
                            row = 26
                        Case 22
                            row = 19
                        Case 10
                            row = 8
                        Case 16
                            row = 14
                        ' From the branch name on row 24, backward goes up to the bank name cell,
                        ' which is one column to the right on row 23.
                        Case 24
                            row = 23
                            column = column + 1
                        Case 23
                            If column Mod 2 = 1 Then
                                Exit Sub
                            End If
                            column = column - 1
                        Case Else
                            row = row - 1
                    End Select
                End If
                e.Handled = True

                ' Moving past either end of the records ends on the button. With two records
                ' MaxColumns is 7, so Tab from column 5, row 26 gives column 7 and focus moves to
                ' btnAffirmation. Shift+Tab from column 3, row 1 gives column 1, which is below 3.
                If shtNofusho.MaxColumns = column OrElse column < 3 Then
                    btnAffirmation.Focus()
                    Exit Sub
                Else
                    shtNofusho.ActivePosition = New Position(column, row)
                End If
            ElseIf e.KeyCode = Keys.Up AndAlso row = 25 Then
                row = row - 1
                e.Handled = True
                shtNofusho.ActivePosition = New Position(column, row)
            ElseIf e.KeyCode = Keys.Down AndAlso row = 25 Then
                row = row + 1
                e.Handled = True
                shtNofusho.ActivePosition = New Position(column, row)
            ElseIf e.KeyCode = Keys.Left AndAlso row = 25 Then
                ' With text selected in the mask, Left only clears the selection. Otherwise it
                ' moves to row 25 of the previous record, unless this is the first record (column
                ' 3).
                If DirectCast(shtNofusho.ActiveCell.Editor, MaskEditor).SelectionLength <> 0 Then
                    shtNofusho.Controller.SetCellSelectAll(shtNofusho.ActivePosition, False)
                Else
                    If column = 3 Then
                        Exit Sub
                    End If
                    column = column - 2
                    e.Handled = True
                    shtNofusho.ActivePosition = New Position(column, row)
                End If
            ElseIf e.KeyCode = Keys.Right AndAlso row = 25 AndAlso _
                DirectCast(shtNofusho.ActiveCell.Editor, MaskEditor).CursorPosition = 8 Then
                ' Right is taken only when the mask cursor is at position 8. It moves to the next
                ' record except on the last one, whose column is MaxColumns − 2 (5 when there are
                ' two records).
                If column = shtNofusho.MaxColumns - 2 Then
                    Exit Sub
                End If
                column = column + 2
                e.Handled = True
                shtNofusho.ActivePosition = New Position(column, row)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' With records, the totals sheet follows only the row of shtNofusho, since it has a single
    ''' column. With none, the first Scroll event only sets isFirstRun, and later events copy the
    ''' whole top-left position.
    ''' </summary>
    Private Sub shtNofusho_Scroll(sender As Object, e As EventArgs) Handles shtNofusho.Scroll
        Try
            If 0 < GetRecordCount() Then
                shtNofushoGokei.TopLeft = New Position(0, shtNofusho.TopLeft.Row)
            ElseIf isFirstRun Then
                shtNofushoGokei.TopLeft = shtNofusho.TopLeft
            Else
                isFirstRun = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub
    ''' <summary>
    ''' Errors here use the plain message form; the companion handler above formats them through
    ''' HtsCommon.GetErrorMessage.
    ''' </summary>
    Private Sub shtNofushoGokei_Scroll(sender As Object, e As EventArgs) Handles shtNofushoGokei.Scroll
        Try
            ' Scrolling the totals sheet moves shtNofusho to the same row and keeps its column.
            shtNofusho.TopLeft = New Position(shtNofusho.TopLeft.Column, shtNofushoGokei.TopLeft.Row)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs when the bank guide closes. The code cell is cleared, and if a name was chosen,
    ''' SelectData.Code (a 1-based position from CreateKomosakiBankGuideDataSet) picks the row from
    ''' the same sorted list. The bank name goes into the next column and the branch name into the
    ''' row below. For example, Code 2 reads TargetRows(1).
    ''' </summary>
    Private Sub NofuBankNameGuide_GuideClose(ByVal SelectData As Jalnorex.Pap05.Framework.UI.JalnorexGuide.GuideRowData, ByVal IsOKClose As Boolean) Handles NofuBankNameGuide.GuideClose
        Try
            Dim SourcePos As Position = shtNofusho.ActivePosition
            Dim TargetRows As DataRow()
            Dim guideResult As HtsGuideObserver.GuideResult
            ' SourcePos is taken before ClearCell and the Value reset, so all later writes and
            ' focus moves are relative to the bank code cell the guide was opened from.
            shtNofusho.KeyAction(KeyAction.ClearCell)
            '金融機関コードを再設定
            shtNofusho.Cells(SourcePos.Column, SourcePos.Row).Value = Nothing
            'クローズサプ呼び出し
            guideResult = guiNofuBankNameObserver.GetGuideCloseInfo(SelectData, IsOKClose)
            If guideResult.NameSelected Then
                ' The sort must match CreateKomosakiBankGuideDataSet exactly, because Code is a
                ' position in that order, not a BankID.
                TargetRows = tblHtsCmmKomonsakiBank.M_CmmKomonsakiBank.Select("", "BankID ASC")
                shtNofusho.Cells(SourcePos.Column + 1, SourcePos.Row).Text = TargetRows(CInt(SelectData.Code) - 1).Item("BankName").ToString()
                shtNofusho.Cells(SourcePos.Column, SourcePos.Row + 1).Text = TargetRows(CInt(SelectData.Code) - 1).Item("ShitenName").ToString()
            End If
            ' Focus after closing: PrevControl goes to the row above (22). NameControl goes to the
            ' bank name column. NextControl goes two rows down to row 25 when the selection has a
            ' name, otherwise to the name column. MouseClick leaves focus where the click put it.
            Select Case guideResult.FocusInfo
                Case HtsGuideObserver.FocusMethod.PrevControl
                    shtNofusho.ActivePosition = New Position(SourcePos.Column, SourcePos.Row - 1)
                Case HtsGuideObserver.FocusMethod.NameControl
                    shtNofusho.ActivePosition = New Position(SourcePos.Column + 1, SourcePos.Row)
                Case HtsGuideObserver.FocusMethod.NextControl
                    If SelectData.Name <> "" Then
                        shtNofusho.ActivePosition = New Position(SourcePos.Column, SourcePos.Row + 2)
                    ElseIf SelectData.Name = "" Then
                        shtNofusho.ActivePosition = New Position(SourcePos.Column + 1, SourcePos.Row)
                    End If
                Case HtsGuideObserver.FocusMethod.MouseClick
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "ファンクションキー操作時の処理"
    ''' <summary>
    ''' ファンクションキーＦ５押下時の処理
    ''' </summary>
    Private Sub frmHtsYoteiNofushoDofukenKakuteiInput_F5KeyDown() Handles Me.F5KeyDown
        ' Flips the active cell's write-only state, which is how an override is marked. Turning an
        ' override off recalculates, so the cell shows the computed value again. Turning it on
        ' keeps the current value for the user to type over. The state reaches the Kbn flag at the
        ' next SetSheetToData.
        Try
            Dim isWiteOnly As Boolean
            isWiteOnly = shtNofusho.Controller.IsCellWriteOnly(shtNofusho.ActivePosition)
            shtNofusho.Controller.SetCellWriteOnly(shtNofusho.ActivePosition, Not (isWiteOnly))
            If isWiteOnly Then
                '再計算
                HtsNofushoDofukenCalc()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub
    ''' <summary>
    ''' ファンクションキーＦ９押下時の処理
    ''' </summary>
    Private Sub frmHtsYoteiNofushoDofukenKakuteiInput_F9KeyDown() Handles Me.F9KeyDown
        ' Commits pending edits the same way PageBeforeSelect does, then opens the output dialog
        ' with a holder of references to the shared report tables. Afterwards it reloads the print
        ' settings for the local basic-info table.
        Try

            If 0 < GetRecordCount() Then
                shtNofusho.ActivePosition = New Position(3, 1)
            End If
            btnAffirmation.Focus()

            ' SetSheetToData runs before the holder is built, so the dialog sees the values
            ' currently on the sheet.
            SetSheetToData()

            Dim sheetData As HtsReportDataHolder
            ' The holder receives references to ten of the shared tables; no recalculation is done
            ' before the dialog opens.
            sheetData = New HtsReportDataHolder
            sheetData.HtsC20MeisaiData = HtsNofushoOutputData.HtsC20MeisaiData
            sheetData.HtsJigyoshoInfoData = HtsNofushoOutputData.HtsJigyoshoInfoData
            sheetData.CmmKomonsakiInfoData = HtsNofushoOutputData.CmmKomonsakiInfoData
            sheetData.HtsBasicInfoData = HtsNofushoOutputData.HtsBasicInfoData
            sheetData.HtsC06xData = HtsNofushoOutputData.HtsC06xData
            sheetData.HtsB010CommonData = HtsNofushoOutputData.HtsB010CommonData
            sheetData.HtsC20x03xData = HtsNofushoOutputData.HtsC20x03xData
            sheetData.HtsC20x03xMeisaiData = HtsNofushoOutputData.HtsC20x03xMeisaiData
            sheetData.HtsYoteiDofukenData = HtsNofushoOutputData.HtsYoteiDofukenData
            sheetData.HtsYoteiDofukenSono2Data = HtsNofushoOutputData.HtsYoteiDofukenSono2Data

            ' Ensures the holder and this page share one local basic-info table while the dialog
            ' is open.
            HtsNofushoOutputData.HtsChihoBasicInfoData = tblHtsChihoBasicInfo


            'もし出力設定をAに切り替えたら、戻る時tblHtsChihoBasicInfoの値を更新されねーよ
            FormController.Instance.ShowDialog(New frmHtsYoteiNofushoDofukenKakuteiOutput(), TreeBase, sheetData)

            ' After the dialog, the print settings are read again and tblHtsChihoBasicInfo is
            ' replaced with that result. HtsNofushoOutputData is given the same table, so the
            ' recalculation and the sheet use one table.
            Dim HtsChihoPrintSetService As HtsChihoPrintSetBusinessLogicGW
            Dim HtsChihoPrintSet As HtsChihoPrintSetData
            HtsChihoPrintSetService = New HtsChihoPrintSetBusinessLogicGW
            ' Fetched fresh for the current UserContext after the modal dialog returns.
            HtsChihoPrintSet = HtsChihoPrintSetService.GetData(UserContext)

            tblHtsChihoBasicInfo = HtsChihoPrintSet.HtsChihoBasicInfoData
            HtsNofushoOutputData.HtsChihoBasicInfoData = tblHtsChihoBasicInfo

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "シートとデータの関連付け"
    ''' <summary>
    ''' Copies every record into its column pair and the first local basic-info row into the totals
    ''' column, with redraw off during the fill. For each overridable amount, a DBNull Kbn is first
    ''' set to False in the record. The cell is then marked a result cell, the stored amount shown,
    ''' and write-only turned on only when Kbn is True.
    ''' </summary>
    Private Sub SetDataToSheet()
        shtNofusho.Redraw = False
        Dim getCount As Integer = GetRecordCount()
        Dim Position As Position
        ' The loop count is taken once at the top. The records must already fit the columns sized
        ' in PageAfterSelect; otherwise the cell writes fall outside the sheet.
        For ctr As Integer = 0 To getCount - 1
            ' The column for record ctr is (ctr + 2) × 2 − 1, giving 3, 5 and 7 for records 0, 1
            ' and 2. The following column holds that record's bank name.
            Dim sheetColumn As Integer = (ctr + 2) * 2 - 1 '列位置計算
            shtNofusho.Cells(sheetColumn, strNofusho.TodofukenName).Value = GetYoteiDofukenStringValue(ctr, "TodofukenName")
            shtNofusho.Cells(sheetColumn, strNofusho.NofuTodofukenCode).Value = GetYoteiDofukenStringValue(ctr, "NofuTodofukenNumber")
            shtNofusho.Cells(sheetColumn, strNofusho.NofuKozaNumber).Value = GetYoteiDofukenStringValue(ctr, "NofuKozaNumber")
            shtNofusho.Cells(sheetColumn, strNofusho.NofuKanyusha).Value = GetYoteiDofukenStringValue(ctr, "NofuKanyusha")
            shtNofusho.Cells(sheetColumn, strNofusho.NofuShoriJiko).Value = GetYoteiDofukenStringValue(ctr, "NofuShoriJiko")
            Position = New Position(sheetColumn, strNofusho.NofuKanriNumber)
            If Not shtNofusho.Controller.IsResultCell(Position) Then
                shtNofusho.Controller.SetResultCell(Position, True)
            End If
            ' Without an override the management number cell shows HojinNumber and is not
            ' write-only. With one it shows the stored NofuKanriNumber and is write-only, so F5
            ' switches between the two sources.
            If Not GetYoteiDofukenBooleanValue(ctr, "NofuKanriNumberKbn") Then
                shtNofusho.Cells(Position.Column, Position.Row).Value = GetYoteiDofukenStringValue(ctr, "HojinNumber")
                shtNofusho.Controller.SetCellWriteOnly(Position, False)
            Else
                shtNofusho.Cells(Position.Column, Position.Row).Value = GetYoteiDofukenStringValue(ctr, "NofuKanriNumber")
                shtNofusho.Controller.SetCellWriteOnly(Position, True)
            End If
            Position = New Position(sheetColumn, strNofusho.NofuHojinZeiwariGaku)
            If IsDBNull(GetYoteiDofukenObjectValue(ctr, "NofudofuHojinzeiKbn")) Then
                SetYoteiDofukenValue(ctr, "NofudofuHojinzeiKbn", False)
            End If
            If Not shtNofusho.Controller.IsResultCell(Position) Then
                shtNofusho.Controller.SetResultCell(Position, True)
            End If
            ' Per-record amounts go through DecimalUtil.CutDecimal with 11-digit bounds
            ' (±99999999999). The totals further down use 13-digit bounds.
            shtNofusho.Cells(Position.Column, Position.Row).Value = DecimalUtil.CutDecimal(GetYoteiDofukenDecimalValue(ctr, "NofudofuHojinzei"), 99999999999D, -99999999999D)
            If Not GetYoteiDofukenBooleanValue(ctr, "NofudofuHojinzeiKbn") Then
                shtNofusho.Controller.SetCellWriteOnly(Position, False)
            Else
                shtNofusho.Controller.SetCellWriteOnly(Position, True)
            End If
            Position = New Position(sheetColumn, strNofusho.NofudofuKintowari)
            If IsDBNull(GetYoteiDofukenObjectValue(ctr, "NofudofuKintowariKbn")) Then
                SetYoteiDofukenValue(ctr, "NofudofuKintowariKbn", False)
            End If
            If Not shtNofusho.Controller.IsResultCell(Position) Then
                shtNofusho.Controller.SetResultCell(Position, True)
            End If
            shtNofusho.Cells(Position.Column, Position.Row).Value = DecimalUtil.CutDecimal(GetYoteiDofukenDecimalValue(ctr, "NofudofuKintowari"), 99999999999D, -99999999999D)
            If Not GetYoteiDofukenBooleanValue(ctr, "NofudofuKintowariKbn") Then
                shtNofusho.Controller.SetCellWriteOnly(Position, False)
            Else
                shtNofusho.Controller.SetCellWriteOnly(Position, True)
            End If
            ' Amounts without a Kbn flag are shown as stored and are never marked result or
            ' write-only here.
            shtNofusho.Cells(sheetColumn, strNofusho.NofudofuEntaikin).Value = DecimalUtil.CutDecimal(GetYoteiDofukenDecimalValue(ctr, "NofudofuEntaikin"), 99999999999D, -99999999999D)
            shtNofusho.Cells(sheetColumn, strNofusho.NofudofuTotal).Value = DecimalUtil.CutDecimal(GetYoteiDofukenDecimalValue(ctr, "NofudofuTotal"), 99999999999D, -99999999999D)
            Position = New Position(sheetColumn, strNofusho.NofuJigyoShotokuwari)
            If IsDBNull(GetYoteiDofukenObjectValue(ctr, "NofuJigyoShotokuwariKbn")) Then
                SetYoteiDofukenValue(ctr, "NofuJigyoShotokuwariKbn", False)
            End If
            If Not shtNofusho.Controller.IsResultCell(Position) Then
                shtNofusho.Controller.SetResultCell(Position, True)
            End If
            shtNofusho.Cells(Position.Column, Position.Row).Value = DecimalUtil.CutDecimal(GetYoteiDofukenDecimalValue(ctr, "NofuJigyoShotokuwari"), 99999999999D, -99999999999D)
            If Not GetYoteiDofukenBooleanValue(ctr, "NofuJigyoShotokuwariKbn") Then
                shtNofusho.Controller.SetCellWriteOnly(Position, False)
            Else
                shtNofusho.Controller.SetCellWriteOnly(Position, True)
            End If
            Position = New Position(sheetColumn, strNofusho.NofuJigyoFukakatiwari)
            If IsDBNull(GetYoteiDofukenObjectValue(ctr, "NofuJigyoFukakatiwariKbn")) Then
                SetYoteiDofukenValue(ctr, "NofuJigyoFukakatiwariKbn", False)
            End If
            If Not shtNofusho.Controller.IsResultCell(Position) Then
                shtNofusho.Controller.SetResultCell(Position, True)
            End If
            shtNofusho.Cells(Position.Column, Position.Row).Value = DecimalUtil.CutDecimal(GetYoteiDofukenDecimalValue(ctr, "NofuJigyoFukakatiwari"), 99999999999D, -99999999999D)
            If Not GetYoteiDofukenBooleanValue(ctr, "NofuJigyoFukakatiwariKbn") Then
                shtNofusho.Controller.SetCellWriteOnly(Position, False)
            Else
                shtNofusho.Controller.SetCellWriteOnly(Position, True)
            End If
            Position = New Position(sheetColumn, strNofusho.NofuJigyoShihonwari)
            If IsDBNull(GetYoteiDofukenObjectValue(ctr, "NofuJigyoShihonwariKbn")) Then
                SetYoteiDofukenValue(ctr, "NofuJigyoShihonwariKbn", False)
            End If
            If Not shtNofusho.Controller.IsResultCell(Position) Then
                shtNofusho.Controller.SetResultCell(Position, True)
            End If
            shtNofusho.Cells(Position.Column, Position.Row).Value = DecimalUtil.CutDecimal(GetYoteiDofukenDecimalValue(ctr, "NofuJigyoShihonwari"), 99999999999D, -99999999999D)
            If Not GetYoteiDofukenBooleanValue(ctr, "NofuJigyoShihonwariKbn") Then
                shtNofusho.Controller.SetCellWriteOnly(Position, False)
            Else
                shtNofusho.Controller.SetCellWriteOnly(Position, True)
            End If
            Position = New Position(sheetColumn, strNofusho.NofuJigyoShunyuwari)
            If IsDBNull(GetYoteiDofukenObjectValue(ctr, "NofuJigyoShunyuwariKbn")) Then
                SetYoteiDofukenValue(ctr, "NofuJigyoShunyuwariKbn", False)
            End If
            If Not shtNofusho.Controller.IsResultCell(Position) Then
                shtNofusho.Controller.SetResultCell(Position, True)
            End If
            shtNofusho.Cells(Position.Column, Position.Row).Value = DecimalUtil.CutDecimal(GetYoteiDofukenDecimalValue(ctr, "NofuJigyoShunyuwari"), 99999999999D, -99999999999D)
            If Not GetYoteiDofukenBooleanValue(ctr, "NofuJigyoShunyuwariKbn") Then
                shtNofusho.Controller.SetCellWriteOnly(Position, False)
            Else
                shtNofusho.Controller.SetCellWriteOnly(Position, True)
            End If
            Position = New Position(sheetColumn, strNofusho.NofuJigyoChihohojintokubetsu)
            If IsDBNull(GetYoteiDofukenObjectValue(ctr, "NofuJigyoChihohojintokubetsuKbn")) Then
                SetYoteiDofukenValue(ctr, "NofuJigyoChihohojintokubetsuKbn", False)
            End If
            If Not shtNofusho.Controller.IsResultCell(Position) Then
                shtNofusho.Controller.SetResultCell(Position, True)
            End If
            shtNofusho.Cells(Position.Column, Position.Row).Value = DecimalUtil.CutDecimal(GetYoteiDofukenDecimalValue(ctr, "NofuJigyoChihohojintokubetsu"), 99999999999D, -99999999999D)
            If Not GetYoteiDofukenBooleanValue(ctr, "NofuJigyoChihohojintokubetsuKbn") Then
                shtNofusho.Controller.SetCellWriteOnly(Position, False)
            Else
                shtNofusho.Controller.SetCellWriteOnly(Position, True)
            End If
            shtNofusho.Cells(sheetColumn, strNofusho.NofuJigyoChihohojintokubetsuTotal).Value = DecimalUtil.CutDecimal(GetYoteiDofukenDecimalValue(ctr, "NofuJigyoChihohojintokubetsuTotal"), 99999999999D, -99999999999D)
            shtNofusho.Cells(sheetColumn, strNofusho.NofuJigyoEntaikin).Value = DecimalUtil.CutDecimal(GetYoteiDofukenDecimalValue(ctr, "NofuJigyoEntaikin"), 99999999999D, -99999999999D)
            shtNofusho.Cells(sheetColumn, strNofusho.NofuJigyoKashoshinkokuKasan).Value = DecimalUtil.CutDecimal(GetYoteiDofukenDecimalValue(ctr, "NofuJigyoKashoshinkokuKasan"), 99999999999D, -99999999999D)
            shtNofusho.Cells(sheetColumn, strNofusho.NofuJigyoFushinkokuKasan).Value = DecimalUtil.CutDecimal(GetYoteiDofukenDecimalValue(ctr, "NofuJigyoFushinkokuKasan"), 99999999999D, -99999999999D)
            shtNofusho.Cells(sheetColumn, strNofusho.NofuJigyoJukasan).Value = DecimalUtil.CutDecimal(GetYoteiDofukenDecimalValue(ctr, "NofuJigyoJukasan"), 99999999999D, -99999999999D)
            shtNofusho.Cells(sheetColumn, strNofusho.NofuJigyoTotal).Value = DecimalUtil.CutDecimal(GetYoteiDofukenDecimalValue(ctr, "NofuJigyoTotal"), 99999999999D, -99999999999D)
            shtNofusho.Cells(sheetColumn, strNofusho.Total).Value = DecimalUtil.CutDecimal(GetYoteiDofukenDecimalValue(ctr, "Total"), 99999999999D, -99999999999D)
            Dim TextEditor1 As New GrapeCity.Win.ElTabelle.Editors.TextEditor
            ' The text cells use the 42-character limit and are wrapped at 20 Shift_JIS bytes,
            ' matching the state LeaveCell produces.
            TextEditor1 = DirectCast(shtNofusho.Cells(sheetColumn, strNofusho.KazeiJimusho).Editor, TextEditor)
            TextEditor1.MaxLength = 42
            shtNofusho.Cells(sheetColumn, strNofusho.KazeiJimusho).Editor = TextEditor1
            shtNofusho.Cells(sheetColumn, strNofusho.KazeiJimusho).Value = StrCrLfEdit(GetYoteiDofukenStringValue(ctr, "KazeiJimusho"), 20)
            ' The bank code cell is set to 0 with a LemonChiffon background. The stored bank name
            ' goes into the next column and the branch name into row 24 of this column.
            shtNofusho.Cells(sheetColumn, strNofusho.NofuBankName).Value = 0
            shtNofusho.Cells(sheetColumn, strNofusho.NofuBankName).BackColor = Color.LemonChiffon
            shtNofusho.Cells(sheetColumn + 1, strNofusho.NofuBankName).Value = GetYoteiDofukenStringValue(ctr, "NofuBankName")
            shtNofusho.Cells(sheetColumn, strNofusho.NofuShitenName).Value = GetYoteiDofukenStringValue(ctr, "NofuShitenName")
            ' A DBNull value shows as empty. A value longer than three characters has its fourth
            ' character (index 3) removed, then leading and trailing '_' and then '-' are trimmed:
            ' "123-4567" becomes "1234567". Shorter values are shown unchanged.
            If IsDBNull(GetYoteiDofukenObjectValue(ctr, "NofuTorimatomeZipCode")) Then
                shtNofusho.Cells(sheetColumn, strNofusho.NofuTorimatomeZipCode).Value = ""
            Else
                If 3 < GetYoteiDofukenStringValue(ctr, "NofuTorimatomeZipCode").Length Then
                    shtNofusho.Cells(sheetColumn, strNofusho.NofuTorimatomeZipCode).Value = GetYoteiDofukenStringValue(ctr, "NofuTorimatomeZipCode").Remove(3, 1).Trim("_"c).Trim("-"c)
                Else
                    shtNofusho.Cells(sheetColumn, strNofusho.NofuTorimatomeZipCode).Value = GetYoteiDofukenStringValue(ctr, "NofuTorimatomeZipCode")
                End If
            End If
            TextEditor1 = DirectCast(shtNofusho.Cells(sheetColumn, strNofusho.NofuTorimatome).Editor, TextEditor)
            TextEditor1.MaxLength = 42
            shtNofusho.Cells(sheetColumn, strNofusho.NofuTorimatome).Editor = TextEditor1
            shtNofusho.Cells(sheetColumn, strNofusho.NofuTorimatome).Value = StrCrLfEdit(GetYoteiDofukenStringValue(ctr, "NofuTorimatome"), 20)
        Next
        ' Totals are written only when the local basic-info table has a row. Otherwise the totals
        ' cells keep whatever they held before.
        If 0 < tblHtsChihoBasicInfo.M_HtsChihoBasicInfo.Count Then
            Dim drHtsChihoBasicInfo As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow
            drHtsChihoBasicInfo = tblHtsChihoBasicInfo.M_HtsChihoBasicInfo(0)
            shtNofushoGokei.Cells(0, strNofusho.NofuHojinZeiwariGaku).Value = DecimalUtil.CutDecimal(drHtsChihoBasicInfo.YoteidofuHojinzei, 9999999999999D, -9999999999999D)
            shtNofushoGokei.Cells(0, strNofusho.NofudofuKintowari).Value = DecimalUtil.CutDecimal(drHtsChihoBasicInfo.YoteidofuKintowari, 9999999999999D, -9999999999999D)
            shtNofushoGokei.Cells(0, strNofusho.NofudofuEntaikin).Value = DecimalUtil.CutDecimal(drHtsChihoBasicInfo.YoteidofuEntaikin, 9999999999999D, -9999999999999D)
            shtNofushoGokei.Cells(0, strNofusho.NofudofuTotal).Value = DecimalUtil.CutDecimal(drHtsChihoBasicInfo.YoteidofuTotal, 9999999999999D, -9999999999999D)
            shtNofushoGokei.Cells(0, strNofusho.NofuJigyoShotokuwari).Value = DecimalUtil.CutDecimal(drHtsChihoBasicInfo.YoteiJigyoShotokuwari, 9999999999999D, -9999999999999D)
            shtNofushoGokei.Cells(0, strNofusho.NofuJigyoFukakatiwari).Value = DecimalUtil.CutDecimal(drHtsChihoBasicInfo.YoteiJigyoFukakatiwari, 9999999999999D, -9999999999999D)
            shtNofushoGokei.Cells(0, strNofusho.NofuJigyoShihonwari).Value = DecimalUtil.CutDecimal(drHtsChihoBasicInfo.YoteiJigyoShihonwari, 9999999999999D, -9999999999999D)
            shtNofushoGokei.Cells(0, strNofusho.NofuJigyoShunyuwari).Value = DecimalUtil.CutDecimal(drHtsChihoBasicInfo.YoteiJigyoShunyuwari, 9999999999999D, -9999999999999D)
            shtNofushoGokei.Cells(0, strNofusho.NofuJigyoChihohojintokubetsu).Value = DecimalUtil.CutDecimal(drHtsChihoBasicInfo.YoteiJigyoChihohojintokubetsu, 9999999999999D, -9999999999999D)
            shtNofushoGokei.Cells(0, strNofusho.NofuJigyoChihohojintokubetsuTotal).Value = DecimalUtil.CutDecimal(drHtsChihoBasicInfo.YoteiJigyoChihohojintokubetsuTotal, 9999999999999D, -9999999999999D)
            shtNofushoGokei.Cells(0, strNofusho.NofuJigyoEntaikin).Value = DecimalUtil.CutDecimal(drHtsChihoBasicInfo.YoteiJigyoEntaikin, 9999999999999D, -9999999999999D)
            shtNofushoGokei.Cells(0, strNofusho.NofuJigyoKashoshinkokuKasan).Value = DecimalUtil.CutDecimal(drHtsChihoBasicInfo.YoteiJigyoKashoshinkokuKasan, 9999999999999D, -9999999999999D)
            shtNofushoGokei.Cells(0, strNofusho.NofuJigyoFushinkokuKasan).Value = DecimalUtil.CutDecimal(drHtsChihoBasicInfo.YoteiJigyoFushinkokuKasan, 9999999999999D, -9999999999999D)
            shtNofushoGokei.Cells(0, strNofusho.NofuJigyoJukasan).Value = DecimalUtil.CutDecimal(drHtsChihoBasicInfo.YoteiJigyoJukasan, 9999999999999D, -9999999999999D)
            shtNofushoGokei.Cells(0, strNofusho.NofuJigyoTotal).Value = DecimalUtil.CutDecimal(drHtsChihoBasicInfo.YoteiJigyoTotal, 9999999999999D, -9999999999999D)
            shtNofushoGokei.Cells(0, strNofusho.Total).Value = DecimalUtil.CutDecimal(drHtsChihoBasicInfo.YoteiJigyoSumTotal, 9999999999999D, -9999999999999D)
            drHtsChihoBasicInfo = Nothing
        End If
        shtNofusho.Redraw = True
    End Sub

    ''' <summary>
    ''' Writes the sheet back into the current record table, row ctr for record ctr. Empty names and
    ''' codes become DBNull. For each overridable amount, Kbn follows the write-only state, and the
    ''' amount is written only when it is overridden. Non-overridden amounts keep their stored
    ''' values for the calculation to replace. Rows 9, 20 and 21 (totals) are never written back.
    ''' </summary>
    Private Sub SetSheetToData()
        If GetRecordCount() = 0 Then Exit Sub
        For ctr As Integer = 0 To GetRecordCount() - 1
            Dim sheetColumn As Integer = (ctr + 2) * 2 - 1 '列位置計算
            Dim Position As Position
            ' Text is compared with the empty string, so an empty cell is stored as DBNull, not as
            ' an empty string.
            If shtNofusho.Cells(sheetColumn, strNofusho.TodofukenName).Text.Equals("") Then
                SetYoteiDofukenValue(ctr, "TodofukenName", DBNull.Value)
            Else
                SetYoteiDofukenValue(ctr, "TodofukenName", shtNofusho.Cells(sheetColumn, strNofusho.TodofukenName).Text)
            End If

            If shtNofusho.Cells(sheetColumn, strNofusho.NofuTodofukenCode).Text.Equals("") Then
                SetYoteiDofukenValue(ctr, "NofuTodofukenNumber", DBNull.Value)
            Else
                SetYoteiDofukenValue(ctr, "NofuTodofukenNumber", shtNofusho.Cells(sheetColumn, strNofusho.NofuTodofukenCode).Text)
            End If
            SetYoteiDofukenValue(ctr, "NofuKozaNumber", shtNofusho.Cells(sheetColumn, strNofusho.NofuKozaNumber).Text)
            SetYoteiDofukenValue(ctr, "NofuKanyusha", shtNofusho.Cells(sheetColumn, strNofusho.NofuKanyusha).Text)
            SetYoteiDofukenValue(ctr, "NofuShoriJiko", shtNofusho.Cells(sheetColumn, strNofusho.NofuShoriJiko).Text)
            Position = New Position(sheetColumn, strNofusho.NofuKanriNumber)
            ' The management number is saved only while overridden. Without an override only the
            ' flag is cleared, and the stored number is left as it was.
            If Not shtNofusho.Controller.IsCellWriteOnly(Position) Then
                SetYoteiDofukenValue(ctr, "NofuKanriNumberKbn", False)
            Else
                SetYoteiDofukenValue(ctr, "NofuKanriNumberKbn", True)
                SetYoteiDofukenValue(ctr, "NofuKanriNumber", NullReplace.NStr(shtNofusho.Cells(sheetColumn, strNofusho.NofuKanriNumber).Value))
            End If
            Position = New Position(sheetColumn, strNofusho.NofuHojinZeiwariGaku)
            If Not shtNofusho.Controller.IsCellWriteOnly(Position) Then
                SetYoteiDofukenValue(ctr, "NofudofuHojinzeiKbn", False)
            Else
                SetYoteiDofukenValue(ctr, "NofudofuHojinzeiKbn", True)
                ' A DBNull cell value is stored as DBNull; any other value goes through CDec, so a
                ' non-numeric value would raise an exception and stop the loop.
                If IsDBNull(shtNofusho.Cells(sheetColumn, strNofusho.NofuHojinZeiwariGaku).Value) Then
                    SetYoteiDofukenValue(ctr, "NofudofuHojinzei", DBNull.Value)
                Else
                    SetYoteiDofukenValue(ctr, "NofudofuHojinzei", CDec(shtNofusho.Cells(sheetColumn, strNofusho.NofuHojinZeiwariGaku).Value))
                End If
            End If
            Position = New Position(sheetColumn, strNofusho.NofudofuKintowari)
            If Not shtNofusho.Controller.IsCellWriteOnly(Position) Then
                SetYoteiDofukenValue(ctr, "NofudofuKintowariKbn", False)
            Else
                SetYoteiDofukenValue(ctr, "NofudofuKintowariKbn", True)
                If IsDBNull(shtNofusho.Cells(sheetColumn, strNofusho.NofudofuKintowari).Value) Then
                    SetYoteiDofukenValue(ctr, "NofudofuKintowari", DBNull.Value)
                Else
                    SetYoteiDofukenValue(ctr, "NofudofuKintowari", CDec(shtNofusho.Cells(sheetColumn, strNofusho.NofudofuKintowari).Value))
                End If
            End If
            ' Amounts without a flag are written back on every call, whether or not the cell was
            ' edited.
            If IsDBNull(shtNofusho.Cells(sheetColumn, strNofusho.NofudofuEntaikin).Value) Then
                SetYoteiDofukenValue(ctr, "NofudofuEntaikin", DBNull.Value)
            Else
                SetYoteiDofukenValue(ctr, "NofudofuEntaikin", CDec(shtNofusho.Cells(sheetColumn, strNofusho.NofudofuEntaikin).Value))
            End If
            Position = New Position(sheetColumn, strNofusho.NofuJigyoShotokuwari)
            If Not shtNofusho.Controller.IsCellWriteOnly(Position) Then
                SetYoteiDofukenValue(ctr, "NofuJigyoShotokuwariKbn", False)
            Else
                SetYoteiDofukenValue(ctr, "NofuJigyoShotokuwariKbn", True)
                If IsDBNull(shtNofusho.Cells(sheetColumn, strNofusho.NofuJigyoShotokuwari).Value) Then
                    SetYoteiDofukenValue(ctr, "NofuJigyoShotokuwari", DBNull.Value)
                Else
                    SetYoteiDofukenValue(ctr, "NofuJigyoShotokuwari", CDec(shtNofusho.Cells(sheetColumn, strNofusho.NofuJigyoShotokuwari).Value))
                End If
            End If
            Position = New Position(sheetColumn, strNofusho.NofuJigyoFukakatiwari)
            If Not shtNofusho.Controller.IsCellWriteOnly(Position) Then
                SetYoteiDofukenValue(ctr, "NofuJigyoFukakatiwariKbn", False)
            Else
                SetYoteiDofukenValue(ctr, "NofuJigyoFukakatiwariKbn", True)
                If IsDBNull(shtNofusho.Cells(sheetColumn, strNofusho.NofuJigyoFukakatiwari).Value) Then
                    SetYoteiDofukenValue(ctr, "NofuJigyoFukakatiwari", DBNull.Value)
                Else
                    SetYoteiDofukenValue(ctr, "NofuJigyoFukakatiwari", CDec(shtNofusho.Cells(sheetColumn, strNofusho.NofuJigyoFukakatiwari).Value))
                End If
            End If
            Position = New Position(sheetColumn, strNofusho.NofuJigyoShihonwari)
            If Not shtNofusho.Controller.IsCellWriteOnly(Position) Then
                SetYoteiDofukenValue(ctr, "NofuJigyoShihonwariKbn", False)
            Else
                SetYoteiDofukenValue(ctr, "NofuJigyoShihonwariKbn", True)
                If IsDBNull(shtNofusho.Cells(sheetColumn, strNofusho.NofuJigyoShihonwari).Value) Then
                    SetYoteiDofukenValue(ctr, "NofuJigyoShihonwari", DBNull.Value)
                Else
                    SetYoteiDofukenValue(ctr, "NofuJigyoShihonwari", CDec(shtNofusho.Cells(sheetColumn, strNofusho.NofuJigyoShihonwari).Value))
                End If
            End If
            Position = New Position(sheetColumn, strNofusho.NofuJigyoShunyuwari)
            If Not shtNofusho.Controller.IsCellWriteOnly(Position) Then
                SetYoteiDofukenValue(ctr, "NofuJigyoShunyuwariKbn", False)
            Else
                SetYoteiDofukenValue(ctr, "NofuJigyoShunyuwariKbn", True)
                If IsDBNull(shtNofusho.Cells(sheetColumn, strNofusho.NofuJigyoShunyuwari).Value) Then
                    SetYoteiDofukenValue(ctr, "NofuJigyoShunyuwari", DBNull.Value)
                Else
                    SetYoteiDofukenValue(ctr, "NofuJigyoShunyuwari", CDec(shtNofusho.Cells(sheetColumn, strNofusho.NofuJigyoShunyuwari).Value))
                End If
            End If
            Position = New Position(sheetColumn, strNofusho.NofuJigyoChihohojintokubetsu)
            If Not shtNofusho.Controller.IsCellWriteOnly(Position) Then
                SetYoteiDofukenValue(ctr, "NofuJigyoChihohojintokubetsuKbn", False)
            Else
                SetYoteiDofukenValue(ctr, "NofuJigyoChihohojintokubetsuKbn", True)
                If IsDBNull(shtNofusho.Cells(sheetColumn, strNofusho.NofuJigyoChihohojintokubetsu).Value) Then
                    SetYoteiDofukenValue(ctr, "NofuJigyoChihohojintokubetsu", DBNull.Value)
                Else
                    SetYoteiDofukenValue(ctr, "NofuJigyoChihohojintokubetsu", CDec(shtNofusho.Cells(sheetColumn, strNofusho.NofuJigyoChihohojintokubetsu).Value))
                End If
            End If
            If IsDBNull(shtNofusho.Cells(sheetColumn, strNofusho.NofuJigyoChihohojintokubetsuTotal).Value) Then
                SetYoteiDofukenValue(ctr, "NofuJigyoChihohojintokubetsuTotal", DBNull.Value)
            Else
                SetYoteiDofukenValue(ctr, "NofuJigyoChihohojintokubetsuTotal", CDec(shtNofusho.Cells(sheetColumn, strNofusho.NofuJigyoChihohojintokubetsuTotal).Value))
            End If
            If IsDBNull(shtNofusho.Cells(sheetColumn, strNofusho.NofuJigyoEntaikin).Value) Then
                SetYoteiDofukenValue(ctr, "NofuJigyoEntaikin", DBNull.Value)
            Else
                SetYoteiDofukenValue(ctr, "NofuJigyoEntaikin", CDec(shtNofusho.Cells(sheetColumn, strNofusho.NofuJigyoEntaikin).Value))
            End If
            If IsDBNull(shtNofusho.Cells(sheetColumn, strNofusho.NofuJigyoKashoshinkokuKasan).Value) Then
                SetYoteiDofukenValue(ctr, "NofuJigyoKashoshinkokuKasan", DBNull.Value)
            Else
                SetYoteiDofukenValue(ctr, "NofuJigyoKashoshinkokuKasan", CDec(shtNofusho.Cells(sheetColumn, strNofusho.NofuJigyoKashoshinkokuKasan).Value))
            End If
            If IsDBNull(shtNofusho.Cells(sheetColumn, strNofusho.NofuJigyoFushinkokuKasan).Value) Then
                SetYoteiDofukenValue(ctr, "NofuJigyoFushinkokuKasan", DBNull.Value)
            Else
                SetYoteiDofukenValue(ctr, "NofuJigyoFushinkokuKasan", CDec(shtNofusho.Cells(sheetColumn, strNofusho.NofuJigyoFushinkokuKasan).Value))
            End If
            If IsDBNull(shtNofusho.Cells(sheetColumn, strNofusho.NofuJigyoJukasan).Value) Then
                SetYoteiDofukenValue(ctr, "NofuJigyoJukasan", DBNull.Value)
            Else
                SetYoteiDofukenValue(ctr, "NofuJigyoJukasan", CDec(shtNofusho.Cells(sheetColumn, strNofusho.NofuJigyoJukasan).Value))
            End If
            ' The CRLF added for display is removed so the stored text carries no break that the
            ' sheet inserted. The bank name is read from the second column of the pair.
            SetYoteiDofukenValue(ctr, "KazeiJimusho", strNoCrLfEdit(shtNofusho.Cells(sheetColumn, strNofusho.KazeiJimusho).Text))
            SetYoteiDofukenValue(ctr, "NofuBankName", shtNofusho.Cells(sheetColumn + 1, strNofusho.NofuBankName).Text)
            SetYoteiDofukenValue(ctr, "NofuShitenName", shtNofusho.Cells(sheetColumn, strNofusho.NofuShitenName).Text)
            SetYoteiDofukenValue(ctr, "NofuTorimatomeZipCode", shtNofusho.Cells(sheetColumn, strNofusho.NofuTorimatomeZipCode).Text)
            SetYoteiDofukenValue(ctr, "NofuTorimatome", strNoCrLfEdit(shtNofusho.Cells(sheetColumn, strNofusho.NofuTorimatome).Text))
        Next
    End Sub

    ''' <summary>
    ''' Used only by shtNofusho_Scroll when there are no records. It makes the first Scroll event
    ''' skip syncing the totals sheet.
    ''' </summary>
    Private isFirstRun As Boolean = False
#End Region

#Region "レコード数によるシート構成変更"
    ''' <summary>
    ''' Adds insertCount record column pairs after the first record. It deletes designed column 5,
    ''' then each pass adds two columns, copies the format of columns 3 and 4 onto them, and copies
    ''' columns 3 and 4 into the last two columns. An insertCount of 2 turns 5 columns into 9.
    ''' </summary>
    Private Sub AddRecord(insertCount As Integer)
        shtNofusho.Redraw = False
        shtNofusho.Controller.DeleteColumn(5, 1)

        For ctr As Integer = 1 To insertCount
            Dim copyRange As Range
            Dim insertPos As Position
            ' Columns 3 to 4 across all rows are the template. insertPos is taken from MaxColumns
            ' before AddColumn, so it points at the first of the two new columns.
            copyRange = New Range(3, 0, 4, shtNofusho.MaxRows - 1)
            insertPos = New Position(shtNofusho.MaxColumns, 0)
            shtNofusho.Controller.AddColumn(1, 3)
            shtNofusho.Controller.AddColumn(1, 4)
            shtNofusho.Copy(copyRange, insertPos, DataTransferMode.FormatOnly)
            shtNofusho.Controller.CopyColumn(3, shtNofusho.Columns.Count - 2)
            shtNofusho.Controller.CopyColumn(4, shtNofusho.Columns.Count - 1)
        Next

        ' Odd columns from 5 are the first column of each record and take column 3's width. Even
        ' columns from 6 take column 4's width. With 9 columns that is 5 and 7, then 6 and 8.
        For column As Integer = 5 To shtNofusho.MaxColumns - 1 Step 2
            shtNofusho.Columns(column).Width = shtNofusho.Columns(3).Width
        Next
        For column As Integer = 6 To shtNofusho.MaxColumns Step 2
            shtNofusho.Columns(column).Width = shtNofusho.Columns(4).Width
        Next
        shtNofusho.Redraw = True
    End Sub

#End Region

    ''' <summary>
    ''' Removes any CRLF, then adds up the Shift_JIS byte length of each character. At the first
    ''' character that pushes the total past maxLen, it returns the text before it, a CRLF, and the
    ''' rest. With maxLen 20 and twelve two-byte characters, the count reaches 22 at character 11,
    ''' giving 10 characters, CRLF, 2 characters. At most one break is added; text that never passes
    ''' maxLen comes back unchanged.
    ''' </summary>
    Private Function StrCrLfEdit(ByVal str As String, ByVal maxLen As Integer) As String
        str = str.Replace(vbCrLf, "")

        Dim byteCount As Integer = 0
        Dim sjisEncoding As Encoding = Encoding.GetEncoding("Shift_JIS")
        Dim i As Integer
        For i = 1 To Len(str)
            byteCount = byteCount + sjisEncoding.GetBytes(Mid(str, i, 1)).Length
            If maxLen < byteCount Then Return Mid(str, 1, i - 1) & vbCrLf & Mid(str, i, Len(str) - i + 1)
        Next

        Return str
    End Function

    ''' <summary>
    ''' Removes every CRLF and nothing else. This undoes StrCrLfEdit as long as the text had no CRLF
    ''' of its own before wrapping.
    ''' </summary>
    Private Function strNoCrLfEdit(ByVal str As String) As String
        str = str.Replace(vbCrLf, "")
        Return str
    End Function

#Region "KomosakiBankGUide関連の定義"

    ''' <summary>
    ''' Builds the guide list from the bank table and targets the currently active sheet cell. The
    ''' observer then opens the guide and later reports the outcome to NofuBankNameGuide_GuideClose.
    ''' </summary>
    Private Sub ShowNofuBankNameGuide()
        Dim SourcePos As Position = shtNofusho.ActivePosition
        Dim Grd As GuideResultData = New GuideResultData()
        Grd.GuideView = CreateKomosakiBankGuideDataSet(tblHtsCmmKomonsakiBank)
        NofuBankNameGuide.TargetWorkSheet = shtNofusho
        NofuBankNameGuide.TargetWorkSheetPosition = SourcePos
        'Observer呼び出し
        guiNofuBankNameObserver.ShowGuide(Grd)
    End Sub
    ''' <summary>
    ''' Created in PageAfterSelect. It is used by the cell handlers on row 23 and by the guide close
    ''' handler.
    ''' </summary>
    Private guiNofuBankNameObserver As HtsGuideObserver

    ''' <summary>
    ''' タイトル取得
    ''' </summary>
    ''' <remarks></remarks>
    Function GetKomosakiBankGuideTitle() As String
        ' Fixed title text, assigned to the guide in PageAfterSelect.
        Return "金融機関名／支店名ガイド"
    End Function

    ''' <summary>
    ''' Lists banks in BankID order with Code set to the 1-based position, not the BankID. IDs 7, 3
    ''' and 5 become codes 1 → 3, 2 → 5 and 3 → 7. NarrowCode and NarrowName are left empty. An
    ''' empty bank table gives an empty "KomosakiBank" table.
    ''' </summary>
    Public Function CreateKomosakiBankGuideDataSet(ByVal KomosakiBankData As CmmKomonsakiBankData) As DataSet
        Dim drArray() As DataRow
        Dim ds As DataSet
        Dim Dt As DataTable
        Dim ctr As Integer
        ds = New DataSet()
        Dt = New DataTable("KomosakiBank")
        drArray = KomosakiBankData.M_CmmKomonsakiBank.Select("", "BankID ASC")
        Dt.Columns.Add(New DataColumn("NarrowCode", GetType(System.String)))
        Dt.Columns.Add(New DataColumn("NarrowName", GetType(System.String)))
        Dt.Columns.Add(New DataColumn("Code", GetType(System.Int32)))
        Dt.Columns.Add(New DataColumn("Name", GetType(System.String)))
        For ctr = 0 To drArray.Length - 1
            Dt.Rows.Add(Dt.NewRow)
            Dt.Rows(ctr).Item("NarrowCode") = ""
            Dt.Rows(ctr).Item("NarrowName") = ""
            Dt.Rows(ctr).Item("Code") = ctr + 1 '銀行コード
            Dt.Rows(ctr).Item("Name") = drArray(ctr).Item("BankName")
        Next
        ds.Tables.Add(Dt)
        Return ds
    End Function
#End Region

#Region "計算処理"
    ''' <summary>
    ''' Runs the local tax calculation on the current data and shows the result. It writes the sheet
    ''' into the record table, merges every input table into one DataSet and calls the gateway. It
    ''' then refills each shared table from the returned tables and redraws the sheet.
    ''' </summary>
    Private Sub HtsNofushoDofukenCalc()
        Dim HtsNofushoCalcSv As New HtsNofushoCalcLogicGW()
        Dim dsCalc As New DataSet()
        Dim dsRtn As DataSet
        Dim ctr As Integer

        ' Must run first so that overrides, their Kbn flags and typed amounts are in the record
        ' table the calculation reads.
        SetSheetToData()

        dsRtn = New DataSet()
        dsCalc.Clear()
        dsRtn.Clear()
        ' The Merge calls collect the shared tables into dsCalc, so the gateway receives a single
        ' DataSet. Both record tables are included whichever one is in use.
        dsCalc.Merge(HtsNofushoOutputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo)
        dsCalc.Merge(HtsNofushoOutputData.HtsBasicInfoData.M_HtsBasicInfo)
        dsCalc.Merge(HtsNofushoOutputData.HtsInyoKamokuData.M_HtsInyoKamoku)
        dsCalc.Merge(HtsNofushoOutputData.HtsBeppyoRelationData.M_HtsBeppyoRelation)
        dsCalc.Merge(HtsNofushoOutputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki)
        dsCalc.Merge(HtsNofushoOutputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo)
        dsCalc.Merge(HtsNofushoOutputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo)
        dsCalc.Merge(HtsNofushoOutputData.HtsC06xData.M_HtsC06)
        dsCalc.Merge(HtsNofushoOutputData.HtsC06Sono2Data.M_HtsC06Sono2)
        dsCalc.Merge(HtsNofushoOutputData.HtsC06x02x05Data.M_HtsC06x02x05)
        dsCalc.Merge(HtsNofushoOutputData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai)
        dsCalc.Merge(HtsNofushoOutputData.HtsC06x04x03xData.M_HtsC06x04x03)
        dsCalc.Merge(HtsNofushoOutputData.HtsC06x05xData.M_HtsC06x05)
        dsCalc.Merge(HtsNofushoOutputData.HtsC06x05x02xData.M_HtsC06x05x02)
        dsCalc.Merge(HtsNofushoOutputData.HtsC06x05x02x02xData.M_HtsC06x05x02x02)
        dsCalc.Merge(HtsNofushoOutputData.HtsC06x05x02x03xData.M_HtsC06x05x02x03)
        dsCalc.Merge(HtsNofushoOutputData.HtsC06x05x02x04xData.M_HtsC06x05x02x04)
        dsCalc.Merge(HtsNofushoOutputData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai)
        dsCalc.Merge(HtsNofushoOutputData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai)
        dsCalc.Merge(HtsNofushoOutputData.HtsC06x05x03xData.M_HtsC06x05x03)
        dsCalc.Merge(HtsNofushoOutputData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai)
        dsCalc.Merge(HtsNofushoOutputData.HtsC06x05x03x02xData.M_HtsC06x05x03x02)
        dsCalc.Merge(HtsNofushoOutputData.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai)
        dsCalc.Merge(HtsNofushoOutputData.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai)
        dsCalc.Merge(HtsNofushoOutputData.HtsC06x05x04xData.M_HtsC06x05x04)
        dsCalc.Merge(HtsNofushoOutputData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai)
        dsCalc.Merge(HtsNofushoOutputData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai)
        dsCalc.Merge(HtsNofushoOutputData.HtsC06x05x05xData.M_HtsC06x05x05)
        dsCalc.Merge(HtsNofushoOutputData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai)
        dsCalc.Merge(HtsNofushoOutputData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai)
        dsCalc.Merge(HtsNofushoOutputData.HtsC06x06Data.M_HtsC06x06)
        dsCalc.Merge(HtsNofushoOutputData.HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisai)
        dsCalc.Merge(HtsNofushoOutputData.HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisai)
        dsCalc.Merge(HtsNofushoOutputData.HtsC06x09xData.M_HtsC06x09)
        dsCalc.Merge(HtsNofushoOutputData.HtsC06x09MeisaiData.M_HtsC06x09Meisai)
        dsCalc.Merge(HtsNofushoOutputData.HtsC06x11xData.M_HtsC06x11)
        dsCalc.Merge(HtsNofushoOutputData.HtsC06x11MeisaiData.M_HtsC06x11Meisai)
        dsCalc.Merge(HtsNofushoOutputData.HtsC06x14xData.M_HtsC06x14)
        dsCalc.Merge(HtsNofushoOutputData.HtsC07x02Data.M_HtsC07x02)
        dsCalc.Merge(HtsNofushoOutputData.HtsC07x02MeisaiData.M_HtsC07x02Meisai)
        dsCalc.Merge(HtsNofushoOutputData.HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai)
        dsCalc.Merge(HtsNofushoOutputData.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai)
        dsCalc.Merge(HtsNofushoOutputData.HtsC07x02x01Data.M_HtsC07x02x01)
        dsCalc.Merge(HtsNofushoOutputData.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai)
        dsCalc.Merge(HtsNofushoOutputData.HtsC07x02x02Data.M_HtsC07x02x02)
        dsCalc.Merge(HtsNofushoOutputData.HtsC07x02x02MeisaiData.M_HtsC07x02x02Meisai)
        dsCalc.Merge(HtsNofushoOutputData.HtsC10xData.M_HtsC10)
        dsCalc.Merge(HtsNofushoOutputData.HtsC10xSeizoData.M_HtsC10xSeizo)
        dsCalc.Merge(HtsNofushoOutputData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo)
        dsCalc.Merge(HtsNofushoOutputData.HtsC20MeisaiData.M_HtsC20Meisai)
        dsCalc.Merge(HtsNofushoOutputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai)
        dsCalc.Merge(HtsNofushoOutputData.HtsC22x02xData.M_HtsC22x02)
        dsCalc.Merge(HtsNofushoOutputData.HtsC22x02MeisaiData.M_HtsC22x02Meisai)
        dsCalc.Merge(HtsNofushoOutputData.HtsYoteiDofukenData.M_HtsYoteiDofuken)
        dsCalc.Merge(HtsNofushoOutputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2)
        dsCalc.Merge(HtsNofushoOutputData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo)
        dsCalc.Merge(HtsNofushoOutputData.HtsC20x03xData.M_HtsC20x03)
        dsCalc.Merge(HtsNofushoOutputData.HtsC20x03xMeisaiData.M_HtsC20x03Meisai)
        dsCalc.Merge(HtsNofushoOutputData.HtsC20x04MeisaiData.M_HtsC20x04Meisai)
        dsCalc.Merge(HtsNofushoOutputData.HtsC20x04x02Data.M_HtsC20x04x02)
        dsCalc.Merge(HtsNofushoOutputData.HtsC20x04x02MeisaiData.M_HtsC20x04x02Meisai)
        dsCalc.Merge(HtsNofushoOutputData.HtsY06x04x03xData.M_HtsY06x04x03)
        dsCalc.Merge(HtsNofushoOutputData.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho)
        dsCalc.Merge(HtsNofushoOutputData.CmmZeiritsuShiHojinData.M_CmmZeiritsuShiHojin)
        dsCalc.Merge(HtsNofushoOutputData.CmmZeiritsuShiKintoData.M_CmmZeiritsuShiKinto)
        dsCalc.Merge(HtsNofushoOutputData.CmmZeiritsuKenHojinData.M_CmmZeiritsuKenHojin)
        dsCalc.Merge(HtsNofushoOutputData.CmmZeiritsuKenKintoData.M_CmmZeiritsuKenKinto)
        dsCalc.Merge(HtsNofushoOutputData.CmmZeiritsuTokubetsukuKintoData.M_CmmZeiritsuTokubetsukuKinto)
        dsCalc.Merge(HtsNofushoOutputData.CmmZeiritsuGaikeiGaiData.M_CmmZeiritsuGaikeiGai)
        dsCalc.Merge(HtsNofushoOutputData.CmmZeiritsuGaikeiData.M_CmmZeiritsuGaikei)

        ' "0" selects NofushoDofukenCalc and any other value selects NofushoDofukenCalcSono2, so
        ' the format flag decides both the calculation and, through the helpers below, the record
        ' table.
        If tblHtsBasicInfo.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then
            dsRtn = HtsNofushoCalcSv.NofushoDofukenCalc(UserContext, dsCalc)
        Else
            dsRtn = HtsNofushoCalcSv.NofushoDofukenCalcSono2(UserContext, dsCalc)
        End If

        ' Each table is emptied and refilled row by row from dsRtn through ItemArray. The table
        ' objects held by HtsNofushoOutputData and by this page's fields therefore stay the same
        ' instances and see the new values.
        HtsNofushoOutputData.HtsBasicInfoData.M_HtsBasicInfo.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsBasicInfo").Rows.Count - 1
            Dim dr As HtsBasicInfoData.M_HtsBasicInfoRow

            dr = HtsNofushoOutputData.HtsBasicInfoData.M_HtsBasicInfo.NewM_HtsBasicInfoRow
            dr.ItemArray = CType(dsRtn.Tables("M_HtsBasicInfo").Rows(ctr), HtsBasicInfoData.M_HtsBasicInfoRow).ItemArray
            HtsNofushoOutputData.HtsBasicInfoData.M_HtsBasicInfo.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsInyoKamokuData.M_HtsInyoKamoku.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsInyoKamoku").Rows.Count - 1
            Dim dr As HtsInyoKamokuData.M_HtsInyoKamokuRow

            dr = HtsNofushoOutputData.HtsInyoKamokuData.M_HtsInyoKamoku.NewM_HtsInyoKamokuRow
            dr.ItemArray = CType(dsRtn.Tables("M_HtsInyoKamoku").Rows(ctr), HtsInyoKamokuData.M_HtsInyoKamokuRow).ItemArray
            HtsNofushoOutputData.HtsInyoKamokuData.M_HtsInyoKamoku.Rows.Add(dr)
        Next


        HtsNofushoOutputData.HtsBeppyoRelationData.M_HtsBeppyoRelation.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsBeppyoRelation").Rows.Count - 1
            Dim dr As HtsBeppyoRelationData.M_HtsBeppyoRelationRow

            dr = HtsNofushoOutputData.HtsBeppyoRelationData.M_HtsBeppyoRelation.NewM_HtsBeppyoRelationRow
            dr.ItemArray = CType(dsRtn.Tables("M_HtsBeppyoRelation").Rows(ctr), HtsBeppyoRelationData.M_HtsBeppyoRelationRow).ItemArray
            HtsNofushoOutputData.HtsBeppyoRelationData.M_HtsBeppyoRelation.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsBeppyoAutoTenki").Rows.Count - 1
            Dim dr As HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow

            dr = HtsNofushoOutputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki.NewM_HtsBeppyoAutoTenkiRow
            dr.ItemArray = CType(dsRtn.Tables("M_HtsBeppyoAutoTenki").Rows(ctr), HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow).ItemArray
            HtsNofushoOutputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsJigyoshoInfo").Rows.Count - 1
            Dim dr As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow

            dr = HtsNofushoOutputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.NewM_HtsJigyoshoInfoRow
            dr.ItemArray = CType(dsRtn.Tables("M_HtsJigyoshoInfo").Rows(ctr), HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow).ItemArray
            HtsNofushoOutputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Rows.Add(dr)
        Next

        ' tblHtsChihoBasicInfo refers to this same table, so the totals written by SetDataToSheet
        ' come from the refreshed row.
        HtsNofushoOutputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsChihoBasicInfo").Rows.Count - 1
            Dim dr As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow

            dr = HtsNofushoOutputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.NewM_HtsChihoBasicInfoRow
            dr.ItemArray = CType(dsRtn.Tables("M_HtsChihoBasicInfo").Rows(ctr), HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow).ItemArray
            HtsNofushoOutputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC06xData.M_HtsC06.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC06").Rows.Count - 1
            Dim dr As HtsC06Data.M_HtsC06Row

            dr = HtsNofushoOutputData.HtsC06xData.M_HtsC06.NewM_HtsC06Row
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC06").Rows(ctr), HtsC06Data.M_HtsC06Row).ItemArray
            HtsNofushoOutputData.HtsC06xData.M_HtsC06.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC06Sono2Data.M_HtsC06Sono2.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC06Sono2").Rows.Count - 1
            Dim dr As HtsC06Sono2Data.M_HtsC06Sono2Row

            dr = HtsNofushoOutputData.HtsC06Sono2Data.M_HtsC06Sono2.NewM_HtsC06Sono2Row
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC06Sono2").Rows(ctr), HtsC06Sono2Data.M_HtsC06Sono2Row).ItemArray
            HtsNofushoOutputData.HtsC06Sono2Data.M_HtsC06Sono2.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC06x02x05Data.M_HtsC06x02x05.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC06x02x05").Rows.Count - 1
            Dim dr As HtsC06x02x05Data.M_HtsC06x02x05Row

            dr = HtsNofushoOutputData.HtsC06x02x05Data.M_HtsC06x02x05.NewM_HtsC06x02x05Row
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC06x02x05").Rows(ctr), HtsC06x02x05Data.M_HtsC06x02x05Row).ItemArray
            HtsNofushoOutputData.HtsC06x02x05Data.M_HtsC06x02x05.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC06x02x05Meisai").Rows.Count - 1
            Dim dr As HtsC06x02x05MeisaiData.M_HtsC06x02x05MeisaiRow

            dr = HtsNofushoOutputData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.NewM_HtsC06x02x05MeisaiRow
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC06x02x05Meisai").Rows(ctr), HtsC06x02x05MeisaiData.M_HtsC06x02x05MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC06x04x03xData.M_HtsC06x04x03.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC06x04x03").Rows.Count - 1
            Dim dr As HtsC06x04x03Data.M_HtsC06x04x03Row

            dr = HtsNofushoOutputData.HtsC06x04x03xData.M_HtsC06x04x03.NewM_HtsC06x04x03Row
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC06x04x03").Rows(ctr), HtsC06x04x03Data.M_HtsC06x04x03Row).ItemArray
            HtsNofushoOutputData.HtsC06x04x03xData.M_HtsC06x04x03.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC06x05xData.M_HtsC06x05.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC06x05").Rows.Count - 1
            Dim dr As HtsC06x05Data.M_HtsC06x05Row

            dr = HtsNofushoOutputData.HtsC06x05xData.M_HtsC06x05.NewM_HtsC06x05Row
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC06x05").Rows(ctr), HtsC06x05Data.M_HtsC06x05Row).ItemArray
            HtsNofushoOutputData.HtsC06x05xData.M_HtsC06x05.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC06x05x02xData.M_HtsC06x05x02.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC06x05x02").Rows.Count - 1
            Dim dr As HtsC06x05x02Data.M_HtsC06x05x02Row

            dr = HtsNofushoOutputData.HtsC06x05x02xData.M_HtsC06x05x02.NewM_HtsC06x05x02Row
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC06x05x02").Rows(ctr), HtsC06x05x02Data.M_HtsC06x05x02Row).ItemArray
            HtsNofushoOutputData.HtsC06x05x02xData.M_HtsC06x05x02.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC06x05x02x02xData.M_HtsC06x05x02x02.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC06x05x02x02").Rows.Count - 1
            Dim dr As HtsC06x05x02x02Data.M_HtsC06x05x02x02Row

            dr = HtsNofushoOutputData.HtsC06x05x02x02xData.M_HtsC06x05x02x02.NewM_HtsC06x05x02x02Row
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC06x05x02x02").Rows(ctr), HtsC06x05x02x02Data.M_HtsC06x05x02x02Row).ItemArray
            HtsNofushoOutputData.HtsC06x05x02x02xData.M_HtsC06x05x02x02.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC06x05x02x03xData.M_HtsC06x05x02x03.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC06x05x02x03").Rows.Count - 1
            Dim dr As HtsC06x05x02x03Data.M_HtsC06x05x02x03Row

            dr = HtsNofushoOutputData.HtsC06x05x02x03xData.M_HtsC06x05x02x03.NewM_HtsC06x05x02x03Row
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC06x05x02x03").Rows(ctr), HtsC06x05x02x03Data.M_HtsC06x05x02x03Row).ItemArray
            HtsNofushoOutputData.HtsC06x05x02x03xData.M_HtsC06x05x02x03.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC06x05x02x04xData.M_HtsC06x05x02x04.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC06x05x02x04").Rows.Count - 1
            Dim dr As HtsC06x05x02x04Data.M_HtsC06x05x02x04Row

            dr = HtsNofushoOutputData.HtsC06x05x02x04xData.M_HtsC06x05x02x04.NewM_HtsC06x05x02x04Row
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC06x05x02x04").Rows(ctr), HtsC06x05x02x04Data.M_HtsC06x05x02x04Row).ItemArray
            HtsNofushoOutputData.HtsC06x05x02x04xData.M_HtsC06x05x02x04.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC06x05x02x04ZenkiMeisai").Rows.Count - 1
            Dim dr As HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisaiRow

            dr = HtsNofushoOutputData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai.NewM_HtsC06x05x02x04ZenkiMeisaiRow
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC06x05x02x04ZenkiMeisai").Rows(ctr), HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC06x05x02x04ToukiMeisai").Rows.Count - 1
            Dim dr As HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisaiRow

            dr = HtsNofushoOutputData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai.NewM_HtsC06x05x02x04ToukiMeisaiRow
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC06x05x02x04ToukiMeisai").Rows(ctr), HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC06x05x03xData.M_HtsC06x05x03.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC06x05x03").Rows.Count - 1
            Dim dr As HtsC06x05x03Data.M_HtsC06x05x03Row

            dr = HtsNofushoOutputData.HtsC06x05x03xData.M_HtsC06x05x03.NewM_HtsC06x05x03Row
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC06x05x03").Rows(ctr), HtsC06x05x03Data.M_HtsC06x05x03Row).ItemArray
            HtsNofushoOutputData.HtsC06x05x03xData.M_HtsC06x05x03.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC06x05x03Meisai").Rows.Count - 1
            Dim dr As HtsC06x05x03MeisaiData.M_HtsC06x05x03MeisaiRow

            dr = HtsNofushoOutputData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai.NewM_HtsC06x05x03MeisaiRow
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC06x05x03Meisai").Rows(ctr), HtsC06x05x03MeisaiData.M_HtsC06x05x03MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC06x05x03x02xData.M_HtsC06x05x03x02.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC06x05x03x02").Rows.Count - 1
            Dim dr As HtsC06x05x03x02Data.M_HtsC06x05x03x02Row

            dr = HtsNofushoOutputData.HtsC06x05x03x02xData.M_HtsC06x05x03x02.NewM_HtsC06x05x03x02Row
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC06x05x03x02").Rows(ctr), HtsC06x05x03x02Data.M_HtsC06x05x03x02Row).ItemArray
            HtsNofushoOutputData.HtsC06x05x03x02xData.M_HtsC06x05x03x02.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC06x05x03x02HihakenMeisai").Rows.Count - 1
            Dim dr As HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisaiRow

            dr = HtsNofushoOutputData.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai.NewM_HtsC06x05x03x02HihakenMeisaiRow
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC06x05x03x02HihakenMeisai").Rows(ctr), HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC06x05x03x02HakenMeisai").Rows.Count - 1
            Dim dr As HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisaiRow

            dr = HtsNofushoOutputData.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai.NewM_HtsC06x05x03x02HakenMeisaiRow
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC06x05x03x02HakenMeisai").Rows(ctr), HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC06x05x04xData.M_HtsC06x05x04.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC06x05x04").Rows.Count - 1
            Dim dr As HtsC06x05x04Data.M_HtsC06x05x04Row

            dr = HtsNofushoOutputData.HtsC06x05x04xData.M_HtsC06x05x04.NewM_HtsC06x05x04Row
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC06x05x04").Rows(ctr), HtsC06x05x04Data.M_HtsC06x05x04Row).ItemArray
            HtsNofushoOutputData.HtsC06x05x04xData.M_HtsC06x05x04.Rows.Add(dr)
        Next
        HtsNofushoOutputData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC06x05x04ShiharaiMeisai").Rows.Count - 1
            Dim dr As HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisaiRow

            dr = HtsNofushoOutputData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai.NewM_HtsC06x05x04ShiharaiMeisaiRow
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC06x05x04ShiharaiMeisai").Rows(ctr), HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC06x05x04UketoriMeisai").Rows.Count - 1
            Dim dr As HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisaiRow

            dr = HtsNofushoOutputData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai.NewM_HtsC06x05x04UketoriMeisaiRow
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC06x05x04UketoriMeisai").Rows(ctr), HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC06x05x05xData.M_HtsC06x05x05.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC06x05x05").Rows.Count - 1
            Dim dr As HtsC06x05x05Data.M_HtsC06x05x05Row

            dr = HtsNofushoOutputData.HtsC06x05x05xData.M_HtsC06x05x05.NewM_HtsC06x05x05Row
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC06x05x05").Rows(ctr), HtsC06x05x05Data.M_HtsC06x05x05Row).ItemArray
            HtsNofushoOutputData.HtsC06x05x05xData.M_HtsC06x05x05.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC06x05x05UketoriMeisai").Rows.Count - 1
            Dim dr As HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisaiRow

            dr = HtsNofushoOutputData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai.NewM_HtsC06x05x05UketoriMeisaiRow
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC06x05x05UketoriMeisai").Rows(ctr), HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC06x05x05ShiharaiMeisai").Rows.Count - 1
            Dim dr As HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisaiRow

            dr = HtsNofushoOutputData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai.NewM_HtsC06x05x05ShiharaiMeisaiRow
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC06x05x05ShiharaiMeisai").Rows(ctr), HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai.Rows.Add(dr)
        Next

        ' Refilled from M_HtsC06x06 in the returned DataSet in the same row-copy pattern as the
        ' tables above.
        HtsNofushoOutputData.HtsC06x06Data.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC06x06").Rows.Count - 1
            Dim dr As HtsC06x06Data.M_HtsC06x06Row

            dr = HtsNofushoOutputData.HtsC06x06Data.M_HtsC06x06.NewM_HtsC06x06Row
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC06x06").Rows(ctr), HtsC06x06Data.M_HtsC06x06Row).ItemArray
            HtsNofushoOutputData.HtsC06x06Data.M_HtsC06x06.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC06x06ShunyuMeisaiData.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC06x06ShunyuMeisai").Rows.Count - 1
            Dim dr As HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisaiRow

            dr = HtsNofushoOutputData.HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisai.NewM_HtsC06x06ShunyuMeisaiRow
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC06x06ShunyuMeisai").Rows(ctr), HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisai.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC06x06KojoMeisaiData.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC06x06KojoMeisai").Rows.Count - 1
            Dim dr As HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisaiRow

            dr = HtsNofushoOutputData.HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisai.NewM_HtsC06x06KojoMeisaiRow
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC06x06KojoMeisai").Rows(ctr), HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisai.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC06x09xData.M_HtsC06x09.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC06x09").Rows.Count - 1
            Dim dr As HtsC06x09Data.M_HtsC06x09Row

            dr = HtsNofushoOutputData.HtsC06x09xData.M_HtsC06x09.NewM_HtsC06x09Row
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC06x09").Rows(ctr), HtsC06x09Data.M_HtsC06x09Row).ItemArray
            HtsNofushoOutputData.HtsC06x09xData.M_HtsC06x09.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC06x09MeisaiData.M_HtsC06x09Meisai.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC06x09Meisai").Rows.Count - 1
            Dim dr As HtsC06x09MeisaiData.M_HtsC06x09MeisaiRow

            dr = HtsNofushoOutputData.HtsC06x09MeisaiData.M_HtsC06x09Meisai.NewM_HtsC06x09MeisaiRow
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC06x09Meisai").Rows(ctr), HtsC06x09MeisaiData.M_HtsC06x09MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x09MeisaiData.M_HtsC06x09Meisai.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC06x11xData.M_HtsC06x11.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC06x11").Rows.Count - 1
            Dim dr As HtsC06x11Data.M_HtsC06x11Row

            dr = HtsNofushoOutputData.HtsC06x11xData.M_HtsC06x11.NewM_HtsC06x11Row
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC06x11").Rows(ctr), HtsC06x11Data.M_HtsC06x11Row).ItemArray
            HtsNofushoOutputData.HtsC06x11xData.M_HtsC06x11.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC06x11MeisaiData.M_HtsC06x11Meisai.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC06x11Meisai").Rows.Count - 1
            Dim dr As HtsC06x11MeisaiData.M_HtsC06x11MeisaiRow

            dr = HtsNofushoOutputData.HtsC06x11MeisaiData.M_HtsC06x11Meisai.NewM_HtsC06x11MeisaiRow
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC06x11Meisai").Rows(ctr), HtsC06x11MeisaiData.M_HtsC06x11MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x11MeisaiData.M_HtsC06x11Meisai.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC06x14xData.M_HtsC06x14.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC06x14").Rows.Count - 1
            Dim dr As HtsC06x14Data.M_HtsC06x14Row

            dr = HtsNofushoOutputData.HtsC06x14xData.M_HtsC06x14.NewM_HtsC06x14Row
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC06x14").Rows(ctr), HtsC06x14Data.M_HtsC06x14Row).ItemArray
            HtsNofushoOutputData.HtsC06x14xData.M_HtsC06x14.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC07x02Data.M_HtsC07x02.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC07x02").Rows.Count - 1
            Dim dr As HtsC07x02Data.M_HtsC07x02Row

            dr = HtsNofushoOutputData.HtsC07x02Data.M_HtsC07x02.NewM_HtsC07x02Row
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC07x02").Rows(ctr), HtsC07x02Data.M_HtsC07x02Row).ItemArray
            HtsNofushoOutputData.HtsC07x02Data.M_HtsC07x02.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC07x02MeisaiData.M_HtsC07x02Meisai.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC07x02Meisai").Rows.Count - 1
            Dim dr As HtsC07x02MeisaiData.M_HtsC07x02MeisaiRow

            dr = HtsNofushoOutputData.HtsC07x02MeisaiData.M_HtsC07x02Meisai.NewM_HtsC07x02MeisaiRow
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC07x02Meisai").Rows(ctr), HtsC07x02MeisaiData.M_HtsC07x02MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC07x02MeisaiData.M_HtsC07x02Meisai.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC07x02Sono1Meisai").Rows.Count - 1
            Dim dr As HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1MeisaiRow

            dr = HtsNofushoOutputData.HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai.NewM_HtsC07x02Sono1MeisaiRow
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC07x02Sono1Meisai").Rows(ctr), HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC07x02Sono2Meisai").Rows.Count - 1
            Dim dr As HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2MeisaiRow

            dr = HtsNofushoOutputData.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai.NewM_HtsC07x02Sono2MeisaiRow
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC07x02Sono2Meisai").Rows(ctr), HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC07x02x01Data.M_HtsC07x02x01.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC07x02x01").Rows.Count - 1
            Dim dr As HtsC07x02x01Data.M_HtsC07x02x01Row

            dr = HtsNofushoOutputData.HtsC07x02x01Data.M_HtsC07x02x01.NewM_HtsC07x02x01Row
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC07x02x01").Rows(ctr), HtsC07x02x01Data.M_HtsC07x02x01Row).ItemArray
            HtsNofushoOutputData.HtsC07x02x01Data.M_HtsC07x02x01.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC07x02x01Meisai").Rows.Count - 1
            Dim dr As HtsC07x02x01MeisaiData.M_HtsC07x02x01MeisaiRow

            dr = HtsNofushoOutputData.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai.NewM_HtsC07x02x01MeisaiRow
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC07x02x01Meisai").Rows(ctr), HtsC07x02x01MeisaiData.M_HtsC07x02x01MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC07x02x02Data.M_HtsC07x02x02.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC07x02x02").Rows.Count - 1
            Dim dr As HtsC07x02x02Data.M_HtsC07x02x02Row

            dr = HtsNofushoOutputData.HtsC07x02x02Data.M_HtsC07x02x02.NewM_HtsC07x02x02Row
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC07x02x02").Rows(ctr), HtsC07x02x02Data.M_HtsC07x02x02Row).ItemArray
            HtsNofushoOutputData.HtsC07x02x02Data.M_HtsC07x02x02.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC07x02x02MeisaiData.M_HtsC07x02x02Meisai.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC07x02x02Meisai").Rows.Count - 1
            Dim dr As HtsC07x02x02MeisaiData.M_HtsC07x02x02MeisaiRow

            dr = HtsNofushoOutputData.HtsC07x02x02MeisaiData.M_HtsC07x02x02Meisai.NewM_HtsC07x02x02MeisaiRow
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC07x02x02Meisai").Rows(ctr), HtsC07x02x02MeisaiData.M_HtsC07x02x02MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC07x02x02MeisaiData.M_HtsC07x02x02Meisai.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC10xData.M_HtsC10.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC10").Rows.Count - 1
            Dim dr As HtsC10Data.M_HtsC10Row

            dr = HtsNofushoOutputData.HtsC10xData.M_HtsC10.NewM_HtsC10Row
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC10").Rows(ctr), HtsC10Data.M_HtsC10Row).ItemArray
            HtsNofushoOutputData.HtsC10xData.M_HtsC10.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC10xSeizoData.M_HtsC10xSeizo.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC10xSeizo").Rows.Count - 1
            Dim dr As HtsC10xSeizoData.M_HtsC10xSeizoRow

            dr = HtsNofushoOutputData.HtsC10xSeizoData.M_HtsC10xSeizo.NewM_HtsC10xSeizoRow
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC10xSeizo").Rows(ctr), HtsC10xSeizoData.M_HtsC10xSeizoRow).ItemArray
            HtsNofushoOutputData.HtsC10xSeizoData.M_HtsC10xSeizo.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC10xHiSeizo").Rows.Count - 1
            Dim dr As HtsC10xHiSeizoData.M_HtsC10xHiSeizoRow

            dr = HtsNofushoOutputData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo.NewM_HtsC10xHiSeizoRow
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC10xHiSeizo").Rows(ctr), HtsC10xHiSeizoData.M_HtsC10xHiSeizoRow).ItemArray
            HtsNofushoOutputData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC20MeisaiData.M_HtsC20Meisai.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC20Meisai").Rows.Count - 1
            Dim dr As HtsC20MeisaiData.M_HtsC20MeisaiRow

            dr = HtsNofushoOutputData.HtsC20MeisaiData.M_HtsC20Meisai.NewM_HtsC20MeisaiRow
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC20Meisai").Rows(ctr), HtsC20MeisaiData.M_HtsC20MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC20MeisaiData.M_HtsC20Meisai.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC20JigyoshoMeisai").Rows.Count - 1
            Dim dr As HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisaiRow

            dr = HtsNofushoOutputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.NewM_HtsC20JigyoshoMeisaiRow
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC20JigyoshoMeisai").Rows(ctr), HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.Rows.Add(dr)
        Next


        HtsNofushoOutputData.HtsC22x02xData.M_HtsC22x02.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC22x02").Rows.Count - 1
            Dim dr As HtsC22x02Data.M_HtsC22x02Row

            dr = HtsNofushoOutputData.HtsC22x02xData.M_HtsC22x02.NewM_HtsC22x02Row
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC22x02").Rows(ctr), HtsC22x02Data.M_HtsC22x02Row).ItemArray
            HtsNofushoOutputData.HtsC22x02xData.M_HtsC22x02.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC22x02MeisaiData.M_HtsC22x02Meisai.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC22x02Meisai").Rows.Count - 1
            Dim dr As HtsC22x02MeisaiData.M_HtsC22x02MeisaiRow

            dr = HtsNofushoOutputData.HtsC22x02MeisaiData.M_HtsC22x02Meisai.NewM_HtsC22x02MeisaiRow
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC22x02Meisai").Rows(ctr), HtsC22x02MeisaiData.M_HtsC22x02MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC22x02MeisaiData.M_HtsC22x02Meisai.Rows.Add(dr)
        Next


        ' The record tables are refilled in the result's row order, and that order fixes which
        ' column pair each record lands in on the next SetDataToSheet.
        HtsNofushoOutputData.HtsYoteiDofukenData.M_HtsYoteiDofuken.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsYoteiDofuken").Rows.Count - 1
            Dim dr As HtsYoteiDofukenData.M_HtsYoteiDofukenRow

            dr = HtsNofushoOutputData.HtsYoteiDofukenData.M_HtsYoteiDofuken.NewM_HtsYoteiDofukenRow
            dr.ItemArray = CType(dsRtn.Tables("M_HtsYoteiDofuken").Rows(ctr), HtsYoteiDofukenData.M_HtsYoteiDofukenRow).ItemArray
            HtsNofushoOutputData.HtsYoteiDofukenData.M_HtsYoteiDofuken.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsYoteiDofukenSono2").Rows.Count - 1
            Dim dr As HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2Row

            dr = HtsNofushoOutputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2.NewM_HtsYoteiDofukenSono2Row
            dr.ItemArray = CType(dsRtn.Tables("M_HtsYoteiDofukenSono2").Rows(ctr), HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2Row).ItemArray
            HtsNofushoOutputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsYoteiDofukenSono2Jiyo").Rows.Count - 1
            Dim dr As HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2JiyoRow

            dr = HtsNofushoOutputData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo.NewM_HtsYoteiDofukenSono2JiyoRow
            dr.ItemArray = CType(dsRtn.Tables("M_HtsYoteiDofukenSono2Jiyo").Rows(ctr), HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2JiyoRow).ItemArray
            HtsNofushoOutputData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC20x03xData.M_HtsC20x03.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC20x03").Rows.Count - 1
            Dim dr As HtsC20x03Data.M_HtsC20x03Row

            dr = HtsNofushoOutputData.HtsC20x03xData.M_HtsC20x03.NewM_HtsC20x03Row
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC20x03").Rows(ctr), HtsC20x03Data.M_HtsC20x03Row).ItemArray
            HtsNofushoOutputData.HtsC20x03xData.M_HtsC20x03.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC20x03xMeisaiData.M_HtsC20x03Meisai.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC20x03Meisai").Rows.Count - 1
            Dim dr As HtsC20x03MeisaiData.M_HtsC20x03MeisaiRow

            dr = HtsNofushoOutputData.HtsC20x03xMeisaiData.M_HtsC20x03Meisai.NewM_HtsC20x03MeisaiRow
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC20x03Meisai").Rows(ctr), HtsC20x03MeisaiData.M_HtsC20x03MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC20x03xMeisaiData.M_HtsC20x03Meisai.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC20x04MeisaiData.M_HtsC20x04Meisai.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC20x04Meisai").Rows.Count - 1
            Dim dr As HtsC20x04MeisaiData.M_HtsC20x04MeisaiRow

            dr = HtsNofushoOutputData.HtsC20x04MeisaiData.M_HtsC20x04Meisai.NewM_HtsC20x04MeisaiRow
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC20x04Meisai").Rows(ctr), HtsC20x04MeisaiData.M_HtsC20x04MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC20x04MeisaiData.M_HtsC20x04Meisai.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC20x04x02Data.M_HtsC20x04x02.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC20x04x02").Rows.Count - 1
            Dim dr As HtsC20x04x02Data.M_HtsC20x04x02Row

            dr = HtsNofushoOutputData.HtsC20x04x02Data.M_HtsC20x04x02.NewM_HtsC20x04x02Row
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC20x04x02").Rows(ctr), HtsC20x04x02Data.M_HtsC20x04x02Row).ItemArray
            HtsNofushoOutputData.HtsC20x04x02Data.M_HtsC20x04x02.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsC20x04x02MeisaiData.M_HtsC20x04x02Meisai.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsC20x04x02Meisai").Rows.Count - 1
            Dim dr As HtsC20x04x02MeisaiData.M_HtsC20x04x02MeisaiRow

            dr = HtsNofushoOutputData.HtsC20x04x02MeisaiData.M_HtsC20x04x02Meisai.NewM_HtsC20x04x02MeisaiRow
            dr.ItemArray = CType(dsRtn.Tables("M_HtsC20x04x02Meisai").Rows(ctr), HtsC20x04x02MeisaiData.M_HtsC20x04x02MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC20x04x02MeisaiData.M_HtsC20x04x02Meisai.Rows.Add(dr)
        Next

        HtsNofushoOutputData.HtsY06x04x03xData.M_HtsY06x04x03.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsY06x04x03").Rows.Count - 1
            Dim dr As HtsY06x04x03Data.M_HtsY06x04x03Row

            dr = HtsNofushoOutputData.HtsY06x04x03xData.M_HtsY06x04x03.NewM_HtsY06x04x03Row
            dr.ItemArray = CType(dsRtn.Tables("M_HtsY06x04x03").Rows(ctr), HtsY06x04x03Data.M_HtsY06x04x03Row).ItemArray
            HtsNofushoOutputData.HtsY06x04x03xData.M_HtsY06x04x03.Rows.Add(dr)
        Next
        'v80
        HtsNofushoOutputData.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho.Clear()
        For ctr = 0 To dsRtn.Tables("M_HtsIryoHojinKeisansho").Rows.Count - 1
            Dim dr As HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisanshoRow

            dr = HtsNofushoOutputData.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho.NewM_HtsIryoHojinKeisanshoRow
            dr.ItemArray = CType(dsRtn.Tables("M_HtsIryoHojinKeisansho").Rows(ctr), HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisanshoRow).ItemArray
            HtsNofushoOutputData.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho.Rows.Add(dr)
        Next

        ' Refills both sheets from the tables just replaced, so the values shown, including any
        ' overrides, reflect the calculation result.
        SetDataToSheet()
    End Sub
#End Region

    ''' <summary>
    ''' Sets the page's baseline function keys: help, previous/next, output instructions (F9), go to
    ''' confirmation, exit and exit all. F5 is disabled here and turned on per cell by the sheet's
    ''' EnteredCell and Enter handlers.
    ''' </summary>
    Private Sub InitFunctionButton()
        Dim baseFunction As JalnorexFunctionControl
        baseFunction = UIUtil.FindControl(Me.ParentForm, "uclBaseFunction")
        baseFunction.F1Enabled = True
        baseFunction.F1KeyText = "ヘルプ"
        baseFunction.F2Enabled = True
        baseFunction.F2KeyText = "前へ"
        baseFunction.F3Enabled = True
        baseFunction.F3KeyText = "次へ"
        baseFunction.F4Enabled = False
        baseFunction.F4KeyText = ""
        baseFunction.F5Enabled = False
        baseFunction.F5KeyText = ""
        baseFunction.F6Enabled = False
        baseFunction.F6KeyText = ""
        baseFunction.F7Enabled = False
        baseFunction.F7KeyText = ""
        baseFunction.F8Enabled = False
        baseFunction.F8KeyText = ""
        baseFunction.F9Enabled = True
        baseFunction.F9KeyText = "出力指示"
        baseFunction.F10Enabled = True
        baseFunction.F10KeyText = "確認へ"
        baseFunction.F11Enabled = False
        baseFunction.F11KeyText = ""
        baseFunction.F12Enabled = True
        baseFunction.F12KeyText = "終了"
        baseFunction.SF1Enabled = True
        baseFunction.SF1KeyText = "項目ﾍﾙﾌﾟ"
        baseFunction.SF2Enabled = False
        baseFunction.SF2KeyText = ""
        baseFunction.SF3Enabled = False
        baseFunction.SF3KeyText = ""
        baseFunction.SF4Enabled = False
        baseFunction.SF4KeyText = ""
        baseFunction.SF5Enabled = False
        baseFunction.SF5KeyText = ""
        baseFunction.SF6Enabled = False
        baseFunction.SF6KeyText = ""
        baseFunction.SF7Enabled = False
        baseFunction.SF7KeyText = ""
        baseFunction.SF8Enabled = False
        baseFunction.SF8KeyText = ""
        baseFunction.SF9Enabled = False
        baseFunction.SF9KeyText = ""
        baseFunction.SF10Enabled = False
        baseFunction.SF10KeyText = ""
        baseFunction.SF11Enabled = False
        baseFunction.SF11KeyText = ""
        baseFunction.SF12Enabled = True
        baseFunction.SF12KeyText = "全終了"
    End Sub

    ''' <summary>
    ''' JigyoYoshikiKbn "1" selects the Sono2 record table and any other value selects the standard
    ''' one. It reads row 0 of tblHtsBasicInfo, so that table must hold a row before any call.
    ''' </summary>
    Private Function GetRecordCount() As Integer
        If tblHtsBasicInfo.M_HtsBasicInfo(0).JigyoYoshikiKbn = "1" Then
            Return HtsNofushoOutputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2.Count
        End If
        Return HtsNofushoOutputData.HtsYoteiDofukenData.M_HtsYoteiDofuken.Count
    End Function

    ''' <summary>
    ''' Writes one field, looked up by name, in record row. The table is chosen by the same
    ''' JigyoYoshikiKbn rule as GetRecordCount, so every field name used in this page must exist in
    ''' both record tables.
    ''' </summary>
    Private Sub SetYoteiDofukenValue(ByVal row As Integer, ByVal fieldName As String, ByVal value As Object)
        If tblHtsBasicInfo.M_HtsBasicInfo(0).JigyoYoshikiKbn = "1" Then
            CType(HtsNofushoOutputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2(row), HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2Row).Item(fieldName) = value
        Else
            CType(HtsNofushoOutputData.HtsYoteiDofukenData.M_HtsYoteiDofuken(row), HtsYoteiDofukenData.M_HtsYoteiDofukenRow).Item(fieldName) = value
        End If
    End Sub

    ''' <summary>
    ''' Returns the raw field value, which may be DBNull. SetDataToSheet checks for that before it
    ''' defaults the Kbn flags.
    ''' </summary>
    Private Function GetYoteiDofukenObjectValue(ByVal row As Integer, ByVal fieldName As String) As Object
        If tblHtsBasicInfo.M_HtsBasicInfo(0).JigyoYoshikiKbn = "1" Then
            Return CType(HtsNofushoOutputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2(row), HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2Row).Item(fieldName)
        End If
        Return CType(HtsNofushoOutputData.HtsYoteiDofukenData.M_HtsYoteiDofuken(row), HtsYoteiDofukenData.M_HtsYoteiDofukenRow).Item(fieldName)
    End Function

    ''' <summary>
    ''' The value passes through NullReplace.NDec, and the result is what SetDataToSheet bounds and
    ''' shows in the amount cells.
    ''' </summary>
    Private Function GetYoteiDofukenDecimalValue(ByVal row As Integer, ByVal fieldName As String) As Decimal
        Return NullReplace.NDec(GetYoteiDofukenObjectValue(row, fieldName))
    End Function

    ''' <summary>
    ''' The value passes through NullReplace.NStr. SetDataToSheet uses it for text cells and for the
    ''' Length check on the bank number.
    ''' </summary>
    Private Function GetYoteiDofukenStringValue(ByVal row As Integer, ByVal fieldName As String) As String
        Return NullReplace.NStr(GetYoteiDofukenObjectValue(row, fieldName))
    End Function

    ''' <summary>
    ''' The value passes through NullReplace.NBool. SetDataToSheet uses it to choose between showing
    ''' a stored override or the computed value, and between write-only and normal cells.
    ''' </summary>
    Private Function GetYoteiDofukenBooleanValue(ByVal row As Integer, ByVal fieldName As String) As Boolean
        Return NullReplace.NBool(GetYoteiDofukenObjectValue(row, fieldName))
    End Function
End Class

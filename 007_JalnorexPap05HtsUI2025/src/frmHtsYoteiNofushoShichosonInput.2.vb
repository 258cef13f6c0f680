' Drives a tree page that edits a sheet in which each record takes a two-column block over 15
' rows. PageAfterSelect takes three tables back from the shared HtsNofushoOutputData, sizes the
' sheet to the record count, fills it and totals it. PageBeforeSelect and the F9 print path copy
' the sheet into those tables and hand them back. Between those calls, the cell and key handlers
' steer the cursor through each block and blank a zero in row 2. They also re-wrap row 15 text,
' open the bank guide on row 12 and recalculate after rows 6 to 11. Function buttons are enabled
' only on rows 1, 2 and 6 to 8.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Gsk.UI.ServiceGateway
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors
Imports GrapeCity.Win.ElTabelle.Layouting

Partial Public Class frmHtsYoteiNofushoShichosonInput
    Inherits frmHtsTreePageBase2

#Region " 設計時のコードのバックアップ "

#End Region

    '請求情報

    '地方公共団体

#Region "画面動作イベント処理"
    ''' <summary>
    ''' シートの表示が不要な時に使います
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean
        ' The sheet is copied into the tables before they are handed over, so the tables given to
        ' HtsNofushoOutputData carry the user's edits; PageAfterSelect reads the same three
        ' properties back on the next visit.
        Try
            'シートにうつっているちゃんとデータに
            SetSheetToData()

            HtsNofushoOutputData.CmmKomonsakiBankData = tblHtsCmmKomonsakiBank
            HtsNofushoOutputData.HtsC20x03xData = tblHtsC20x03x
            HtsNofushoOutputData.HtsChihoBasicInfoData = tblHtsChihoBasicInfo

        Catch ue As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。")
        End Try

    End Function

    ''' <summary>
    ''' シートの表示が必要な時に使われます
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()

        Try

            ' The tables must be restored before anything else, because the record count, the
            ' column layout and SetDataToSheet all read them.
            tblHtsCmmKomonsakiBank = HtsNofushoOutputData.CmmKomonsakiBankData
            tblHtsC20x03x = HtsNofushoOutputData.HtsC20x03xData
            tblHtsChihoBasicInfo = HtsNofushoOutputData.HtsChihoBasicInfoData

            ' One row of M_HtsC20x03 becomes one two-column block starting at column 2, so the
            ' wanted width is 2 + count * 2: 0 records give 2, 1 gives 4, 3 give 8.
            Dim intCount As Integer = tblHtsC20x03x.M_HtsC20x03.Rows.Count
            'BT - カレントの移動が起こるため。
            shtYoteiNofushoShichoson.Controller.IsFocusMoveOnEnter = False
            shtYoteiNofushoShichoson.Controller.IsMoveOnTab = False
            shtYoteiNofushoShichoson.Controller.InitCell()

            ' The layout is only changed when the width differs, so a revisit with the same count
            ' keeps the existing columns.
            If shtYoteiNofushoShichoson.MaxColumns <> (2 + (intCount * 2)) Then
                ' The fixed removals land on the target widths only from a five-column layout: 5 -
                ' 3 = 2 for no records and 5 - 1 = 4 for one. For more records, AddRecord is asked
                ' for count - 1 extra blocks.
                If intCount = 0 Then
                    '0件
                    shtYoteiNofushoShichoson.RemoveColumn(2, 3)
                ElseIf intCount = 1 Then
                    '1件
                    shtYoteiNofushoShichoson.RemoveColumn(4, 1)
                ElseIf intCount > 1 Then
                    'When 1< 
                    AddRecord(intCount - 1)
                End If
            End If

            '空いている欄にDisplayする
            If 0 < intCount Then
                'データが有る場合
                SetDataToSheet()
                '合計計算
                HtsNofushoShichosonCalc()

                ' 0019 Start改修分 (2010/04/16)
            Else
                'データない場合
                txtNofuShichoHojinzei.Value = 0
                ' With no records, SetDataToSheet and the calculation are skipped, so the total
                ' boxes are zeroed directly.
                txtNofuShichoKintowari.Value = 0
                txtNofuShichoEntaikin.Value = 0
                txtNofuShichoKoumoku.Value = 0
                txtNofuShichoGokei.Value = 0
                ' End Start改修分
            End If

            InitFunctionButton()

            Dim ws As New HtsFixGuideLogicGW
            ' The fixed guide text is looked up through the service gateway by this form's Name,
            ' and the same name is used again to pick the entry out of the returned data.
            Dim data As HtsFixGuideData = ws.GetGuideData(Me.UserContext, Me.Name)
            Me.lblKoteiGuide.Text = data.GetGuideinfo(Me.Name)
            Me.lblKoteiGuide.Font = New Drawing.Font(GetKoteiGuideFontFamily(), GetKoteiGuideFontSize)

            ' The observer is rebuilt on each visit. LeaveCell notifies it, and
            ' NofuBankNameGuide_GuideClose asks it how the guide was closed.
            Me.guiNofuBankNameObserver = New HtsGuideObserver(Me, Me.NofuBankNameGuide)

            Me.NofuBankNameGuide.GuideTitle = GetKomosakiBankGuideTitle()

            '最初の記録にフォーカスをあてる
            If 0 < intCount Then
                ' Position takes the column first, so this is the top row of the first record
                ' block.
                shtYoteiNofushoShichoson.ActivePosition = New Position(2, 1)
            End If

        Catch ue As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。")
        End Try

    End Sub

    Private Sub frmHtsYoteiNofushoShichosonInput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' The button's own Shift+Enter move is turned off at load. ProcessDialogKey below
            ' gives Shift+Enter from the button its own target on the sheet.
            Me.btnAffirmation.MoveShiftEnter = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。")
        End Try
    End Sub
#End Region

#Region "フォームのイベント処理"

    ''' <summary>
    ''' ダイアログキーブロセス
    ''' Tab、Shift+Tab、Shift+Enterで処理実行
    ''' </summary>
    ''' <param name="keyData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overloads Overrides Function ProcessDialogKey(ByVal keyData As Windows.Forms.Keys) As Boolean
        ' With no records there is no block to jump into, so keys keep their default handling.
        If tblHtsC20x03x.M_HtsC20x03.Count = 0 Then
            Return MyBase.ProcessDialogKey(keyData)
        End If
        ' Only keys pressed on btnAffirmation are redirected; everywhere else the base handling
        ' applies.
        If Me.ActiveControl.Name = btnAffirmation.Name Then

            'Tabで最初の列（最下部）に移る
            If keyData = Keys.Tab Then
                shtYoteiNofushoShichoson.ActivePosition = New Position(2, 1)
                shtYoteiNofushoShichoson.Focus()
                Return True
            End If

            'ShiftＴabで最後の記録の一番最後の項目へ移る
            If keyData = (Keys.LButton Or Keys.Back Or Keys.Shift) _
            OrElse keyData = (Keys.LButton Or Keys.MButton Or Keys.Back Or Keys.Shift) Then

                ' LButton (1) Or Back (8) is 9, the value of Tab, and adding MButton (4) gives 13,
                ' the value of Enter, so the test catches Shift+Tab and Shift+Enter. The target is
                ' row 15 of the last block, e.g. column 8 - 2 = 6 when there are three records.
                shtYoteiNofushoShichoson.ActivePosition = New Position(shtYoteiNofushoShichoson.MaxColumns - 2, 15)
                shtYoteiNofushoShichoson.Focus()
                Return True
            End If

        End If

        Return MyBase.ProcessDialogKey(keyData)

    End Function

    Private Sub shtYoteiNofushoShichoson_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
               Handles shtYoteiNofushoShichoson.Enter

        Try
            ' While row 15 is being edited, its line breaks are removed and input is capped at 40
            ' characters. Leave and LeaveCell raise the cap to 42, which is 40 plus the two
            ' characters of a CR/LF pair, and then rewrite the text with StrCrLfEdit.
            If shtYoteiNofushoShichoson.ActivePosition.Row = 15 Then
                shtYoteiNofushoShichoson.ActiveCell.Text = strNoCrLfEdit(shtYoteiNofushoShichoson.ActiveCell.Text)
                Dim objEditor As New TextEditor
                objEditor = shtYoteiNofushoShichoson.ActiveCell.Editor
                objEditor.MaxLength = 40
                shtYoteiNofushoShichoson.ActiveCell.Editor = objEditor
            End If

            ' Function buttons are enabled only on rows 1, 2 and 6 to 8. Every other row returns
            ' early, and the buttons stay in the state left by the last Leave or LeaveCell.
            Select Case shtYoteiNofushoShichoson.ActivePosition.Row
                Case 1, 2
                    '処理なし
                Case 3, 4, 5
                    Exit Sub
                Case 6, 7, 8
                    '処理なし
                Case Else
                    Exit Sub
            End Select

            '機能ボタン使用可
            Me.EnabledFunction()

        Catch ue As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ue.Message, ue))
        End Try

    End Sub

    Private Sub shtYoteiNofushoShichoson_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles shtYoteiNofushoShichoson.Leave

        Try
            '15行目の場合は項目全てを表示する
            Dim KomSaki As Position = shtYoteiNofushoShichoson.ActivePosition
            ' This repeats the row 15 handling of LeaveCell, because leaving the whole sheet may
            ' not pass through LeaveCell.
            If KomSaki.Row = 15 Then
                Dim objEditor As New TextEditor
                objEditor = shtYoteiNofushoShichoson.ActiveCell.Editor
                objEditor.MaxLength = 42
                shtYoteiNofushoShichoson.ActiveCell.Editor = objEditor

                shtYoteiNofushoShichoson.ActiveCell.Text = StrCrLfEdit(shtYoteiNofushoShichoson.ActiveCell.Text, 20)
            End If

            '金額計算
            If KomSaki.Row < 12 AndAlso 5 < KomSaki.Row Then
                ' Rows 6 to 11 feed the totals, so leaving any of them recalculates.
                HtsNofushoShichosonCalc()
            End If

            '機能ボタン使用不可
            Me.DisabledFunction()

        Catch ue As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ue.Message, ue))
        End Try

    End Sub

    Private Sub frmHtsYoteiNofushoShichosonInput_EnteredCell(ByVal sender As Object, ByVal e As System.EventArgs) _
               Handles shtYoteiNofushoShichoson.EnteredCell

        Try

            ' In row 12 the even column of each block holds the bank code, so only that cell opens
            ' the bank name guide. The odd column beside it receives the name.
            If shtYoteiNofushoShichoson.ActivePosition.Row = 12 Then
                If shtYoteiNofushoShichoson.ActivePosition.Column Mod 2 = 0 Then
                    ShowNofuBankNameGuide()
                End If
            End If

            ' This uses the same row 15 and button rules as shtYoteiNofushoShichoson_Enter,
            ' applied on each cell move inside the sheet.
            If shtYoteiNofushoShichoson.ActivePosition.Row = 15 Then
                shtYoteiNofushoShichoson.ActiveCell.Text = strNoCrLfEdit(shtYoteiNofushoShichoson.ActiveCell.Text)
                Dim objEditor As New TextEditor
                objEditor = shtYoteiNofushoShichoson.ActiveCell.Editor
                objEditor.MaxLength = 40
                shtYoteiNofushoShichoson.ActiveCell.Editor = objEditor
            End If

            Select Case shtYoteiNofushoShichoson.ActivePosition.Row
                Case 1, 2
                    '処理なし
                Case 3, 4, 5
                    Exit Sub
                Case 6, 7, 8
                    '処理なし
                Case Else
                    Exit Sub
            End Select

            '機能ボタン使用可
            Me.EnabledFunction()

        Catch ue As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。")
        End Try

    End Sub

    Private Sub shtYoteiNofushoShichoson_LeaveCell(ByVal sender As Object, ByVal e As LeaveCellEventArgs) _
                Handles shtYoteiNofushoShichoson.LeaveCell

        Try

            '機能ボタン使用不可
            Me.DisabledFunction()

            Dim KomSaki As Position = shtYoteiNofushoShichoson.ActivePosition

            ' In the count field of row 2, a zero is replaced with DBNull so the cell shows blank.
            ' Modified is cleared so the check runs again only after the next edit.
            If KomSaki.Row = 2 AndAlso shtYoteiNofushoShichoson.Modified = True Then
                '申告回数
                If NInt(shtYoteiNofushoShichoson.GetDBValue(KomSaki)) = 0 Then
                    HtsCommon.SetNValue(shtYoteiNofushoShichoson, KomSaki, DBNull.Value)
                End If

                shtYoteiNofushoShichoson.Modified = False
            ElseIf KomSaki.Row = 15 Then
                Dim objEditor As New TextEditor
                objEditor = shtYoteiNofushoShichoson.ActiveCell.Editor
                objEditor.MaxLength = 42
                shtYoteiNofushoShichoson.ActiveCell.Editor = objEditor

                shtYoteiNofushoShichoson.ActiveCell.Text = StrCrLfEdit(shtYoteiNofushoShichoson.ActiveCell.Text, 20)
            End If

            ' Leaving the row 12 code cell by mouse click is reported to the guide observer, which
            ' records how the guide was left.
            If KomSaki.Row = 12 AndAlso KomSaki.Column Mod 2 = 0 AndAlso e.MoveStatus = MoveStatus.MouseClick Then
                guiNofuBankNameObserver.Notify(HtsGuideObserver.NotifyShurui.MoveStatusMouseClick)
            End If

            '金額計算
            If KomSaki.Row < 12 AndAlso 5 < KomSaki.Row Then
                HtsNofushoShichosonCalc()
            End If

        Catch ue As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。")
        End Try

    End Sub

    Private Sub shtYoteiNofushoShichoson_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
                 Handles shtYoteiNofushoShichoson.KeyDown

        Try

            Dim KomSaki As Position = shtYoteiNofushoShichoson.ActivePosition
            Dim intColumn As Integer = KomSaki.Column
            Dim intRow As Integer = KomSaki.Row

            ' With no records the sheet has no cells to walk, so Tab goes straight to the button
            ' and other keys are ignored.
            If tblHtsC20x03x.M_HtsC20x03.Count = 0 Then
                If e.KeyCode = Keys.Tab Then
                    Me.btnAffirmation.Focus()
                End If
                Exit Sub
            End If

            If e.KeyCode = Keys.Enter OrElse _
               e.KeyCode = Keys.Tab Then

                ' Enter or Tab walks down a block and then on to the next block. Row 10 skips to
                ' 12, and row 12 goes to row 13 of the code column. For example, Enter at column 3
                ' row 12 moves to column 2 row 13.
                If e.Shift = False Then
                    'エンター
                    Select Case intRow
                        ' Row 15 is the last row of a block, so the cursor moves to row 1 of the
                        ' block two columns to the right.
                        Case 15
                            intColumn += 2
                            intRow = 1
                        Case 12
                            'タテの場合にのみ右へ移動
                            If intColumn Mod 2 = 0 Then
                                Exit Sub
                            End If
                            intColumn -= 1
                            intRow = 13
                        Case 10
                            intRow = 12
                        Case Else
                            intRow += 1
                    End Select

                Else
                    'シフトエンター
                    Select Case intRow
                        ' Shift moves upwards in reverse order. Row 1 goes to row 15 of the
                        ' previous block, and row 13 goes to the row 12 name cell. From there
                        ' another Shift moves to the code cell on the same row.
                        Case 1
                            intColumn -= 2
                            intRow = 15
                        Case 13
                            intRow = 12
                            intColumn += 1
                        Case 12
                            'タテの場合にのみ右へ移動
                            If intColumn Mod 2 = 0 Then
                                Exit Sub
                            End If
                            intColumn -= 1
                        Case Else
                            intRow -= 1
                    End Select

                End If

                ' The key is marked handled before the bounds check, so the sheet never moves the
                ' cursor by itself.
                e.Handled = True

                ' A move past either end of the blocks goes to the button instead. With three
                ' records, MaxColumns is 8: Enter on column 6 row 15 gives column 8, and
                ' Shift+Enter on column 2 row 1 gives column 0. Both hand focus to btnAffirmation.
                If shtYoteiNofushoShichoson.MaxColumns = intColumn OrElse intColumn < 2 Then
                    Me.btnAffirmation.Focus()
                    Exit Sub
                End If
                shtYoteiNofushoShichoson.ActivePosition = New Position(intColumn, intRow)

            End If

            'セル移動
            '備考欄での移動
            If e.KeyCode = Keys.Up AndAlso intRow = 14 Then
                ' Row 14 uses a mask editor, so Up and Down are taken over here and move straight
                ' to rows 13 and 15.
                intRow -= 1
                e.Handled = True
                shtYoteiNofushoShichoson.ActivePosition = New Position(intColumn, intRow)
            End If

            If e.KeyCode = Keys.Down AndAlso intRow = 14 Then
                intRow += 1
                e.Handled = True
                shtYoteiNofushoShichoson.ActivePosition = New Position(intColumn, intRow)
            End If

            ' Left on row 14 first clears an active selection without moving. Only when nothing is
            ' selected does it move to the same row of the previous block, and it stays put in the
            ' first block.
            If e.KeyCode = Keys.Left AndAlso intRow = 14 Then
                Dim objMask As MaskEditor = shtYoteiNofushoShichoson.ActiveCell.Editor
                If objMask.SelectionLength <> 0 Then
                    shtYoteiNofushoShichoson.Controller.SetCellSelectAll(shtYoteiNofushoShichoson.ActivePosition, False)
                Else
                    If intColumn = 2 Then Exit Sub

                    intColumn -= 2
                    e.Handled = True
                    shtYoteiNofushoShichoson.ActivePosition = New Position(intColumn, intRow)
                End If

            End If

            If e.KeyCode = Keys.Right And intRow = 14 Then
                Dim objMask As MaskEditor = shtYoteiNofushoShichoson.ActiveCell.Editor
                ' Right moves to the next block only when the mask editor's caret is at position 8
                ' and the cell is not in the last block. Otherwise the key stays with the editor.
                If objMask.CursorPosition <> 8 Then Exit Sub
                If intColumn = (shtYoteiNofushoShichoson.MaxColumns - 2) Then Exit Sub

                intColumn += 2
                e.Handled = True
                shtYoteiNofushoShichoson.ActivePosition = New Position(intColumn, intRow)
            End If

        Catch ue As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。")
        End Try

    End Sub

    Private Sub shtYoteiNofushoShichoson_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
                Handles shtYoteiNofushoShichoson.Validating

        Try

            Dim KomSaki As Position = shtYoteiNofushoShichoson.ActivePosition

            ' This applies the zero-to-blank rule for row 2 when focus leaves by validation, and
            ' the numeric check keeps NInt away from non-numeric text.
            If shtYoteiNofushoShichoson.Modified = True Then
                If KomSaki.Row = 2 AndAlso _
                   IsNumeric(shtYoteiNofushoShichoson.GetDBValue(KomSaki)) AndAlso _
                   NInt(shtYoteiNofushoShichoson.GetDBValue(KomSaki)) = 0 Then
                    '申告回数
                    HtsCommon.SetNValue(shtYoteiNofushoShichoson, KomSaki, DBNull.Value)
                End If

                'バリデートした後 再度判定
                shtYoteiNofushoShichoson.Modified = False
            End If

        Catch ue As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。")
        End Try

    End Sub

    Private Sub NofuBankNameGuide_GuideClose(ByVal SelectData As JalnorexGuide.GuideRowData, ByVal IsOKClose As Boolean) _
                                             Handles NofuBankNameGuide.GuideClose

        Try
            Dim KomSaki As Position

            ' KomSaki is the row 12 code cell that opened the guide. The code is cleared whether
            ' the guide returns OK or is cancelled.
            KomSaki = shtYoteiNofushoShichoson.ActivePosition
            'まずBackSpaceキー
            shtYoteiNofushoShichoson.KeyAction(KeyAction.BackSpace)
            'ガイドコードは金融機関番号だが代入はしない（取消でも帰ってくる）
            shtYoteiNofushoShichoson(KomSaki.Column, KomSaki.Row).Value = Nothing

            Dim guiResult As HtsGuideObserver.GuideResult = Me.guiNofuBankNameObserver.GetGuideCloseInfo(SelectData, IsOKClose)

            '金融機関名称
            If guiResult.NameSelected Then
                'ソートがかかるので再取得
                Dim tbl As Data.DataRow() = tblHtsCmmKomonsakiBank.M_CmmKomonsakiBank.Select("", "BankID ASC")
                ' Rows are re-read in BankID order because the table may have been re-sorted, and
                ' the returned Code is used as a 1-based position in that order. For example, Code
                ' "3" takes tbl(2), the third bank by BankID.
                shtYoteiNofushoShichoson(KomSaki.Column + 1, KomSaki.Row).Text = tbl(CInt(SelectData.Code) - 1).Item("BankName").ToString
                ' The branch name goes in the code column one row down, which is row 13 of the
                ' same block.
                shtYoteiNofushoShichoson(KomSaki.Column, KomSaki.Row + 1).Text = tbl(CInt(SelectData.Code) - 1).Item("ShitenName").ToString
            End If

            ' Focus follows the observer's verdict. PrevControl returns to row 10, which matches
            ' the Enter order that jumps from 10 to 12. NameControl moves to the name cell beside
            ' the code.
            Select Case guiResult.FocusInfo
                Case HtsGuideObserver.FocusMethod.PrevControl
                    shtYoteiNofushoShichoson.ActivePosition = New Position(KomSaki.Column, KomSaki.Row - 2)

                Case HtsGuideObserver.FocusMethod.NameControl
                    shtYoteiNofushoShichoson.ActivePosition = New Position(KomSaki.Column + 1, KomSaki.Row)

                Case HtsGuideObserver.FocusMethod.NextControl
                    If SelectData.Name <> "" Then
                        ' A successful selection moves on to row 14 of the code column, past the
                        ' branch name that was just filled in row 13.
                        shtYoteiNofushoShichoson.ActivePosition = New Position(KomSaki.Column, KomSaki.Row + 2)
                        Exit Select
                    End If

                    'コードエラーは名称にエラーが表示されている
                    If SelectData.Name = "" Then
                        ' An empty name means the code was not found, and the error shows on the
                        ' name cell, so focus goes there.
                        shtYoteiNofushoShichoson.ActivePosition = New Position(KomSaki.Column + 1, KomSaki.Row)
                        Exit Select
                    End If

                Case HtsGuideObserver.FocusMethod.MouseClick
                    '処理なし
            End Select

        Catch ue As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。")
        End Try

    End Sub

#End Region

#Region "ファンクションキー処理"

    ''' <summary>
    ''' F5キー押下時の処理
    ''' 【RegisterFunctionKey】
    ''' Area：表示（鉛筆）
    ''' Name：F5 編集不可
    ''' CheckModeOnly:False
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsYoteiNofushoShichosonInput_F5KeyDown() _
                Handles Me.F5KeyDown
        Try
            ' F5 flips the write-only flag of the active cell. The totals are recalculated only
            ' when the flag is turned off, i.e. when ret was True before the flip.
            Dim ret As Boolean = shtYoteiNofushoShichoson.Controller.IsCellWriteOnly(shtYoteiNofushoShichoson.ActivePosition)
            shtYoteiNofushoShichoson.Controller.SetCellWriteOnly(shtYoteiNofushoShichoson.ActivePosition, Not ret)
            If ret = True Then
                '次なっているのに編集不可でなくなった時
                HtsNofushoShichosonCalc()
            End If
        Catch ue As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。")
        End Try
    End Sub
#End Region

#Region "印刷処理"

    ''' <summary>
    ''' F9キー押下時の処理
    ''' 【RegisterFunctionKey】
    ''' Area：印刷
    ''' Name：F9 帳票
    ''' CheckModeOnly:True
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsYoteiNofushoShichosonInput_F9KeyDown() _
                Handles Me.F9KeyDown

        Try
            '画面を開くときのカーソル設定に戻す
            If 0 < tblHtsC20x03x.M_HtsC20x03.Count Then
                ' The cursor is reset to the opening cell when there are records. Focus then moves
                ' off the sheet to lblTitle, which raises the sheet's Leave handling before
                ' SetSheetToData copies the sheet into the tables.
                shtYoteiNofushoShichoson.ActivePosition = New Position(2, 1)
            End If

            'lblTitleにカーソルを移動
            lblTitle.Focus()

            '画面のシートデータを内部プロパティに退避
            SetSheetToData()

            '帳票処理に渡すデータをデータホルダに格納
            Dim dataHolderOutput As New HtsReportDataHolder
            ' The print dialog receives the saved detail, client, basic and office data from the
            ' shared holder, plus the table just refreshed from the sheet.
            dataHolderOutput.HtsC20x03xMeisaiData = HtsNofushoOutputData.HtsC20x03xMeisaiData
            dataHolderOutput.HtsC20x03xData = tblHtsC20x03x
            dataHolderOutput.CmmKomonsakiInfoData = HtsNofushoOutputData.CmmKomonsakiInfoData
            dataHolderOutput.HtsBasicInfoData = HtsNofushoOutputData.HtsBasicInfoData
            dataHolderOutput.HtsJigyoshoInfoData = HtsNofushoOutputData.HtsJigyoshoInfoData
            ' The local-government table is not put in the report holder; it is written back to
            ' the shared HtsNofushoOutputData instead.
            HtsNofushoOutputData.HtsChihoBasicInfoData = tblHtsChihoBasicInfo

            ' The output form runs as a modal dialog under this page's TreeBase, so the reload
            ' below happens only after it closes.
            FormController.Instance.ShowDialog(New frmHtsYoteiNofushoShichosonOutput _
                                              , Me.TreeBase _
                                              , dataHolderOutput)

            '地方公共団体データを格納
            Dim businessLogic As New HtsChihoPrintSetBusinessLogicGW()
            ' tblHtsChihoBasicInfo is replaced by a fresh read from the service after the dialog;
            ' HtsNofushoOutputData receives it at once, so the recalculation and the sheet use one table.
            Dim ResultData As HtsChihoPrintSetData = businessLogic.GetData(Me.UserContext)
            'データの受け渡し（地方公共団体データ）
            tblHtsChihoBasicInfo = ResultData.HtsChihoBasicInfoData
            HtsNofushoOutputData.HtsChihoBasicInfoData = tblHtsChihoBasicInfo
        Catch ue As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。")
        End Try
    End Sub

#End Region


End Class

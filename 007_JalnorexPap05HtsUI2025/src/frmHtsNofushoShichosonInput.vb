' Input page for a sheet in which each row of M_HtsC20Meisai takes two adjacent columns, starting
' at column 2, over sheet rows 1 to 15. When the page is left, PageBeforeSelect copies the sheet
' into the tables and parks them in the shared HtsNofushoOutputData holder. When the page is
' shown, PageAfterSelect takes them back, sizes the sheet to the record count, fills it and
' computes the totals. The cell events then handle several things: a custom Enter/Tab order across
' record columns, line-break formatting of row 15, recalculation after rows 6 to 11 and a bank
' guide on row 12. F5 toggles the write-only state of a cell, and F9 opens the output dialog and
' reloads the regional data afterwards.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Hts.Data2025
Imports GrapeCity.Win.ElTabelle
Imports System.ComponentModel
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.ElTabelle.Editors
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Library


Partial Public Class frmHtsNofushoShichosonInput
	Inherits frmHtsTreePageBase2

#Region "フィールド定義"

#End Region

#Region "リンクメソッド"

	''' <summary>
	''' 画面展開時に呼ばれます
	''' </summary>
	Protected Overrides Function PageBeforeSelect() As Boolean

		Try

			' The sheet must be copied back into the tables before they are handed to the holder,
			' or the page that reads them next gets stale values.
			SetSheetToData()

			HtsNofushoOutputData.CmmKomonsakiBankData = tblHtsCmmKomonsakiBank

			HtsNofushoOutputData.HtsC20MeisaiData = Me.tblHtsC20Meisai
			HtsNofushoOutputData.HtsChihoBasicInfoData = Me.tblHtsChihoBasicInfo
		Catch ex As Exception
			ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

		End Try

	End Function

	''' <summary>
	''' 画面展開後に呼ばれます
	''' </summary>
	Protected Overrides Sub PageAfterSelect()

		Try

			' Reverses PageBeforeSelect. The holder is the only source for these tables here, so
			' it must already be filled before the page is shown.
			tblHtsCmmKomonsakiBank = HtsNofushoOutputData.CmmKomonsakiBankData

			Me.tblHtsC20Meisai = HtsNofushoOutputData.HtsC20MeisaiData
			Me.tblHtsChihoBasicInfo = HtsNofushoOutputData.HtsChihoBasicInfoData

			Me.tblHtsBasicInfo = HtsNofushoOutputData.HtsBasicInfoData

			Dim recordCnt As Integer = Me.tblHtsC20Meisai.M_HtsC20Meisai.Rows.Count



			'Enterで移動しない
			shtNofushoShichoson.Controller.IsFocusMoveOnEnter = False
			shtNofushoShichoson.Controller.IsMoveOnTab = False

			shtNofushoShichoson.Controller.InitCell()


			' Each record needs two columns plus the leading column, so 3 records expect 8
			' columns. When the count differs, columns are removed for 0 or 1 record, and
			' AddRecord adds the records beyond the first.
			If Me.shtNofushoShichoson.MaxColumns <> (2 + recordCnt * 2) Then
				'データとシートの列数が異なり0行の場合をケア
				If recordCnt = 0 Then
					Me.shtNofushoShichoson.RemoveColumn(2, 3, False)
				ElseIf recordCnt = 1 Then
					Me.shtNofushoShichoson.RemoveColumn(4, 1, False)
				ElseIf 1 < recordCnt Then
					AddRecord(recordCnt - 1)
				End If
			End If

			' With no records there is nothing to calculate, so the five total boxes are zeroed
			' instead.
			If 0 < recordCnt Then
				SetDataToSheet()

				HtsNofushoShichosonCalc()
			Else
				Me.txtNofuShichoHojinzei.Value = 0D
				Me.txtNofuShichoKintowari.Value = 0D
				Me.txtNofuShichoEntaikin.Value = 0D
				Me.txtNofuShichoKoumoku.Value = 0D
				Me.txtNofuShichoGokei.Value = 0D
			End If

			InitFunctionButton()


			Dim bizGateway As New HtsFixGuideLogicGW
			Dim MainGuideData As HtsFixGuideData = bizGateway.GetGuideData(UserContext, Me.Name)

			lblKoteiGuide.Text = MainGuideData.GetGuideinfo(Me.Name)

			Me.lblKoteiGuide.Font = New Font(HtsCommon.GetKoteiGuideFontFamily, HtsCommon.GetKoteiGuideFontSize)


			' The observer ties the bank guide to this form. ShowNofuBankNameGuide, LeaveCell and
			' GuideClose all rely on it existing once the page is shown.
			guiNofuBankNameObserver = New HtsGuideObserver(Me, NofuBankNameGuide)

			NofuBankNameGuide.GuideTitle = Me.GetKomosakiBankGuideTitle

			' Column 2, row 1 is the first cell of the first record. It only exists when there is
			' at least one record.
			If 0 < recordCnt Then
				Me.shtNofushoShichoson.ActivePosition = New Position(2, 1)
			End If

		Catch ex As Exception
			ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try

	End Sub


#End Region


#Region "IControlUserイベント"

	''' <summary>
	''' Enter押下時に無効とする
	''' </summary>
	Private Sub frmHtsNofushoShichosonInput_Load(sender As Object, e As EventArgs) Handles MyBase.Load

		Try

			btnAffirmation.MoveShiftEnter = False
		Catch ex As Exception
			ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try

	End Sub

	Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
		' With no records there is no cell to wrap to, so keys get default handling.
		If Me.tblHtsC20Meisai.M_HtsC20Meisai.Rows.Count = 0 Then
			Return MyBase.ProcessDialogKey(keyData)
		End If

		' Tab from the confirm button wraps to the first cell. Shift+Tab or Shift+Enter wraps
		' to row 15 of the last record, which starts at MaxColumns - 2.
		If Me.ActiveControl.Name = btnAffirmation.Name Then
			If keyData = Keys.Tab Then
				Me.shtNofushoShichoson.ActivePosition = New Position(2, 1)
				Me.shtNofushoShichoson.Focus()
				Return True
			ElseIf keyData = (Keys.Tab Or Keys.Shift) OrElse keyData = (Keys.Return Or Keys.Shift) Then
				Me.shtNofushoShichoson.ActivePosition = New Position(Me.shtNofushoShichoson.MaxColumns - 2, 15)
				Me.shtNofushoShichoson.Focus()
				Return True
			End If
		End If
		Return MyBase.ProcessDialogKey(keyData)
	End Function

	Private Sub shtNofushoShichoson_Enter(sender As Object, e As EventArgs) Handles shtNofushoShichoson.Enter
		Try
			' Row 15 text is edited without line breaks and limited to 40 characters. Leave and
			' LeaveCell restore the break form at width 20, with a limit of 42.
			If Me.shtNofushoShichoson.ActivePosition.Row = 15 Then
				Me.shtNofushoShichoson.ActiveCell.Text = strNoCrLfEdit(Me.shtNofushoShichoson.ActiveCell.Text)
				Dim txt As New TextEditor
				txt = Me.shtNofushoShichoson.ActiveCell.Editor
				txt.MaxLength = 40
				Me.shtNofushoShichoson.ActiveCell.Editor = txt
			End If

			' Function buttons are enabled only for rows 1, 2 and 6 to 8. Any other row returns
			' here.
			Select Case Me.shtNofushoShichoson.ActivePosition.Row
				Case 1, 2, 6 To 8
				Case Else : Return
			End Select

			Call EnabledFunction()


		Catch ex As Exception
			ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try
	End Sub

	Private Sub shtNofushoShichoson_Leave(sender As Object, e As EventArgs) Handles shtNofushoShichoson.Leave
		Try
			Dim pos As Position = Me.shtNofushoShichoson.ActivePosition
			' Re-inserts line breaks into row 15 text. The limit is raised to 42 first, so the
			' added break fits beside the 40 typed characters.
			If pos.Row = 15 Then
				Dim txt As New TextEditor
				txt = Me.shtNofushoShichoson.ActiveCell.Editor
				txt.MaxLength = 42
				Me.shtNofushoShichoson.ActiveCell.Editor = txt

				Me.shtNofushoShichoson.ActiveCell.Text = StrCrLfEdit(Me.shtNofushoShichoson.ActiveCell.Text, 20)
			End If


			' Rows 6 to 11 feed the totals, so leaving one of them recalculates.
			If pos.Row < 12 AndAlso 5 < pos.Row Then
				HtsNofushoShichosonCalc()
			End If

			Call DisabledFunction()

		Catch ex As Exception
			ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try
	End Sub

	Private Sub shtNofushoShichoson_EnteredCell(sender As Object, e As EventArgs) Handles shtNofushoShichoson.EnteredCell
		Try
			' Row 12 in an even column is a record's bank code cell, because record pairs start at
			' column 2. Entering it opens the bank guide.
			If Me.shtNofushoShichoson.ActivePosition.Row = 12 AndAlso Me.shtNofushoShichoson.ActivePosition.Column Mod 2 = 0 Then
				ShowNofuBankNameGuide()
			End If

			If Me.shtNofushoShichoson.ActivePosition.Row = 15 Then
				Me.shtNofushoShichoson.ActiveCell.Text = strNoCrLfEdit(Me.shtNofushoShichoson.ActiveCell.Text)
				Dim txt As New TextEditor
				txt = Me.shtNofushoShichoson.ActiveCell.Editor
				txt.MaxLength = 40
				Me.shtNofushoShichoson.ActiveCell.Editor = txt
			End If

			Select Case Me.shtNofushoShichoson.ActivePosition.Row
				Case 1, 2, 6 To 8
				Case Else : Return
			End Select

			Call EnabledFunction()


		Catch ex As Exception
			ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try
	End Sub

	Private Sub shtNofushoShichoson_LeaveCell(sender As Object, e As LeaveCellEventArgs) Handles shtNofushoShichoson.LeaveCell
		Try

			DisabledFunction()
			Dim pos As Position = Me.shtNofushoShichoson.ActivePosition

			' Row 2 values that evaluate to 0 are stored as DBNull, so a cleared header cell stays
			' blank instead of showing 0.
			If pos.Row = 2 AndAlso Me.shtNofushoShichoson.Modified = True Then	'ヘッダ行の完全空欄をケアする
				If NInt(Me.shtNofushoShichoson.GetDBValue(pos)) = 0 Then
					SetNValue(Me.shtNofushoShichoson, pos, DBNull.Value)
				End If
				Me.shtNofushoShichoson.Modified = False
			ElseIf pos.Row = 15 Then
				Dim txt As New TextEditor
				txt = Me.shtNofushoShichoson.ActiveCell.Editor
				txt.MaxLength = 42
				Me.shtNofushoShichoson.ActiveCell.Editor = txt

				Me.shtNofushoShichoson.ActiveCell.Text = StrCrLfEdit(Me.shtNofushoShichoson.ActiveCell.Text, 20)
			End If

			If pos.Row = 12 AndAlso pos.Column Mod 2 = 0 Then
				' Only a MoveStatus equal to the value cast from 99 is passed on to the observer
				' as MoveStatusMouseClick.
				If e.MoveStatus = CType(99, GrapeCity.Win.ElTabelle.MoveStatus) Then
					guiNofuBankNameObserver.Notify(HtsGuideObserver.NotifyShurui.MoveStatusMouseClick)
				End If
			End If

			If pos.Row < 12 AndAlso 5 < pos.Row Then
				HtsNofushoShichosonCalc()
			End If

		Catch ex As Exception
			ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try
	End Sub

	Private Sub shtNofushoShichoson_KeyDown(sender As Object, e As KeyEventArgs) Handles shtNofushoShichoson.KeyDown
		Try

			Dim pos As Position = Me.shtNofushoShichoson.ActivePosition
			Dim col As Integer = pos.Column
			Dim row As Integer = pos.Row

			' With no records, Tab jumps to the confirm button and every other key falls through
			' untouched.
			If Me.tblHtsC20Meisai.M_HtsC20Meisai.Rows.Count = 0 Then
				If e.KeyCode = Keys.Tab Then
					Me.btnAffirmation.Focus()
				End If
				Return
			End If

			If e.KeyCode = Keys.Return OrElse e.KeyCode = Keys.Tab Then
				If e.Shift = False Then
					' Forward order inside a record: row 15 moves to row 1 of the next record
					' (column + 2). Row 10 skips to 12. From the bank name cell (row 12, odd
					' column), focus moves to row 13 of the code column. The code cell itself
					' returns without handling, leaving the key to the guide.
					Select Case row
						Case 15
							col = col + 2
							row = 1
						Case 12
							If col Mod 2 = 0 Then
								Return
							End If
							col = col - 1
							row = 13
						Case 10
							row = 12
						Case 11, 13, 14
							row = row + 1
						Case Else
							row = row + 1
					End Select
				Else
					' Backward order mirrors the forward order. Row 1 goes to row 15 of the
					' previous record, and row 13 goes to the bank name cell on row 12. Because
					' Case 13 comes first, row 13 never reaches the later list.
					Select Case row
						Case 1
							col = col - 2
							row = 15
						Case 13
							row = 12
							col = col + 1
						Case 12
							If col Mod 2 = 0 Then
								Return
							End If
							col = col - 1
						Case 11, 13, 14
							row = row - 1
						Case Else
							row = row - 1
					End Select

				End If
				e.Handled = True
				' Stepping past either end leaves the sheet. Example: forward from row 15 of the
				' last record, at column MaxColumns - 2, gives column MaxColumns. Backward from
				' row 1 at column 2 gives 0. Both send focus to the confirm button.
				If col = Me.shtNofushoShichoson.MaxColumns OrElse col < 2 Then
					Me.btnAffirmation.Focus()
				Else
					Me.shtNofushoShichoson.ActivePosition = New Position(col, row)

				End If
			End If

			' On row 14, Up and Down move exactly one row under code control, marking the key
			' handled.
			If e.KeyCode = Keys.Up AndAlso row = 14 Then
				row = row - 1
				e.Handled = True
				Me.shtNofushoShichoson.ActivePosition = New Position(col, row)

			End If
			If e.KeyCode = Keys.Down AndAlso row = 14 Then
				row = row + 1
				e.Handled = True
				Me.shtNofushoShichoson.ActivePosition = New Position(col, row)
			End If

			If e.KeyCode = Keys.Left AndAlso row = 14 Then
				' On row 14, Left first clears any text selection in the mask editor. Only with no
				' selection does it jump to the same row of the previous record, and not from
				' column 2.
				If (CType(Me.shtNofushoShichoson.ActiveCell.Editor, MaskEditor)).SelectionLength <> 0 Then
					Me.shtNofushoShichoson.Controller.SetCellSelectAll(Me.shtNofushoShichoson.ActivePosition, False)
				Else
					If col = 2 Then Return
					col = col - 2
					e.Handled = True
					Me.shtNofushoShichoson.ActivePosition = New Position(col, row)
				End If
			End If

			If e.KeyCode = Keys.Right AndAlso row = 14 Then
				' Right jumps to the next record's row 14 only when the mask cursor is at position
				' 8, and never from the last record's column.
				If (CType(Me.shtNofushoShichoson.ActiveCell.Editor, MaskEditor).CursorPosition = 8) Then
					If col = Me.shtNofushoShichoson.MaxColumns - 2 Then Return
					col = col + 2
					e.Handled = True
					Me.shtNofushoShichoson.ActivePosition = New Position(col, row)
				End If
			End If
		Catch ex As Exception
			ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try
	End Sub


	Private Sub shtNofushoShichoson_Validating(sender As Object, e As CancelEventArgs) Handles shtNofushoShichoson.Validating
		Try
			Dim pos As Position = Me.shtNofushoShichoson.ActivePosition


			' The blank-to-DBNull rule for row 2 is applied here too, so it also holds when focus
			' leaves the sheet. The extra IsNumeric check skips non-numeric text. Modified is
			' cleared for any row.
			If Me.shtNofushoShichoson.Modified = True Then	'ヘッダ行の完全空欄をケアする
				If pos.Row = 2 AndAlso IsNumeric(Me.shtNofushoShichoson.GetDBValue(pos)) AndAlso NInt(Me.shtNofushoShichoson.GetDBValue(pos)) = 0 Then
					SetNValue(Me.shtNofushoShichoson, pos, DBNull.Value)
				End If
				Me.shtNofushoShichoson.Modified = False
			End If

		Catch ex As Exception
			ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try
	End Sub

	Private Sub NofuBankNameGuide_GuideClose(SelectData As JalnorexGuide.GuideRowData, IsOKClose As Boolean) Handles NofuBankNameGuide.GuideClose


		Try

			Dim selectedPos As Position = Me.shtNofushoShichoson.ActivePosition
			Dim TempDR() As DataRow

			' ガイドでコードの頭の0が取れてしまう為下記

			Me.shtNofushoShichoson.KeyAction(KeyAction.CellClear)
			' Clearing the cell first means the guide's result replaces, rather than merges with,
			' what was typed.
			Me.shtNofushoShichoson(selectedPos.Column, selectedPos.Row).Value = Nothing


			Dim guideResult As HtsGuideObserver.GuideResult = guiNofuBankNameObserver.GetGuideCloseInfo(SelectData, IsOKClose)

			If guideResult.NameSelected Then
				' Bank rows are ordered by BankID and the guide code is used as a 1-based
				' position. For example, code "3" reads index 2. BankName goes to the next column,
				' and ShitenName goes to the row below.
				TempDR = Me.tblHtsCmmKomonsakiBank.M_CmmKomonsakiBank.Select("", "BankID ASC")


				Me.shtNofushoShichoson(selectedPos.Column + 1, selectedPos.Row).Text = TempDR(CInt(SelectData.Code) - 1)("BankName").ToString
				Me.shtNofushoShichoson(selectedPos.Column, selectedPos.Row + 1).Text = TempDR(CInt(SelectData.Code) - 1)("ShitenName").ToString
			End If


			' After the guide closes, focus moves two rows up, to the bank name cell, or two rows
			' down. When no name came back, focus moves to the bank name cell instead.
			Select Case guideResult.FocusInfo
				Case HtsGuideObserver.FocusMethod.PrevControl
					Me.shtNofushoShichoson.ActivePosition = New Position(selectedPos.Column, selectedPos.Row - 2)
				Case HtsGuideObserver.FocusMethod.NameControl
					Me.shtNofushoShichoson.ActivePosition = New Position(selectedPos.Column + 1, selectedPos.Row)
				Case HtsGuideObserver.FocusMethod.NextControl
					If SelectData.Name <> "" Then
						Me.shtNofushoShichoson.ActivePosition = New Position(selectedPos.Column, selectedPos.Row + 2)
					Else
						If SelectData.Name = "" Then
							Me.shtNofushoShichoson.ActivePosition = New Position(selectedPos.Column + 1, selectedPos.Row)

						End If
					End If


			End Select

		Catch ex As Exception
			ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try

	End Sub


	Private Sub frmHtsNofushoShichosonInput_F5KeyDown() Handles Me.F5KeyDown
		Try


			If Me.tblHtsC20Meisai.M_HtsC20Meisai.Rows.Count = 0 Then Return

			' F5 flips the write-only state of the active cell. When the cell was write-only and
			' becomes editable again, the totals are recalculated.
			Dim [writeOnly] As Boolean = Me.shtNofushoShichoson.Controller.IsCellWriteOnly(Me.shtNofushoShichoson.ActivePosition)

			Me.shtNofushoShichoson.Controller.SetCellWriteOnly(Me.shtNofushoShichoson.ActivePosition, Not [writeOnly])

			If [writeOnly] Then
				HtsNofushoShichosonCalc()
			End If


		Catch ex As Exception
			ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

		End Try
	End Sub


	Private Sub frmHtsNofushoShichosonInput_F9KeyDown() Handles Me.F9KeyDown

		Try

			Dim reportOutputData As HtsReportDataHolder
			If Me.tblHtsC20Meisai.M_HtsC20Meisai.Count < 0 Then Me.shtNofushoShichoson.ActivePosition = New Position(2, 3)

			' Focus leaves the sheet before SetSheetToData copies its contents into the tables for
			' the report.
			lblTitle.Focus()

			SetSheetToData()
			reportOutputData = New HtsReportDataHolder

			reportOutputData.HtsC20MeisaiData = Me.tblHtsC20Meisai
			reportOutputData.CmmKomonsakiInfoData = HtsNofushoOutputData.CmmKomonsakiInfoData
			reportOutputData.HtsBasicInfoData = Me.tblHtsBasicInfo
			reportOutputData.HtsJigyoshoInfoData = HtsNofushoOutputData.HtsJigyoshoInfoData

			' The holder gets the current regional table before the dialog opens. Afterwards it is
			' fetched again through the gateway, and both this form and the holder are updated
			' with it.
			HtsNofushoOutputData.HtsChihoBasicInfoData = Me.tblHtsChihoBasicInfo

			FormController.Instance.ShowDialog(New frmHtsNofushoShichosonOutput, Me.TreeBase, reportOutputData)


			'保持地方総括表の再取得と読み直し
			Dim bizGateway As New HtsChihoPrintSetBusinessLogicGW
			Dim getData As HtsChihoPrintSetData
			getData = bizGateway.GetData(UserContext)
			Me.tblHtsChihoBasicInfo = getData.HtsChihoBasicInfoData
			HtsNofushoOutputData.HtsChihoBasicInfoData = Me.tblHtsChihoBasicInfo

		Catch ex As Exception
			ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try

	End Sub

#End Region

End Class

' Copies entries from two detail grids into the input data tables and edits those grids. In each
' grid a record takes a pair of physical rows, and the pair's top row has an even index. The two
' GetData methods clear their target table and rebuild it from the sheet's row pairs, so no
' earlier table rows survive a call. The delete, add and insert functions make their grid changes
' between SheetEditStrat and SheetEditEnd. They copy formulas into any pair they create and
' reapply the per-sheet cell settings there. Each returns a row index, or -1 when the user cancels
' a delete.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmHtsB06x01_2
	Inherits frmHtsTreePageBase

#Region "PrivateMethod"

	''' <summary>
	''' Rebuilds the individual detail table from shtKobetsuHo1. When isPageSelect is False every
	''' pair is stored, including blank ones; when True, blank pairs are skipped.
	''' </summary>
	Private Sub GetDataKobetsuMeisai(ByVal isPageSelect As Boolean)

		'個別明細初期化
		ShinkokushoInputData.HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisai.Clear()
		' Counts only the rows actually stored, so IDs stay contiguous even when blank pairs are
		' skipped. For example, with pairs at rows 0, 2 and 4 where row 2 is blank, the stored
		' rows get IDs 0 and 1.
		Dim meisaiID As Integer = 0
		' The loop visits only the top row of each pair: 0, 2, 4 and so on up to Rows.Count - 2.
		For i As Integer = 0 To shtKobetsuHo1.Rows.Count - 2 Step 2
			'ページ選択有り時の空白チェック
			If isPageSelect = False OrElse IsBlankRow(shtKobetsuHo1, i) = False Then
				Dim row As HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisaiRow = ShinkokushoInputData.HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisai.NewM_HtsB06x01KobetsuMeisaiRow()
				row.JimushoID = UserContext.JimushoID
				row.NaibuID = UserContext.Komonsaki.NaibuID
				row.MeisaiID = meisaiID
				row.NShotokuKbn = HtsCommon.GetNValue(shtKobetsuHo1, New Position(0, i)) '所得区分
				row.NMeigaraName = HtsCommon.GetNValue(shtKobetsuHo1, New Position(1, i)) '銘柄名
				row.NShunyuKin = HtsCommon.GetNValue(shtKobetsuHo1, New Position(2, i)) '収入金額
				row.NKazeiShotokuZei = HtsCommon.GetNValue(shtKobetsuHo1, New Position(3, i)) '課税所得額
				row.NCalcBasicTsuki = HtsCommon.GetNValue(shtKobetsuHo1, New Position(4, i)) '計算基礎
				row.NGamponShoyuTsuki = HtsCommon.GetNValue(shtKobetsuHo1, New Position(5, i)) '元本所有期間
				' Column 8 is read before column 7, and column 6 is not read here.
				row.NInyoKbn = HtsCommon.GetNValue(shtKobetsuHo1, New Position(8, i))
				row.NKojoShotokuZei = HtsCommon.GetNValue(shtKobetsuHo1, New Position(7, i)) '納付控除額
				' The flag records the cell's write-only state for column 7, not its value.
				If shtKobetsuHo1.Controller.IsCellWriteOnly(New Position(7, i)) Then
					row.KojoShotokuZeiKbn = True
				Else
					row.KojoShotokuZeiKbn = False
				End If
				ShinkokushoInputData.HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisai.AddM_HtsB06x01KobetsuMeisaiRow(row)
				'シーケンス更新
				meisaiID = meisaiID + 1
			End If
		Next i
	End Sub

	''' <summary>
	''' Rebuilds the other detail table from shtSonota1, using the same pair walk, blank-skip rule
	''' and zero-based ID sequence as GetDataKobetsuMeisai.
	''' </summary>
	Private Sub GetDataOtherMeisai(ByVal isPageSelect As Boolean)

		'その他明細初期化
		ShinkokushoInputData.HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisai.Clear()
		Dim meisaiID As Integer = 0
		For i As Integer = 0 To shtSonota1.Rows.Count - 2 Step 2
			'ページ選択有り時の空白チェック
			If isPageSelect = False OrElse IsBlankRow(shtSonota1, i) = False Then
				Dim row As HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisaiRow = ShinkokushoInputData.HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisai.NewM_HtsB06x01OtherMeisaiRow()
				row.JimushoID = UserContext.JimushoID
				row.NaibuID = UserContext.Komonsaki.NaibuID
				row.MeisaiID = meisaiID
				row.NHojinName = HtsCommon.GetNValue(shtSonota1, New Position(0, i)) '法人名
				row.NAddress = HtsCommon.GetNValue(shtSonota1, New Position(1, i)) '所在地
				' The date is assembled from four cells of the same row, at columns 2, 3, 5 and 7.
				' That is why the amount columns start at 9.
				row.NShiharaiDate = HtsCommon.GetNDateValue(shtSonota1, i, 2, 3, 5, 7) '支払日
				row.NShunyuKin = HtsCommon.GetNValue(shtSonota1, New Position(9, i)) '収入金額
				row.NKojoShotokuZei = HtsCommon.GetNValue(shtSonota1, New Position(10, i)) '納付控除額
				row.NSanko = HtsCommon.GetNValue(shtSonota1, New Position(11, i)) '参　考
				ShinkokushoInputData.HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisai.AddM_HtsB06x01OtherMeisaiRow(row)
				'シーケンス更新
				meisaiID = meisaiID + 1
			End If
		Next i

	End Sub

	''' <summary>
	''' Removes the pair containing the active cell after the user confirms. Returns -1 on cancel;
	''' otherwise returns a row index for the caller to use after the deletion.
	''' </summary>
	Private Function DeleteFlexibleRow(ByVal sht As Framework.UI.JalnorexSheetEx, ByVal defultrows As Integer) As Integer
		If Framework.UI.UIUtil.ShowInfomationMessage("行を削除します。", System.Windows.Forms.MessageBoxButtons.OKCancel, System.Windows.Forms.MessageBoxIcon.Asterisk, False) = System.Windows.Forms.DialogResult.Cancel Then Return -1
		Dim row As Integer = sht.ActivePosition.Row
		' An odd row is the lower half of a pair, so it is moved up to the pair's top row.
		If row Mod 2 = 1 Then row -= 1
		SheetEditStrat(sht)
		Try
			' Deleting at the same index twice removes both rows of the pair, because the second
			' row shifts up after the first delete.
			sht.Controller.DeleteLine(row)
			sht.Controller.DeleteLine(row)
			Dim listnum As Integer = row \ 2
			Dim IsPlusRowFlg As Boolean = False
			' If the delete left exactly two rows fewer than defultrows, a fresh pair is appended.
			' For example, with defultrows 10, a sheet that drops to 8 rows goes back to 10.
			If sht.MaxRows = defultrows - 2 Then
				IsPlusRowFlg = True
				sht.Controller.AddLine()
				sht.Controller.AddLine()
				' Formulas from rows 0 to 1 across all columns are copied into the new last pair.
				sht.Copy(New GrapeCity.Win.ElTabelle.Range(0, 0, sht.MaxColumns - 1, 1), New Position(0, sht.MaxRows - 2), DataTransferMode.Formulas)
				If sht.Name.Equals(shtSonota1.Name) Then
					SetDefaultEra(sht, sht.MaxRows - 2)
				End If
				' These cells are marked as result cells and made writable so the new pair matches
				' the setup of the other pairs.
				If sht.Name.Equals(shtKanbenHo1.Name) Then
					If Not sht.Controller.IsResultCell(New Position(7, sht.MaxRows - 2)) Then
						sht.Controller.SetResultCell(New Position(7, sht.MaxRows - 2), True)
					End If
					sht.Controller.SetCellWriteOnly(New Position(7, sht.MaxRows - 2), False)

					If Not sht.Controller.IsResultCell(New Position(9, sht.MaxRows - 2)) Then
						sht.Controller.SetResultCell(New Position(9, sht.MaxRows - 2), True)
					End If
					sht.Controller.SetCellWriteOnly(New Position(9, sht.MaxRows - 2), False)
				ElseIf sht.Name.Equals(shtKobetsuHo1.Name) Then
					If Not sht.Controller.IsResultCell(New Position(7, sht.MaxRows - 2)) Then
						sht.Controller.SetResultCell(New Position(7, sht.MaxRows - 2), True)
					End If
					sht.Controller.SetCellWriteOnly(New Position(7, sht.MaxRows - 2), False)
				End If
			Else
				' When the last pair was deleted, row points past the end, so it moves to the
				' final row. For example, deleting rows 4 to 5 from 6 rows leaves 4 rows, and row
				' becomes 3.
				If sht.MaxRows - 1 < row Then row -= 1
			End If
		Finally
			' Runs in Finally so the edit session ends even if a line operation throws.
			SheetEditEnd(sht)
		End Try
		Return row
	End Function

	''' <summary>
	''' Returns the top row of the first blank pair, or of a newly appended pair when none is blank.
	''' </summary>
	Private Function AddFlexibleRow(ByVal sht As Framework.UI.JalnorexSheetEx) As Integer
		SheetEditStrat(sht)
		Dim rowindex As Integer
		Try
			rowindex = -1
			For i As Integer = 0 To sht.MaxRows - 2 Step 2
				If IsBlankRow(sht, i) Then
					rowindex = i
					Exit For
				End If
			Next i

			' No blank pair was found, so a pair is appended and set up like the one
			' DeleteFlexibleRow re-adds.
			If rowindex = -1 Then
				sht.Controller.AddLine()
				sht.Controller.AddLine()
				sht.Copy(New GrapeCity.Win.ElTabelle.Range(0, 0, sht.MaxColumns - 1, 1), New Position(0, sht.MaxRows - 2), DataTransferMode.Formulas)
				If sht.Name.Equals(shtSonota1.Name) Then
					SetDefaultEra(sht, sht.MaxRows - 2)
				End If
				If sht.Name.Equals(shtKanbenHo1.Name) Then
					If Not sht.Controller.IsResultCell(New Position(7, sht.MaxRows - 2)) Then
						sht.Controller.SetResultCell(New Position(7, sht.MaxRows - 2), True)
					End If
					sht.Controller.SetCellWriteOnly(New Position(7, sht.MaxRows - 2), False)

					If Not sht.Controller.IsResultCell(New Position(9, sht.MaxRows - 2)) Then
						sht.Controller.SetResultCell(New Position(9, sht.MaxRows - 2), True)
					End If
					sht.Controller.SetCellWriteOnly(New Position(9, sht.MaxRows - 2), False)
				ElseIf sht.Name.Equals(shtKobetsuHo1.Name) Then
					If Not sht.Controller.IsResultCell(New Position(7, sht.MaxRows - 2)) Then
						sht.Controller.SetResultCell(New Position(7, sht.MaxRows - 2), True)
					End If
					sht.Controller.SetCellWriteOnly(New Position(7, sht.MaxRows - 2), False)
				End If
				' For example, three filled pairs (rows 0 to 5) grow to 8 rows, and the function
				' returns 6.
				rowindex = sht.MaxRows - 2
			End If
		Finally
			SheetEditEnd(sht)
		End Try
		Return rowindex
	End Function

	''' <summary>
	''' Inserts a pair above the active pair without asking for confirmation, and returns its top
	''' row.
	''' </summary>
	Private Function InsertFlexibleRow(ByVal sht As Framework.UI.JalnorexSheetEx) As Integer
		Dim row As Integer = sht.ActivePosition.Row
		' Rounds an odd row down to the top row of its pair, as DeleteFlexibleRow does.
		If row Mod 2 = 1 Then row -= 1
		SheetEditStrat(sht)
		Try
			sht.Controller.InsertLine(row)
			sht.Controller.InsertLine(row)
			' When inserting at row 0, the former first pair has moved to rows 2 to 3, so formulas
			' are copied from there instead of from rows 0 to 1.
			If 0 = row Then
				sht.Copy(New GrapeCity.Win.ElTabelle.Range(0, 2, sht.MaxColumns - 1, 3), New Position(0, row), DataTransferMode.Formulas)
			Else
				sht.Copy(New GrapeCity.Win.ElTabelle.Range(0, 0, sht.MaxColumns - 1, 1), New Position(0, row), DataTransferMode.Formulas)
			End If

			If sht.Name.Equals(shtSonota1.Name) Then
				SetDefaultEra(sht, row)
			End If
			If sht.Name.Equals(shtKanbenHo1.Name) Then
				If Not sht.Controller.IsResultCell(New Position(7, row)) Then
					sht.Controller.SetResultCell(New Position(7, row), True)
				End If
				sht.Controller.SetCellWriteOnly(New Position(7, row), False)

				If Not sht.Controller.IsResultCell(New Position(9, row)) Then
					sht.Controller.SetResultCell(New Position(9, row), True)
				End If
				sht.Controller.SetCellWriteOnly(New Position(9, row), False)
			ElseIf sht.Name.Equals(shtKobetsuHo1.Name) Then
				If Not sht.Controller.IsResultCell(New Position(7, row)) Then
					sht.Controller.SetResultCell(New Position(7, row), True)
				End If
				sht.Controller.SetCellWriteOnly(New Position(7, row), False)
			End If
		Finally
			SheetEditEnd(sht)
		End Try
		Return row
	End Function

#End Region

End Class

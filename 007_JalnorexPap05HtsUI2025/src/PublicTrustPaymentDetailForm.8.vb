' Recalculates the schedule when certain amount boxes change and manages the expenditure detail
' grid: each row's flag column is enabled only for category "1", era key input is routed, the era
' date columns are validated, and the grid is switched into and out of a processing mode.
' isFunctionShoriKbn is shared state: SheetEditStrat sets it, SheetEditEnd clears it, and
' ValidDateBySheet skips validation while it is set. IsSettingData keeps SetSohoGaitoEnable from
' toggling redraw or writing cell values while data is being loaded.
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsB14x02
    Inherits frmHtsTreePageBase

	Private Sub txtOtherSonkinFusannyuGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOtherSonkinFusannyuGaku.Validated
		Try
			' Recalculation runs only when the user changed the text, and Modified is reset
			' afterwards so leaving the box again without edits does not recalculate twice.
			If txtOtherSonkinFusannyuGaku.Modified Then
				CalcBeppyoHtsB14x02()
				txtOtherSonkinFusannyuGaku.Modified = False
			End If

		Catch ex As Exception
			' Errors are shown to the user instead of being thrown out of the Validated event.
			UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

		End Try
	End Sub

	Private Sub txtKoekiShotokuKariTotal_Validated(sender As Object, e As EventArgs) Handles txtKoekiShotokuKariTotal.Validated
		Try
			If txtKoekiShotokuKariTotal.Modified Then
				CalcBeppyoHtsB14x02()
				txtKoekiShotokuKariTotal.Modified = False
			End If

		Catch ex As Exception
			UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

		End Try
	End Sub

	Private Sub txtKoekiShishutsumaeShotokuPercentGaku_Validated(sender As Object, e As EventArgs) Handles txtKoekiShishutsumaeShotokuPercentGaku.Validated
		Try
			If txtKoekiShishutsumaeShotokuPercentGaku.Modified Then
				CalcBeppyoHtsB14x02()
				txtKoekiShishutsumaeShotokuPercentGaku.Modified = False
			End If

		Catch ex As Exception
			UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

		End Try
	End Sub

	''' <summary>
	''' Column indices for the detail grid; 3, 5 and 7 are skipped, so those columns are never
	''' addressed by name here.
	''' </summary>
	Private Enum MeisaiColIndex
		MeisaiKbn = 0
		ShishutsuDateEra = 1
		ShishutsuDateEraYear = 2
		ShishutsuDateEraMonth = 4
		ShishutsuDateEraDay = 6
		ShiteiKifusakiOrJutakushaName = 8
		SohoGaitoKbn = 9
		ShiteiAddress = 10
		ShiteiShitoOrShintakuName = 11
		KifuGaku = 12
	End Enum

	Private Sub SetSohoGaitoEnable()

		Dim strSoho As String = ""
		Dim wasEnabled As Boolean = False

		Dim ePos As MPosition

		With dgdKifukinKoekiShintakuShisyutsukinMeisai
			If Not IsSettingData Then
				.Redraw = False
			End If

			' Every row is checked, so the enable state always follows the current category
			' column.
			For ii As Integer = 0 To .MaxMRows - 1
				ePos = New MPosition(ii, MeisaiColIndex.SohoGaitoKbn, 0)
				'相手先の種類コードを取得する
				strSoho = NullReplace.NStr(HtsCommon.GetNValue(dgdKifukinKoekiShintakuShisyutsukinMeisai, New MPosition(ii, MeisaiColIndex.MeisaiKbn, 0)))
				wasEnabled = dgdKifukinKoekiShintakuShisyutsukinMeisai(ePos).CanActivate
				' Only category "1" enables the flag cell. The sheet's protection is switched off
				' while the cell is unlocked, then switched back on. For example, a row changed to
				' "1" whose flag cell was inactive gets the flag set to True, unless data is being
				' loaded.
				If strSoho = "1" Then
					.Protect = False
					dgdKifukinKoekiShintakuShisyutsukinMeisai(ePos).Lock = False
					.Protect = True
					dgdKifukinKoekiShintakuShisyutsukinMeisai(ePos).CanActivate = True
					If Not IsSettingData Then
						If Not wasEnabled Then
							HtsCommon.SetNValue(dgdKifukinKoekiShintakuShisyutsukinMeisai, ePos, True)
						End If
					End If
				Else
					' A row leaving category "1" has its flag cleared to False before the cell is
					' made inactive, but only if it was active and data is not being loaded.
					If Not IsSettingData Then
						If wasEnabled Then
							HtsCommon.SetNValue(dgdKifukinKoekiShintakuShisyutsukinMeisai, ePos, False)
						End If
					End If
					dgdKifukinKoekiShintakuShisyutsukinMeisai(ePos).CanActivate = False
				End If
			Next

			If Not IsSettingData Then
				.Redraw = True
			End If
		End With

	End Sub

	Private Sub dgdKifukinKoekiShintakuShisyutsukinMeisai_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles dgdKifukinKoekiShintakuShisyutsukinMeisai.KeyPress
		Try
			' Only key presses in the era column go to the era key handler, which decides whether
			' the key is consumed.
			If dgdKifukinKoekiShintakuShisyutsukinMeisai.ActivePosition.Column = MeisaiColIndex.ShishutsuDateEra Then
				e.Handled = HtsCommon.SheetEraKeyPress(dgdKifukinKoekiShintakuShisyutsukinMeisai, e)
			End If

		Catch ex As Exception
			UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

		End Try
	End Sub

	Private Function ValidDateBySheet(ByVal isLeaveCell As Boolean, _
													ByVal newPos As GrapeCity.Win.ElTabelle.MPosition) As Integer
		' -2 is returned unchanged when validation is skipped because the processing mode is
		' active.
		Dim result As Integer = -2

		If isFunctionShoriKbn = False Then
			result = HtsCommon.ValidDate(Me.dgdKifukinKoekiShintakuShisyutsukinMeisai, _
											MeisaiColIndex.ShishutsuDateEra, _
											MeisaiColIndex.ShishutsuDateEraYear, _
											MeisaiColIndex.ShishutsuDateEraMonth, _
											MeisaiColIndex.ShishutsuDateEraDay, _
											Nothing, _
											Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.MaxColumns, _
											isLeaveCell, newPos)
		End If

		Return result
	End Function

	''' <summary>
	''' Clears errors on the four date cells of the active row only; other rows keep their error
	''' marks.
	''' </summary>
	Private Sub ClearCellError()
		'エラークリア
		dgdKifukinKoekiShintakuShisyutsukinMeisai.Controller.ClearCellError( _
													New MPosition(dgdKifukinKoekiShintakuShisyutsukinMeisai.ActivePosition.MRow, MeisaiColIndex.ShishutsuDateEra, 0))
		dgdKifukinKoekiShintakuShisyutsukinMeisai.Controller.ClearCellError( _
													New MPosition(dgdKifukinKoekiShintakuShisyutsukinMeisai.ActivePosition.MRow, MeisaiColIndex.ShishutsuDateEraYear, 0))
		dgdKifukinKoekiShintakuShisyutsukinMeisai.Controller.ClearCellError( _
													New MPosition(dgdKifukinKoekiShintakuShisyutsukinMeisai.ActivePosition.MRow, MeisaiColIndex.ShishutsuDateEraMonth, 0))
		dgdKifukinKoekiShintakuShisyutsukinMeisai.Controller.ClearCellError( _
													New MPosition(dgdKifukinKoekiShintakuShisyutsukinMeisai.ActivePosition.MRow, MeisaiColIndex.ShishutsuDateEraDay, 0))
	End Sub
	''' <summary>
	''' Enters processing mode; call SheetEditEnd afterwards to restore redraw, the edit type and
	''' the flag. If the active cell is a combo box, the active position moves to the amount column
	''' before focus moves off the grid.
	''' </summary>
	Private Sub SheetEditStrat()
		isFunctionShoriKbn = True
		dgdKifukinKoekiShintakuShisyutsukinMeisai.EditType = EditType.obsoleteEditOnly
		dgdKifukinKoekiShintakuShisyutsukinMeisai.KeyAction(MKeyAction.obsoleteEnterWraped)
		dgdKifukinKoekiShintakuShisyutsukinMeisai.Redraw = False

		'コンボボックスにある場合はフォーカスをずらす
		If TypeOf dgdKifukinKoekiShintakuShisyutsukinMeisai.ActiveCell.Editor Is GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor _
			OrElse TypeOf dgdKifukinKoekiShintakuShisyutsukinMeisai.ActiveCell.Editor Is GrapeCity.Win.ElTabelle.Editors.SuperiorComboEditor Then
			dgdKifukinKoekiShintakuShisyutsukinMeisai.ActivePosition = _
				New GrapeCity.Win.ElTabelle.MPosition( _
					dgdKifukinKoekiShintakuShisyutsukinMeisai.ActivePosition.MRow, _
					MeisaiColIndex.KifuGaku)
		End If
		' Focus goes to the confirmation button, so the grid gives up its editing focus.
		Me.btnAffirmation.Focus()
	End Sub


	''' <summary>
	''' Undoes SheetEditStrat: redraw resumes, the grid becomes read-only, and date validation is
	''' enabled again.
	''' </summary>
	Private Sub SheetEditEnd()
		dgdKifukinKoekiShintakuShisyutsukinMeisai.Redraw = True
		dgdKifukinKoekiShintakuShisyutsukinMeisai.EditType = EditType.obsoleteReadOnly
		isFunctionShoriKbn = False
	End Sub


End Class

' Sets the input state of every row in one column block of the shtGenkaShokyaku sheet, either for
' a detail column (SetColumnStateInputKbnMeisai) or a total column (SetColumnStateInputKbnTotal).
' Both methods funnel each cell through SetCellState, which turns a CellState into a back color,
' an activation flag and, for result cells, a text state. The detail method picks between two
' groups of rows by the acquisition date in row 7. Both methods switch rows 47, 48, 51, 52 and
' 64–69 on the flag GetSheetDBValue returns for row 49. IsCellStateRendoUwagaki lets SetCellState
' skip cells whose linked value was already overwritten, so re-running either method keeps such
' cells as they are.
Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI



Partial Public Class frmHtsB16x02
	Inherits frmHtsTreePageBase
	
#Region "シート変更処理"
	
	''' <summary>
	''' 列の状態を設定します
	''' </summary>
	''' <param name="col"></param>
	''' <remarks></remarks>
	Private Sub SetColumnStateInputKbnMeisai(ByVal col As Integer)
		
		' Rows 4, 6 and 7 also set sheet columns to the right of col, so one detail entry spans up
		' to seven sheet columns, col to col+6, and callers must pass the leftmost one.
		SetCellState(col, 2, CellState.Syudo)
		SetCellState(col, 4, CellState.Syudo)
		SetCellState(col + 1, 4, CellState.Syudo)
		
		SetCellState(col, 5, CellState.Syudo)
		SetCellState(col, 6, CellState.Syudo)
		SetCellState(col + 1, 6, CellState.Syudo)
		SetCellState(col + 2, 6, CellState.Syudo)
		SetCellState(col + 3, 6, CellState.Syudo)
		SetCellState(col + 4, 6, CellState.Syudo)
		SetCellState(col + 5, 6, CellState.Syudo)
		SetCellState(col + 6, 6, CellState.Syudo)
		
		SetCellState(col, 7, CellState.Syudo)
		SetCellState(col + 1, 7, CellState.Syudo)
		SetCellState(col + 2, 7, CellState.Syudo)
		SetCellState(col + 3, 7, CellState.Syudo)
		SetCellState(col + 4, 7, CellState.Syudo)
		SetCellState(col + 5, 7, CellState.Syudo)
		SetCellState(col + 6, 7, CellState.Syudo)
		
		' A RendoUwagaki cell that already carries an overwritten value is left unchanged, because
		' SetCellState returns early when IsCellStateRendoUwagaki is true.
		SetCellState(col, 8, CellState.RendoUwagaki)
		
		SetCellState(col, 15, CellState.Syudo)
		SetCellState(col, 16, CellState.Syudo)
		SetCellState(col, 17, CellState.Syudo)
		SetCellState(col, 19, CellState.RendoOnly)
		SetCellState(col, 20, CellState.Syudo)
		SetCellState(col, 21, CellState.Syudo)
		SetCellState(col, 22, CellState.Syudo)
		SetCellState(col, 23, CellState.RendoUwagaki)
		'税の額　取扱
		SetCellState(col, 24, CellState.Syudo)
		SetCellState(col, 25, CellState.Syudo)
		SetCellState(col, 26, CellState.RendoUwagaki)
		' Draws light-gray hairline horizontal borders over columns col+1 to col+6 in rows 6–7
		' while those sub-cells are editable; the total method draws thin Color.Empty lines over
		' the same range instead.
		shtGenkaShokyaku.SetBorder(New GrapeCity.Win.ElTabelle.Range(col + 1, 6, col + 5 + 1, 7, GrapeCity.Win.ElTabelle.RangeStyle.Standard), New GrapeCity.Win.ElTabelle.BorderLine(Color.LightGray, GrapeCity.Win.ElTabelle.BorderLineStyle.Hair), GrapeCity.Win.ElTabelle.Borders.Horizontal)
		
		'ISV一括償却資産
		Dim shutokuDate As Object = GetDateValue(col, 7)
		' Rows 27–33 and rows 34–45 are exclusive groups chosen by the row 7 date: a DBNull date
		' or one on or before the cutoff enables 27–33 and grays 34–45; a date from the following
		' day onward does the reverse. Graying clears the values of the group that loses out.
		If shutokuDate Is DBNull.Value OrElse CDate(shutokuDate) <= DateValue("2007/3/31") Then
			SetCellState(col, 27, CellState.RendoUwagaki)
			SetCellState(col, 28, CellState.Syudo)
			SetCellState(col, 29, CellState.RendoUwagaki)
			SetCellState(col, 30, CellState.Syudo)
			SetCellState(col, 31, CellState.RendoUwagaki)
			SetCellState(col, 32, CellState.RendoUwagaki)
			SetCellState(col, 33, CellState.RendoUwagaki)
			
			SetCellState(col, 34, CellState.GrayOut)
			SetCellState(col, 35, CellState.GrayOut)
			SetCellState(col, 36, CellState.GrayOut)
			SetCellState(col, 37, CellState.GrayOut)
			SetCellState(col, 38, CellState.GrayOut)
			SetCellState(col, 39, CellState.GrayOut)
			SetCellState(col, 40, CellState.GrayOut)
			SetCellState(col, 41, CellState.GrayOut)
			SetCellState(col, 42, CellState.GrayOut)
			SetCellState(col, 43, CellState.GrayOut)
			SetCellState(col, 44, CellState.GrayOut)
			SetCellState(col, 45, CellState.GrayOut)
		ElseIf DateValue("2007/4/1") <= CDate(shutokuDate) Then
			'ISV一括償却資産でない場合グレーアウト
			SetCellState(col, 27, CellState.GrayOut)
			SetCellState(col, 28, CellState.GrayOut)
			SetCellState(col, 29, CellState.GrayOut)
			SetCellState(col, 30, CellState.GrayOut)
			SetCellState(col, 31, CellState.GrayOut)
			SetCellState(col, 32, CellState.GrayOut)
			SetCellState(col, 33, CellState.GrayOut)
			
			SetCellState(col, 34, CellState.Syudo)
			SetCellState(col, 35, CellState.Syudo)
			SetCellState(col, 36, CellState.RendoUwagaki)
			SetCellState(col, 37, CellState.RendoUwagaki)
			SetCellState(col, 38, CellState.Syudo)
			SetCellState(col, 39, CellState.RendoUwagaki)
			SetCellState(col, 40, CellState.Syudo)
			SetCellState(col, 41, CellState.Syudo)
			SetCellState(col, 42, CellState.RendoUwagaki)
			SetCellState(col, 43, CellState.Syudo)
			SetCellState(col, 44, CellState.RendoUwagaki)
			SetCellState(col, 45, CellState.RendoUwagaki)
		End If
		
		SetCellState(col, 46, CellState.RendoUwagaki)
		
		'新規取得資産の取得価額　総合償却資産の取得価額
		SetCellState(col, 49, CellState.GrayOut)
		SetCellState(col, 50, CellState.Syudo)
		
		'連動欄
		SetCellState(col, 55, CellState.RendoUwagaki)
		SetCellState(col, 56, CellState.RendoUwagaki)
		SetCellState(col, 57, CellState.RendoOnly)
		SetCellState(col, 58, CellState.RendoOnly)
		SetCellState(col, 63, CellState.RendoOnly)
		
		'償却限度額ならび増加償却合計額又は繰延消費税額の計算
		Dim sougouFlag As Object = GetSheetDBValue(col, 49)
		If NullReplace.NBool(sougouFlag) Then
			SetCellState(col, 47, CellState.GrayOut)
			SetCellState(col + 1, 47, CellState.GrayOut)
			
			SetCellState(col, 48, CellState.GrayOut)
			SetCellState(col + 1, 48, CellState.GrayOut)
			SetCellState(col + 2, 48, CellState.GrayOut)
			' Only the offsets 0, 1, 2, 4 and 6 of row 48 are set; col+3 and col+5 are left as
			' they were in both branches.
			SetCellState(col + 4, 48, CellState.GrayOut)
			SetCellState(col + 6, 48, CellState.GrayOut)
			
			SetCellState(col, 51, CellState.GrayOut)
			SetCellState(col, 52, CellState.GrayOut)
			' This has to come after the GrayOut of row 52, because GrayOut clears the value; the
			' grayed cell then shows 0 rather than being empty, and SetKingakuFormat is called
			' with True for this case.
			shtGenkaShokyaku(col, 52).Value = 0
			SetKingakuFormat(shtGenkaShokyaku, New GrapeCity.Win.ElTabelle.Position(col, 52), True)
			
			SetCellState(col, 64, CellState.GrayOut)
			SetCellState(col, 65, CellState.GrayOut)
			SetCellState(col, 66, CellState.GrayOut)
			SetCellState(col, 67, CellState.GrayOut)
			SetCellState(col, 68, CellState.GrayOut)
			SetCellState(col, 69, CellState.GrayOut)
			
			shtGenkaShokyaku.SetBorder(New GrapeCity.Win.ElTabelle.Range(col, 48, col + 6, 48, GrapeCity.Win.ElTabelle.RangeStyle.Standard), New GrapeCity.Win.ElTabelle.BorderLine(Color.Empty, GrapeCity.Win.ElTabelle.BorderLineStyle.Thin), GrapeCity.Win.ElTabelle.Borders.Horizontal)
		Else
			SetCellState(col, 47, CellState.Syudo)
			' Only the back color of col+1 in row 47 changes here; its CanActivate and result
			' state are not touched.
			shtGenkaShokyaku.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(col + 1, 47), shtGenkaShokyaku.DisabledBackColor)
			SetCellState(col, 48, CellState.Syudo)
			SetCellState(col + 1, 48, CellState.Syudo)
			SetCellState(col + 2, 48, CellState.Syudo)
			SetCellState(col + 4, 48, CellState.Syudo)
			SetCellState(col + 6, 48, CellState.Syudo)
			
			SetCellState(col, 51, CellState.Syudo)
			SetCellState(col, 52, CellState.Syudo)
			SetKingakuFormat(shtGenkaShokyaku, New GrapeCity.Win.ElTabelle.Position(col, 52), False)
			
			SetCellState(col, 64, CellState.RendoOnly)
			SetCellState(col, 65, CellState.Syudo)
			SetCellState(col, 66, CellState.RendoOnly)
			SetCellState(col, 67, CellState.RendoOnly)
			SetCellState(col, 68, CellState.RendoUwagaki)
			SetCellState(col, 69, CellState.Syudo)
			
			' Restores the hairline separators between the row 48 sub-cells while they are
			' editable; the grayed branch uses thin Color.Empty lines over the same range.
			shtGenkaShokyaku.SetBorder(New GrapeCity.Win.ElTabelle.Range(col, 48, col + 6, 48, GrapeCity.Win.ElTabelle.RangeStyle.Standard), New GrapeCity.Win.ElTabelle.BorderLine(Color.LightGray, GrapeCity.Win.ElTabelle.BorderLineStyle.Hair), GrapeCity.Win.ElTabelle.Borders.Horizontal)
			
		End If
		
	End Sub
	
	''' <summary>
	''' 列の状態を設定します
	''' </summary>
	''' <param name="col"></param>
	''' <remarks></remarks>
	Private Sub SetColumnStateInputKbnTotal(ByVal col As Integer)
		
		'通常グレーアウト
		'3行目  設備の種類
		'5行目～7行目  耐用年数
		'8行目  耐用年数コード
		'15行目  期首帳簿価額
		'16行目  本年中の増減事由計（増加額）
		'17行目  本年中の増減額（増加額）
		SetCellState(col, 2, CellState.GrayOut)
		SetCellState(col, 4, CellState.GrayOut)
		SetCellState(col + 1, 4, CellState.GrayOut)
		
		SetCellState(col, 5, CellState.GrayOut)
		SetCellState(col, 6, CellState.GrayOut)
		SetCellState(col + 1, 6, CellState.GrayOut)
		SetCellState(col + 2, 6, CellState.GrayOut)
		SetCellState(col + 3, 6, CellState.GrayOut)
		SetCellState(col + 4, 6, CellState.GrayOut)
		SetCellState(col + 5, 6, CellState.GrayOut)
		SetCellState(col + 6, 6, CellState.GrayOut)
		
		SetCellState(col, 7, CellState.GrayOut)
		SetCellState(col + 1, 7, CellState.GrayOut)
		SetCellState(col + 2, 7, CellState.GrayOut)
		SetCellState(col + 3, 7, CellState.GrayOut)
		SetCellState(col + 4, 7, CellState.GrayOut)
		SetCellState(col + 5, 7, CellState.GrayOut)
		SetCellState(col + 6, 7, CellState.GrayOut)
		
		SetCellState(col, 8, CellState.GrayOut)
		
		SetCellState(col, 15, CellState.GrayOut)
		SetCellState(col, 16, CellState.GrayOut)
		SetCellState(col, 17, CellState.GrayOut)
		' Rows 19, 23 and 26 are linked in detail columns but manual in a total column; most other
		' manual rows are grayed here, which clears their values.
		SetCellState(col, 19, CellState.Syudo)
		SetCellState(col, 20, CellState.GrayOut)
		SetCellState(col, 21, CellState.GrayOut)
		SetCellState(col, 22, CellState.GrayOut)
		SetCellState(col, 23, CellState.Syudo)
		'税の額　取扱
		SetCellState(col, 24, CellState.GrayOut)
		SetCellState(col, 25, CellState.GrayOut)
		SetCellState(col, 26, CellState.Syudo)
		'1の額　取得価額又は調整額
		SetCellState(col, 27, CellState.GrayOut)
		SetCellState(col, 28, CellState.GrayOut)
		SetCellState(col, 29, CellState.Syudo)
		'24行目～28行目   	月割額又は日割額
		SetCellState(col, 30, CellState.GrayOut)
		SetCellState(col, 31, CellState.Syudo)
		SetCellState(col, 32, CellState.Syudo)
		SetCellState(col, 33, CellState.Syudo)
		'34行目～39行目  	通常償却額
		SetCellState(col, 34, CellState.GrayOut)
		SetCellState(col, 35, CellState.GrayOut)
		SetCellState(col, 36, CellState.Syudo)
		SetCellState(col, 37, CellState.Syudo)
		SetCellState(col, 38, CellState.GrayOut)
		SetCellState(col, 39, CellState.Syudo)
		'40行目～45行目  	割増償却額
		SetCellState(col, 40, CellState.Syudo)
		SetCellState(col, 41, CellState.GrayOut)
		SetCellState(col, 42, CellState.Syudo)
		SetCellState(col, 43, CellState.GrayOut)
		SetCellState(col, 44, CellState.Syudo)
		SetCellState(col, 45, CellState.Syudo)
		'新規取得資産の取得価額　総合償却資産の取得価額
		SetCellState(col, 49, CellState.GrayOut)
		
		SetCellState(col, 50, CellState.Syudo)
		
		'連動欄
		' 62行目は、本部のみのため、ここでは処理しない
		SetCellState(col, 56, CellState.Syudo)
		SetCellState(col, 57, CellState.Syudo)
		SetCellState(col, 58, CellState.Syudo)
		SetCellState(col, 63, CellState.Syudo)
		
		'F64:リース期間の月数 はグレーアウトのため、ここでは処理しない
		'償却限度額ならび増加償却合計額又は繰延消費税額の計算
		SetCellState(col, 67, CellState.GrayOut)
		SetCellState(col, 68, CellState.GrayOut)
		
		shtGenkaShokyaku.SetBorder(New GrapeCity.Win.ElTabelle.Range(col + 1, 6, col + 5 + 1, 7, GrapeCity.Win.ElTabelle.RangeStyle.Standard), New GrapeCity.Win.ElTabelle.BorderLine(Color.Empty, GrapeCity.Win.ElTabelle.BorderLineStyle.Thin), GrapeCity.Win.ElTabelle.Borders.Horizontal)
		
		'新規取得資産の取得価額　総合償却資産の取得価額
		Dim sougouFlag As Object = GetSheetDBValue(col, 49)
		' This is the same flag logic as the detail method, except that row 64 becomes Syudo
		' instead of RendoOnly.
		If NullReplace.NBool(sougouFlag) Then
			SetCellState(col, 47, CellState.GrayOut)
			SetCellState(col + 1, 47, CellState.GrayOut)
			
			SetCellState(col, 48, CellState.GrayOut)
			SetCellState(col + 1, 48, CellState.GrayOut)
			SetCellState(col + 2, 48, CellState.GrayOut)
			SetCellState(col + 4, 48, CellState.GrayOut)
			SetCellState(col + 6, 48, CellState.GrayOut)
			
			SetCellState(col, 51, CellState.GrayOut)
			SetCellState(col, 52, CellState.GrayOut)
			' The same order rule as in the detail method applies: the 0 must be written after
			' GrayOut has cleared the cell.
			shtGenkaShokyaku(col, 52).Value = 0
			SetKingakuFormat(shtGenkaShokyaku, New GrapeCity.Win.ElTabelle.Position(col, 52), True)
			
			SetCellState(col, 64, CellState.GrayOut)
			SetCellState(col, 65, CellState.GrayOut)
			SetCellState(col, 66, CellState.GrayOut)
			SetCellState(col, 69, CellState.GrayOut)
			
			shtGenkaShokyaku.SetBorder(New GrapeCity.Win.ElTabelle.Range(col, 48, col + 6, 48, GrapeCity.Win.ElTabelle.RangeStyle.Standard), New GrapeCity.Win.ElTabelle.BorderLine(Color.Empty, GrapeCity.Win.ElTabelle.BorderLineStyle.Thin), GrapeCity.Win.ElTabelle.Borders.Horizontal)
			
		Else
			
			SetCellState(col, 47, CellState.Syudo)
			
			shtGenkaShokyaku.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(col + 1, 47), shtGenkaShokyaku.DisabledBackColor)
			
			SetCellState(col, 48, CellState.Syudo)
			SetCellState(col + 1, 48, CellState.Syudo)
			SetCellState(col + 2, 48, CellState.Syudo)
			SetCellState(col + 4, 48, CellState.Syudo)
			SetCellState(col + 6, 48, CellState.Syudo)
			
			SetCellState(col, 51, CellState.Syudo)
			SetCellState(col, 52, CellState.Syudo)
			
			SetKingakuFormat(shtGenkaShokyaku, New GrapeCity.Win.ElTabelle.Position(col, 52), False)
			
			SetCellState(col, 64, CellState.Syudo)
			SetCellState(col, 65, CellState.Syudo)
			SetCellState(col, 66, CellState.RendoOnly)
			SetCellState(col, 69, CellState.Syudo)
			
			shtGenkaShokyaku.SetBorder(New GrapeCity.Win.ElTabelle.Range(col, 48, col + 6, 48, GrapeCity.Win.ElTabelle.RangeStyle.Standard), New GrapeCity.Win.ElTabelle.BorderLine(Color.LightGray, GrapeCity.Win.ElTabelle.BorderLineStyle.Hair), GrapeCity.Win.ElTabelle.Borders.Horizontal)
			
		End If
		
	End Sub
	
	''' <summary>
	''' 行/列のセルを指定の状態に設定します。
	''' </summary>
	''' <param name="col"></param>
	''' <param name="row"></param>
	''' <param name="state"></param>
	''' <remarks></remarks>
	Private Sub SetCellState(ByVal col As Integer, ByVal row As Integer, ByVal state As CellState)
		
		' pos is used for Controller-level calls, and the sheet indexer is used for per-cell
		' properties.
		Dim pos As New GrapeCity.Win.ElTabelle.Position(col, row)
		Dim editor As GrapeCity.Win.ElTabelle.Editors.NumberEditor = Nothing
		
		With shtGenkaShokyaku
			
			Select Case state
				Case CellState.Syudo
					'主導入力
					
					If TypeOf shtGenkaShokyaku(col, row).Editor Is GrapeCity.Win.ElTabelle.Editors.NumberEditor Then
						editor = shtGenkaShokyaku(col, row).Editor
					End If
					'2007/04/13 非表示列の数値をチェックする場合に対応
					If Not editor Is Nothing Then
						If editor.Format.Digit = "######" Then
							If editor.DisplayFormat.Digit = "##" Then
								.Controller.SetCellBackColor(pos, Color.FromArgb(255, 255, 192))
							Else
								.Controller.SetCellBackColor(pos, SystemColors.Window)
							End If
						Else
							.Controller.SetCellBackColor(pos, SystemColors.Window)
						End If
					Else
						.Controller.SetCellBackColor(pos, SystemColors.Window)
					End If
					
					shtGenkaShokyaku(col, row).CanActivate = True
					' Syudo never creates a result cell; it only resets the text state of a cell
					' that is already a result cell.
					If shtGenkaShokyaku.Controller.IsResultCell(pos) Then UIUtil.SetResultTextStateEX(shtGenkaShokyaku, pos, UIUtil.TextState.Syudo)
				Case CellState.RendoUwagaki
					'他から連動（上書き）
					'入力されていたら何もしなし
					If IsCellStateRendoUwagaki(col, row) Then Return
					.Controller.SetCellBackColor(pos, .UseOverWriteBackColor)
					shtGenkaShokyaku(col, row).CanActivate = True
					' The cell becomes a result cell if it is not one yet, so that its text state
					' can be set to Uwagaki.
					If Not shtGenkaShokyaku.Controller.IsResultCell(pos) Then shtGenkaShokyaku.Controller.SetResultCell(pos, True)
					UIUtil.SetResultTextStateEX(shtGenkaShokyaku, pos, UIUtil.TextState.Uwagaki)
				Case CellState.RendoOnly
					'他から連動（のみ）
					.Controller.SetCellBackColor(pos, .DisabledBackColor)
					shtGenkaShokyaku(col, row).CanActivate = False
					If shtGenkaShokyaku.Controller.IsResultCell(pos) Then UIUtil.SetResultTextStateEX(shtGenkaShokyaku, pos, UIUtil.TextState.Gray)
				Case CellState.GrayOut
					'グレーアウト
					If row = 49 Then
						shtGenkaShokyaku(col, row).DisabledBackColor = shtGenkaShokyaku.GrayAreaColor			'DisableになるセルにDefaultで色が設定されてしまうため、セル単位にSET
						shtGenkaShokyaku(col, row).DisabledForeColor = Color.Gray
						shtGenkaShokyaku(col, row).Enabled = False
					End If
					' GrayOut always discards the cell value, so moving any cell to this state
					' loses its data; a caller that wants a shown value writes it afterwards, as
					' row 52 does.
					shtGenkaShokyaku(col, row).Value = Nothing
					.Controller.SetCellBackColor(pos, .GrayAreaColor)
					shtGenkaShokyaku(col, row).CanActivate = False
					
			End Select
			
		End With
		
	End Sub
	
	#End Region
	
	''' <summary>
	''' セルが「他から連動（上書き）」になっているか判定します。入力された文字が赤文字の場合Trueを返します。
	''' </summary>
	''' <returns>True:赤文字　False;黒文字</returns>
	''' <remarks></remarks>
	Private Function IsCellStateRendoUwagaki(ByVal col As Integer, ByVal row As Integer) As Boolean
		
		' Returns True only when the cell can be activated, is a result cell, and has text state
		' Uwagaki or Exed. Any other combination, including a non-result cell, falls through to
		' False.
		Dim pos As New GrapeCity.Win.ElTabelle.Position(col, row)
		With shtGenkaShokyaku
			
			If shtGenkaShokyaku(col, row).CanActivate = True AndAlso shtGenkaShokyaku.Controller.IsResultCell(pos) Then
				If UIUtil.GetResultTextStateEX(shtGenkaShokyaku, pos) = UIUtil.TextState.Uwagaki _
					OrElse UIUtil.GetResultTextStateEX(shtGenkaShokyaku, pos) = UIUtil.TextState.Exed Then
					Return True
				End If
			End If
			
		End With
		
		Return False
		
	End Function
	
End Class

' Sets the input and display state of the cells in one column block of the shtGenkaShokyaku sheet
' when that block holds a total. SetColumnStateInputKbnTotal goes through a fixed set of rows for
' column col, and for up to six columns to its right, and passes each cell to SetCellState with a
' CellState value. Rows 42, 43, 46, 47, 59–61 and 64 change with the Boolean read from row 44.
' SetCellState turns each state into a back colour, a CanActivate flag and, for result cells, a
' result-text state. It calls IsCellStateRendoUwagaki so that a cell already in overwrite or
' edited mode is left alone.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025

Imports xls = Microsoft.Office.Interop.Excel
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors
Partial Public Class frmHtsB16x01
  Inherits frmHtsTreePageBase

#Region "コントロール制御"

#Region "列状態変更"
  ''' <summary>
  ''' col is the leftmost column of the block, and the offsets reach col+6. For example, col = 10
  ''' touches columns 10 to 16 in rows 7, 8 and 43.
  ''' </summary>
  Private Sub SetColumnStateInputKbnTotal(ByVal col As Integer)
    Call SetCellState(col, 2, CellState.GrayOut)
    Call SetCellState(col, 5, CellState.GrayOut)
    Call SetCellState(col + 1, 5, CellState.GrayOut)
    Call SetCellState(col, 6, CellState.GrayOut)

    ' Rows 7 and 8 are grayed across all seven columns, col through col+6.
    Call SetCellState(col, 7, CellState.GrayOut)
    Call SetCellState(col + 1, 7, CellState.GrayOut)
    Call SetCellState(col + 2, 7, CellState.GrayOut)
    Call SetCellState(col + 3, 7, CellState.GrayOut)
    Call SetCellState(col + 4, 7, CellState.GrayOut)
    Call SetCellState(col + 5, 7, CellState.GrayOut)
    Call SetCellState(col + 6, 7, CellState.GrayOut)

    Call SetCellState(col, 8, CellState.GrayOut)
    Call SetCellState(col + 1, 8, CellState.GrayOut)
    Call SetCellState(col + 2, 8, CellState.GrayOut)
    Call SetCellState(col + 3, 8, CellState.GrayOut)
    Call SetCellState(col + 4, 8, CellState.GrayOut)
    Call SetCellState(col + 5, 8, CellState.GrayOut)
    Call SetCellState(col + 6, 8, CellState.GrayOut)

    Call SetCellState(col, 9, CellState.GrayOut)

    ' Row 15 becomes an overwritable result cell. SetCellState leaves it unchanged if it is
    ' already in Uwagaki or Edited mode, so calling this method again does not reset a user's
    ' edit.
    Call SetCellState(col, 15, CellState.RendoUwagaki)
    Call SetCellState(col, 16, CellState.GrayOut)
    Call SetCellState(col, 17, CellState.GrayOut)
    Call SetCellState(col, 18, CellState.GrayOut)

    Call SetCellState(col, 20, CellState.Syudo)
    Call SetCellState(col, 21, CellState.GrayOut)
    Call SetCellState(col, 22, CellState.GrayOut)
    Call SetCellState(col, 23, CellState.GrayOut)

    Call SetCellState(col, 24, CellState.Syudo)
    Call SetCellState(col, 25, CellState.GrayOut)
    Call SetCellState(col, 26, CellState.GrayOut)
    Call SetCellState(col, 27, CellState.Syudo)

    Call SetCellState(col, 28, CellState.GrayOut)
    Call SetCellState(col, 29, CellState.Syudo)
    Call SetCellState(col, 30, CellState.GrayOut)
    Call SetCellState(col, 31, CellState.Syudo)

    Call SetCellState(col, 32, CellState.Syudo)
    Call SetCellState(col, 33, CellState.Syudo)
    Call SetCellState(col, 34, CellState.Syudo)

    Call SetCellState(col, 35, CellState.GrayOut)
    Call SetCellState(col, 36, CellState.GrayOut)
    Call SetCellState(col, 37, CellState.Syudo)
    Call SetCellState(col, 38, CellState.GrayOut)
    Call SetCellState(col, 39, CellState.Syudo)
    Call SetCellState(col, 40, CellState.Syudo)
    Call SetCellState(col, 44, CellState.GrayOut)
    Call SetCellState(col, 45, CellState.Syudo)
    Call SetCellState(col, 51, CellState.Syudo)
    Call SetCellState(col, 52, CellState.Syudo)
    Call SetCellState(col, 53, CellState.Syudo)
    Call SetCellState(col, 58, CellState.Syudo)
    Call SetCellState(col, 62, CellState.GrayOut)
    Call SetCellState(col, 63, CellState.GrayOut)
    ' Range(col + 1, 7, col + 5 + 1, 8) covers columns col+1 to col+6 in rows 7–8. A thin
    ' DiagonalDown border is drawn across them with Color.Empty.
    Me.shtGenkaShokyaku.SetBorder(New Range(col + 1, 7, col + 5 + 1, 8, RangeStyle.ColumnHeader), New BorderLine(Color.Empty, BorderLineStyle.Thin), Borders.DiagonalDown)
    ' Row 44 has just been set to GrayOut above, which clears its cell value. The branch choice
    ' comes from GetSheetDBValue, converted to a Boolean by NullReplace.NBool.
    If NullReplace.NBool(GetSheetDBValue(col, 44)) Then
      Call SetCellState(col, 42, CellState.GrayOut)
      Call SetCellState(col + 1, 42, CellState.GrayOut)
      Call SetCellState(col, 43, CellState.GrayOut)
      Call SetCellState(col + 1, 43, CellState.GrayOut)
      Call SetCellState(col + 2, 43, CellState.GrayOut)
      Call SetCellState(col + 4, 43, CellState.GrayOut)
      Call SetCellState(col + 6, 43, CellState.GrayOut)
      Call SetCellState(col, 46, CellState.GrayOut)
      Call SetCellState(col, 47, CellState.GrayOut)
      ' This must come after the GrayOut call on the line above, because GrayOut sets Value to
      ' Nothing. Written first, the 0 would be cleared.
      shtGenkaShokyaku(col, 47).Value = 0
      SetKingakuFormat(shtGenkaShokyaku, New Position(col, 47), True)
      Call SetCellState(col, 59, CellState.GrayOut)
      Call SetCellState(col, 60, CellState.GrayOut)
      Call SetCellState(col, 61, CellState.GrayOut)
      Call SetCellState(col, 64, CellState.GrayOut)
      ' The True branch draws a DiagonalDown with Color.Empty over row 43, columns col to col+6.
      ' The False branch draws it with a LightGray hair line.
      Me.shtGenkaShokyaku.SetBorder(New Range(col, 43, col + 6, 43, RangeStyle.ColumnHeader), New BorderLine(Color.Empty, BorderLineStyle.Thin), Borders.DiagonalDown)
    Else
      Call SetCellState(col, 42, CellState.Syudo)
      ' Only the back colour of col+1 in row 42 is changed here. Its CanActivate flag is not
      ' touched in this branch.
      shtGenkaShokyaku.Controller.SetCellBackColor(New Position(col + 1, 42), Me.shtGenkaShokyaku.DisabledBackColor)
      Call SetCellState(col, 43, CellState.Syudo)
      Call SetCellState(col + 1, 43, CellState.Syudo)
      Call SetCellState(col + 2, 43, CellState.Syudo)
      Call SetCellState(col + 4, 43, CellState.Syudo)
      Call SetCellState(col + 6, 43, CellState.Syudo)
      Call SetCellState(col, 46, CellState.Syudo)
      Call SetCellState(col, 47, CellState.Syudo)
      SetKingakuFormat(shtGenkaShokyaku, New Position(col, 47), False)
      Call SetCellState(col, 59, CellState.Syudo)
      Call SetCellState(col, 60, CellState.Syudo)
      ' Row 61 can show a linked result but cannot be activated.
      Call SetCellState(col, 61, CellState.RendoOnly)
      Call SetCellState(col, 64, CellState.Syudo)
      Me.shtGenkaShokyaku.SetBorder(New Range(col, 43, col + 6, 43, RangeStyle.ColumnHeader), New BorderLine(Color.LightGray, BorderLineStyle.Hair), Borders.DiagonalDown)

    End If

  End Sub
#End Region

#Region "セルReadOnly・グレー・ロック設定"
  ''' <summary>
  ''' セルの状態を設定します。
  ''' </summary>
  ''' <param name="col">列index</param>
  ''' <param name="row">行index</param>
  ''' <param name="state">設定するセル状態</param>
  ''' <remarks>セルの状態に応じて背景色、ロック状態等を設定します。</remarks>
  Private Sub SetCellState(ByVal col As Integer, ByVal row As Integer, ByVal state As CellState)
    ' pos is used for every Controller call below, and col and row are used for direct cell
    ' access.
    Dim pos As New Position(col, row)
    Dim edtmsk As Editors.NumberEditor
    Select Case state
      Case CellState.Syudo

        ' edtmsk stays Nothing unless the cell has a NumberEditor. The cell is treated as a
        ' subtotal row only when that editor's Format.Digit is "######" and its
        ' DisplayFormat.Digit is "##". Such a cell gets RGB 255,255,192; any other cell gets
        ' SystemColors.Window.
        If TypeOf shtGenkaShokyaku(col, row).Editor Is Editors.NumberEditor Then
          edtmsk = DirectCast(shtGenkaShokyaku(col, row).Editor, Editors.NumberEditor)
        End If

        '小計行の場合
        If edtmsk IsNot Nothing = True AndAlso edtmsk.Format.Digit = "######" AndAlso edtmsk.DisplayFormat.Digit = "##" Then
          ' 小計行の場合
          Me.shtGenkaShokyaku.Controller.SetCellBackColor(pos, Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)))
        Else
          Me.shtGenkaShokyaku.Controller.SetCellBackColor(pos, SystemColors.Window)
        End If
        shtGenkaShokyaku(col, row).CanActivate = True
        ' Only result cells have their text state reset to None. Other cells just get their colour
        ' and become activatable.
        If Me.shtGenkaShokyaku.Controller.IsResultCell(pos) Then
          UIUtil.SetResultTextStateEX(Me.shtGenkaShokyaku, pos, UIUtil.TextState.None)
        End If
        Exit Select

      Case CellState.RendoUwagaki
        ' This early exit keeps a cell that is already overwritten or edited exactly as it is.
        If IsCellStateRendoUwagaki(col, row) Then Exit Sub
        Me.shtGenkaShokyaku.Controller.SetCellBackColor(pos, Me.shtGenkaShokyaku.UseOverWriteBackColor)
        shtGenkaShokyaku(col, row).CanActivate = True
        ' The cell is made a result cell first, so that its text state can then be set to Uwagaki.
        If Not Me.shtGenkaShokyaku.Controller.IsResultCell(pos) Then
          Me.shtGenkaShokyaku.Controller.SetResultCell(pos, True)
        End If
        UIUtil.SetResultTextStateEX(Me.shtGenkaShokyaku, pos, UIUtil.TextState.Uwagaki)
        Exit Select

      Case CellState.RendoOnly
        ' The cell gets the sheet's disabled colour and cannot be activated. Its text state
        ' becomes OnlyRendo only if it is already a result cell.
        Me.shtGenkaShokyaku.Controller.SetCellBackColor(pos, Me.shtGenkaShokyaku.DisabledBackColor)
        shtGenkaShokyaku(col, row).CanActivate = False
        If Me.shtGenkaShokyaku.Controller.IsResultCell(pos) Then
          UIUtil.SetResultTextStateEX(Me.shtGenkaShokyaku, pos, UIUtil.TextState.OnlyRendo)
        End If
        Exit Select

      Case CellState.GrayOut
        '項目名の場合
        If row = 44 Then
          shtGenkaShokyaku(col, row).DisabledBackColor = Me.shtGenkaShokyaku.GrayAreaColor
          shtGenkaShokyaku(col, row).DisabledForeColor = Color.Gray
          Me.shtGenkaShokyaku(col, row).Enabled = False
        End If
        ' Every grayed cell loses its value. Any value it should show must be set after this call.
        shtGenkaShokyaku(col, row).Value = Nothing
        Me.shtGenkaShokyaku.Controller.SetCellBackColor(pos, Me.shtGenkaShokyaku.GrayAreaColor)
        shtGenkaShokyaku(col, row).CanActivate = False
        Exit Select

    End Select
  End Sub
#End Region

#Region "セルが連動結果空欄モードであるか調べます。"
  ''' <summary>
  ''' Returns True only when the cell can be activated, is a result cell, and has text state Uwagaki
  ''' or Edited. For example, a cell set to RendoOnly has CanActivate False, so this returns False
  ''' for it.
  ''' </summary>
  Private Function IsCellStateRendoUwagaki(ByVal col As Integer, ByVal row As Integer) As Boolean
    Dim pos As New Position(col, row)
    If Me.shtGenkaShokyaku(col, row).CanActivate AndAlso Me.shtGenkaShokyaku.Controller.IsResultCell(pos) Then
      If UIUtil.GetResultTextStateEX(Me.shtGenkaShokyaku, pos) = UIUtil.TextState.Uwagaki OrElse UIUtil.GetResultTextStateEX(Me.shtGenkaShokyaku, pos) = UIUtil.TextState.Edited Then
        Return True
      End If
    End If
    Return False
  End Function
#End Region


#End Region


End Class

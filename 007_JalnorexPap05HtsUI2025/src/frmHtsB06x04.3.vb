' Event handlers for the detail sheet shtMeisai, a grid in which each entry takes up a block of
' MeisaiColumnCount columns, and for the yen exchange-rate radio buttons. Load shapes every block
' like the first one and creates one guide observer each for the income-type, tax-item and
' currency rows. The cell Enter, EnteredCell, LeaveCell and Leave handlers switch the guide and
' overwrite function buttons and check the era/year/month/day cells, and a modified sheet is
' recalculated through CalcBeppyo or read back through GetData. The IsSettingData and
' m_IsFunctionShoriKbn flags stop these recalculations while data is being loaded or a function
' button is running.
Option Explicit On 

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsB06x04
  Inherits frmHtsTreePageBase

#Region "変数定義"

  '所得種類の自動補完用コントロール
  '税目の自動補完用コントロール
  '通貨単位の自動補完用コントロール

  'ファンクションボタン処理区分（シートCalcをさせない）
  'コンボボックス展開区分（シートEnterCellUの処理をさせない）
  'スクロールマックス値(中段)
  'スクロールマックス値(最下段)

  '平成1年がある和暦をデフォルトとする

  '円換算レート区分

#End Region

  ''' <summary>
  ''' Runs once when the form loads and prepares the sheet, the guides and the default era; an
  ''' exception is shown to the user rather than thrown.
  ''' </summary>
  Private Sub frmHtsB06x04_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Dim editor As GrapeCity.Win.ElTabelle.Editors.SuperiorComboEditor
    Dim idx1 As Integer
    Dim idx2 As Integer
    Try

      '画面項目初期化
      shtMeisai.Controller.IsFocusMoveOnEnter = False
      ' Tab moves between cells, and Enter does not move focus.
      shtMeisai.Controller.IsCellMoveOnTab = True

      '2013/01/10 MOD Start
      shtMeisai.Controller.IsMoveOnTab = False
      '2013/01/10 MOD End

      shtMeisai.Controller.InitCell()

      ' Each guide control takes its title from the shared item-guide data, using the guide kind
      ' that matches its row.
      guiShotokuShurui.GuideTitle = HtsGuideObserver.GetKomokuGuideTitle(UserContext,
                                                  ShinkokushoInputData.CmmKomokuGuideData,
                                                  HtsGuideObserver.KomokuGuideShurui.ShotokuShurui)
      guiZeishumoku.GuideTitle = HtsGuideObserver.GetKomokuGuideTitle(UserContext,
                                                  ShinkokushoInputData.CmmKomokuGuideData,
                                                  HtsGuideObserver.KomokuGuideShurui.Zeishumoku)
      guiTsukaTani.GuideTitle = HtsGuideObserver.GetKomokuGuideTitle(UserContext,
                                                  ShinkokushoInputData.CmmKomokuGuideData,
                                                  HtsGuideObserver.KomokuGuideShurui.TsukaTani)


      ' The observers are kept in fields because LeaveCell picks one of them by row and notifies
      ' it of how the cursor left the cell.
      m_guiShotokuShuruiObserver = New HtsGuideObserver(Me, guiShotokuShurui)
      m_guiZeishumokuObserver = New HtsGuideObserver(Me, guiZeishumoku)
      m_guiTsukaTaniObserver = New HtsGuideObserver(Me, guiTsukaTani)

      guiShotokuShurui.IsAddGuide = True
      guiZeishumoku.IsAddGuide = True
      guiTsukaTani.IsAddGuide = True

      ' Drawing is turned off while the columns and editors are changed, then turned back on.
      shtMeisai.Redraw = False

      ' One combo editor, sized to the width of the first two columns, is shared by the year,
      ' month and day cells of every block.
      editor = HtsCommon.SheetEraComboBoxEditor(shtMeisai.Columns(0).Width + shtMeisai.Columns(1).Width)

      ' The outer loop steps by block. Column k*MeisaiColumnCount + j gets the width of column j,
      ' so every block matches the first; for example, the second block's third column copies
      ' column 2.
      For idx1 = 0 To shtMeisai.MaxColumns - 1 Step MeisaiColumnCount
        For idx2 = 0 To MeisaiColumnCount - 1
          shtMeisai.Columns(idx1 + idx2).Width = shtMeisai.Columns(idx2).Width
        Next
        '年月日のコンボボックス設定
        shtMeisai(idx1, MeisaiSheetRow.Nen).Editor = editor
        ' Only the first column of each block gets the editor.
        shtMeisai(idx1, MeisaiSheetRow.Tsuki).Editor = editor
        shtMeisai(idx1, MeisaiSheetRow.Hi).Editor = editor
      Next

      shtMeisai.Redraw = True

      Dim dateUtil As New DateUtil
      ' The default era is the abbreviation of the last entry in the era collection.
      m_DefaultEra = dateUtil.JapaneseEraInfoCollectionInfo(dateUtil.JapaneseEraInfoCollectionCount - 1).Abbreviation
      dateUtil = Nothing

    Catch ex As Exception
      UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Try

  End Sub

  ''' <summary>
  ''' Handles both exchange-rate radio buttons and sets the cell state of the six foreign-amount
  ''' rows to manual (Shudo) or linked-overwrite (RendoUwagaki).
  ''' </summary>
  Private Sub optYenExchangeRateKbn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optYenExchangeRateKbn0.CheckedChanged, optYenExchangeRateKbn1.CheckedChanged
    Dim i As Int32
    Dim j As Int32
    Try
      ' CheckedChanged fires on the button being cleared as well as on the one being set. Ignoring
      ' the cleared one means the rows are updated once per switch.
      If Not DirectCast(sender, JalnorexRadioButton).Checked Then
        Exit Sub
      End If

      If optYenExchangeRateKbn0.Checked = True Then
        m_YenExchangeRateKbnCellState = CellState.Shudo
      ElseIf optYenExchangeRateKbn1.Checked = True Then
        m_YenExchangeRateKbnCellState = CellState.RendoUwagaki
      End If

      shtMeisai.Redraw = False

      ' Starting at 1 and stepping by MeisaiColumnCount reaches the second column of every block,
      ' such as 1, 1+MeisaiColumnCount, and so on.
      For i = 1 To shtMeisai.MaxColumns - 1 Step MeisaiColumnCount
        For Each rowIndex As MeisaiSheetRow In {MeisaiSheetRow.KojoTaishoForeignNofuUp,
                                                MeisaiSheetRow.KojoTaishoForeignMinashiUp,
                                                MeisaiSheetRow.ForeignIdoNofuZogenKingakuCalc1Up,
                                                MeisaiSheetRow.ForeignIdoNofuZogenKingakuCalc2Up,
                                                MeisaiSheetRow.ForeignIdoMinashiZogenKingakuCalc1Up,
                                                MeisaiSheetRow.ForeignIdoMinashiZogenKingakuCalc2Up}
          ' The enum row is stored in an Int32 because SetCellState takes the row as a number.
          j = rowIndex
          Me.SetCellState(i, j, m_YenExchangeRateKbnCellState, False, False)
        Next
      Next

      ' No recalculation while data is being placed on the sheet; the state change alone is enough
      ' then.
      If Not (IsSettingData) Then
        CalcBeppyo()
      End If

      shtMeisai.Redraw = True
    Catch ex As Exception
      UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Try

  End Sub

  ''' <summary>
  ''' Runs when the sheet gains focus and applies the same button and guide setup as EnteredCell. It
  ''' also enables the common function buttons, which Leave disables.
  ''' </summary>
  Private Sub shtMeisai_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtMeisai.Enter
    Try

      ' A guide opens only on the income-type, tax-item or currency row, and only in the first
      ' column of a block.
      If ((shtMeisai.ActivePosition.Row = MeisaiSheetRow.ShotokuShurui) OrElse (shtMeisai.ActivePosition.Row = MeisaiSheetRow.Zeishumoku) OrElse (shtMeisai.ActivePosition.Row = MeisaiSheetRow.TsukaTani)) _
              AndAlso (shtMeisai.ActivePosition.Column Mod MeisaiColumnCount = 0) Then
        SetFunctionButtonGuide(True)
        Select Case shtMeisai.ActivePosition.Row
          Case MeisaiSheetRow.ShotokuShurui
            '所得の種類ガイド
            Call ShowKomokuGuide(HtsGuideObserver.KomokuGuideShurui.ShotokuShurui)
          Case MeisaiSheetRow.Zeishumoku
            '税目ガイド
            Call ShowKomokuGuide(HtsGuideObserver.KomokuGuideShurui.Zeishumoku)
          Case MeisaiSheetRow.TsukaTani
            '通貨単位ガイド
            Call ShowKomokuGuide(HtsGuideObserver.KomokuGuideShurui.TsukaTani)
        End Select

        '2013/01/09 ADD Start
      ElseIf shtMeisai.ActivePosition.Row = MeisaiSheetRow.KojoTaishoForeignNofuCalc _
              OrElse shtMeisai.ActivePosition.Row = MeisaiSheetRow.KojoMinashiTaishoTokteiInvest _
              OrElse shtMeisai.ActivePosition.Row = MeisaiSheetRow.KojoMinashiTaishoForeign _
              OrElse (m_YenExchangeRateKbnCellState = CellState.RendoUwagaki AndAlso (
              shtMeisai.ActivePosition.Row = MeisaiSheetRow.KojoTaishoForeignNofuUp _
              OrElse shtMeisai.ActivePosition.Row = MeisaiSheetRow.KojoTaishoForeignMinashiUp _
              OrElse shtMeisai.ActivePosition.Row = MeisaiSheetRow.ForeignIdoNofuZogenKingakuCalc1Up _
              OrElse shtMeisai.ActivePosition.Row = MeisaiSheetRow.ForeignIdoNofuZogenKingakuCalc2Up _
              OrElse shtMeisai.ActivePosition.Row = MeisaiSheetRow.ForeignIdoMinashiZogenKingakuCalc1Up _
              OrElse shtMeisai.ActivePosition.Row = MeisaiSheetRow.ForeignIdoMinashiZogenKingakuCalc2Up)) Then
        ' The calculated and deemed-credit rows always allow overwriting. The six Up rows allow it
        ' only while the rate setting is linked-overwrite.
        SetFunctionButtonUwagaki(True)
      End If
      '2013/01/09 ADD End

      Call SetFunctionButton(True)
    Catch ex As Exception
      UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)

    End Try
  End Sub

  ''' <summary>
  ''' Runs on every move to a new cell inside the sheet. It opens the matching guide, or enables the
  ''' overwrite button on rows that allow overwriting.
  ''' </summary>
  Private Sub shtMeisai_EnteredCell(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtMeisai.EnteredCell
    Try

      If ((shtMeisai.ActivePosition.Row = MeisaiSheetRow.ShotokuShurui) OrElse (shtMeisai.ActivePosition.Row = MeisaiSheetRow.Zeishumoku) OrElse (shtMeisai.ActivePosition.Row = MeisaiSheetRow.TsukaTani)) Then
        If (shtMeisai.ActivePosition.Column Mod MeisaiColumnCount = 0) Then
          SetFunctionButtonGuide(True)
          Select Case shtMeisai.ActivePosition.Row
            Case MeisaiSheetRow.ShotokuShurui
              '所得の種類ガイド
              ShowKomokuGuide(HtsGuideObserver.KomokuGuideShurui.ShotokuShurui)
            Case MeisaiSheetRow.Zeishumoku
              '税目ガイド
              ShowKomokuGuide(HtsGuideObserver.KomokuGuideShurui.Zeishumoku)
            Case MeisaiSheetRow.TsukaTani
              '通貨単位ガイド
              ShowKomokuGuide(HtsGuideObserver.KomokuGuideShurui.TsukaTani)
          End Select

          ' The guide cells are not overwrite rows, so the overwrite check below is skipped.
          Exit Sub
        End If

      End If

      '2013/01/09 ADD Start
      If shtMeisai.ActivePosition.Row = MeisaiSheetRow.KojoTaishoForeignNofuCalc _
              OrElse shtMeisai.ActivePosition.Row = MeisaiSheetRow.KojoMinashiTaishoTokteiInvest _
              OrElse shtMeisai.ActivePosition.Row = MeisaiSheetRow.KojoMinashiTaishoForeign _
              OrElse (m_YenExchangeRateKbnCellState = CellState.RendoUwagaki AndAlso (
              shtMeisai.ActivePosition.Row = MeisaiSheetRow.KojoTaishoForeignNofuUp _
              OrElse shtMeisai.ActivePosition.Row = MeisaiSheetRow.KojoTaishoForeignMinashiUp _
              OrElse shtMeisai.ActivePosition.Row = MeisaiSheetRow.ForeignIdoNofuZogenKingakuCalc1Up _
              OrElse shtMeisai.ActivePosition.Row = MeisaiSheetRow.ForeignIdoNofuZogenKingakuCalc2Up _
              OrElse shtMeisai.ActivePosition.Row = MeisaiSheetRow.ForeignIdoMinashiZogenKingakuCalc1Up _
              OrElse shtMeisai.ActivePosition.Row = MeisaiSheetRow.ForeignIdoMinashiZogenKingakuCalc2Up)) Then
        SetFunctionButtonUwagaki(True)
      End If
      '2013/01/09 ADD End

    Catch ex As Exception
      UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Try
  End Sub

  ''' <summary>
  ''' When editing starts, the panel scrolls so the edited row's section is visible. Rows below 14
  ''' show the top, rows 14 to 26 the stored middle position, and later rows the stored bottom
  ''' position.
  ''' </summary>
  Private Sub shtMeisai_EnterEdit(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtMeisai.EnterEdit
    Dim scrollPos As Point

    Try
      ' Starts from the current scroll position so that only Y changes.
      scrollPos = pnlMain.AutoScrollPosition

      Dim activePos As GrapeCity.Win.ElTabelle.Position

      activePos = shtMeisai.ActivePosition

      Select Case activePos.Row
        Case Is < 14
          scrollPos.Y = pnlMain.VerticalScroll.Minimum
        Case Is < 27
          scrollPos.Y = m_ScrollMidValue
        Case Else
          scrollPos.Y = m_ScrollMaxValue
      End Select

      pnlMain.AutoScrollPosition = scrollPos

    Catch ex As Exception
      UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)

    End Try
  End Sub

  ''' <summary>
  ''' When focus leaves the sheet, an invalid date pulls focus back. Otherwise the buttons are
  ''' turned off and a pending edit is recalculated.
  ''' </summary>
  Private Sub shtMeisai_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtMeisai.Leave

    Try
      ' ValidDateBySheet returns -1 when the dates are valid. Any other value is used elsewhere as
      ' the column of the invalid date, so here focus simply goes back to the sheet.
      If ValidDateBySheet(False, shtMeisai.ActivePosition) > -1 Then
        shtMeisai.Focus()
        Exit Sub
      End If

      SetFunctionButton(False)
      SetFunctionButtonGuide(False)
      SetFunctionButtonUwagaki(False)
      ' While a function button is running, recalculation is left to that button's own processing.
      If Not (m_IsFunctionShoriKbn) Then
        If (shtMeisai.Modified) Then
          If IsSheetCalcCallNeed(shtMeisai.ActivePosition.Row) Then
            CalcBeppyo()
          End If
          ' Clearing Modified keeps the same edit from being recalculated again on the next leave.
          shtMeisai.Modified = False
        End If
      End If

    Catch ex As Exception
      UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Try
  End Sub

  ''' <summary>
  ''' Runs before the cursor moves. It notifies the guide observer, blocks moving away from an
  ''' invalid date, and recalculates or reads back the data of an edited cell.
  ''' </summary>
  Private Sub shtMeisai_LeaveCell(ByVal sender As System.Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtMeisai.LeaveCell

    Dim guiObserver As HtsGuideObserver = Nothing
    Dim OldPos As GrapeCity.Win.ElTabelle.Position
    Dim idx As Integer

    Try
      ' ActivePosition is still the cell being left at this point, so it is kept as the old
      ' position.
      OldPos = shtMeisai.ActivePosition

      If ((shtMeisai.ActivePosition.Row = MeisaiSheetRow.ShotokuShurui) OrElse (shtMeisai.ActivePosition.Row = MeisaiSheetRow.Zeishumoku) OrElse (shtMeisai.ActivePosition.Row = MeisaiSheetRow.TsukaTani)) _
              AndAlso (shtMeisai.ActivePosition.Column Mod MeisaiColumnCount = 0) Then
        SetFunctionButtonGuide(False)
        Select Case shtMeisai.ActivePosition.Row
          Case MeisaiSheetRow.ShotokuShurui
            '所得の種類ガイド
            guiObserver = m_guiShotokuShuruiObserver
          Case MeisaiSheetRow.Zeishumoku
            '税目ガイド
            guiObserver = m_guiZeishumokuObserver
          Case MeisaiSheetRow.TsukaTani
            '通貨単位ガイド
            guiObserver = m_guiTsukaTaniObserver
        End Select

        ' Each notification needs the sheet to still have focus, so leaving the sheet entirely
        ' sends no guide notification.
        If ((e.MoveStatus = 99) AndAlso (shtMeisai.Focused)) Then
          '移動元ステータスがマウス移動の場合
          guiObserver.Notify(HtsGuideObserver.NotifyShurui.MoveStatusMouseClick)
        ElseIf ((e.MoveStatus = GrapeCity.Win.ElTabelle.MoveStatus.BackTab) AndAlso (shtMeisai.Focused)) Then
          '移動元ステータスがバック＋タブの場合
          '左の列にフォーカスを移動した場合はガイド表示
          guiObserver.Notify(HtsGuideObserver.NotifyShurui.PrevCell)
        ElseIf ((e.MoveStatus = GrapeCity.Win.ElTabelle.MoveStatus.Tab) AndAlso (shtMeisai.Focused)) Then
          '移動元ステータスがタブの場合
          '右の列にフォーカスを移動した場合はガイド表示
          guiObserver.Notify(HtsGuideObserver.NotifyShurui.NextCell)
        End If
      ElseIf OldPos.Row = MeisaiSheetRow.Nen OrElse OldPos.Row = MeisaiSheetRow.Tsuki OrElse OldPos.Row = MeisaiSheetRow.Hi Then
        ' The date is checked against the target position. A non-negative result is the column of
        ' an invalid date.
        idx = ValidDateBySheet(True, e.NewPosition)
        If idx > -1 Then
          ' Moving the target back to that column on the same row keeps the user on the bad date,
          ' and no recalculation runs.
          e.NewPosition = New GrapeCity.Win.ElTabelle.Position(idx, OldPos.Row)
          Exit Sub
        End If
        ' Moving within the same date row and the same block leaves Modified set, so recalculation
        ' waits until the cursor leaves the block's date.
        If OldPos.Row = e.NewPosition.Row Then
          If GetMeisaiStartIndex(OldPos.Column) = GetMeisaiStartIndex(e.NewPosition.Column) Then
            Exit Sub
          End If
        End If

        '2013/01/09 ADD Start
      ElseIf shtMeisai.ActivePosition.Row = MeisaiSheetRow.KojoTaishoForeignNofuCalc _
              OrElse shtMeisai.ActivePosition.Row = MeisaiSheetRow.KojoMinashiTaishoTokteiInvest _
              OrElse shtMeisai.ActivePosition.Row = MeisaiSheetRow.KojoMinashiTaishoForeign _
              OrElse (m_YenExchangeRateKbnCellState = CellState.RendoUwagaki AndAlso (
              shtMeisai.ActivePosition.Row = MeisaiSheetRow.KojoTaishoForeignNofuUp _
              OrElse shtMeisai.ActivePosition.Row = MeisaiSheetRow.KojoTaishoForeignMinashiUp _
              OrElse shtMeisai.ActivePosition.Row = MeisaiSheetRow.ForeignIdoNofuZogenKingakuCalc1Up _
              OrElse shtMeisai.ActivePosition.Row = MeisaiSheetRow.ForeignIdoNofuZogenKingakuCalc2Up _
              OrElse shtMeisai.ActivePosition.Row = MeisaiSheetRow.ForeignIdoMinashiZogenKingakuCalc1Up _
              OrElse shtMeisai.ActivePosition.Row = MeisaiSheetRow.ForeignIdoMinashiZogenKingakuCalc2Up)) Then
        ' Turns off the overwrite button that EnteredCell turned on for these rows.
        SetFunctionButtonUwagaki(False)
      End If
      '2013/01/09 ADD End

      If (shtMeisai.Modified) Then
        ' Rows that feed a calculation recalculate the whole form. Other rows only have their
        ' values read back with GetData(False).
        If IsSheetCalcCallNeed(OldPos.Row) Then
          CalcBeppyo()
        Else
          GetData(False)
        End If
        shtMeisai.Modified = False
      End If

    Catch ex As Exception
      UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Try
  End Sub

  ''' <summary>
  ''' Tracks the combo drop-down state and keeps the date cells in step as their text or check state
  ''' changes.
  ''' </summary>
  Private Sub shtMeisai_CellNotify(ByVal sender As System.Object, ByVal e As GrapeCity.Win.ElTabelle.CellNotifyEventArgs) Handles shtMeisai.CellNotify
    Try
      'コンボボックス展開中
      If e.Name = GrapeCity.Win.ElTabelle.CellNotifyEvents.DropDownOpened Then
        ' The open/closed flag is read elsewhere to skip enter-cell processing while a drop-down
        ' is open.
        m_IsComboBoxOpenKbn = True
        Exit Sub
      End If

      'コンボボックス閉じた時
      If e.Name = GrapeCity.Win.ElTabelle.CellNotifyEvents.DropDownClosed Then
        m_IsComboBoxOpenKbn = False
        Exit Sub
      End If

      'テキスト変更された時
      If e.Name = GrapeCity.Win.ElTabelle.CellNotifyEvents.TextChanged Then
        'セルのテキストが変更された際の処理
        If e.Position.Row = MeisaiSheetRow.Nen OrElse
           e.Position.Row = MeisaiSheetRow.Tsuki OrElse
           e.Position.Row = MeisaiSheetRow.Hi Then

          ' Copies the editor's current text into the notified date cell so the cell holds the
          ' text while editing is still in progress.
          shtMeisai(e.Position.Column, e.Position.Row).Text = shtMeisai.ActiveCell.Text
          Exit Sub
        End If

        ' For the currency-amount row, the editor value is written to the active cell straight
        ' away.
        If e.Position.Row = MeisaiSheetRow.TsukaTaniKingaku Then
          shtMeisai(shtMeisai.ActivePosition.Column, shtMeisai.ActivePosition.Row).Value = shtMeisai.ActiveCell.Value
          Exit Sub
        End If

        '20150204 ADD START
      ElseIf e.Name = GrapeCity.Win.ElTabelle.CellNotifyEvents.CheckChanged Then
        ' A check change on a date row updates the dependent date parts, based on the column
        ' offset inside the block.
        If e.Position.Row = MeisaiSheetRow.Nen OrElse
           e.Position.Row = MeisaiSheetRow.Tsuki OrElse
           e.Position.Row = MeisaiSheetRow.Hi Then
          '20150204 ADD END

          Select Case e.Position.Column Mod MeisaiColumnCount
            ' Blocks start at multiples of MeisaiColumnCount, so subtracting the offset gives
            ' column s, the block start. For a block starting at s, column s+6 passes s, s+2 and
            ' s+4.
            Case 2
              HtsCommon.SheetYearTextChanged(shtMeisai, e.Position.Column - 2)
            Case 4
              HtsCommon.SheetMonthTextChanged(shtMeisai, e.Position.Column - 4, e.Position.Column - 2)
            Case 6
              HtsCommon.SheetDayTextChanged(shtMeisai, e.Position.Column - 6, e.Position.Column - 4, e.Position.Column - 2)
          End Select
        End If

      End If

    Catch ex As Exception
      UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Try
  End Sub

  ''' <summary>
  ''' Runs when a cell's overwrite check is toggled. It is ignored during data loading or a function
  ''' button, recalculates at once for normal cells, and for write-only cells only marks the sheet
  ''' as modified.
  ''' </summary>
  Private Sub shtMeisai_OverWriteCheckedChanged(ByVal CellPosition As GrapeCity.Win.ElTabelle.Position) Handles shtMeisai.OverWriteCheckedChanged
    Try
      If IsSettingData OrElse Me.m_IsFunctionShoriKbn Then
        Exit Sub
      End If

      If Not shtMeisai.Controller.IsCellWriteOnly(CellPosition) Then
        CalcBeppyo()
      Else
        ' Setting Modified lets the LeaveCell and Leave handlers do the recalculation later.
        shtMeisai.Modified = True
      End If

    Catch ex As Exception
      UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Try
  End Sub

End Class

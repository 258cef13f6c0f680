' Moves corporate tax deduction data between this screen and the typed tables in
' ShinkokushoInputData: a set of header text boxes and a detail sheet (shtMeisai) in which each
' item takes one block of ColumnCount columns, with data blocks starting at column 8.
' SetDataMeisai writes the detail rows into the sheet and widens it when there are more items than
' DefaultMeisaiCount. GetData reads the header boxes and then the sheet blocks back into the
' tables, skipping the read while IsSettingData is set. CalcBeppyo runs screen → GetData →
' calculation gateway → SetData. Sheet events handle split era/year/month/day date cells in rows 5
' and 6, and F5 toggles overwrite flags that travel through the tables as the *Kbn fields.
Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Hts
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Exceptions
Imports Jalnorex.Pap05.Common

Imports Jalnorex.Pap05.Common.UI
Imports Jalnorex.Pap05.Common.UI.Common
Imports Jalnorex.Pap05.Common.Actions

Imports Jalnorex.Pap05.Common.UI.Common.Utility

Imports Jalnorex.Pap05.Common.Data
Imports Jalnorex.Pap05.Framework.Exceptions.Svc

Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.Common2025
Imports Jalnorex.Pap05.Hts.Data2025.Common2025

Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Fhd.UI.ServiceGateway

Partial Public Class frmHtsB06x15
    Inherits frmHtsTreePageBase


#Region " メンバー宣言 "

#End Region


#Region " データ設定 "

    ''' <summary>
    ''' シートの明細データ表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataMeisai(ByVal isPageSelect As Boolean)
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim max As Integer = Me.ShinkokushoInputData.HtsB06x15MeisaiData.M_HtsB06x15Meisai.Count

        ' Painting is suspended here and turned back on at the end of the method, so the sheet is
        ' not repainted after every cell change. ColumnLastCell is sent before the clear unless
        ' IsKeyAction is set, and it is sent again unconditionally at the end.
        Me.shtMeisai.Redraw = False
        If Me.IsKeyAction = False Then
            Me.shtMeisai.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.ColumnLastCell)
        End If

        ' シートのクリア 
        Me.shtMeisai.Clear(New GrapeCity.Win.ElTabelle.Range(0, 1, Me.shtMeisai.MaxColumns - 1, Me.shtMeisai.MaxRows - 1), GrapeCity.Win.ElTabelle.DataTransferMode.Value)
        If isPageSelect Then
            ' On a page selection, the sheet first shrinks back to 48 columns, which drops any
            ' extra blocks left from a larger earlier page. Then rows 7 to 9 of each default block
            ' are re-enabled and row 10 is made read-only.
            Me.shtMeisai.MaxColumns = 48
            For j = 8 To DefaultMeisaiCount * ColumnCount Step ColumnCount
                HtsCommon.SetEnable(Me.shtMeisai, New GrapeCity.Win.ElTabelle.Position(j, 7), True, UIUtil.TextState.Normal)
                HtsCommon.SetEnable(Me.shtMeisai, New GrapeCity.Win.ElTabelle.Position(j, 8), True, UIUtil.TextState.Normal)
                HtsCommon.SetEnable(Me.shtMeisai, New GrapeCity.Win.ElTabelle.Position(j, 9), True, UIUtil.TextState.Normal)
                HtsCommon.SetEnable(Me.shtMeisai, New GrapeCity.Win.ElTabelle.Position(j, 10), True, UIUtil.TextState.ReadOnly)
            Next j


            ' For more items than the default, one block is kept per item plus the first block of
            ' columns 0 to 7. For example, max = 7 gives 8 * ColumnCount columns. Each new block
            ' from column 48 is built by copying columns 8 to 15 with values and formats. Its
            ' widths are taken from columns 0 to 7.
            If max > 0 AndAlso max > DefaultMeisaiCount Then
                Me.shtMeisai.MaxColumns = (max + 1) * ColumnCount
                For j = 48 To Me.shtMeisai.MaxColumns - 1 Step ColumnCount
                    Me.shtMeisai.Copy(New GrapeCity.Win.ElTabelle.Range(8, 0, 15, Me.shtMeisai.MaxRows - 1), New GrapeCity.Win.ElTabelle.Position(j, 0), GrapeCity.Win.ElTabelle.DataTransferMode.All)
                    For k = 0 To 7
                        Me.shtMeisai.Columns(j + k).Width = Me.shtMeisai.Columns(k).Width
                    Next
                Next

                ' Renumbers row 0 from 1 across every block from column 8 onward, so copied blocks
                ' do not keep the template's number.
                Dim no As Integer = 1
                For j = 8 To Me.shtMeisai.MaxColumns - 1 Step ColumnCount
                    Me.shtMeisai.Item(j, 0).Text = no.ToString
                    no += 1
                Next
            End If
            Me.shtMeisai.Controller.InitCell()

        End If

        ' 明細行をシートへ設定
        If max > 0 Then
            ' Item i is written to the block starting at column 8 + i * ColumnCount. ShisanShurui
            ' sits at col + 1, while the other single values sit at the block's first column.
            Dim col As Integer = 8

            For i = 0 To max - 1
                With Me.ShinkokushoInputData.HtsB06x15MeisaiData.M_HtsB06x15Meisai.Item(i)
                    HtsCommon.SetNValue(Me.shtMeisai, New GrapeCity.Win.ElTabelle.Position(col, MeisaiSheetRowIndex.JigyoShumoku), .NJigyoShumoku)
                    HtsCommon.SetNValue(Me.shtMeisai, New GrapeCity.Win.ElTabelle.Position(col + 1, MeisaiSheetRowIndex.ShisanShurui), .NShisanShurui)
                    HtsCommon.SetNValue(Me.shtMeisai, New GrapeCity.Win.ElTabelle.Position(col, MeisaiSheetRowIndex.MachineName), .NMachineName)
                    HtsCommon.SetNValue(Me.shtMeisai, New GrapeCity.Win.ElTabelle.Position(col, MeisaiSheetRowIndex.Saimoku), .NSaimoku)

                    ' Each date spans four cells in its row: the era at col, the year at col + 2,
                    ' the month at col + 4 and the day at col + 6. This is the same layout that
                    ' CellNotify and ValidDate use.
                    HtsCommon.SetNDateValue(Me.shtMeisai, .NShutokuDate, MeisaiSheetRowIndex.ShutokuDate, col, col + 2, col + 4, col + 6)
                    HtsCommon.SetNDateValue(Me.shtMeisai, .NJigyoDate, MeisaiSheetRowIndex.JigyoDate, col, col + 2, col + 4, col + 6)

                    HtsCommon.SetNValue(Me.shtMeisai, New GrapeCity.Win.ElTabelle.Position(col, MeisaiSheetRowIndex.ShutokuGaku), .NShutokuGaku)
                    HtsCommon.SetNValue(Me.shtMeisai, New GrapeCity.Win.ElTabelle.Position(col, MeisaiSheetRowIndex.AsshukuHikiateKin), .NAsshukuHikiateKin)
                    HtsCommon.SetNValue(Me.shtMeisai, New GrapeCity.Win.ElTabelle.Position(col, MeisaiSheetRowIndex.KaiteiShutokuGakuKbn), .NKaiteiShutokuGakuKbn)
                    ' The revised amount is written only when row 7 of this block is non-blank or
                    ' the item's overwrite flag is set. Otherwise the cell stays empty from the
                    ' clear above.
                    If IsBlankColumn(col) = False OrElse .KaiteiShutokuGakuUwagakiKbn = True Then
                        HtsCommon.SetNValue(Me.shtMeisai, New GrapeCity.Win.ElTabelle.Position(col, MeisaiSheetRowIndex.KaiteiShutokuGaku), .NKaiteiShutokuGaku)
                    End If

                    HtsCommon.SetEnable(Me.shtMeisai, New GrapeCity.Win.ElTabelle.Position(col, 7), True, UIUtil.TextState.Normal)
                    HtsCommon.SetEnable(Me.shtMeisai, New GrapeCity.Win.ElTabelle.Position(col, 8), True, UIUtil.TextState.Normal)
                    HtsCommon.SetEnable(Me.shtMeisai, New GrapeCity.Win.ElTabelle.Position(col, 9), True, UIUtil.TextState.Normal)

                    ' Row 10 is made a result cell, and its write-only state carries the item's
                    ' overwrite flag. GetDataMeisai reads this state back into
                    ' KaiteiShutokuGakuUwagakiKbn, and F5 toggles it.
                    If Me.shtMeisai.Controller.IsResultCell(New GrapeCity.Win.ElTabelle.Position(col, 10)) = False Then
                        Me.shtMeisai.Controller.SetResultCell(New GrapeCity.Win.ElTabelle.Position(col, 10), True)
                    End If
                    Me.shtMeisai.Controller.SetCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(col, 10), .KaiteiShutokuGakuUwagakiKbn)
                End With

                col += ColumnCount
            Next i
        End If

        ' 更新結果行を補充
        If isPageSelect AndAlso max < DefaultMeisaiCount Then
            ' Remaining default blocks with no item get a result cell in row 10 whose overwrite
            ' flag is off. start counts the first block as block 0, so max = 2 begins at block 3.
            Dim start As Integer = ColumnCount * (max + 1)
            For i = max To DefaultMeisaiCount - 1
                If Me.shtMeisai.Controller.IsResultCell(New GrapeCity.Win.ElTabelle.Position(start, 10)) = False Then
                    Me.shtMeisai.Controller.SetResultCell(New GrapeCity.Win.ElTabelle.Position(start, 10), True)
                End If
                Me.shtMeisai.Controller.SetCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(start, 10), False)
                start += ColumnCount
            Next i
        End If

        Me.shtMeisai.Redraw = True


        Me.shtMeisai.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.ColumnLastCell)
    End Sub

    ''' <summary>
    ''' データを取得する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetData(ByVal isPageSelect As Boolean)

        ' IsSettingData is checked first so that control events raised while the screen is being
        ' filled do not copy half-filled screen values back into the tables.
        If Me.IsSettingData = True Then Exit Sub

        Me.GetDataBeppyo()      '別表データ取得

        '明細データ取得
        Me.GetDataMeisai(isPageSelect)

    End Sub

    ''' <summary>
    ''' 別表データを取得する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataBeppyo()

        ' The single header row is reused when it exists. Otherwise a new row is created with the
        ' office and client IDs from UserContext.
        Dim r As HtsB06x15Data.M_HtsB06x15Row

        If Me.ShinkokushoInputData.HtsB06x15Data.M_HtsB06x15.Count = 0 Then
            r = Me.ShinkokushoInputData.HtsB06x15Data.M_HtsB06x15.NewM_HtsB06x15Row
            r.JimushoID = Me.UserContext.JimushoID
            r.NaibuID = Me.UserContext.Komonsaki.NaibuID

        Else
            r = Me.ShinkokushoInputData.HtsB06x15Data.M_HtsB06x15(0)
        End If

        ' 別表データセット
        With r
            .NYokukiChoka1ZenkiKurikoshi = HtsCommon.GetNValue(Me.txtYokukiChoka1ZenkiKurikoshi)
            .NYokukiChoka2ZenkiKurikoshi = HtsCommon.GetNValue(Me.txtYokukiChoka2ZenkiKurikoshi)
            .NMachineGaiyo = HtsCommon.GetNValue(Me.txtMachineGaiyo)
            .NShutokuToukiShotokuHojinZei = HtsCommon.GetNValue(Me.txtShutokuToukiShotokuHojinZei)
            .NShutokuToukiShotokuHojinZeiKbn = Me.txtShutokuToukiShotokuHojinZei.IsOverWrite
            .NYokukiChoka1JigyoNendoFrom = HtsCommon.GetNValue(Me.txtYokukiChoka1JigyoNendoFrom)
            .NYokukiChoka1JigyoNendoTo = HtsCommon.GetNValue(Me.txtYokukiChoka1JigyoNendoTo)
            .NYokukiChoka2JigyoNendoFrom = HtsCommon.GetNValue(Me.txtYokukiChoka2JigyoNendoFrom)
            .NYokukiChoka2JigyoNendoTo = HtsCommon.GetNValue(Me.txtYokukiChoka2JigyoNendoTo)
            .NZenkiKijunZanGaku = HtsCommon.GetNValue(Me.txtZenkiKijunZanGaku)
            .ZenkiKijunZanGakuKbn = Me.txtZenkiKijunZanGaku.IsOverWrite
        End With

        ' The count is checked again because the new row is not in the table until it is added
        ' here. An existing row is updated in place.
        If Me.ShinkokushoInputData.HtsB06x15Data.M_HtsB06x15.Count = 0 Then
            Me.ShinkokushoInputData.HtsB06x15Data.M_HtsB06x15.AddM_HtsB06x15Row(r)
        End If

    End Sub

    ''' <summary>
    ''' データを取得する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataMeisai(ByVal isPageSelect As Boolean)
        Dim r As HtsB06x15MeisaiData.M_HtsB06x15MeisaiRow
        Dim i As Integer
        Dim cnt As Integer
        Dim col As Integer
        Dim pagecount As Integer

        ' pagecount counts whole blocks, including the first block at columns 0 to 7. The loop
        ' therefore reads pagecount - 1 data blocks. CInt rounds if MaxColumns is not a multiple
        ' of ColumnCount.
        pagecount = CInt(Me.shtMeisai.MaxColumns / ColumnCount)
        If Me.IsKeyAction = False Then
            Me.shtMeisai.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.ColumnLastCell)
        End If

        ' The detail table is rebuilt from the sheet each time, so rows that are no longer on the
        ' sheet disappear.
        Me.ShinkokushoInputData.HtsB06x15MeisaiData.M_HtsB06x15Meisai.Clear()

        col = 8
        cnt = 0
        For i = 0 To pagecount - 2
            '表示されているページのデータを取得する
            If isPageSelect AndAlso IsBlankColumn(col) Then
                col += ColumnCount
                Continue For
            End If

            r = Me.ShinkokushoInputData.HtsB06x15MeisaiData.M_HtsB06x15Meisai.NewM_HtsB06x15MeisaiRow
            ' 明細データセット
            r.JimushoID = Me.UserContext.JimushoID
            r.NaibuID = Me.UserContext.Komonsaki.NaibuID
            ' MeisaiID comes from cnt rather than the block index, so the IDs stay 0, 1, 2… even
            ' when blank blocks are skipped.
            r.MeisaiID = cnt
            r.NJigyoShumoku = HtsCommon.GetNValue(Me.shtMeisai, New GrapeCity.Win.ElTabelle.Position(col, MeisaiSheetRowIndex.JigyoShumoku))
            r.NShisanShurui = HtsCommon.GetNValue(Me.shtMeisai, New GrapeCity.Win.ElTabelle.Position(col + 1, MeisaiSheetRowIndex.ShisanShurui))
            r.NMachineName = HtsCommon.GetNValue(Me.shtMeisai, New GrapeCity.Win.ElTabelle.Position(col, MeisaiSheetRowIndex.MachineName))
            r.NSaimoku = HtsCommon.GetNValue(Me.shtMeisai, New GrapeCity.Win.ElTabelle.Position(col, MeisaiSheetRowIndex.Saimoku))
            r.NShutokuDate = HtsCommon.GetNDateValue(Me.shtMeisai, MeisaiSheetRowIndex.ShutokuDate, col, col + 2, col + 4, col + 6)
            r.NJigyoDate = HtsCommon.GetNDateValue(Me.shtMeisai, MeisaiSheetRowIndex.JigyoDate, col, col + 2, col + 4, col + 6)
            r.NShutokuGaku = HtsCommon.GetNValue(Me.shtMeisai, New GrapeCity.Win.ElTabelle.Position(col, MeisaiSheetRowIndex.ShutokuGaku))
            r.NAsshukuHikiateKin = HtsCommon.GetNValue(Me.shtMeisai, New GrapeCity.Win.ElTabelle.Position(col, MeisaiSheetRowIndex.AsshukuHikiateKin))
            r.NKaiteiShutokuGakuKbn = HtsCommon.GetNValue(Me.shtMeisai, New GrapeCity.Win.ElTabelle.Position(col, MeisaiSheetRowIndex.KaiteiShutokuGakuKbn))
            r.NKaiteiShutokuGaku = HtsCommon.GetNValue(Me.shtMeisai, New GrapeCity.Win.ElTabelle.Position(col, MeisaiSheetRowIndex.KaiteiShutokuGaku))
            ' The overwrite flag is taken from row 10's write-only state, which is the value
            ' SetDataMeisai or F5 left there.
            If Me.shtMeisai.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(col, 10)) Then
                r.KaiteiShutokuGakuUwagakiKbn = True
            Else
                r.KaiteiShutokuGakuUwagakiKbn = False
            End If

            Me.ShinkokushoInputData.HtsB06x15MeisaiData.M_HtsB06x15Meisai.AddM_HtsB06x15MeisaiRow(r)
            cnt += 1
            col += ColumnCount
        Next i

    End Sub

    ''' <summary>
    ''' 空白列を判定する
    ''' </summary>
    ''' <param name="column"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsBlankColumn(ByVal column As Integer) As Boolean
        ' A block counts as blank when row 7 has no value or a value of zero. The value must be
        ' convertible by CDec.
        If Me.shtMeisai.Item(column, 7).Value IsNot Nothing AndAlso CDec(Me.shtMeisai.Item(column, 7).Value) <> 0 Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' 空白列を判定する(追加明細)
    ''' </summary>
    ''' <param name="column"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsBlankColumnTsuika(ByVal column As Integer) As Boolean
        ' Checks a whole column from row 1 downward, so the row 0 number is ignored. The column is
        ' non-blank only if some cell has both non-empty text and a non-Nothing value.
        Dim col As Integer = column
        For row As Integer = 1 To Me.shtMeisai.Rows.Count - 1
            col = column
            If Me.shtMeisai.Item(col, row).Text <> "" AndAlso Me.shtMeisai.Item(col, row).Value IsNot Nothing Then
                Return False
            End If
        Next row
        Return True
    End Function

    '計算処理
    Private Sub CalcControl()
        ' Sends the whole input data set to the calculation gateway and merges the returned data
        ' set back. Unlike CalcBeppyo, it neither reads the screen first nor redisplays afterward.
        Dim gw As New HtsB06x15CalcLogicGW
        Dim ds As New DataSet

        ds = gw.CalcControl(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))
        HtsCommon.SetCalcData(ds, Me.ShinkokushoInputData)

        ds.Dispose()

    End Sub

    ''' <summary>
    ''' 別表計算処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcBeppyo()
        Dim gw As New HtsB06x15CalcLogicGW
        Dim ds As New DataSet

        ' GetData(False) reads every block, blank ones included, so the calculation sees the full
        ' sheet. SetData(False) then shows the results without the page-selection layout reset.
        Me.GetData(False)
        ds = gw.CalcBeppyo(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))
        HtsCommon.SetCalcData(ds, Me.ShinkokushoInputData)
        Me.SetData(False)

        ds.Dispose()


    End Sub

#End Region

#Region " 年月日チェック "

    ''' <summary>
    ''' 元号列のキー入力処理
    ''' </summary>
    ''' <param name="sender">イベントの発生したオブジェクト</param>
    ''' <param name="e">イベントのデータ</param>
    Private Sub shtMeisai_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles shtMeisai.KeyPress
        Try
            Dim pos As GrapeCity.Win.ElTabelle.Position = Me.shtMeisai.ActivePosition
            ' Only the era cell of a date gets the special key handling: rows 5 and 6, at the
            ' first column of a block. Handled comes from the helper, so the helper decides
            ' whether the key is suppressed.
            If pos.Row = 5 OrElse pos.Row = 6 Then
                If pos.Column Mod ColumnCount = 0 Then
                    e.Handled = HtsCommon.SheetEraKeyPress(Me.shtMeisai, e)
                End If
            End If

        Catch ex As Exception
            Dim message As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' シートのセル通知イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtMeisai_CellNotify(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.CellNotifyEventArgs) Handles shtMeisai.CellNotify

        Try
            Dim pos As GrapeCity.Win.ElTabelle.Position = Me.shtMeisai.ActivePosition
            Select Case e.Name
                Case GrapeCity.Win.ElTabelle.CellNotifyEvents.ValueChanged
                    If pos.Row = 5 OrElse pos.Row = 6 Then
                        If pos.Column Mod ColumnCount = 0 Then
                            ' When an era cell's value changes, the active cell's text is written
                            ' back into that cell. For row 9, the value is written back instead.
                            Me.shtMeisai.Item(pos.Column, pos.Row).Text = Me.shtMeisai.ActiveCell.Text
                        End If
                    End If
                    If pos.Row = 9 Then
                        Me.shtMeisai.Item(pos.Column, pos.Row).Value = Me.shtMeisai.ActiveCell.Value
                    End If
                Case GrapeCity.Win.ElTabelle.CellNotifyEvents.TextChanged
                    If pos.Row = 5 OrElse pos.Row = 6 Then
                        ' When text changes in the year, month or day cell, the helper is called
                        ' with the columns to its left. For example, a day edit at column 14
                        ' passes era column 8, year 10 and month 12.
                        Select Case pos.Column Mod ColumnCount
                            Case 2
                                HtsCommon.SheetYearTextChanged(Me.shtMeisai, pos.Column - 2)
                            Case 4
                                HtsCommon.SheetMonthTextChanged(Me.shtMeisai, pos.Column - 4, pos.Column - 2)
                            Case 6
                                HtsCommon.SheetDayTextChanged(Me.shtMeisai, pos.Column - 6, pos.Column - 4, pos.Column - 2)
                            Case Else
                        End Select
                    End If
                Case Else
            End Select

        Catch ex As Exception
            Dim message As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    Private Function ValidDateBySheet(ByVal isLeaveCell As Boolean, ByVal newPos As GrapeCity.Win.ElTabelle.Position) As Integer
        ' -2 is returned unchanged while isFunctionShoriKbn is set, and in that case the date
        ' check is skipped.
        Dim ret As Integer = -2
        If isFunctionShoriKbn = False Then
            ret = HtsCommon.ValidDate(Me.shtMeisai, 0, 2, 4, 6, New Integer() {5, 6}, ColumnCount, isLeaveCell, New GrapeCity.Win.ElTabelle.MPosition(newPos.Row, newPos.Column, 0))
        End If

        ' Only a -1 result with pending sheet edits triggers recalculation. Modified is then
        ' cleared so that the same edits do not trigger CalcBeppyo again on the next check.
        If ret = -1 AndAlso Me.shtMeisai.Modified = True Then
            CalcBeppyo()
            Me.shtMeisai.Modified = False
        End If
        Return ret
    End Function

    Private Sub DateClearErrorBySheet(ByVal isPageSelect As Boolean, ByVal pos As GrapeCity.Win.ElTabelle.Position)
        ' Uses the same date layout as ValidDateBySheet, with era, year, month and day offsets 0,
        ' 2, 4 and 6 in rows 5 and 6.
        HtsCommon.DateClearError(Me.shtMeisai, 0, 2, 4, 6, New Integer() {5, 6}, ColumnCount, isPageSelect, New GrapeCity.Win.ElTabelle.MPosition(pos.Row, pos.Column, 0))
    End Sub

#End Region

#Region " F5キーダウン時処理 "

    Private Sub MyF5KeyDown() Handles Me.F5KeyDown
        Try
            ' The corporate tax box is tested first, then any other numeric result editor, then
            ' the sheet. In each case F5 flips that control's overwrite state.
            If Me.ActiveControl Is Me.txtShutokuToukiShotokuHojinZei Then
                Me.txtShutokuToukiShotokuHojinZei.IsOverWrite = Not Me.txtShutokuToukiShotokuHojinZei.IsOverWrite
            ElseIf TypeOf Me.ActiveControl Is Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor Then
                Dim updateNum As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
                updateNum = DirectCast(Me.ActiveControl, Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor)
                updateNum.IsOverWrite = Not updateNum.IsOverWrite
            ElseIf TypeOf Me.ActiveControl Is Jalnorex.Pap05.Framework.UI.JalnorexSheetEx Then
                ' On the sheet, F5 flips the active cell's write-only state. For row 10 this is
                ' the item's overwrite flag that GetDataMeisai saves.
                Dim position As GrapeCity.Win.ElTabelle.Position = Me.shtMeisai.ActivePosition
                Dim isOver As Boolean = Me.shtMeisai.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(position.Column, position.Row))
                Me.shtMeisai.Controller.SetCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(position.Column, position.Row), Not isOver)
            End If
        Catch ex As Exception
            Dim message As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " 取得当期所得法人税 "
    Private Sub txtShutokuToukiShotokuHojinZei_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtShutokuToukiShotokuHojinZei.Enter
        Try
            ' Ｆ５キー設定
            UclBaseFunction.F5KeyText = "上書切替"
            UclBaseFunction.F5Enabled = True

        Catch ex As Exception
            Dim message As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtShutokuToukiShotokuHojinZei_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtShutokuToukiShotokuHojinZei.Leave
        Try
            ' Ｆ５キー設定
            UclBaseFunction.F5KeyText = ""
            UclBaseFunction.F5Enabled = False

        Catch ex As Exception
            Dim message As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtShutokuToukiShotokuHojinZei_OverWriteCheckedChanged() Handles txtShutokuToukiShotokuHojinZei.OverWriteCheckedChanged
        Try
            ' Recalculation happens only when overwrite is switched off outside of data display.
            ' Switching it on keeps the typed amount, while switching it off sends the flag as
            ' False so that CalcBeppyo fetches and shows the calculated figure again.
            If Me.IsSettingData = False AndAlso txtShutokuToukiShotokuHojinZei.IsOverWrite = False Then
                Me.CalcBeppyo()

            End If

        Catch ex As Exception
            Dim message As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

End Class

' Binds the form's header controls and its detail sheet to the HtsSaigaiEkikin data tables in both
' directions, and runs recalculation through a service gateway. SetDataMeisai lays out one column
' block per detail row, starting at column 8. GetData copies the controls and the sheet blocks
' back into the tables, and it rebuilds the detail table from scratch each time. CalcBeppyo runs
' GetData, then the gateway call, then SetCalcData, then SetData, so the screen shows results from
' the latest input. A date check on the sheet triggers that recalculation only when the check
' returns -1 and the sheet has been modified.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Infragistics.Win
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports GrapeCity.Win.ElTabelle


Partial Public Class frmHtsSaigaiEkikin
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

#Region "内部 var"
#End Region

#Region "画面レイアウト制御"

#Region "明細表示切替"
    ''' <summary>
    ''' 明細表示
    ''' </summary>
    ''' <param name="isPageSelect">ページ選択ボタン押下</param>
    Private Sub SetDataMeisai(ByVal isPageSelect As Boolean)
        ' The row count sets both how wide the sheet is made and how many column blocks are
        ' filled.
        Dim count As Integer = ShinkokushoInputData.HtsSaigaiEkikinMeisaiData.M_HtsSaigaiEkikinMeisai.Count
        Dim i As Integer
        Dim j As Integer

        '再描画抑止
        Me.shtSaigaiEkikinMeisai.Redraw = False

        ' Clears values and formatting over the whole sheet, so blocks from an earlier, larger row
        ' set don't remain when fewer rows are shown.
        Me.shtSaigaiEkikinMeisai.Clear(New Range(0, 0, Me.shtSaigaiEkikinMeisai.MaxColumns - 1, Me.shtSaigaiEkikinMeisai.MaxRows - 1), DataTransferMode.All)
        If isPageSelect = True Then
            ' On page selection the width is reset to the default 40 columns, and it grows only
            ' when there are more than four rows.
            Me.shtSaigaiEkikinMeisai.MaxColumns = 40
            If 0 < count AndAlso 4 < count Then
                ' Allows one block per row plus one extra block for the leading columns; for
                ' example, with a ColumnCount of 8, six rows give (6+1)*8 = 56 columns, and the
                ' loop below copies at 40 and 48.
                Me.shtSaigaiEkikinMeisai.MaxColumns = (count + 1) * ColumnCount
                For i = 40 To Me.shtSaigaiEkikinMeisai.MaxColumns - 1 Step ColumnCount
                    ' Copies the first detail block (columns 8 to 15, all rows) into each added
                    ' block as a template; DataTransferMode.All carries formats as well as values.
                    Me.shtSaigaiEkikinMeisai.Copy(New Range(8, 0, 15, Me.shtSaigaiEkikinMeisai.MaxRows - 1), New Position(i, 0), DataTransferMode.All)
                    For j = 0 To 7
                        ' Each added block takes its eight column widths from columns 0 to 7.
                        Me.shtSaigaiEkikinMeisai.Columns(i + j).Width = Me.shtSaigaiEkikinMeisai.Columns(j).Width
                    Next
                Next
            End If
            ' Reinitialises the cells after the layout change; this runs only on page selection,
            ' the only case where the width is reset.
            Me.shtSaigaiEkikinMeisai.Controller.InitCell()
        End If
        If 0 < count Then
            ' Row i is written to the block that starts at 8 + i*ColumnCount; rows 0-3 hold text
            ' fields, rows 4 and 5 the from and to dates, and rows 6 and 7 amounts.
            Dim columnIndex As Integer = 8
            For i = 0 To count - 1
                With Me.ShinkokushoInputData.HtsSaigaiEkikinMeisaiData.M_HtsSaigaiEkikinMeisai(i)
                    SetNValue(Me.shtSaigaiEkikinMeisai, New Position(columnIndex, 0), .NHisaiShisanName)
                    SetNValue(Me.shtSaigaiEkikinMeisai, New Position(columnIndex, 1), .NHisaiShisanAddless)
                    SetNValue(Me.shtSaigaiEkikinMeisai, New Position(columnIndex, 2), .NHisaiShisanSaimoku)
                    SetNValue(Me.shtSaigaiEkikinMeisai, New Position(columnIndex, 3), .NShuzenKoujiName)

                    '年月
                    SetNDateValue(Me.shtSaigaiEkikinMeisai, .NShuzenDateFrom, 4, columnIndex, columnIndex + 2, columnIndex + 4, columnIndex + 6)
                    ' Each date is spread over four cells in its row, at block offsets 0, 2, 4 and
                    ' 6, the same offsets that GetDataMeisai and IsBlankColumn read back.
                    SetNDateValue(Me.shtSaigaiEkikinMeisai, .NShuzenDateTo, 5, columnIndex, columnIndex + 2, columnIndex + 4, columnIndex + 6)

                    SetNValue(Me.shtSaigaiEkikinMeisai, New Position(columnIndex, 6), .NShuzenHiyouKingaku)
                    SetNValue(Me.shtSaigaiEkikinMeisai, New Position(columnIndex, 7), .NToukiSonkinSannyuGaku)
                End With
                ' Moves to the start of the next detail block.
                columnIndex += ColumnCount
            Next
        End If

        '再描画を可能にする。
        Me.shtSaigaiEkikinMeisai.Redraw = True

        '先頭セルへ移動
        Me.shtSaigaiEkikinMeisai.KeyAction(KeyAction.ColumnHome)
    End Sub

#End Region
#End Region

#Region "データ取得"
    Private Sub GetData(ByVal isPageSelect As Boolean)
        ' Skips writing back while IsSettingData is set, so control values are not copied into the
        ' tables while they are being loaded.
        If IsSettingData = True Then
            Exit Sub
        End If
        ' The header fields are read first, then the detail sheet.
        Me.GetDataBeppyo()
        Me.GetDataMeisai(isPageSelect)


    End Sub
#Region "別表データ取得"
    Private Sub GetDataBeppyo()
        ' Writes into the first row of the header table, so that row must already exist.
        With Me.ShinkokushoInputData.HtsSaigaiEkikinData.M_HtsSaigaiEkikin(0)
            .NSaigaiDate = Me.txtSaigaiDate.DBValue
            .NSaigaiAfter1YearDate = Me.txtSaigaiAfter1YearDate.DBValue
            .NShuzenLateKanryoNendoFrom = Me.txtShuzenLateKanryoNendoFrom.DBValue
            .NShuzenLateKanryoNendoTo = Me.txtShuzenLateKanryoNendoTo.DBValue

            ' For numeric editors, both the value and IsOverWrite are stored, the second in the
            ' matching Kbn field, so the data records whether the user overwrote the figure.
            .NTorikuzushiGaku = DirectCast(Me.txtTorikuzushiGaku, JalnorexNumericEditor).DBValue
            .TorikuzushiGakuKbn = Me.txtTorikuzushiGaku.IsOverWrite

            .NHokenkinHotenGaku = Me.txtHokenkinHotenGaku.DBValue

            .LastTorikuzushiNendoKbn = DirectCast(Me.chkLastTorikuzushiNendoKbn, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Checked
            .NLastTorikuzushiNendoGaku = DirectCast(Me.txtLastTorikuzushiNendoGaku, JalnorexNumericEditor).DBValue
            .NLastTorikuzushiNendoGakuKbn = Me.txtLastTorikuzushiNendoGaku.IsOverWrite

            .NYoTorikuzushiGaku = DirectCast(Me.txtYoTorikuzushiGaku, JalnorexNumericEditor).DBValue
            .YoTorikuzushiGakuKbn = Me.txtYoTorikuzushiGaku.IsOverWrite

            .NEkikinSannyuGaku = DirectCast(Me.txtEkikinSannyuGaku, JalnorexNumericEditor).DBValue
            .EkikinSannyuGakuKbn = Me.txtEkikinSannyuGaku.IsOverWrite

            .NZeimuKeisanTokubetsuGaku = Me.txtZeimuKeisanTokubetsuGaku.DBValue

            .NKishuGenzaiGaku = Me.txtKishuGenzaiGaku.DBValue

            .NShuzenTorikuzushiGaku = Me.txtShuzenTorikuzushiGaku.DBValue
            .NShuzenIgaiTorikuzushiGaku = Me.txtShuzenIgaiTorikuzushiGaku.DBValue

            .NZenkiEkikinSannyuGaku = Me.txtZenkiEkikinSannyuGaku.DBValue

        End With
    End Sub
#End Region

#Region "明細データ取得"
    Private Sub GetDataMeisai(ByVal isPageSelect As Boolean)
        Dim columnIndex As Integer
        ' Gives the total number of blocks, leading block included; the / operator returns a
        ' Double, which CInt rounds.
        Dim meisaiCount As Integer = CInt(Me.shtSaigaiEkikinMeisai.MaxColumns / ColumnCount)
        ' The detail table is emptied and rebuilt from the sheet on every call, so blocks cleared
        ' on the sheet don't survive as old rows.
        Me.ShinkokushoInputData.HtsSaigaiEkikinMeisaiData.M_HtsSaigaiEkikinMeisai.Clear()
        columnIndex = 8

        Dim meisaiID As Integer = 0
        ' Stops at meisaiCount - 2 because the leading block holds no detail; for example, 40
        ' columns with a block width of 8 give 5 blocks and 4 details, read at columns 8, 16, 24
        ' and 32.
        For i As Integer = 0 To meisaiCount - 2
            ' Blank blocks are dropped only on page selection; CalcBeppyo passes False and keeps
            ' every block, empty ones included.
            If isPageSelect = True AndAlso IsBlankColumn(columnIndex) = True Then
                '除外(空白列はスキップ)
            Else
                Dim newRow As HtsSaigaiEkikinMeisaiData.M_HtsSaigaiEkikinMeisaiRow =
                    Me.ShinkokushoInputData.HtsSaigaiEkikinMeisaiData.M_HtsSaigaiEkikinMeisai.NewM_HtsSaigaiEkikinMeisaiRow
                newRow.JimushoID = UserContext.JimushoID
                newRow.NaibuID = UserContext.Komonsaki.NaibuID
                ' meisaiID goes up only for rows actually added, so IDs run 0, 1, 2 without gaps
                ' even when blank blocks are skipped.
                newRow.MeisaiID = meisaiID
                With newRow
                    .NHisaiShisanName = HtsCommon.GetNValue(Me.shtSaigaiEkikinMeisai, New Position(columnIndex, 0))
                    .NHisaiShisanAddless = HtsCommon.GetNValue(Me.shtSaigaiEkikinMeisai, New Position(columnIndex, 1))
                    .NHisaiShisanSaimoku = HtsCommon.GetNValue(Me.shtSaigaiEkikinMeisai, New Position(columnIndex, 2))
                    .NShuzenKoujiName = HtsCommon.GetNValue(Me.shtSaigaiEkikinMeisai, New Position(columnIndex, 3))
                    .NShuzenDateFrom = HtsCommon.GetNDateValue(Me.shtSaigaiEkikinMeisai, 4, columnIndex, columnIndex + 2, columnIndex + 4, columnIndex + 6)
                    .NShuzenDateTo = HtsCommon.GetNDateValue(Me.shtSaigaiEkikinMeisai, 5, columnIndex, columnIndex + 2, columnIndex + 4, columnIndex + 6)
                    .NShuzenHiyouKingaku = HtsCommon.GetNValue(Me.shtSaigaiEkikinMeisai, New Position(columnIndex, 6))
                    .NToukiSonkinSannyuGaku = HtsCommon.GetNValue(Me.shtSaigaiEkikinMeisai, New Position(columnIndex, 7))

                End With
                Me.ShinkokushoInputData.HtsSaigaiEkikinMeisaiData.M_HtsSaigaiEkikinMeisai.AddM_HtsSaigaiEkikinMeisaiRow(newRow)
                meisaiID += 1
            End If
            '次の明細へ
            columnIndex += ColumnCount
        Next
    End Sub
    ''' <summary>
    ''' 空白列かを取得します(行毎)
    ''' </summary>
    Private Function IsBlankColumn(ByVal column As Integer) As Boolean
        ' A block counts as blank only when all eight fields are empty: the four text rows give
        ' empty strings, both dates are DBNull, and both amounts are zero after NDec, so an
        ' entered 0 is treated as no entry.
        If String.Empty.Equals(NStr(HtsCommon.GetNValue(Me.shtSaigaiEkikinMeisai, New Position(column, 0)))) = True AndAlso
            String.Empty.Equals(NStr(HtsCommon.GetNValue(Me.shtSaigaiEkikinMeisai, New Position(column, 1)))) = True AndAlso
            String.Empty.Equals(NStr(HtsCommon.GetNValue(Me.shtSaigaiEkikinMeisai, New Position(column, 2)))) = True AndAlso
            String.Empty.Equals(NStr(HtsCommon.GetNValue(Me.shtSaigaiEkikinMeisai, New Position(column, 3)))) = True AndAlso
            HtsCommon.GetNDateValue(Me.shtSaigaiEkikinMeisai, 4, column, column + 2, column + 4, column + 6) Is DBNull.Value AndAlso
            HtsCommon.GetNDateValue(Me.shtSaigaiEkikinMeisai, 5, column, column + 2, column + 4, column + 6) Is DBNull.Value AndAlso
            0 = NDec(HtsCommon.GetNValue(Me.shtSaigaiEkikinMeisai, New Position(column, 6))) AndAlso
            0 = NDec(HtsCommon.GetNValue(Me.shtSaigaiEkikinMeisai, New Position(column, 7))) Then
            Return True
        End If
        Return False
    End Function
    Private Function IsBlankColumnTsuika(ByVal column As Integer) As Boolean
        ' Unlike IsBlankColumn, this scans every row of a single sheet column and returns False at
        ' the first cell that has both non-empty text and a value.
        For i As Integer = 0 To Me.shtSaigaiEkikinMeisai.Rows.Count - 1
            If Not Me.shtSaigaiEkikinMeisai.Item(column, i).Text = "" AndAlso Not Me.shtSaigaiEkikinMeisai.Item(column, i).Value Is Nothing Then
                Return False
            End If
        Next
        Return True
    End Function


#End Region
#End Region

#Region "計算ロジック"


    ''' <summary>
    ''' 計算ロジック(再計算) イベント制御
    ''' </summary>
    Private Sub CalcControl()
        '再計算処理
        Dim ds As DataSet = New UI.ServiceGateway2025.HtsSaigaiEkikinCalcLogicGW() _
                .CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))
        '計算結果をセットする
        SetCalcData(ds, Me.ShinkokushoInputData)
        ' The calculation result is released once its values have been copied into
        ' ShinkokushoInputData.
        ds.Dispose()
        ds = Nothing
    End Sub

    ''' <summary>
    ''' 計算ロジック(再計算) 別表まで計算し別表データをセットする
    ''' </summary>
    Private Sub CalcBeppyo()
        ' Reads the current input with False so no blank block is dropped and the detail rows keep
        ' their sheet positions before calculation.
        GetData(False)
        Dim ds As DataSet = New UI.ServiceGateway2025.HtsSaigaiEkikinCalcLogicGW() _
            .CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))
        '計算結果をセットする
        SetCalcData(ds, Me.ShinkokushoInputData)
        '計算結果表示
        SetData(False)
        ' Released only after SetData has shown the recalculated values.
        ds.Dispose()
        ds = Nothing
    End Sub
#End Region

#Region "日付チェック 以下の項目に日付が存在しているかをチェックする"
    ''' <summary>
    ''' 日付チェック
    ''' シート
    ''' 0:列挿入
    ''' 2:列削除
    ''' 4:開始
    ''' 6:終了
    ''' </summary>
    Private Function ValidDateBySheet(ByVal isLeaveCell As Boolean, ByVal newPos As Position) As Integer
        ' Returns -2 when validation is skipped because isFunctionShoriKbn is set, and that also
        ' avoids the recalculation below.
        Dim errColumn As Integer = -2
        If isFunctionShoriKbn = False Then
            ' Passes rows 4 and 5 as the date rows and column 8 as the first detail column;
            ' MPosition takes the row before the column, the reverse of Position.
            errColumn = HtsCommon.ValidDate(Me.shtSaigaiEkikinMeisai, 0, 2, 4, 6, {4, 5}, 8, isLeaveCell, New MPosition(newPos.Row, newPos.Column, 0))
        End If

        ' Only a result of -1 on a modified sheet recalculates; resetting Modified afterwards
        ' stops a later cell move from recalculating again until there are new edits.
        If errColumn = -1 Then
            If Me.shtSaigaiEkikinMeisai.Modified = True Then
                CalcBeppyo()
                Me.shtSaigaiEkikinMeisai.Modified = False
            End If
        End If
        Return errColumn
    End Function
#End Region

#Region "日付エラーのクリア"


    ''' <summary>
    ''' シートの日付エラーのクリア
    ''' 0:列挿入
    ''' 2:列削除
    ''' 4:開始
    ''' 6:終了
    ''' </summary>
    Private Sub DateClearErrorBySheet(ByVal isPageSelect As Boolean, ByVal pos As Position)
        ' Uses the same layout arguments as ValidDateBySheet, so errors are cleared on the same
        ' cells that were checked.
        HtsCommon.DateClearError(Me.shtSaigaiEkikinMeisai, 0, 2, 4, 6, {4, 5}, 8, isPageSelect, New MPosition(pos.Row, pos.Column, 0))
    End Sub
#End Region

End Class

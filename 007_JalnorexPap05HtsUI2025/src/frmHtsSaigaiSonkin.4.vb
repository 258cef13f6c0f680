' Moves data between the disaster-loss detail sheet and the in-memory input dataset, and drives
' the calculation service calls for this page. Each detail record occupies one block of
' ColumnCount columns starting at column 8, with one sheet row per field. SetDataMeisai writes
' records into blocks, and GetDataMeisai rebuilds the detail table from them; both rely on
' IsBlankColumn to recognise empty blocks. CalcBeppyo reads the screen, sends the data to the
' calculation gateway, merges the results back and redisplays, so screen and dataset stay in step
' around each calculation. Helpers validate the split date cells and scroll the panel to a preset
' height for a given row.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Framework.Library
Imports GrapeCity.Win.ElTabelle
Partial Public Class frmHtsSaigaiSonkin
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    ''' <summary>
    ''' Fixed vertical scroll offsets used by SetScroll, in order, for rows 0 to 3, rows 4 to 5,
    ''' rows 7 to 10, and every other row.
    ''' </summary>
    Private Const ScrollTopValue As Integer = 248
    Private Const ScrollMiddleValue As Integer = 518
    Private Const ScrollBottomValue As Integer = 723
    Private Const ScrollMaxValue As Integer = 750



#Region " Private Methods "

    ''' <summary>
    ''' 明細部にデータバインドを行います.
    ''' </summary>
    Private Sub SetDataMeisai(ByVal isPageSelect As Boolean)

        ' Number of detail records to display; it decides both whether the sheet must grow and how
        ' many blocks are filled.
        Dim isRowCount As Integer = ShinkokushoInputData.HtsSaigaiSonkinMeisaiData.M_HtsSaigaiSonkinMeisai.Count

        Dim dr2025 As HtsSaigaiSonkinMeisaiData.M_HtsSaigaiSonkinMeisaiRow
        Dim isRow As Integer
        Dim isColumn As Integer
        ' Repainting is suspended during the clear, resize and bulk writes and resumed at the end,
        ' so the sheet is drawn once.
        Me.shtSaigaiSonkinMeisai.Redraw = False

        ' Every cell is wiped first so that blocks of records that no longer exist do not keep old
        ' values.
        Me.shtSaigaiSonkinMeisai.Clear(New Range(0, 0, Me.shtSaigaiSonkinMeisai.MaxColumns - 1, Me.shtSaigaiSonkinMeisai.MaxRows - 1), DataTransferMode.All)

        If isPageSelect = True Then
            ' Page selection resets the sheet to its default 40 columns, which is kept as long as
            ' there are at most four records.
            Me.shtSaigaiSonkinMeisai.MaxColumns = 40

            ' The first test is implied by the second, so this holds only for five or more
            ' records. Example: 6 records give (6+1)*ColumnCount columns, one block more than the
            ' records, because the loop in GetDataMeisai treats the first block as holding no
            ' record.
            If 0 < isRowCount AndAlso 4 < isRowCount Then

                Me.shtSaigaiSonkinMeisai.MaxColumns = (isRowCount + 1) * ColumnCount

                For isRow = 40 To Me.shtSaigaiSonkinMeisai.MaxColumns - 1 Step ColumnCount

                    ' Each new block is a copy of columns 8 to 15, the first record block, so it
                    ' gets the same borders and cell setup; widths are copied separately below
                    ' from columns 0 to 7.
                    Me.shtSaigaiSonkinMeisai.Copy(New Range(8, 0, 15, Me.shtSaigaiSonkinMeisai.MaxRows - 1), New Position(isRow, 0), DataTransferMode.InsertRowsWithBorders)

                    For isColumn = 0 To 7
                        Me.shtSaigaiSonkinMeisai.Columns(isRow + isColumn).Width = Me.shtSaigaiSonkinMeisai.Columns(isColumn).Width
                    Next isColumn

                Next isRow

            End If

            Me.shtSaigaiSonkinMeisai.Controller.InitCell()

        End If

        If 0 < isRowCount Then
            ' Column of the first record block; it advances by ColumnCount per record. Fields sit
            ' on fixed rows of the block, with the name one column to the right on row 0.
            Dim i As Integer = 8

            For intRowIndex As Integer = 0 To isRowCount - 1
                    dr2025 = ShinkokushoInputData.HtsSaigaiSonkinMeisaiData.M_HtsSaigaiSonkinMeisai(intRowIndex)

                    HtsCommon.SetNValue(shtSaigaiSonkinMeisai, New Position(i + 1, 0), dr2025.NHisaiShisanName)
                    HtsCommon.SetNValue(shtSaigaiSonkinMeisai, New Position(i, 1), dr2025.NHisaiShisanAddress)
                    HtsCommon.SetNValue(shtSaigaiSonkinMeisai, New Position(i, 2), dr2025.NHisaiShisanSaimoku)
                    ' The date is spread over row 3 at column offsets 0, 2, 4 and 6 of the block,
                    ' the same layout GetDataMeisai and the date checks read.
                    HtsCommon.SetNDateValue(shtSaigaiSonkinMeisai, dr2025.NHisaiShisanJigyoDate, 3, i, i + 2, i + 4, i + 6)
                    HtsCommon.SetNValue(shtSaigaiSonkinMeisai, New Position(i, 4), dr2025.NKachiGenshoChobo)
                    HtsCommon.SetNValue(shtSaigaiSonkinMeisai, New Position(i, 5), dr2025.NKachiGenshoShisan)
                    HtsCommon.SetNValue(shtSaigaiSonkinMeisai, New Position(i, 7), dr2025.NYokuShuzenHiyouMitsumoriGaku)
                    HtsCommon.SetNValue(shtSaigaiSonkinMeisai, New Position(i, 8), dr2025.NSaiShutokuGaku)
                    HtsCommon.SetNValue(shtSaigaiSonkinMeisai, New Position(i, 9), dr2025.NMiShokyakuGaku)
                    HtsCommon.SetNValue(shtSaigaiSonkinMeisai, New Position(i, 10), dr2025.NHisaiShisanGaku)
                    HtsCommon.SetNValue(shtSaigaiSonkinMeisai, New Position(i, 13), dr2025.NYokuHokenKin)
                    ' Rows 6, 11 and 12 are not part of the blank test and are filled only when
                    ' the block already holds some input, so an untouched record shows nothing
                    ' there. The test reads the cells just written, so it must come after them.
                    If IsBlankColumn(i) = False Then
                        HtsCommon.SetNValue(shtSaigaiSonkinMeisai, New Position(i, 6), dr2025.NKachiGenshoGaku)
                        HtsCommon.SetNValue(shtSaigaiSonkinMeisai, New Position(i, 11), dr2025.NSashihikiMitsumoriGaku)
                        HtsCommon.SetNValue(shtSaigaiSonkinMeisai, New Position(i, 12), dr2025.NHiyouMitsumoriGaku)
                    End If
                    dr2025 = Nothing

                    i = i + ColumnCount
                Next
        End If

        Me.shtSaigaiSonkinMeisai.Redraw = True

        ' Brings the active cell back into view after the rebuild.
        Me.shtSaigaiSonkinMeisai.KeyAction(KeyAction.GoToActiveCell)


    End Sub

    ''' <summary>
    ''' 更新に用いるデータを取得します.
    ''' </summary>
    Private Sub GetData(ByVal isPageSelect As Boolean)
        ' Skipped while data is being set on the screen, so loading the display does not write
        ' partly set values back into the dataset.
        If Me.IsSettingData Then Return

        GetDataBeppyo()

        GetDataMeisai(isPageSelect)

    End Sub

    ''' <summary>
    ''' 118A_別表を更新するデータを取得します.
    ''' </summary>
    Private Sub GetDataBeppyo()

        ' Header values always go to the first row of the header table, so that row must already
        ' exist.
        With ShinkokushoInputData.HtsSaigaiSonkinData.M_HtsSaigaiSonkin(0)
            .NSaigaiDate = Me.txtSaigaiDate.DBValue
            .NMitsumoriTotal = Me.txtMitsumoriTotal.DBValue
            .NHokenKinTotal = Me.txtHokenKinTotal.DBValue
            .NNounyuLimitGaku = Me.txtNounyuLimitGaku.DBValue
            .NTokiKuriireGaku = Me.txtTokiKuriireGaku.DBValue
            .NKuriireLimitGaku = Me.txtKuriireLimitGaku.DBValue
            .NKuriireLimitOverGaku = Me.txtKuriireLimitOverGaku.DBValue
            .NKimatsuSaigaiSonshitsuZandaka = Me.txtKimatsuSaigaiSonshitsuZandaka.DBValue
        End With

    End Sub

    ''' <summary>
    ''' 118B_別表内訳を更新するデータを取得します.
    ''' </summary>
    Private Sub GetDataMeisai(ByVal isPageSelect As Boolean)
        ' Block count of the sheet. The loop bound of blocks minus 2 covers every block after the
        ' first, matching the (records+1)*ColumnCount width set by SetDataMeisai.
        Dim isMaxRowCount As Integer = Me.shtSaigaiSonkinMeisai.MaxColumns / ColumnCount
        Dim dr2025 As HtsSaigaiSonkinMeisaiData.M_HtsSaigaiSonkinMeisaiRow
        Dim isRowCount As Integer = 8
        Dim intListCount As Integer = 0

        ' The detail table is rebuilt from scratch from the sheet on every read.
        Me.ShinkokushoInputData.HtsSaigaiSonkinMeisaiData.M_HtsSaigaiSonkinMeisai.Clear()

        For intRowIndex As Integer = 0 To isMaxRowCount - 2
            ' With isPageSelect False every block is kept, blank ones included, so rows stay
            ' aligned with block positions. With True, blank blocks are dropped and later records
            ' close up. Example: blocks 1 and 3 filled and block 2 empty give two rows with
            ' MeisaiID 0 and 1.
            If isPageSelect = False OrElse IsBlankColumn(isRowCount) = False Then
                dr2025 = Me.ShinkokushoInputData.HtsSaigaiSonkinMeisaiData.M_HtsSaigaiSonkinMeisai.NewM_HtsSaigaiSonkinMeisaiRow

                dr2025.JimushoID = UserContext.JimushoID
                dr2025.NaibuID = UserContext.Komonsaki.NaibuID
                ' MeisaiID numbers only the kept rows, from 0 upward.
                dr2025.MeisaiID = intListCount
                dr2025.NHisaiShisanName = HtsCommon.GetNValue(shtSaigaiSonkinMeisai, New Position(isRowCount + 1, 0))
                dr2025.NHisaiShisanAddress = HtsCommon.GetNValue(shtSaigaiSonkinMeisai, New Position(isRowCount, 1))
                dr2025.NHisaiShisanSaimoku = HtsCommon.GetNValue(shtSaigaiSonkinMeisai, New Position(isRowCount, 2))
                dr2025.NHisaiShisanJigyoDate = HtsCommon.GetNDateValue(shtSaigaiSonkinMeisai, 3, isRowCount, isRowCount + 2, isRowCount + 4, isRowCount + 6)
                dr2025.NKachiGenshoChobo = HtsCommon.GetNValue(shtSaigaiSonkinMeisai, New Position(isRowCount, 4))
                dr2025.NKachiGenshoShisan = HtsCommon.GetNValue(shtSaigaiSonkinMeisai, New Position(isRowCount, 5))
                dr2025.NKachiGenshoGaku = HtsCommon.GetNValue(shtSaigaiSonkinMeisai, New Position(isRowCount, 6))
                dr2025.NYokuShuzenHiyouMitsumoriGaku = HtsCommon.GetNValue(shtSaigaiSonkinMeisai, New Position(isRowCount, 7))
                dr2025.NSaiShutokuGaku = HtsCommon.GetNValue(shtSaigaiSonkinMeisai, New Position(isRowCount, 8))
                dr2025.NMiShokyakuGaku = HtsCommon.GetNValue(shtSaigaiSonkinMeisai, New Position(isRowCount, 9))
                dr2025.NHisaiShisanGaku = HtsCommon.GetNValue(shtSaigaiSonkinMeisai, New Position(isRowCount, 10))
                dr2025.NSashihikiMitsumoriGaku = HtsCommon.GetNValue(shtSaigaiSonkinMeisai, New Position(isRowCount, 11))
                dr2025.NHiyouMitsumoriGaku = HtsCommon.GetNValue(shtSaigaiSonkinMeisai, New Position(isRowCount, 12))
                dr2025.NYokuHokenKin = HtsCommon.GetNValue(shtSaigaiSonkinMeisai, New Position(isRowCount, 13))
                Me.ShinkokushoInputData.HtsSaigaiSonkinMeisaiData.M_HtsSaigaiSonkinMeisai.AddM_HtsSaigaiSonkinMeisaiRow(dr2025)
                intListCount += 1
            End If

            ' Advances to the next block whether or not this one was kept.
            isRowCount += ColumnCount
        Next
        dr2025 = Nothing
    End Sub

    ''' <summary>
    ''' 項目がすべて空かどうかを判定します.
    ''' </summary>
    Private Function IsBlankColumn(ByVal column As Integer) As Boolean
        '災害復旧事業費名称
        If String.Empty.Equals(NullReplace.NStr(HtsCommon.GetNValue(shtSaigaiSonkinMeisai, New Position(column + 1, 0)))) = False Then
            ' Returns False at the first field holding input. Text fields count as blank when
            ' empty after NullReplace.NStr, the date when it reads as DBNull, and amounts when
            ' NullReplace.NDec gives zero, so a typed 0 counts as blank.
            Return False
        End If
        '所在地
        If String.Empty.Equals(NullReplace.NStr(HtsCommon.GetNValue(shtSaigaiSonkinMeisai, New Position(column, 1)))) = False Then
            Return False
        End If
        '災害復旧の種類等
        If String.Empty.Equals(NullReplace.NStr(HtsCommon.GetNValue(shtSaigaiSonkinMeisai, New Position(column, 2)))) = False Then
            Return False
        End If
        '工事等の時期_開始年月日
        If IsDBNull(HtsCommon.GetNDateValue(shtSaigaiSonkinMeisai, 3, column, column + 2, column + 4, column + 6)) = False Then
            Return False
        End If
        '価格の減少_直前取得価格或は直前評価額_直前取得価格
        If 0 <> NullReplace.NDec(HtsCommon.GetNValue(shtSaigaiSonkinMeisai, New Position(column, 4))) Then
            Return False
        End If
        '価格の減少_直前取得価格或は直前評価額_減少した金額として計算した価額
        If 0 <> NullReplace.NDec(HtsCommon.GetNValue(shtSaigaiSonkinMeisai, New Position(column, 5))) Then
            Return False
        End If
        '復旧のための支出及び譲渡_１年間の回収見込額及び保険金等_新築貸家住宅の為くり入れがない場合の価額
        If 0 <> NullReplace.NDec(HtsCommon.GetNValue(shtSaigaiSonkinMeisai, New Position(column, 7))) Then
            Return False
        End If
        '復旧のための支出及び譲渡_１年間の回収見込額及び保険金等_災害等のあったことによって生じた被害により、支払を受けた又は受けることとなった保険金、見舞金その他これらに類するものの額
        If 0 <> NullReplace.NDec(HtsCommon.GetNValue(shtSaigaiSonkinMeisai, New Position(column, 8))) Then
            Return False
        End If
        '復旧のための支出及び譲渡_１年間の回収見込額及び保険金等_差引見込額
        If 0 <> NullReplace.NDec(HtsCommon.GetNValue(shtSaigaiSonkinMeisai, New Position(column, 9))) Then
            Return False
        End If
        '被災資産被害金額
        If 0 <> NullReplace.NDec(HtsCommon.GetNValue(shtSaigaiSonkinMeisai, New Position(column, 10))) Then
            Return False
        End If
        '復旧のための支出及び譲渡_１年間の回収見込額及び保険金等_保険金額
        If 0 <> NullReplace.NDec(HtsCommon.GetNValue(shtSaigaiSonkinMeisai, New Position(column, 13))) Then
            Return False
        End If

        ' Rows 6, 11 and 12 are not checked, so a block with values only there still counts as
        ' blank.
        Return True
    End Function

    ''' <summary>
    ''' 追加_項目がすべて空かどうかを判定します.
    ''' </summary>
    Private Function IsBlankColumnTsuika(ByVal column As Integer) As Boolean

        ' Scans every row of the given column, plus the next column on row 0 only; a cell counts
        ' as filled only when it has both non-empty text and a value.
        For row As Integer = 0 To Me.shtSaigaiSonkinMeisai.Rows.Count - 1

            '1行目以外２行目の金額を見ない
            If row = 0 AndAlso Me.shtSaigaiSonkinMeisai.Item(column + 1, row).Text <> "" AndAlso Me.shtSaigaiSonkinMeisai.Item(column + 1, row).Value IsNot Nothing Then
                Return False
            End If
            '災害等の種類
            If Me.shtSaigaiSonkinMeisai.Item(column, row).Text <> "" AndAlso Me.shtSaigaiSonkinMeisai.Item(column, row).Value IsNot Nothing Then
                Return False
            End If

        Next


        Return True

    End Function

    ''' <summary>
    ''' 計算の処理を行います.
    ''' </summary>
    Private Sub CalcControl()

        'サービス層呼び出し時に利用されるデータを設定します.
        Dim ds As DataSet = New HtsSaigaiSonkinCalcLogicGW().CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        '更新データにセットします.
        HtsCommon.SetCalcData(ds, Me.ShinkokushoInputData)

        ' The results are already merged into ShinkokushoInputData, so the returned dataset is
        ' released; the screen is not refreshed here.
        ds.Dispose()
        ds = Nothing

    End Sub

    ''' <summary>
    ''' 別表の計算の処理を行います.
    ''' </summary>
    Private Sub CalcBeppyo()

        ' Screen values, blank blocks included, are read into the dataset first so the calculation
        ' sees the current input; SetData afterwards shows the results.
        GetData(False)

        'サービス層呼び出し時に利用されるデータを設定します.
        Dim ds As DataSet = New HtsSaigaiSonkinCalcLogicGW().CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        '更新データにセットします.
        HtsCommon.SetCalcData(ds, Me.ShinkokushoInputData)

        SetData(False)

        ds.Dispose()
        ds = Nothing

    End Sub

    ''' <summary>
    ''' 修正した日付が正しい物かどうか判定します
    ''' </summary>
    ''' <param name="isLeaveCell">セルからフォーカスが移る挙動ならtrue</param>
    ''' <param name="newPos">currentCellから移動する先のセルposition</param>
    Private Function ValidDateBySheet(ByVal isLeaveCell As Boolean, ByVal newPos As Position) As Integer

        ' -2 means nothing was checked or replaced. It is also what is returned when
        ' isFunctionShoriKbn is True, since no check runs then.
        Dim intReturn As Integer = -2 '置換処理等がない時は-2を返す

        If isFunctionShoriKbn = True Then
            Return intReturn
        End If

        'シートの値を確認し、日付に合致するなら合致するテキストボックスを更新する
        intReturn = HtsCommon.ValidDate(Me.shtSaigaiSonkinMeisai, 0, 2, 4, 6, New Integer() {3}, 8, isLeaveCell, New MPosition(newPos.Row, newPos.Column, 0))

        ' The arguments passed to HtsCommon.ValidDate are offsets 0, 2, 4 and 6 on row 3 from
        ' column 8, the same date layout SetDataMeisai and GetDataMeisai use.
        Return intReturn

    End Function
    ''' <summary>
    ''' 無効な日付データのエラーを消して何もないcellにする
    ''' </summary>
    Private Sub DateClearErrorBySheet(ByVal isPageSelect As Boolean, ByVal pos As Position)
        ' Passes the same date layout as ValidDateBySheet, so it works on the cells that check
        ' examines.
        HtsCommon.DateClearError(Me.shtSaigaiSonkinMeisai, 0, 2, 4, 6, New Integer() {3}, 8, isPageSelect, New MPosition(pos.Row, pos.Column, 0))
    End Sub

    ''' <summary>
    ''' スクロール量を決定し、スクロールする
    ''' </summary>
    ''' <param name="currentRow">スクロールを行う行</param>
    Private Sub SetScroll(ByVal currentRow As Integer)

        ' Starts from the current position so that only Y is replaced.
        Dim point As System.Drawing.Point = Me.pnl1.AutoScrollPosition

        ' Row 6 falls in no range; like negative rows and rows above 10, it takes ScrollMaxValue.
        If 0 <= currentRow AndAlso 3 >= currentRow Then

            point.Y = ScrollTopValue

        ElseIf 4 <= currentRow AndAlso 5 >= currentRow Then

            point.Y = ScrollMiddleValue

        ElseIf 7 <= currentRow AndAlso 10 >= currentRow Then

            point.Y = ScrollBottomValue

        Else

            point.Y = ScrollMaxValue

        End If

        Me.pnl1.AutoScrollPosition = point
    End Sub

#End Region

End Class

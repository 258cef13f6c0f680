' Function-key handling and data loading for this tree-page form. F5 toggles the manual-override
' state of the focused sheet cell or numeric editor. F6, F7, F8 and Shift+F8 add, insert, delete
' and copy flexible rows on the active worksheet, with isFunctionShoriKbn raised only while the
' row work runs; Shift+F6 and Shift+F7 page the sheet. SetData copies the first HtsB06x01 record
' into the header editors, and SetMeisaiData refills the three detail sheets, both with
' IsSettingData raised. In the detail loader each record uses two sheet rows, and on paging the
' override flags saved per record are restored onto the sheet's result cells.
Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.ElTabelle

Imports Jalnorex.Pap05.Hts.Data2025
Partial Public Class frmHtsB06x01_2
    Inherits frmHtsTreePageBase

#Region "定数"

#End Region

#Region "フィールド"

#End Region

#Region "コントロール"

#End Region

#Region "F5キー"

    ''' <summary>
    ''' Toggles the manual-override state of the focused entry. On a worksheet it forces the active
    ''' cell to be a result cell and then flips its write-only flag; on a numeric editor it flips
    ''' IsOverWrite; any other focused control is ignored. The enable check here reads
    ''' UclBaseFunction, while the other keys read FunctionControler. Errors go to a message box and
    ''' do not propagate.
    ''' </summary>
    Private Sub MyF5KeyDown() Handles Me.F5KeyDown
        Try

            ' F5使用不可の場合は、なにも行わない
            If Not UclBaseFunction.F5Enabled Then
                Return
            End If

            If TypeOf ActiveControl Is JalnorexSheetEx Then

                ' ワークシートの場合

                Dim shtSheet As JalnorexSheetEx = DirectCast(ActiveControl, JalnorexSheetEx)
                ' Row and column are captured once, so every Position built below refers to the
                ' cell that had focus when F5 was pressed.
                Dim intRow As Integer = shtSheet.ActivePosition.Row
                Dim intColumn As Integer = shtSheet.ActivePosition.Column

                ' 現在のセルが結果セルでない場合
                If Not shtSheet.Controller.IsResultCell(New Position(intColumn, intRow)) Then

                    ' 結果セルに設定する
                    shtSheet.Controller.SetResultCell(New Position(intColumn, intRow), True)
                End If

                ' The cell is made a result cell before this point, so the toggle always acts on a
                ' result cell; pressing F5 twice returns the write-only flag to its starting
                ' value.
                If shtSheet.Controller.IsCellWriteOnly(New Position(intColumn, intRow)) Then
                    shtSheet.Controller.SetCellWriteOnly(New Position(intColumn, intRow), False)
                Else
                    shtSheet.Controller.SetCellWriteOnly(New Position(intColumn, intRow), True)
                End If

            ElseIf TypeOf ActiveControl Is JalnorexResultNumericEditor Then

                ' 数値エントリーの場合

                Dim txtTextBox As JalnorexResultNumericEditor = DirectCast(ActiveControl, JalnorexResultNumericEditor)

                ' 上書きの切り替え
                txtTextBox.IsOverWrite = Not txtTextBox.IsOverWrite
            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

#End Region

#Region "F6キー"

    ''' <summary>
    ''' Appends a flexible row to the focused worksheet and moves the cursor to column 0 of the row
    ''' index that AddFlexibleRow returns.
    ''' </summary>
    Private Sub MyF6KeyDown() Handles Me.F6KeyDown
        ' The Finally clears isFunctionShoriKbn on every exit, including the early returns and
        ' exceptions, so the flag is True only while a row operation is running.
        Try

            ' F6使用不可の場合は、なにも行わない
            If Not FunctionControler.F6Enabled Then
                Return
            End If

            If TypeOf ActiveControl Is JalnorexSheetEx Then

                ' ワークシートの場合

                Dim shtSheet As JalnorexSheetEx = DirectCast(ActiveControl, JalnorexSheetEx)

                ' On shtSonota1, a non-negative ValidDateBySheet result blocks the append: the tip
                ' for the active cell is shown, and the handler returns before isFunctionShoriKbn
                ' is raised.
                If ActiveControl Is shtSonota1 AndAlso 0 <= ValidDateBySheet(shtSheet, False, shtSheet.ActivePosition) Then
                    shtSheet.Controller.ShowTip(shtSheet.ActivePosition)
                    Return
                End If

                ' 処理中区分をTrueに設定する
                isFunctionShoriKbn = True

                ' フレキシブル行追加処理
                Dim intAddRow As Integer = AddFlexibleRow(shtSheet)

                ' アクティブポジションをセットする
                shtSheet.ActivePosition = New Position(0, intAddRow)
            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        Finally

            ' 処理中区分をFalseに設定する
            isFunctionShoriKbn = False

        End Try
    End Sub

#End Region

#Region "F7キー"

    ''' <summary>
    ''' Inserts a flexible row, places the cursor on column 0 of the returned row and then sends the
    ''' sheet's InsertRow key action. It uses the same shtSonota1 date check and the same flag
    ''' bracketing as F6.
    ''' </summary>
    Private Sub MyF7KeyDown() Handles Me.F7KeyDown
        Try

            ' F7使用不可の場合は、なにも行わない
            If Not FunctionControler.F7Enabled Then
                Return
            End If

            If TypeOf ActiveControl Is JalnorexSheetEx Then

                ' ワークシートの場合

                Dim shtSheet As JalnorexSheetEx = DirectCast(ActiveControl, JalnorexSheetEx)

                If ActiveControl Is shtSonota1 AndAlso 0 <= ValidDateBySheet(shtSheet, False, shtSheet.ActivePosition) Then
                    shtSheet.Controller.ShowTip(shtSheet.ActivePosition)
                    Return
                End If

                ' 処理中区分をTrueに設定する
                isFunctionShoriKbn = True

                ' フレキシブル行挿入処理
                Dim intAddRow As Integer = InsertFlexibleRow(shtSheet)

                ' アクティブポジションをセットする
                shtSheet.ActivePosition = New Position(0, intAddRow)

                shtSheet.KeyAction(KeyAction.InsertRow)
            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        Finally

            ' 処理中区分をFalseに設定する
            isFunctionShoriKbn = False

        End Try
    End Sub

#End Region

#Region "F8キー"

    ''' <summary>
    ''' Deletes a flexible row on the focused worksheet, passing DeleteFlexibleRow a row count
    ''' chosen per sheet, and recalculates afterwards.
    ''' </summary>
    Private Sub MyF8KeyDown() Handles Me.F8KeyDown
        Try

            ' F8使用不可の場合は、なにも行わない
            If Not FunctionControler.F8Enabled Then
                Return
            End If

            If TypeOf ActiveControl Is JalnorexSheetEx Then

                ' ワークシートの場合

                Dim shtSheet As JalnorexSheetEx = DirectCast(ActiveControl, JalnorexSheetEx)

                ' The count is KambenDefultRows for shtKanbenHo1 and KobetsuSonotaDefultRows for
                ' every other sheet.
                Dim intNeedonRowCount As Integer = KobetsuSonotaDefultRows
                If ActiveControl Is shtKanbenHo1 Then
                    intNeedonRowCount = KambenDefultRows
                End If

                ' 処理中区分をTrueに設定する
                isFunctionShoriKbn = True

                ' フレキシブル行削除処理
                Dim intRemoveRow As Integer = DeleteFlexibleRow(shtSheet, intNeedonRowCount)

                ' A negative return means no row was removed, so the cursor stays where it was and
                ' CalcBeppyo is skipped.
                If 0 <= intRemoveRow Then

                    ' アクティブポジションをセットする
                    shtSheet.ActivePosition = New Position(0, intRemoveRow)

                    CalcBeppyo()
                End If
            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        Finally

            ' 処理中区分をFalseに設定する
            isFunctionShoriKbn = False

        End Try
    End Sub

#End Region

#Region "SHIFT+F6キー"

    ''' <summary>
    ''' Pages the focused worksheet up through its controller. Unlike the row keys, it does not
    ''' touch isFunctionShoriKbn.
    ''' </summary>
    Private Sub MySF6KeyDown() Handles Me.SF6KeyDown
        Try

            ' SF6使用不可の場合は、なにも行わない
            If Not FunctionControler.SF6Enabled Then
                Return
            End If

            If TypeOf ActiveControl Is JalnorexSheetEx Then

                ' ワークシートの場合

                Dim shtSheet As JalnorexSheetEx = DirectCast(ActiveControl, JalnorexSheetEx)

                ' 上のページへ
                shtSheet.Controller.PageScroll(True)
            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

#End Region

#Region "SHIFT+F7キー"

    ''' <summary>
    ''' Mirror of Shift+F6, paging the focused worksheet down.
    ''' </summary>
    Private Sub MySF7KeyDown() Handles Me.SF7KeyDown
        Try

            ' SF7使用不可の場合は、なにも行わない
            If Not FunctionControler.SF7Enabled Then
                Return
            End If

            If TypeOf ActiveControl Is JalnorexSheetEx Then

                ' ワークシートの場合

                Dim shtSheet As JalnorexSheetEx = DirectCast(ActiveControl, JalnorexSheetEx)

                ' 下のページへ
                shtSheet.Controller.PageScroll(False)
            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

#End Region

#Region "SHIFT+F8キー"

    ''' <summary>
    ''' Copies the flexible row at the cursor, moves the cursor to the copy and recalculates.
    ''' </summary>
    Private Sub MySF8KeyDown() Handles Me.SF8KeyDown
        Try

            ' SF8使用不可の場合は、なにも行わない
            If Not FunctionControler.SF8Enabled Then
                Return
            End If

            If TypeOf ActiveControl Is JalnorexSheetEx Then

                ' ワークシートの場合

                Dim shtSheet As JalnorexSheetEx = DirectCast(ActiveControl, JalnorexSheetEx)

                ' 処理中区分をTrueに設定する
                isFunctionShoriKbn = True

                ' On shtSonota1 the input error at the active cell is cleared before copying. F6
                ' and F7 on that sheet instead run ValidDateBySheet and stop.
                If ActiveControl Is shtSonota1 Then

                    ' 入力エラーをクリア
                    DateClearErrorBySheet(shtSheet, True, shtSheet.ActivePosition)
                End If

                ' フレキシブル行複写処理
                Dim intCopyRow As Integer = CopyFlexibleRow(shtSheet)

                ' A negative CopyFlexibleRow result leaves the cursor where it was.
                If 0 <= intCopyRow Then

                    ' アクティブポジションを複写先に設定する
                    shtSheet.ActivePosition = New Position(0, intCopyRow)

                End If

                ' Unlike F8, the recalculation runs whether or not a copy was made.
                CalcBeppyo()

            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        Finally

            ' 処理中区分をFalseに設定する
            isFunctionShoriKbn = False

        End Try
    End Sub

#End Region

#Region "明細データ取得"
    ''' <summary>
    ''' データの設定を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData()

        ' 設定中フラグを設定
        IsSettingData = True

        ' Loads the header editors while IsSettingData is True.
        SetDataBeppyo()

        ' 設定中フラグを解除
        IsSettingData = False

    End Sub

    ''' <summary>
    ''' 別表部分の値の設定を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataBeppyo()
        ' Reads only the first row of M_HtsB06x01, so that table must already hold a row when this
        ' is called.
        Dim htsB06x01Row As HtsB06x01Data.M_HtsB06x01Row

        htsB06x01Row = ShinkokushoInputData.HtsB06x01Data.M_HtsB06x01(0)

        ' 「公社債及び預貯金の利子等」の設定
        HtsCommon.SetNValue(txtKoshasaiYochokinShunyuKin1, htsB06x01Row.NKoshasaiYochokinShunyuKin1)
        HtsCommon.SetNValue(txtKoshasaiYochokinKazeiShotokuZei1, htsB06x01Row.NKoshasaiYochokinKazeiShotokuZei1)
        HtsCommon.SetNValue(txtKoshasaiYochokinKojoShotokuZei1, htsB06x01Row.NKoshasaiYochokinKojoShotokuZei1)

        ' 「利益の配当等」の設定
        HtsCommon.SetNValue(txtReikiHaitoShunyu1, htsB06x01Row.NReikiHaitoShunyu1)
        ' Editors with a matching ...Kbn column get their overwrite state restored from it, the
        ' same state F5 toggles. The KoshasaiYochokin, Other and total editors have no such column
        ' and keep whatever overwrite state they already had.
        txtReikiHaitoShunyu1.IsOverWrite = htsB06x01Row.ReikiHaitoShunyu1Kbn
        HtsCommon.SetNValue(txtReikiHaitoKazeiShotoku1, htsB06x01Row.NReikiHaitoKazeiShotoku1)
        txtReikiHaitoKazeiShotoku1.IsOverWrite = htsB06x01Row.ReikiHaitoKazeiShotoku1Kbn
        HtsCommon.SetNValue(txtReikiHaitoKojoShotoku1, htsB06x01Row.NReikiHaitoKojoShotoku1)
        txtReikiHaitoKojoShotoku1.IsOverWrite = htsB06x01Row.ReikiHaitoKojoShotoku1Kbn

        ' 「信託の収益の分配」の設定
        HtsCommon.SetNValue(txtShintakuShuekiShunyuUchi1, htsB06x01Row.NShintakuShuekiShunyuUchi1)
        HtsCommon.SetNValue(txtShintakuShuekiKazeiShotokuUchi1, htsB06x01Row.NShintakuShuekiKazeiShotokuUchi1)
        HtsCommon.SetNValue(txtShintakuShuekiKojoShotokuUchi1, htsB06x01Row.NShintakuShuekiKojoShotokuUchi1)
        HtsCommon.SetNValue(txtShintakuShuekiShunyu1, htsB06x01Row.NShintakuShuekiShunyu1)
        txtShintakuShuekiShunyu1.IsOverWrite = htsB06x01Row.ShintakuShuekiShunyu1Kbn
        HtsCommon.SetNValue(txtShintakuShuekiKazeiShotoku1, htsB06x01Row.NShintakuShuekiKazeiShotoku1)
        txtShintakuShuekiKazeiShotoku1.IsOverWrite = htsB06x01Row.ShintakuShuekiKazeiShotoku1Kbn
        HtsCommon.SetNValue(txtShintakuShuekiKojoShotoku1, htsB06x01Row.NShintakuShuekiKojoShotoku1)
        txtShintakuShuekiKojoShotoku1.IsOverWrite = htsB06x01Row.ShintakuShuekiKojoShotoku1Kbn

        ' 「割引債」の設定
        HtsCommon.SetNValue(txtWaribikisaiShunyu1, htsB06x01Row.NWaribikisaiShunyu1)
        txtWaribikisaiShunyu1.IsOverWrite = htsB06x01Row.WaribikisaiShunyu1Kbn
        HtsCommon.SetNValue(txtWaribikisaiKazeiShotoku1, htsB06x01Row.NWaribikisaiKazeiShotoku1)
        txtWaribikisaiKazeiShotoku1.IsOverWrite = htsB06x01Row.WaribikisaiKazeiShotoku1Kbn
        HtsCommon.SetNValue(txtWaribikisaiKojoShotoku1, htsB06x01Row.NWaribikisaiKojoShotoku1)
        txtWaribikisaiKojoShotoku1.IsOverWrite = htsB06x01Row.WaribikisaiKojoShotoku1Kbn

        ' 「その他」の設定
        HtsCommon.SetNValue(txtOtherShunyu1, htsB06x01Row.NOtherShunyu1)
        HtsCommon.SetNValue(txtOtherKazeiShotoku1, htsB06x01Row.NOtherKazeiShotoku1)
        HtsCommon.SetNValue(txtOtherKojoShotoku1, htsB06x01Row.NOtherKojoShotoku1)

        ' 「合計」の設定
        HtsCommon.SetNValue(txtShunyuTotal1, htsB06x01Row.NShunyuTotal1)
        ' Totals are loaded from the stored values; nothing is summed here.
        HtsCommon.SetNValue(txtKazeiShotokuTotal1, htsB06x01Row.NKazeiShotokuTotal1)
        HtsCommon.SetNValue(txtKojoShotokuTotal1Uchi, htsB06x01Row.NKojoShotokuTotal1Uchi)
        HtsCommon.SetNValue(txtKojoShotokuTotal1, htsB06x01Row.NKojoShotokuTotal1)

        ' 「別表部分」の設定
        HtsCommon.SetNValue(txtOtherMeisaiShunyuTotal1, htsB06x01Row.NOtherMeisaiShunyuTotal1)
        HtsCommon.SetNValue(txtOtherShotokuTotal1, htsB06x01Row.NOtherShotokuTotal1)
    End Sub

    ''' <summary>
    ''' 明細行のデータの設定を行う
    ''' </summary>
    ''' <param name="isPageSelect">シートの上下ページング判断フラグ</param>
    ''' <remarks></remarks>
    Private Sub SetMeisaiData(ByVal isPageSelect As Boolean)

        ' 設定中フラグを設定
        IsSettingData = True

        ' The three detail sheets are filled in this order, each given the same paging flag.
        SetDataKambenMeisai(isPageSelect)
        SetDataKobetsuMeisai(isPageSelect)
        SetDataOtherMeisai(isPageSelect)

        ' 設定中フラグを解除
        IsSettingData = False

    End Sub

    ''' <summary>
    ''' 簡便法明細の設定を行う
    ''' </summary>
    ''' <remarks></remarks>
    ''' <param name="isPageSelect">シートの上下ページング判断フラグ</param>
    Private Sub SetDataKambenMeisai(ByVal isPageSelect As Boolean)
        ' 明細IDの順に簡便法明細を取得する
        Dim rowHtsB06x01KambenMeisaiList As DataRow() = ShinkokushoInputData.HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisai.Select("", "MeisaiID")

        ' Select with an empty filter returns every row sorted by MeisaiID, so sheet order follows
        ' MeisaiID. With no records the sheet is left exactly as it is: it is not cleared or
        ' resized, and no key action is sent.
        If 0 < rowHtsB06x01KambenMeisaiList.Length Then

            Try
                ' Painting is suspended for the whole refill and restored in the Finally, so even
                ' an exception leaves the sheet redrawing. The InsertRow key action is sent both
                ' before the refill and in the Finally.
                shtKanbenHo1.Redraw = False

                shtKanbenHo1.KeyAction(KeyAction.InsertRow)

                ' シート全体をクリアする
                shtKanbenHo1.Clear(New Range(0, 0, shtKanbenHo1.MaxColumns - 1, shtKanbenHo1.MaxRows - 1), DataTransferMode.All)

                ' The sheet is grown only on paging; without paging, the records are written into
                ' the rows that already exist.
                If isPageSelect Then

                    ' ページング操作時には、必要行数を満たしていない場合行を追加する
                    If shtKanbenHo1.MaxRows < (rowHtsB06x01KambenMeisaiList.Length * 2) Then

                        ' Each record needs two sheet rows, so 10 records need 20 rows. The sheet
                        ' is only ever enlarged here, never shrunk.
                        shtKanbenHo1.MaxRows = rowHtsB06x01KambenMeisaiList.Length * 2

                        ' New row pairs start at KambenDefultRows and step by 2, and each receives
                        ' the entry layout of rows 0–1. With MaxRows at 20, the last pair copied
                        ' starts at row 18. Rows below KambenDefultRows keep their existing
                        ' layout.
                        For intMeisaiRowCount As Integer = KambenDefultRows To shtKanbenHo1.MaxRows - 2 Step 2

                            ' 先頭の明細行を複写する
                            shtKanbenHo1.Copy(New Range(0, 0, shtKanbenHo1.MaxColumns - 1, 1),
                                              New Position(0, intMeisaiRowCount), DataTransferMode.Entry)

                        Next

                        ' 追加したセルを初期化する
                        shtKanbenHo1.Controller.InitCell()

                    End If

                End If

                ' 明細行数分処理をループする
                For intRowIndex As Integer = 0 To rowHtsB06x01KambenMeisaiList.Length - 1

                    ' 1行のDataRowを取得
                    Dim drHtsB06x01KambenMeisai As HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisaiRow = DirectCast(rowHtsB06x01KambenMeisaiList(intRowIndex), HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisaiRow)

                    ' Record N is written to sheet row N*2 across columns 0–10 in the order below;
                    ' for example, the third record (index 2) lands on row 4. The second row of
                    ' each pair is not written.
                    With drHtsB06x01KambenMeisai

                        ' 所得区分の設定
                        HtsCommon.SetNValue(shtKanbenHo1, New Position(0, (intRowIndex * 2)), .NShotokuKbn)

                        ' 銘柄名の設定
                        HtsCommon.SetNValue(shtKanbenHo1, New Position(1, (intRowIndex * 2)), .NMeigaraName)

                        ' 収入金額の設定
                        HtsCommon.SetNValue(shtKanbenHo1, New Position(2, (intRowIndex * 2)), .NShunyuKin)

                        ' 課される所得税額の設定
                        HtsCommon.SetNValue(shtKanbenHo1, New Position(3, (intRowIndex * 2)), .NKazeiShotokuZei)

                        ' 期末の所有元本数の設定
                        HtsCommon.SetNValue(shtKanbenHo1, New Position(4, (intRowIndex * 2)), .NKimatsuGamponSu)

                        ' 期首の所有元本数の設定
                        HtsCommon.SetNValue(shtKanbenHo1, New Position(5, (intRowIndex * 2)), .NKishuGamponSu)

                        ' 月割区分の設定
                        HtsCommon.SetNValue(shtKanbenHo1, New Position(6, (intRowIndex * 2)), .NTsukiwariKbn)

                        ' 差引元本(月割)の設定
                        HtsCommon.SetNValue(shtKanbenHo1, New Position(7, (intRowIndex * 2)), .NSashihikiGamponTsukiwari)

                        ' 所有期間割合の設定
                        HtsCommon.SetNValue(shtKanbenHo1, New Position(8, (intRowIndex * 2)), .NShoyuKikanRate)

                        ' 控除を受ける所得税額の設定
                        HtsCommon.SetNValue(shtKanbenHo1, New Position(9, (intRowIndex * 2)), .NKojoShotokuZei)

                        ' 適用区分の設定
                        HtsCommon.SetNValue(shtKanbenHo1, New Position(10, (intRowIndex * 2)), .NInyoKbn)

                        ' On paging, columns 7 and 9 of the record's row are made result cells,
                        ' and their write-only flags are taken from SashihikiGamponTsukiwariKbn
                        ' and KojoShotokuZeiKbn, so each record's saved override is shown again.
                        ' Without paging, these cell states are not touched.
                        If isPageSelect Then

                            ' 上下ページング時は結果セル、書込み禁止の設定を行う
                            ' 差引元本(月割)
                            If Not shtKanbenHo1.Controller.IsResultCell(New Position(7, (intRowIndex * 2))) Then
                                shtKanbenHo1.Controller.SetResultCell(New Position(7, (intRowIndex * 2)), True)
                            End If

                            shtKanbenHo1.Controller.SetCellWriteOnly(New Position(7, (intRowIndex * 2)),
                                                                     drHtsB06x01KambenMeisai.SashihikiGamponTsukiwariKbn)

                            ' 控除を受ける所得税額
                            If Not shtKanbenHo1.Controller.IsResultCell(New Position(9, (intRowIndex * 2))) Then
                                shtKanbenHo1.Controller.SetResultCell(New Position(9, (intRowIndex * 2)), True)
                            End If

                            shtKanbenHo1.Controller.SetCellWriteOnly(New Position(9, (intRowIndex * 2)),
                                                                     drHtsB06x01KambenMeisai.KojoShotokuZeiKbn)

                        End If

                    End With

                Next

                ' 既定の明細件数
                Dim intKambenRowCount As Integer = 8

                ' The blank-row reset covers a fixed 8 record slots, independent of
                ' KambenDefultRows. With 3 records, ii runs from 3 to 7 and resets rows 6, 8, 10,
                ' 12 and 14; with 8 or more records, nothing is reset.
                If isPageSelect Then

                    ' ページング時には、空白行の結果セル、書込み禁止の設定を行う
                    If rowHtsB06x01KambenMeisaiList.Length < intKambenRowCount Then

                        For ii As Integer = rowHtsB06x01KambenMeisaiList.Length To intKambenRowCount - 1

                            ' 差引元本(月割)
                            If Not shtKanbenHo1.Controller.IsResultCell(New Position(7, (ii * 2))) Then
                                shtKanbenHo1.Controller.SetResultCell(New Position(7, (ii * 2)), True)
                            End If

                            ' Blank slots get write-only False, so a slot that showed an override
                            ' before paging does not keep it.
                            shtKanbenHo1.Controller.SetCellWriteOnly(New Position(7, (ii * 2)), False)

                            ' 控除を受ける所得税額
                            If Not shtKanbenHo1.Controller.IsResultCell(New Position(9, (ii * 2))) Then
                                shtKanbenHo1.Controller.SetResultCell(New Position(9, (ii * 2)), True)
                            End If

                            shtKanbenHo1.Controller.SetCellWriteOnly(New Position(9, (ii * 2)), False)

                        Next

                    End If

                End If

            Finally

                ' Runs even when loading throws, so painting is always switched back on after the
                ' refill.
                shtKanbenHo1.Redraw = True
                shtKanbenHo1.KeyAction(KeyAction.InsertRow)

            End Try

        End If
    End Sub

#End Region

End Class

' Fills and drives an interim-payment entry page made of prefecture sheets, a municipality sheet
' and two corporate-tax text boxes. SetData chooses one of four prefecture sheet layouts from
' isSelectetHtsC06Sono2 and isGaikeiStandardKazeiHojin and loads it from the matching C06 table.
' It then loads the municipality sheet from the C20 detail rows and finally calls
' CalcZeimokuKingakuTotal. The KeyDown handler makes Tab and Enter move through the municipality
' sheet's two amount columns, wrapping back to the visible prefecture sheet and forward to
' btnAffirmation. The Validating handler recalculates totals after edits, and SF6/SF7 page the
' active sheet.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.Data2025.HtsC06Data
Imports Jalnorex.Pap05.Hts.Data2025.HtsC06Sono2Data
Imports Jalnorex.Pap05.Hts.Data2025.HtsC20MeisaiData
Imports Jalnorex.Pap05.Hts.UI2025.HtsCommon
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmHtsChukanNofuGakuIkkatsuInput
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Joins the padded prefecture label and the municipality name with a full-width space, giving
    ''' aligned text in column 0 of the municipality sheet.
    ''' </summary>
    Private Const TodoufukenFormat As String = "{0}　{1}"

    ''' <summary>
    ''' Only columns 1 and 2 take input, so Left from column 2 and Right from column 1 are turned
    ''' into explicit cell moves; other columns keep the sheet's default arrow handling.
    ''' </summary>
    Private Sub shtChukanNofuGakuShichoson_KeyDown(sender As Object, e As KeyEventArgs) Handles shtChukanNofuGakuShichoson.KeyDown
        Try
            Dim pos As Position
            With shtChukanNofuGakuShichoson
                pos = .ActivePosition
                Select Case e.KeyCode
                    Case Keys.Left
                        If pos.Column = 2 Then
                            e.Handled = True
                            .KeyAction(KeyAction.MoveToPreviousCell)
                        End If
                    Case Keys.Right
                        If pos.Column = 1 Then
                            e.Handled = True
                            .KeyAction(KeyAction.MoveToNextCell)
                        End If
                    ' e.Handled is set before the column check, so Tab or Enter in a column other
                    ' than 1 or 2 is consumed without moving the cursor.
                    Case Keys.Tab, Keys.Enter
                        e.Handled = True
                        Select Case pos.Column
                            Case 1
                                If e.Shift Then
                                    ' Shift+Tab from the first amount cell of row 0 leaves this
                                    ' sheet for the last cell of the prefecture sheet that SetData
                                    ' made visible. The target columns 10, 6, 7 and 5 are the last
                                    ' columns that the matching SetData...Detail method fills.
                                    If pos.Row = 0 Then
                                        If isSelectetHtsC06Sono2 = True Then
                                            If isGaikeiStandardKazeiHojin Then
                                                ' 外形標準課税法人選択
                                                SetActivePosition(shtChukanNofuGakuDofukenKazeiHojinSono2, shtChukanNofuGakuDofukenKazeiHojinSono2.MaxRows - 1, 10)
                                            Else
                                                ' 外形標準課税法人を選択していない場合
                                                SetActivePosition(shtChukanNofuGakuDofukenSono2, shtChukanNofuGakuDofukenSono2.MaxRows - 1, 6)
                                            End If
                                        Else
                                            If isGaikeiStandardKazeiHojin Then
                                                ' 外形標準課税法人選択
                                                SetActivePosition(shtChukanNofuGakuDofukenKazeiHojin, shtChukanNofuGakuDofukenKazeiHojin.MaxRows - 1, 7)
                                            Else
                                                ' 外形標準課税法人を選択していない場合
                                                SetActivePosition(shtChukanNofuGakuDofuken, shtChukanNofuGakuDofuken.MaxRows - 1, 5)
                                            End If
                                        End If
                                    Else
                                        ' Shift+Tab on any lower row goes to column 2 of the row
                                        ' above, skipping the label column 0.
                                        SetActivePosition(shtChukanNofuGakuShichoson, pos.Row - 1, 2)
                                    End If
                                Else
                                    .KeyAction(KeyAction.MoveToNextCell)
                                End If
                            Case 2
                                If e.Shift Then
                                    .KeyAction(KeyAction.MoveToPreviousCell)
                                Else
                                    ' Tab from column 2 of the last row leaves the sheet for the
                                    ' confirm button. From any other row it wraps to column 1 of
                                    ' the next row, so column 0 is never entered.
                                    If pos.Row = .MaxRows - 1 Then
                                        btnAffirmation.Focus()
                                    Else
                                        SetActivePosition(shtChukanNofuGakuShichoson, pos.Row + 1, 1)
                                    End If
                                End If
                        End Select
                End Select
            End With
        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' The recalculation runs only when a cell was edited, and Modified is reset afterwards. A
    ''' later validation with no new edit therefore does no work.
    ''' </summary>
    Private Sub shtChukanNofuGakuShichoson_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles shtChukanNofuGakuShichoson.Validating
        Try
            With shtChukanNofuGakuShichoson
                If .Modified Then
                    ' Rows at or beyond the C20 detail count have no backing data row, so edits
                    ' there do not trigger a recalculation.
                    If .ActivePosition.Row < ShinkokushoInputData.HtsC20MeisaiData.M_HtsC20Meisai.Count Then
                        CalcZeimokuKingakuTotal()
                    End If
                    .Modified = False
                End If
            End With
        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' SF6 pages the active sheet forward with PageScroll(True) and SF7 pages it back with
    ''' PageScroll(False). Both do nothing while the function bar has the key disabled. If the
    ''' active control is not a JalnorexSheetEx, DirectCast throws and the Catch shows the error
    ''' message.
    ''' </summary>
    Private Sub frmHtsChukanNofuGakuIkkatsuDofukenInput_SF6KeyDown() Handles Me.SF6KeyDown
        Try

            If Not FunctionControler.SF6Enabled Then
                Exit Sub
            End If

            DirectCast(Me.ActiveControl, JalnorexSheetEx).Controller.PageScroll(True)

        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub frmHtsChukanNofuGakuIkkatsuDofukenInput_SF7KeyDown() Handles Me.SF7KeyDown
        Try

            If Not FunctionControler.SF7Enabled Then
                Exit Sub
            End If

            DirectCast(Me.ActiveControl, JalnorexSheetEx).Controller.PageScroll(False)

        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' Gives SF6 and SF7 their labels and enables them. The enabled flags are what the SF6 and SF7
    ''' handlers check before scrolling. Nothing happens when no function bar is attached.
    ''' </summary>
    Private Sub EnabledFunction()
        If Not IsNothing(UclBaseFunction) Then
            UclBaseFunction.SF6KeyText = "明細前進"
            UclBaseFunction.SF6Enabled = True

            UclBaseFunction.SF7KeyText = "明細後退"
            UclBaseFunction.SF7Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Clears both labels and disables the keys, so the SF6 and SF7 handlers exit without
    ''' scrolling.
    ''' </summary>
    Private Sub DisabledFunction()
        If Not IsNothing(UclBaseFunction) Then
            UclBaseFunction.SF6KeyText = ""
            UclBaseFunction.SF6Enabled = False

            UclBaseFunction.SF7KeyText = ""
            UclBaseFunction.SF7Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' IsSettingData stays True for the whole fill and is cleared only at the end. Redraw is
    ''' switched off only on the prefecture sheet selected by the same two flags and on the
    ''' municipality sheet, then switched back on in the same branches.
    ''' </summary>
    Private Sub SetData()

        IsSettingData = True

        If isSelectetHtsC06Sono2 = True Then
            If isGaikeiStandardKazeiHojin Then
                ' 外形標準課税法人選択
                shtChukanNofuGakuDofukenKazeiHojinSono2.Redraw = False
            Else
                ' 外形標準課税法人を選択していない場合
                shtChukanNofuGakuDofukenSono2.Redraw = False
            End If

        Else
            If isGaikeiStandardKazeiHojin Then
                ' 外形標準課税法人選択
                shtChukanNofuGakuDofukenKazeiHojin.Redraw = False
            Else
                ' 外形標準課税法人を選択していない場合
                shtChukanNofuGakuDofuken.Redraw = False
            End If
        End If
        shtChukanNofuGakuShichoson.Redraw = False

        '法人用
        SetDataHojin()

        If isSelectetHtsC06Sono2 = True Then
            If isGaikeiStandardKazeiHojin Then
                ' 外形標準課税法人選択
                SetDataGaikeiStandardKazeiHojinDetailSono2()
            Else
                ' 外形標準課税法人を選択していない場合
                SetDataNotGaikeiStandardKazeiHojinDetailSono2()
            End If

        Else
            If isGaikeiStandardKazeiHojin Then
                ' 外形標準課税法人選択
                SetDataGaikeiStandardKazeiHojinDetail()
            Else
                ' 外形標準課税法人を選択していない場合
                SetDataNotGaikeiStandardKazeiHojinDetail()
            End If
        End If

        '市町村情報
        SetDataShichoson()
        ' Runs after every sheet and text box is filled, so the totals are computed from the
        ' freshly loaded values.
        CalcZeimokuKingakuTotal()


        If isSelectetHtsC06Sono2 = True Then
            If isGaikeiStandardKazeiHojin Then
                ' 外形標準課税法人選択
                shtChukanNofuGakuDofukenKazeiHojinSono2.Redraw = True
            Else
                shtChukanNofuGakuDofukenSono2.Redraw = True
                ' 外形標準課税法人を選択していない場合
            End If

        Else
            If isGaikeiStandardKazeiHojin Then
                ' 外形標準課税法人選択
                shtChukanNofuGakuDofukenKazeiHojin.Redraw = True
            Else
                shtChukanNofuGakuDofuken.Redraw = True
                ' 外形標準課税法人を選択していない場合
            End If
        End If
        shtChukanNofuGakuShichoson.Redraw = True
        IsSettingData = False

    End Sub

    ''' <summary>
    ''' Writes one sheet row per C06 row, with the row index matching the table index. Columns 0 to
    ''' 7 hold the name, corporate levy, per-capita levy, income, added-value, capital and revenue
    ''' levies, and local corporate tax. It reads typed properties, whereas the other three loaders
    ''' read columns by name through NStr and NDec.
    ''' </summary>
    Private Sub SetDataGaikeiStandardKazeiHojinDetail()

        InitializedGaikeiStandardKazeiHojin()

        ' An empty table leaves the sheet exactly as InitializedGaikeiStandardKazeiHojin left it.
        If ShinkokushoInputData.HtsC06Data.M_HtsC06.Count > 0 Then

            For index As Integer = 0 To ShinkokushoInputData.HtsC06Data.M_HtsC06.Count - 1
                Dim htsC06Row As M_HtsC06Row = ShinkokushoInputData.HtsC06Data.M_HtsC06(index)

                SetNValue(shtChukanNofuGakuDofukenKazeiHojin, New Position(0, index), htsC06Row.TodofukenName)                   '都道府県名
                SetNValue(shtChukanNofuGakuDofukenKazeiHojin, New Position(1, index), htsC06Row.KakuteiToukiHojinZeiwariChukanGaku)   '法人税割額（中間）
                SetNValue(shtChukanNofuGakuDofukenKazeiHojin, New Position(2, index), htsC06Row.KintowariKakuteiKintowariChukanGaku) '均等割(中間)
                SetNValue(shtChukanNofuGakuDofukenKazeiHojin, New Position(3, index), htsC06Row.ChukanShotokuwariGaku)              '所得割納付額（中間）
                SetNValue(shtChukanNofuGakuDofukenKazeiHojin, New Position(4, index), htsC06Row.ChukanFukakachiGaku)                '付加価値割(中間)
                SetNValue(shtChukanNofuGakuDofukenKazeiHojin, New Position(5, index), htsC06Row.ChukanShihonGaku)                   '資本割(中間)
                SetNValue(shtChukanNofuGakuDofukenKazeiHojin, New Position(6, index), htsC06Row.ChukanShunyuGaku)                   '収入割(中間)
                SetNValue(shtChukanNofuGakuDofukenKazeiHojin, New Position(7, index), htsC06Row.TokiChihohojinUp)                   '地方法人税額(中間)

            Next

        End If

    End Sub
    ''' <summary>
    ''' This layout has no added-value or capital columns, so the revenue levy moves to column 4 and
    ''' local corporate tax to column 5. That is why the KeyDown wrap targets column 5 for this
    ''' sheet.
    ''' </summary>
    Private Sub SetDataNotGaikeiStandardKazeiHojinDetail()

        InitializedNotGaikeiStandardKazeiHojin()

        If ShinkokushoInputData.HtsC06Data.M_HtsC06.Count > 0 Then

            For index As Integer = 0 To ShinkokushoInputData.HtsC06Data.M_HtsC06.Count - 1
                Dim htsC06Row As M_HtsC06Row = ShinkokushoInputData.HtsC06Data.M_HtsC06(index)
                SetNValue(shtChukanNofuGakuDofuken, New Position(0, index), NStr(htsC06Row("TodofukenName")))                   '都道府県名
                SetNValue(shtChukanNofuGakuDofuken, New Position(1, index), NDec(htsC06Row("KakuteiToukiHojinZeiwariChukanGaku")))   '法人税割額（中間）
                SetNValue(shtChukanNofuGakuDofuken, New Position(2, index), NDec(htsC06Row("KintowariKakuteiKintowariChukanGaku"))) '均等割(中間)
                SetNValue(shtChukanNofuGakuDofuken, New Position(3, index), NDec(htsC06Row("ChukanShotokuwariGaku")))              '所得割納付額（中間）
                SetNValue(shtChukanNofuGakuDofuken, New Position(4, index), NDec(htsC06Row("ChukanShunyuGaku")))                '収入割(中間)
                SetNValue(shtChukanNofuGakuDofuken, New Position(5, index), NDec(htsC06Row("TokiChihohojinUp")))                   '地方法人税額(中間)
            Next

        End If

    End Sub


    ''' <summary>
    ''' Reads the D1 and D3 split amounts from the Sono2 table. Columns 3 to 5 take the D1 income,
    ''' added-value and capital levies, and columns 7 to 9 take the D3 added-value, capital and
    ''' revenue levies. Column 6 receives no value in this loop.
    ''' </summary>
    Private Sub SetDataGaikeiStandardKazeiHojinDetailSono2()

        InitializedGaikeiStandardKazeiHojinSono2()

        If ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2.Count > 0 Then

            For index As Integer = 0 To ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2.Count - 1
                Dim htsC06SonoRow As M_HtsC06Sono2Row = ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(index)
                SetNValue(shtChukanNofuGakuDofukenKazeiHojinSono2, New Position(0, index), NStr(htsC06SonoRow("TodofukenName")))                   '都道府県名
                SetNValue(shtChukanNofuGakuDofukenKazeiHojinSono2, New Position(1, index), NDec(htsC06SonoRow("KakuteiToukiHojinZeiwariChukanGaku")))   '法人税割額（中間）
                SetNValue(shtChukanNofuGakuDofukenKazeiHojinSono2, New Position(2, index), NDec(htsC06SonoRow("KintowariKakuteiKintowariChukanGaku"))) '均等割(中間)
                SetNValue(shtChukanNofuGakuDofukenKazeiHojinSono2, New Position(3, index), NDec(htsC06SonoRow("D1ChukanShotokuwariGaku")))              '所得割納付額（中間）
                SetNValue(shtChukanNofuGakuDofukenKazeiHojinSono2, New Position(4, index), NDec(htsC06SonoRow("D1ChukanFukakachiGaku")))                '付加価値割(中間)
                SetNValue(shtChukanNofuGakuDofukenKazeiHojinSono2, New Position(5, index), NDec(htsC06SonoRow("D1ChukanShihonGaku")))                   '資本割(中間)
                SetNValue(shtChukanNofuGakuDofukenKazeiHojinSono2, New Position(7, index), NDec(htsC06SonoRow("D3ChukanFukakachiGaku")))                '付加価値割(中間)
                SetNValue(shtChukanNofuGakuDofukenKazeiHojinSono2, New Position(8, index), NDec(htsC06SonoRow("D3ChukanShihonGaku")))                '資本割(中間)
                SetNValue(shtChukanNofuGakuDofukenKazeiHojinSono2, New Position(9, index), NDec(htsC06SonoRow("D3ChukanShunyuGaku")))                   '収入割(中間)
                ' Column 10 is the last column filled, matching the Shift+Tab wrap target for this
                ' sheet.
                SetNValue(shtChukanNofuGakuDofukenKazeiHojinSono2, New Position(10, index), NDec(htsC06SonoRow("TokiChihohojinUp")))                   '地方法人税額(中間)
            Next

        End If

    End Sub
    ''' <summary>
    ''' This non-standard Sono2 layout puts the D1 income levy in column 3 and the D3 income levy in
    ''' column 4. The D3 revenue levy goes in column 5 and local corporate tax in column 6, the last
    ''' column and the KeyDown wrap target.
    ''' </summary>
    Private Sub SetDataNotGaikeiStandardKazeiHojinDetailSono2()

        InitializedNotGaikeiStandardKazeiHojinSono2()

        If ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2.Count > 0 Then

            For index As Integer = 0 To ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2.Count - 1
                Dim htsC06SonoRow As M_HtsC06Sono2Row = ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(index)
                SetNValue(shtChukanNofuGakuDofukenSono2, New Position(0, index), NStr(htsC06SonoRow("TodofukenName")))                   '都道府県名
                SetNValue(shtChukanNofuGakuDofukenSono2, New Position(1, index), NDec(htsC06SonoRow("KakuteiToukiHojinZeiwariChukanGaku")))   '法人税割額（中間）
                SetNValue(shtChukanNofuGakuDofukenSono2, New Position(2, index), NDec(htsC06SonoRow("KintowariKakuteiKintowariChukanGaku"))) '均等割(中間)
                SetNValue(shtChukanNofuGakuDofukenSono2, New Position(3, index), NDec(htsC06SonoRow("D1ChukanShotokuwariGaku")))              '所得割納付額（中間）
                SetNValue(shtChukanNofuGakuDofukenSono2, New Position(4, index), NDec(htsC06SonoRow("D3ChukanShotokuwariGaku")))
                SetNValue(shtChukanNofuGakuDofukenSono2, New Position(5, index), NDec(htsC06SonoRow("D3ChukanShunyuGaku")))                '収入割(中間)
                SetNValue(shtChukanNofuGakuDofukenSono2, New Position(6, index), NDec(htsC06SonoRow("TokiChihohojinUp")))                   '地方法人税額(中間)

            Next

        End If

    End Sub

    ''' <summary>
    ''' Builds one municipality row per C20 detail row. The prefecture name is printed only on the
    ''' first row of a run of consecutive rows with the same prefecture. Rows that are not grouped
    ''' by prefecture will repeat the name at each change.
    ''' </summary>
    Private Sub SetDataShichoson()

        Dim preTodofukenName As String = ""

        InitializedShichoson()

        If ShinkokushoInputData.HtsC20MeisaiData.M_HtsC20Meisai.Count > 0 Then

            For index As Integer = 0 To ShinkokushoInputData.HtsC20MeisaiData.M_HtsC20Meisai.Count - 1
                Dim htsC20MeisaiRow As M_HtsC20MeisaiRow = ShinkokushoInputData.HtsC20MeisaiData.M_HtsC20Meisai(index)
                Dim todofukenName As String = ""
                If preTodofukenName <> NStr(htsC20MeisaiRow("TodofukenName")) Then
                    todofukenName = NStr(htsC20MeisaiRow("TodofukenName"))
                End If
                ' Example: a three-character prefecture gets one full-width space to reach four
                ' characters, then the format adds a separator space. The municipality name starts
                ' at character 6, the same position as on the following blank-label rows. PadRight
                ' does not shorten names longer than four characters.
                Dim shichosonCode As String = String.Format(TodoufukenFormat, todofukenName.PadRight(4, "　"c), NStr(htsC20MeisaiRow("ShichosonName")))

                SetNValue(shtChukanNofuGakuShichoson, New Position(0, index), shichosonCode)                                       '番号　市町村名（中間）
                SetNValue(shtChukanNofuGakuShichoson, New Position(1, index), NDec(htsC20MeisaiRow("KakuteiToukiHojinZeiwariGakuUchi")))    '法人税額（中間）
                SetNValue(shtChukanNofuGakuShichoson, New Position(2, index), NDec(htsC20MeisaiRow("KintoKakuteiToukiHojinZeiwariGakuUchi")))
                ' Updated after the row is written, so the next row compares against this row's
                ' prefecture.
                preTodofukenName = NStr(htsC20MeisaiRow("TodofukenName"))
            Next

        End If

    End Sub

    ''' <summary>
    ''' Reads only the first row of the B05x02 table, so that table must contain at least one row
    ''' before SetData runs. Any further rows are ignored.
    ''' </summary>
    Private Sub SetDataHojin()

        ' 本店
        SetNValue(txtHojinZei, ShinkokushoInputData.HtsB05x02Data.M_HtsB05x02(0).NHojinChukanToukiHasseiZeiHojin)
        SetNValue(txtChihoHojinZei, ShinkokushoInputData.HtsB05x02Data.M_HtsB05x02(0).NHojinChukanToukiHasseiZeiChihoHojin)


    End Sub

End Class

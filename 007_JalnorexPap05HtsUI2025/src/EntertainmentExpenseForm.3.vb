' Moves the B15 screen data between the ShinkokushoInputData tables and the shtKosaihiMeisai sheet
' and option controls, and runs the B15 calculations through HtsB15CalcLogicGW. On the sheet, row
' 0 holds the totals and rows 1 onward hold the detail lines, so detail i of M_HtsB15Meisai sits
' on sheet row i+1 in columns 1 to 5. GetData reads the screen into the header row and then
' rebuilds the detail table, and SetDataB15Meisai writes the details and totals back to the sheet.
' CalcBeppyoHtsB15 runs the whole cycle in order: read the screen, calculate remotely, merge the
' results with SetCalcData, then redisplay with SetData. SetEnableB15 either leaves the limit
' option buttons to the user or locks them and picks one, based on HojinKbn and Shihonkin.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Message
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Gsk.Data
Imports Jalnorex.Pap05.Hts.Data2025

''' <summary>
''' HTSB15入力画面
''' </summary>
''' <remarks></remarks>
Partial Public Class frmHtsB15
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' 明細をシートコントロールに表示します。
    ''' </summary>
    ''' <param name="isPageSelect">ページ選択による呼び出し?</param>
    ''' <remarks></remarks>
    Private Sub SetDataB15Meisai(ByVal isPageSelect As Boolean)

        ' Redraw stays off while the rows are rewritten and is switched back on only at the end of
        ' the method.
        shtKosaihiMeisai.Redraw = False

        ' Recalculates every formula before the sheet is cleared or refilled.
        shtKosaihiMeisai.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.RecalcAll)

        ' 再表示?
        If isPageSelect Then

            ' シートクリア
            shtKosaihiMeisaiClear()

            ' 行が明細データよりも少ない場合は行数設定
            If shtKosaihiMeisai.MaxRows < ShinkokushoInputData.HtsB15MeisaiData.M_HtsB15Meisai.Count + 1 Then
                ' One sheet row is needed per detail plus row 0 for totals, so 3 details need
                ' MaxRows 4. The row count only grows here and is never reduced.
                shtKosaihiMeisai.MaxRows = ShinkokushoInputData.HtsB15MeisaiData.M_HtsB15Meisai.Count + 1
                ' Runs only when rows were just added to the sheet.
                shtKosaihiMeisai.Controller.InitCell()
            End If

        End If

        ' With no detail rows, neither the details nor the totals row is written, so row 0 keeps
        ' its previous content, or stays cleared on a page select.
        If ShinkokushoInputData.HtsB15MeisaiData.M_HtsB15Meisai.Count > 0 Then

            Dim i As Integer
            Dim rHtsB15Meisai As HtsB15MeisaiData.M_HtsB15MeisaiRow

            '明細行表示
            For i = 0 To ShinkokushoInputData.HtsB15MeisaiData.M_HtsB15Meisai.Count - 1

                ' Detail index i maps to sheet row i+1 because row 0 is reserved for the totals.
                rHtsB15Meisai = ShinkokushoInputData.HtsB15MeisaiData.M_HtsB15Meisai(i)

                ' Columns 1 to 5 take the name, the three amounts and NKosaihiSettaiInshokuGaku.
                ' Column 0 is not written.
                HtsCommon.SetNValue(shtKosaihiMeisai, New GrapeCity.Win.ElTabelle.Position(1, i + 1), rHtsB15Meisai.NKamokuName)
                HtsCommon.SetNValue(shtKosaihiMeisai, New GrapeCity.Win.ElTabelle.Position(2, i + 1), rHtsB15Meisai.NShishutsuGaku)
                HtsCommon.SetNValue(shtKosaihiMeisai, New GrapeCity.Win.ElTabelle.Position(3, i + 1), rHtsB15Meisai.NKojoGaku)
                HtsCommon.SetNValue(shtKosaihiMeisai, New GrapeCity.Win.ElTabelle.Position(4, i + 1), rHtsB15Meisai.NSashihikiGaku)
                HtsCommon.SetNValue(shtKosaihiMeisai, New GrapeCity.Win.ElTabelle.Position(5, i + 1), rHtsB15Meisai.NKosaihiSettaiInshokuGaku)

                rHtsB15Meisai = Nothing

            Next

            ' The totals come from the first M_HtsB15 row, so a header row must exist whenever
            ' detail rows exist.
            With ShinkokushoInputData.HtsB15Data.M_HtsB15(0)
                ' Position takes (column, row), so this is column 2 of the totals row.
                HtsCommon.SetNValue(shtKosaihiMeisai, New GrapeCity.Win.ElTabelle.Position(2, CInt(0)), .NKosaihiShishutsuGaku)
                HtsCommon.SetNValue(shtKosaihiMeisai, New GrapeCity.Win.ElTabelle.Position(3, CInt(0)), .NKosaihiKojoGaku)
                HtsCommon.SetNValue(shtKosaihiMeisai, New GrapeCity.Win.ElTabelle.Position(4, CInt(0)), .NKosaihiSashihikiGaku)
                HtsCommon.SetNValue(shtKosaihiMeisai, New GrapeCity.Win.ElTabelle.Position(5, CInt(0)), .NKosaihiSettaiInshokuGaku)

            End With

        End If

        shtKosaihiMeisai.Redraw = True

        ' A second full recalculation after redraw is restored, so the formula cells reflect the
        ' values just written.
        shtKosaihiMeisai.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.RecalcAll)

    End Sub

    ''' <summary>
    ''' 画面入力内容を取得します。
    ''' </summary>
    ''' <param name="isPageSelect">ページ選択による呼び出し?</param>
    ''' <remarks></remarks>
    Private Sub GetData(ByVal isPageSelect As Boolean)

        ' Skips reading while IsSettingData is set, so a call made while the screen is being
        ' filled does not copy half-displayed values back into the tables.
        If IsSettingData = True Then Return

        ' The header row is read before the details. Both calls need the sheet to have been
        ' recalculated first, and each method does that itself.
        GetDataB15()
        GetDataB15Meisai(isPageSelect)

    End Sub

    ''' <summary>
    ''' B15のデータを取得します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataB15()

        Dim rB15 As HtsB15Data.M_HtsB15Row

        ' データが取得出来なかった
        If ShinkokushoInputData.HtsB15Data.M_HtsB15.Count = 0 Then
            ' With no stored header row, a new one is built with every amount set to null. It is
            ' added to the table only after the screen values are copied in below.
            rB15 = ShinkokushoInputData.HtsB15Data.M_HtsB15.NewM_HtsB15Row
            rB15.JimushoID = UserContext.JimushoID
            rB15.NaibuID = UserContext.Komonsaki.NaibuID

            rB15.SetShishutsuKosaiGakuNull()
            rB15.SetTeigakuKojoLimitGakuNull()
            ' TeigakuKojoLimitFixGaku starts as False, the only field here given a non-null
            ' default.
            rB15.TeigakuKojoLimitFixGaku = False
            rB15.SetTeigakuKojoLimitTsukiNull()
            rB15.SetSonkinSannyuLimitGakuNull()
            rB15.SetSonkinFusannyuGakuNull()

            rB15.SetKosaihiShishutsuGakuNull()
            rB15.SetKosaihiKojoGakuNull()
            rB15.SetKosaihiSashihikiGakuNull()
            rB15.SetShishutsuTotalNull()
            rB15.SetKojoTotalNull()
            rB15.SetSashihikiTotalNull()

        Else            ' データが取得出来た

            rB15 = ShinkokushoInputData.HtsB15Data.M_HtsB15(0)

        End If

        ' If neither option is checked, NTeigakuKojoLimitFixGaku keeps its previous value.
        If Me.optTeigakuKojoLimitFixGaku1.Checked Then
            rB15.NTeigakuKojoLimitFixGaku = False
        ElseIf Me.optTeigakuKojoLimitFixGaku2.Checked Then
            rB15.NTeigakuKojoLimitFixGaku = True
        End If
        ' The fixed-amount input is read whichever option is selected.
        rB15.NTeigakuKojoLimitFixGakuInput = HtsCommon.GetNValue(Me.txtTeigakuKojoLimitFixGaku2)

        ' Recalculates so the formula-driven totals on row 0 are current before they are read.
        Me.shtKosaihiMeisai.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.RecalcAll)

        ' シート内容
        rB15.NKosaihiShishutsuGaku = HtsCommon.GetNValue(shtKosaihiMeisai, New GrapeCity.Win.ElTabelle.Position(2, 0))
        ' The totals are read back from row 0, the same cells SetDataB15Meisai fills from this
        ' header row.
        rB15.NKosaihiKojoGaku = HtsCommon.GetNValue(shtKosaihiMeisai, New GrapeCity.Win.ElTabelle.Position(3, 0))
        rB15.NKosaihiSashihikiGaku = HtsCommon.GetNValue(shtKosaihiMeisai, New GrapeCity.Win.ElTabelle.Position(4, 0))
        rB15.NKosaihiSettaiInshokuGaku = HtsCommon.GetNValue(shtKosaihiMeisai, New GrapeCity.Win.ElTabelle.Position(5, 0))
        ' These three amounts come from text boxes, not from the sheet.
        rB15.NKojoTaishoGaiShishutsuGaku = HtsCommon.GetNValue(Me.txtKojoTaishoGaiShishutsuGaku)
        rB15.NKojoTaishoGaiKojoGaku = HtsCommon.GetNValue(Me.txtKojoTaishoGaiKojoGaku)
        rB15.NKojoTaishoGaiSettaiInshokuGaku = HtsCommon.GetNValue(Me.txtKojoTaishoGaiSettaiInshokuGaku)
        ' The count is still 0 only when rB15 was created above, so a new row is added once and an
        ' existing row is updated in place.
        If ShinkokushoInputData.HtsB15Data.M_HtsB15.Count = 0 Then
            ShinkokushoInputData.HtsB15Data.M_HtsB15.AddM_HtsB15Row(rB15)
        End If
        rB15 = Nothing

    End Sub

    ''' <summary>
    ''' B15明細のデータを取得します。
    ''' </summary>
    ''' <param name="isPageSelect">ページ選択による呼び出し?</param>
    ''' <remarks></remarks>
    Private Sub GetDataB15Meisai(ByVal isPageSelect As Boolean)

        Dim rB15M As HtsB15MeisaiData.M_HtsB15MeisaiRow
        Dim Cnt As Integer
        Dim iTotal As Integer

        ' 後々再計算するので、すべて取得し、すべて追加する。
        Me.shtKosaihiMeisai.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.RecalcAll)

        iTotal = ShinkokushoInputData.HtsB15MeisaiData.M_HtsB15Meisai.Count - 1

        ' The detail table is emptied and rebuilt from every sheet row, blank ones included. After
        ' this, the detail count equals MaxRows - 1.
        ShinkokushoInputData.HtsB15MeisaiData.M_HtsB15Meisai.Clear()  ' すべて削除する

        '行数分ループ
        For Cnt = 0 To shtKosaihiMeisai.MaxRows - 2

            ' Each new row gets the user's JimushoID and NaibuID, like the header row.
            rB15M = ShinkokushoInputData.HtsB15MeisaiData.M_HtsB15Meisai.NewM_HtsB15MeisaiRow
            rB15M.JimushoID = UserContext.JimushoID
            rB15M.NaibuID = UserContext.Komonsaki.NaibuID

            ' MeisaiID is the zero-based detail index, so sheet row 3 becomes MeisaiID 2.
            rB15M.MeisaiID = Cnt

            ' シートの内容
            rB15M.NKamokuName = HtsCommon.GetNValue(Me.shtKosaihiMeisai, New GrapeCity.Win.ElTabelle.Position(1, Cnt + 1))
            ' Reads from sheet row Cnt + 1, matching the offset used when displaying.
            rB15M.NShishutsuGaku = HtsCommon.GetNValue(Me.shtKosaihiMeisai, New GrapeCity.Win.ElTabelle.Position(2, Cnt + 1))
            rB15M.NKojoGaku = HtsCommon.GetNValue(Me.shtKosaihiMeisai, New GrapeCity.Win.ElTabelle.Position(3, Cnt + 1))
            rB15M.NKosaihiSettaiInshokuGaku = HtsCommon.GetNValue(Me.shtKosaihiMeisai, New GrapeCity.Win.ElTabelle.Position(5, Cnt + 1))

            ShinkokushoInputData.HtsB15MeisaiData.M_HtsB15Meisai.AddM_HtsB15MeisaiRow(rB15M)

        Next

        rB15M = Nothing

    End Sub

    ''' <summary>
    ''' 指定された行が空白かどうか返します。
    ''' </summary>
    ''' <param name="row">行数</param>
    ''' <returns>空白ならtrue それ以外ならfalse</returns>
    ''' <remarks></remarks>
    Private Function IsBlankRow(ByVal row As Integer) As Boolean

        ' Checks every column of the row; a row counts as blank only when all of its cell values
        ' are Nothing. An empty string therefore makes the row non-blank.
        For i As Integer = 0 To shtKosaihiMeisai.MaxColumns - 1
            If Not (shtKosaihiMeisai(i, row).Value Is Nothing) Then Return False
        Next

        Return True

    End Function

    ''' <summary>
    ''' 画面要素を「使用可能」「使用不可能」にする処理です。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetEnableB15()

        ' This branch is tested first, so a Shihonkin of 0 leaves both options free for the user
        ' whatever HojinKbn is.
        If "1".Equals(ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn) OrElse ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Shihonkin = 0 Then
            Me.optTeigakuKojoLimitFixGaku1.Enabled = True
            Me.optTeigakuKojoLimitFixGaku2.Enabled = True
            Me.lblTeigakuKojoLimitGaku2.Enabled = True
        ElseIf "0".Equals(ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn) OrElse "4".Equals(ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn) Then
            Me.optTeigakuKojoLimitFixGaku1.Enabled = False
            Me.optTeigakuKojoLimitFixGaku2.Enabled = False
            Me.lblTeigakuKojoLimitGaku2.Enabled = False
            ' 1億超?
            If 100000000 < ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Shihonkin Then
                '<選択肢1>自動選択
                Me.optTeigakuKojoLimitFixGaku1.Checked = True
                Me.optTeigakuKojoLimitFixGaku2.Checked = False
                ' 中小法人?
            ElseIf "0".Equals(ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HiChushoHojinKbn) Then
                '<選択肢2>自動選択
                Me.optTeigakuKojoLimitFixGaku1.Checked = False
                Me.optTeigakuKojoLimitFixGaku2.Checked = True
            Else
                '<選択肢1>自動選択
                Me.optTeigakuKojoLimitFixGaku1.Checked = True
                Me.optTeigakuKojoLimitFixGaku2.Checked = False
            End If
        ElseIf "2".Equals(ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn) OrElse "3".Equals(ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn) Then
            ' HojinKbn "2" or "3" is locked the same way but uses only the capital test. For
            ' example, 50,000,000 selects option 2. Any other HojinKbn leaves the controls
            ' unchanged.
            Me.optTeigakuKojoLimitFixGaku1.Enabled = False
            Me.optTeigakuKojoLimitFixGaku2.Enabled = False
            Me.lblTeigakuKojoLimitGaku2.Enabled = False
            If 100000000 < ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Shihonkin Then
                '<選択肢1>自動選択
                Me.optTeigakuKojoLimitFixGaku1.Checked = True
                Me.optTeigakuKojoLimitFixGaku2.Checked = False
            Else
                '<選択肢2>自動選択
                Me.optTeigakuKojoLimitFixGaku1.Checked = False
                Me.optTeigakuKojoLimitFixGaku2.Checked = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' シートをクリアします。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub shtKosaihiMeisaiClear()

        ' Clears the formulas in the totals row from column 2 rightwards, so columns 0 and 1 of
        ' row 0 keep their content.
        Me.shtKosaihiMeisai.Clear(New GrapeCity.Win.ElTabelle.Range(2, 0, shtKosaihiMeisai.MaxColumns - 1, 0), GrapeCity.Win.ElTabelle.DataTransferMode.Formula)
        ' Clears all columns of every detail row, from row 1 to the last row.
        Me.shtKosaihiMeisai.Clear(New GrapeCity.Win.ElTabelle.Range(0, 1, shtKosaihiMeisai.MaxColumns - 1, shtKosaihiMeisai.MaxRows - 1), GrapeCity.Win.ElTabelle.DataTransferMode.Formula)

    End Sub

    ''' <summary>
    ''' 「B15」のコントロール単位計算処理を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcControlHtsB15()

        Dim calcLogicGW As Hts.UI.ServiceGateway2025.HtsB15CalcLogicGW
        Dim calcDS As DataSet

        calcLogicGW = New Hts.UI.ServiceGateway2025.HtsB15CalcLogicGW
        calcDS = New DataSet

        ' Sends the whole input data, converted to a DataSet, together with UserContext to the
        ' control-level calculation.
        calcDS = calcLogicGW.CalcControl( _
                                    UserContext, _
                                    HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        ' Merges the calculated values back into ShinkokushoInputData. This method neither reads
        ' nor refreshes the screen, so the caller must do both.
        HtsCommon.SetCalcData(calcDS, ShinkokushoInputData)

        ' The result DataSet is disposed only after its values have been merged.
        calcDS.Dispose()

        calcDS = Nothing
        calcLogicGW = Nothing

    End Sub

    ''' <summary>
    ''' 「B15」の別表計算処理を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcBeppyoHtsB15()

        Dim calcLogicGW As Hts.UI.ServiceGateway2025.HtsB15CalcLogicGW
        Dim calcDS As DataSet

        calcLogicGW = New Hts.UI.ServiceGateway2025.HtsB15CalcLogicGW
        calcDS = New DataSet

        ' Reads the screen first so the calculation sees the user's current input. If
        ' IsSettingData is set, the stored values are used unchanged.
        GetData(False)

        ' CalcBeppyo receives the same inputs as CalcControl but runs the full calculation for the
        ' form.
        calcDS = calcLogicGW.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        HtsCommon.SetCalcData(calcDS, ShinkokushoInputData)

        ' Redisplays the merged results. The False argument marks this as a call not made by page
        ' selection.
        SetData(False)

        calcDS.Dispose()
        calcDS = Nothing
        calcLogicGW = Nothing

    End Sub

#Region "ファンクション制御処理、共通"

    ''' <summary>
    ''' セットアップバーのファンクション制御処理を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EnabledFunction()

        If (IsNothing(UclBaseFunction)) Then

        End If

    End Sub

    ''' <summary>
    ''' セットアップバーと明細交付案内の制御処理を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EnabledFunctionGuide()

        ' Labels and enables the SF2 and SF3 keys for guide forward and back, but only when the
        ' function bar exists.
        If (Not (IsNothing(UclBaseFunction))) Then
            UclBaseFunction.SF2KeyText = "案内前進"
            UclBaseFunction.SF2Enabled = True
            UclBaseFunction.SF3KeyText = "案内後退"
            UclBaseFunction.SF3Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' セットアップバーのファンクション制御処理を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DisabledFunction()

        If (IsNothing(UclBaseFunction)) Then
        End If

    End Sub

    ''' <summary>
    ''' セットアップバーと明細交付案内の制御処理を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DisabledFunctionGuide()

        ' Reverses EnabledFunctionGuide by blanking the SF2 and SF3 labels and disabling both
        ' keys.
        If (Not (IsNothing(UclBaseFunction))) Then
            UclBaseFunction.SF2KeyText = ""
            UclBaseFunction.SF2Enabled = False
            UclBaseFunction.SF3KeyText = ""
            UclBaseFunction.SF3Enabled = False
        End If

    End Sub

#End Region

End Class

' Moves this form's screen values into ShinkokushoInputData and runs the gateway calculations that
' return results into the same data. GetDataB07x01x fills the single header row from text boxes, a
' combo box and option buttons. GetDataB07x01Meisai rebuilds the detail table from the
' shtSonkinSannyu sheet, where each detail spans two sheet rows. CalcBeppyoHtsB07x01 must run in
' this order: GetData, gateway call, SetCalcData, then SetData, so the calculation sees current
' edits and the screen shows its results. The sheet event handlers keep the date cells in step and
' start that calculation when a cell is left.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.MultiRow
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Pap05.Framework.Library.Attribute

Partial Public Class frmHtsB07x01
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

#Region " Windows フォーム デザイナで生成されたコード "

#End Region

#Region "Private Members"

#End Region

#Region "Private Property"

#End Region

#Region "Private Method"

    ''' <summary>
    ''' 入力データの取得
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2012.01.30
    '''     明細変更対応
    ''' </history>
    Private Sub GetDataB07x01x()
        ' The header table is used as a single row: a new row is built when the table is empty,
        ' otherwise row 0 is edited in place.
        Dim M_HtsB07x01Row As HtsB07x01Data.M_HtsB07x01Row
        'DBにデータが存在しない場合
        '新しい行を作成する
        If 0 = ShinkokushoInputData.HtsB07x01Data.M_HtsB07x01.Count Then
            'レコード生成(入力値<16>)
            M_HtsB07x01Row = ShinkokushoInputData.HtsB07x01Data.M_HtsB07x01.NewM_HtsB07x01Row

            M_HtsB07x01Row.JimushoID = UserContext.JimushoID    '代理ログインの可能性があるため、セッションを参照すること
            M_HtsB07x01Row.NaibuID = UserContext.Komonsaki.NaibuID   '代理ログインの可能性があるため、セッションを参照すること
        Else
            ' Any rows after index 0 are neither read nor written here.
            M_HtsB07x01Row = ShinkokushoInputData.HtsB07x01Data.M_HtsB07x01(0)
        End If

        '入力値<16>
        If Me.optKessonkinSonkinSannyuKbn1.Checked Then
            ' The three option buttons map to codes "0", "1" and "2"; if none is checked, the
            ' column keeps whatever value the row already had.
            M_HtsB07x01Row.NKessonkinSonkinSannyuKbn = "0"
        ElseIf Me.optKessonkinSonkinSannyuKbn2.Checked Then
            M_HtsB07x01Row.NKessonkinSonkinSannyuKbn = "1"
        ElseIf Me.optKessonkinSonkinSannyuKbn3.Checked Then
            M_HtsB07x01Row.NKessonkinSonkinSannyuKbn = "2"
        End If

        '入力値【青色申告書】<17>/③控除前所得金額
        M_HtsB07x01Row.NKojoMaeShotokuKingaku = HtsCommon.GetNValue(txtKojoMaeShotokuKingaku)
        ' Each amount that can be overwritten is stored with its control's IsOverWrite state in a
        ' paired Kbn column, so a new field of this kind needs both assignments.
        M_HtsB07x01Row.NKojoMaeShotokuKingakuKbn = Me.txtKojoMaeShotokuKingaku.IsOverWrite

        '入力値【青色申告書】<17>/③所得金額控除限度額の計算上控除した青色繰戻額等の割合
        If Not cboShotokuKojoGendoGaku.SelectedItem Is Nothing Then
            ' With no item selected the ratio code is left unchanged, but the overwrite flag on
            ' the next line is saved either way.
            M_HtsB07x01Row.ShotokuKojoGendoWariaiKbn = NullReplace.NStr(Me.cboShotokuKojoGendoGaku.SelectedItem.Value)
        End If
        M_HtsB07x01Row.ShotokuKojoGendoWariaiKbnUwagakiKbn = cboShotokuKojoGendoGaku.IsOverWrite

        '入力値【青色申告書】<18>/
        M_HtsB07x01Row.NHokenKoteiGaku = HtsCommon.GetNValue(txtHokenKoteiGaku)
        ' Subtotals and totals such as NHokenTotal are taken as shown on screen, not added up
        ' here.
        M_HtsB07x01Row.NHokenTanaoroshiGaku = HtsCommon.GetNValue(txtHokenTanaoroshiGaku)
        M_HtsB07x01Row.NHokenTotal = HtsCommon.GetNValue(txtHokenTotal)
        '入力値【青色申告書】<18>/
        M_HtsB07x01Row.NKaifukuKoteiGaku = HtsCommon.GetNValue(txtKaifukuKoteiGaku)
        M_HtsB07x01Row.KaifukuKoteiGakuKbn = Me.txtKaifukuKoteiGaku.IsOverWrite

        M_HtsB07x01Row.NKaifukuTanaoroshiGaku = HtsCommon.GetNValue(txtKaifukuTanaoroshiGaku)
        M_HtsB07x01Row.KaifukuTanaoroshiGakuKbn = Me.txtKaifukuTanaoroshiGaku.IsOverWrite

        M_HtsB07x01Row.NKaifukuTotal = HtsCommon.GetNValue(txtKaifukuTotal)
        '入力値【青色申告書】<18>/
        M_HtsB07x01Row.NHasseiKakudaiBoshiKoteiGaku = HtsCommon.GetNValue(txtHasseiKakudaiBoshiKoteiGaku)
        M_HtsB07x01Row.HasseiKakudaiBoshiKoteiGakuKbn = Me.txtHasseiKakudaiBoshiKoteiGaku.IsOverWrite

        M_HtsB07x01Row.NHasseiKakudaiBoshiTanaoroshiGaku = HtsCommon.GetNValue(txtHasseiKakudaiBoshiTanaoroshiGaku)
        M_HtsB07x01Row.HasseiKakudaiBoshiTanaoroshiGakuKbn = Me.txtHasseiKakudaiBoshiTanaoroshiGaku.IsOverWrite

        '入力値【青色申告書】<18>/
        M_HtsB07x01Row.NKurikoshiKojoSonshitsuTotal = HtsCommon.GetNValue(txtKurikoshiKojoSonshitsuTotal)

        M_HtsB07x01Row.NMesshitsuKoteiGaku = HtsCommon.GetNValue(txtMesshitsuKoteiGaku)
        M_HtsB07x01Row.MesshitsuKoteiGakuKbn = Me.txtMesshitsuKoteiGaku.IsOverWrite
        M_HtsB07x01Row.NMesshitsuTanaoroshiGaku = HtsCommon.GetNValue(txtMesshitsuTanaoroshiGaku)
        M_HtsB07x01Row.MesshitsuTanaoroshiGakuKbn = Me.txtMesshitsuTanaoroshiGaku.IsOverWrite
        M_HtsB07x01Row.NMesshitsuTotal = HtsCommon.GetNValue(txtMesshitsuTotal)

        M_HtsB07x01Row.NMisumiKessonGakuTotal = HtsCommon.GetNValue(txtMisumiKessonGakuTotal)
        M_HtsB07x01Row.NSaigaiShuruiName = HtsCommon.GetNValue(txtSaigaiShuruiName)
        '入力値【青色申告書】<19>/災害損失金総計
        M_HtsB07x01Row.NSaigaiSonshitsuSoTotal = HtsCommon.GetNValue(txtSaigaiSonshitsuSoTotal)
        M_HtsB07x01Row.NSaigaiSonshitsuSubTotalKoteiGaku = HtsCommon.GetNValue(txtSaigaiSonshitsuSubTotalKoteiGaku)
        M_HtsB07x01Row.NSaigaiSonshitsuSubTotalTanaoroshiGaku = HtsCommon.GetNValue(txtSaigaiSonshitsuSubTotalTanaoroshiGaku)
        M_HtsB07x01Row.NSaigaiStopDate = HtsCommon.GetNValue(txtSaigaiStopDate)
        M_HtsB07x01Row.NSashihikiKoteiGaku = HtsCommon.GetNValue(txtSashihikiKoteiGaku)
        M_HtsB07x01Row.NSashihikiTanaoroshiGaku = HtsCommon.GetNValue(txtSashihikiTanaoroshiGaku)
        M_HtsB07x01Row.NSashihikiTotal = HtsCommon.GetNValue(txtSashihikiTotal)

        '入力値【青色申告書】<19>/⑤当期青色欠損金額及び災害損失金の当期控除額
        '入力値【青色申告書】<19>/⑤のうち青色欠損金額
        M_HtsB07x01Row.NTokiAoiroKojoMisumiKessonGaku = HtsCommon.GetNValue(txtTokiAoiroKojoMisumiKessonGaku)
        M_HtsB07x01Row.NTokiAoiroKurimodoshiGaku = HtsCommon.GetNValue(txtTokiAoiroKurimodoshiGaku)
        M_HtsB07x01Row.TokiAoiroKurimodoshiGakuKbn = Me.txtTokiAoiroKurimodoshiGaku.IsOverWrite
        M_HtsB07x01Row.NTokiAoiroYokukiKojoGaku = HtsCommon.GetNValue(txtTokiAoiroYokukiKojoGaku)
        M_HtsB07x01Row.NTokiKessonGaku = HtsCommon.GetNValue(txtTokiKessonGaku)
        M_HtsB07x01Row.NTokiKessonTotal = HtsCommon.GetNValue(txtTokiKessonTotal)
        '入力値【青色申告書】<19>/合計額
        M_HtsB07x01Row.NTokiKojoGakuTotal = HtsCommon.GetNValue(txtTokiKojoGakuTotal)
        '入力値【青色申告書】<19>/⑤のうち災害損失金
        M_HtsB07x01Row.NTokiSaigaiKojoMisumiKessonGaku = HtsCommon.GetNValue(txtTokiSaigaiKojoMisumiKessonGaku)
        M_HtsB07x01Row.NTokiSaigaiKurimodoshiGaku = HtsCommon.GetNValue(txtTokiSaigaiKurimodoshiGaku)
        M_HtsB07x01Row.TokiSaigaiKurimodoshiGakuKbn = Me.txtTokiSaigaiKurimodoshiGaku.IsOverWrite
        M_HtsB07x01Row.NTokiSaigaiYokukiKojoGaku = HtsCommon.GetNValue(txtTokiSaigaiYokukiKojoGaku)
        '入力値【青色申告書】<19>/控除額合計➊
        M_HtsB07x01Row.NYokukiKojoGakuTotal = HtsCommon.GetNValue(txtYokukiKojoGakuTotal)

        '入力値【青色申告書】<19>/翌期に繰り越す欠損金額及び災害損失金額
        M_HtsB07x01Row.NYokukiKurikoshiSoTotal = HtsCommon.GetNValue(txtYokukiKurikoshiSoTotal)

        M_HtsB07x01Row.NKampuSaigaiSonshitsuTanaoroshiGaku = HtsCommon.GetNValue(txtKampuSaigaiSonshitsuTanaoroshiGaku)
        M_HtsB07x01Row.NKampuSaigaiSonshitsuKoteiGaku = HtsCommon.GetNValue(txtKampuSaigaiSonshitsuKoteiGaku)

        ''2012.01.30 括弧書き Start
        M_HtsB07x01Row.NChukanSaigaiSonshitsuKurimodoshiTotal = HtsCommon.GetNValue(txtChukanSaigaiSonshitsuKurimodoshiTotal)

        '2013.02.12 Add 翌期に繰り越す欠損金の計算の修正
        M_HtsB07x01Row.TokiSaigaiKojoMisumiKessonGakuKbn = txtTokiSaigaiKojoMisumiKessonGaku.IsOverWrite
        M_HtsB07x01Row.TokiAoiroKojoMisumiKessonGakuKbn = txtTokiAoiroKojoMisumiKessonGaku.IsOverWrite

        ' NewM_HtsB07x01Row does not attach the row, so the count is still zero for a new row; the
        ' row is added only after all columns are filled, while an existing row was already
        ' updated in place.
        If 0 = ShinkokushoInputData.HtsB07x01Data.M_HtsB07x01.Count Then
            ShinkokushoInputData.HtsB07x01Data.M_HtsB07x01.AddM_HtsB07x01Row(M_HtsB07x01Row)
        End If

        M_HtsB07x01Row = Nothing    'クリア
    End Sub

    ''' <summary>
    ''' 入力データの取得(明細)
    ''' </summary>
    ''' <param name="isPageSelect">[ In]ページ移動による呼び出しか(True：ページ移動前、False：ページ移動以外)</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2012.01.30
    '''     明細変更対応
    ''' </history>
    Private Sub GetDataB07x01Meisai(ByVal isPageSelect As Boolean)
        ' iRow is the sheet row and iMeisai the detail index; iRow advances twice per detail, so
        ' detail n reads sheet rows 2n and 2n+1.
        Dim M_HtsB07x01MeisaiRow As HtsB07x01MeisaiData.M_HtsB07x01MeisaiRow
        Dim maxRow As Integer       'シートの行数(明細数)
        Dim saigaiSonshitsuSoTotal() As Decimal   '災害損失金総額
        ' Two sheet rows make up one detail, so a sheet of 10 rows gives 5 details.
        maxRow = CInt(shtSonkinSannyu.MaxRows / 2)

        ReDim saigaiSonshitsuSoTotal(maxRow - 1)
        Dim iRow As Integer = 0
        Dim iMeisai As Integer

        ' These zeros are the totals new details carry when no detail rows are stored yet.
        For iMeisai = 0 To maxRow - 1
            saigaiSonshitsuSoTotal(iMeisai) = 0
        Next iMeisai

        'DBにデータが存在する場合
        If 0 < ShinkokushoInputData.HtsB07x01MeisaiData.M_HtsB07x01Meisai.Count Then
            ' Saved totals are read by position before the table is cleared below, because the
            ' rebuilt rows take this value from the array rather than from the sheet.
            For iMeisai = 0 To maxRow - 1
                '各行のシート.青色所得-災害損失額総額をデータから読み込んでおく
                saigaiSonshitsuSoTotal(iMeisai) = ShinkokushoInputData.HtsB07x01MeisaiData.M_HtsB07x01Meisai(iMeisai).AoiroSaigaiKojoMisaiTotal
            Next iMeisai
        End If

        '明細をいったんクリア
        ShinkokushoInputData.HtsB07x01MeisaiData.M_HtsB07x01Meisai.Clear()

        ' The whole detail table is recreated from the sheet on every call, one row per detail, in
        ' sheet order.
        For iMeisai = 0 To maxRow - 1
            '新しい行を作成する
            M_HtsB07x01MeisaiRow = ShinkokushoInputData.HtsB07x01MeisaiData.M_HtsB07x01Meisai.NewM_HtsB07x01MeisaiRow

            M_HtsB07x01MeisaiRow.JimushoID = UserContext.JimushoID      '代理ログインの可能性があるため、セッションを参照すること
            M_HtsB07x01MeisaiRow.NaibuID = UserContext.Komonsaki.NaibuID     '代理ログインの可能性があるため、セッションを参照すること
            ' MeisaiID is the zero-based detail index, the same position used when the saved
            ' totals were read.
            M_HtsB07x01MeisaiRow.MeisaiID = iMeisai

            '入力値【青色申告書】<19>/欠損金・災害損失金の生じた事業年度又は連結事業年度
            M_HtsB07x01MeisaiRow.NJigyoNendoDateFrom = HtsCommon.GetNDateValue(shtSonkinSannyu, iRow, 0, COL.NO1, COL.NO3, COL.NO5)
            ' The first sheet row of a detail supplies the start date and the blue-return values
            ' from columns COL.NO7 to COL.NO10; the dates are assembled from column 0 and the
            ' COL.NO1, COL.NO3 and COL.NO5 cells.
            M_HtsB07x01MeisaiRow.NAoiroSaigaiKessonAoiro = HtsCommon.GetNValue(shtSonkinSannyu, New GrapeCity.Win.ElTabelle.Position(COL.NO7, iRow))
            '入力値【青色申告書】<19>/青色災害損失額➋
            M_HtsB07x01MeisaiRow.NAoiroSaigaiKojoMisaiAoiro = HtsCommon.GetNValue(shtSonkinSannyu, New GrapeCity.Win.ElTabelle.Position(COL.NO8, iRow))
            '入力値【青色申告書】<19>/青色災害損失額➋区分
            M_HtsB07x01MeisaiRow.NAoiroSaigaiKojoMisaiAoiroKbn = shtSonkinSannyu.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(COL.NO8, iRow))
            '入力値【青色申告書】<19>/青色災害損失額➌
            M_HtsB07x01MeisaiRow.NAoiroSaigaiTokiKojoGaku = HtsCommon.GetNValue(shtSonkinSannyu, New GrapeCity.Win.ElTabelle.Position(COL.NO9, iRow))
            '入力値【青色申告書】<19>/青色災害損失額➌区分
            M_HtsB07x01MeisaiRow.NAoiroSaigaiTokiKojoGakuKbn = shtSonkinSannyu.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(COL.NO9, iRow))
            '入力値【青色申告書】<19>/青色災害損失額➍
            M_HtsB07x01MeisaiRow.NAoiroSaigaiYokukiKojoGaku = HtsCommon.GetNValue(shtSonkinSannyu, New GrapeCity.Win.ElTabelle.Position(COL.NO10, iRow))
            '入力値【青色申告書】<19>/青色災害損失額➍区分
            M_HtsB07x01MeisaiRow.NAoiroSaigaiYokukiKojoGakuKbn = shtSonkinSannyu.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(COL.NO10, iRow))

            ' Moves to the second sheet row of the same detail; for detail 2 the reads go from row
            ' 4 to row 5.
            iRow += 1

            M_HtsB07x01MeisaiRow.NJigyoNendoDateTo = HtsCommon.GetNDateValue(shtSonkinSannyu, iRow, 0, COL.NO1, COL.NO3, COL.NO5)
            ' The second row supplies the end date and the disaster-loss values, which only use
            ' columns COL.NO7 and COL.NO8.
            M_HtsB07x01MeisaiRow.NAoiroSaigaiKessonSaigai = HtsCommon.GetNValue(shtSonkinSannyu, New GrapeCity.Win.ElTabelle.Position(COL.NO7, iRow))
            '入力値【青色申告書】<19>/青色災害損失額➋
            M_HtsB07x01MeisaiRow.NAoiroSaigaiKojoMisaiSaigai = HtsCommon.GetNValue(shtSonkinSannyu, New GrapeCity.Win.ElTabelle.Position(COL.NO8, iRow))
            '入力値【青色申告書】<19>/青色災害損失額➋区分
            M_HtsB07x01MeisaiRow.NAoiroSaigaiKojoMisaiSaigaiKbn = shtSonkinSannyu.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(COL.NO8, iRow))
            ' This total is not read from the sheet; it carries over the stored value captured
            ' before the clear, or zero when there was none.
            M_HtsB07x01MeisaiRow.AoiroSaigaiKojoMisaiTotal = saigaiSonshitsuSoTotal(iMeisai)

            ShinkokushoInputData.HtsB07x01MeisaiData.M_HtsB07x01Meisai.AddM_HtsB07x01MeisaiRow(M_HtsB07x01MeisaiRow)
            ' Steps past the detail's second row, so the next detail starts at an even row.
            iRow += 1
        Next iMeisai

        M_HtsB07x01MeisaiRow = Nothing  'クリア
    End Sub

    ''' <summary>
    ''' 自動計算(申告書)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcControlHtsB07x01()
        Dim gwService As HtsB07x01CalcLogicGW = New HtsB07x01CalcLogicGW
        Dim resultDS As New DataSet

        ' The whole input data is converted to a DataSet for CalcControl, and SetCalcData merges
        ' the result back into ShinkokushoInputData; unlike CalcBeppyoHtsB07x01, the screen is
        ' neither read first nor refreshed afterward.
        resultDS = gwService.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        'DataSetからデータへ反映
        HtsCommon.SetCalcData(resultDS, ShinkokushoInputData)
        resultDS.Dispose()
        resultDS = Nothing

        gwService = Nothing
    End Sub

    ''' <summary>
    ''' 自動計算(別表)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcBeppyoHtsB07x01()
        Dim gwService As HtsB07x01CalcLogicGW = New HtsB07x01CalcLogicGW
        Dim resultDS As New DataSet

        ' The screen is copied into the data first, so the calculation sees edits that have not
        ' been saved yet.
        GetData(False)  'シートのデータをセット

        ' CalcBeppyo receives the same converted input data as CalcControl but returns the
        ' schedule-side results.
        resultDS = gwService.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        'DataSetからデータへ反映
        HtsCommon.SetCalcData(resultDS, ShinkokushoInputData)

        ' Writes the merged results back to the controls; without it the computed values would
        ' stay only in the data.
        SetData(False)
        resultDS.Dispose()
    End Sub

    ''' <summary>
    ''' 上書き切替の有効
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2010.01.06 上書き切替移動
    ''' </history>
    Private Sub EnabledFunction()

        ' UclBaseFunction may be Nothing, and then the F5 key is left as it is.
        If Not IsNothing(UclBaseFunction) Then
            UclBaseFunction.F5KeyText = "上書切替"
            UclBaseFunction.F5Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' 上書き切替の無効
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2010.01.06 上書き切替移動
    ''' </history>
    Private Sub DisabledFunction()

        If Not IsNothing(UclBaseFunction) Then
            ' Clearing the label and disabling F5 undoes EnabledFunction.
            UclBaseFunction.F5KeyText = ""
            UclBaseFunction.F5Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' 離脱処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>2012.05.11 消費税問対応（単年度）</remarks>
    '''
    Private Sub txtKojoMaeShotokuKingaku_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
    Handles txtKojoMaeShotokuKingaku.KeyExit
        '平成22年4月1日以降適用分の申告書用
        If UserContext.Komonsaki.FromJigyoNendo < DateValue("2012/04/01") Then
            ' Runs only when the client's fiscal year starts before the cutoff date in the
            ' condition; Right or Tab then moves focus to the sheet's first cell (0, 0), and other
            ' keys keep their default behavior.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Right OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then
                'シートにフォーカス
                shtSonkinSannyu.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
                shtSonkinSannyu.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' キープレス
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub shtSonkinSannyu_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles shtSonkinSannyu.KeyPress
        Try
            Dim activePos As GrapeCity.Win.ElTabelle.Position
            '2012.04.23 消費税対応
            activePos = shtSonkinSannyu.ActivePosition

            '事業年度
            If activePos.Column = 0 Then
                ' Only column 0 goes through SheetEraKeyPress, whose result decides whether the
                ' key is swallowed; other columns take keys as usual.
                e.Handled = HtsCommon.SheetEraKeyPress(shtSonkinSannyu, e)
            End If

        Catch ex As Exception
            Dim msg As String = ex.Message
            ' Errors are shown in a message box instead of leaving the event handler.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' セル通知
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub shtSonkinSannyu_CellNotify(sender As Object, e As GrapeCity.Win.ElTabelle.CellNotifyEventArgs) Handles shtSonkinSannyu.CellNotify
        Try
            Dim pos As GrapeCity.Win.ElTabelle.Position = shtSonkinSannyu.ActivePosition

            Select Case e.Name
                Case GrapeCity.Win.ElTabelle.CellNotifyEvents.MouseClick
                    If pos.Column = 0 Then
                        ' On a click in column 0, the active cell's text is copied into the cell
                        ' at the active position.
                        shtSonkinSannyu(pos.Column, pos.Row).Text = shtSonkinSannyu.ActiveCell.Text
                    End If
                Case GrapeCity.Win.ElTabelle.CellNotifyEvents.TextChanged
                    ' Each date part is normalized with the columns to its left: the year with
                    ' column 0, the month with 0 and 1, and the day with 0, 1 and 3.
                    Select Case pos.Column
                        Case 1
                            '年号の半角英数に合わせる
                            HtsCommon.SheetYearTextChanged(shtSonkinSannyu, 0)
                        Case 3
                            '月の半角英数に合わせる
                            HtsCommon.SheetMonthTextChanged(shtSonkinSannyu, 0, 1)
                        Case 5
                            '日の半角英数に合わせる
                            HtsCommon.SheetDayTextChanged(shtSonkinSannyu, 0, 1, 3)
                    End Select
                Case GrapeCity.Win.ElTabelle.CellNotifyEvents.LeaveCell
                    ' Nothing happens while IsSettingData is true, so cell moves made while that
                    ' flag is set do not start a calculation.
                    If Not IsSettingData Then
                        ' A Shift+Tab key action is sent to the sheet before the schedule
                        ' calculation reruns on the current sheet contents.
                        shtSonkinSannyu.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.ShiftTab)

                        '2012.02.06 明細<19>②控除不足（2)貸借対照表の未処理欠損金額)を変更した時に自動計算が呼ばれないバグを修正
                        '自動計算(別表)
                        CalcBeppyoHtsB07x01()
                    End If
            End Select
        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' シートチェック
    ''' </summary>
    ''' <param name="isLeaveCell">[ In]確定・離脱時か否か</param>
    ''' <param name="newPos">[ In]移動先位置</param>
    ''' <remarks></remarks>
    Private Function ValidDateBySheet(ByVal isLeaveCell As Boolean, ByVal newPos As GrapeCity.Win.ElTabelle.Position) As Integer
        ' Validates the date built from columns 0, 1, 3 and 5 across the full column count; note
        ' that MPosition takes row then column, the reverse of Position, and the integer result is
        ' returned unchanged.
        Return HtsCommon.ValidDate(Me.shtSonkinSannyu, 0, 1, 3, 5, Nothing, shtSonkinSannyu.MaxColumns, isLeaveCell, New GrapeCity.Win.ElTabelle.MPosition(newPos.Row, newPos.Column, 0))
    End Function

#End Region

End Class

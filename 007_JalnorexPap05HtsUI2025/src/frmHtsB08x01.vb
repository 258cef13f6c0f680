' Moves the detail rows of this page's multi-row grids into the typed tables of
' ShinkokushoInputData, decides when a grid row counts as blank, switches the row-editing function
' keys, runs the gateway calculations, and validates and clears era-date cells. Each GetData
' routine clears its table and rebuilds it from its grid. It drops empty rows, found by the
' matching IsBlankRow test, only when called for a page selection. CalcBeppyoHtsB08x01 does a full
' round trip: grid to input data through GetData(False), gateway calculation, results merged back,
' then SetData redraws the grid. The date helpers share one layout: era, year and month sit in
' columns 2, 3 and 5 of the three dated grids, the same indexes the GetNDateValue calls pass.
Imports System.IO
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors

Partial Public Class frmHtsB08x01
    Inherits frmHtsTreePageBase

    '  機能分岐区分がtrueの場合、「担保物件無・担保権」がチェックされている。

#Region "関係会社明細行に情報を設定する"
    ''' <summary>
    ''' 関係会社明細行に情報を設定する
    ''' </summary>
    ''' <param name="isPageSelect">ページ選択場合、空明細行は保存しない</param>
    ''' <remarks>関係会社明細行に情報を設定する</remarks>
    Private Sub GetDataKankeiMeisai(ByVal isPageSelect As Boolean)

        ' Builds M_HtsB08x01KankeiMeisai from dgdKankeiMeisai. With isPageSelect False, every grid
        ' row up to MaxMRows is stored, blank or not. With True, rows that IsBlankRowKankei
        ' reports as blank are skipped.
        Dim wRow As HtsB08x01KankeiMeisaiData.M_HtsB08x01KankeiMeisaiRow

        ' クリア
        Me.dgdKankeiMeisai.KeyAction(MKeyAction.EndEdit)
        ' Ending the edit first commits the value in the active cell so the loop reads it.
        ' Clearing the table makes this call replace earlier rows instead of appending to them, so
        ' calling it twice yields no duplicates.
        Me.ShinkokushoInputData.HtsB08x01KankeiMeisaiData.M_HtsB08x01KankeiMeisai.Clear()

        ' MeisaiID counts stored rows, not grid rows, so IDs stay contiguous from 0. Example: grid
        ' rows 0 and 2 filled, row 1 blank, isPageSelect True: row 0 gets MeisaiID 0, row 1 is
        ' skipped, row 2 gets MeisaiID 1.
        Dim nMeisaiId As Integer = 0
        For i As Integer = 0 To Me.dgdKankeiMeisai.MaxMRows - 1
            ' 空行の場合は明細行は追加しない
            If isPageSelect Then
                If IsBlankRowKankei(i) Then Continue For
            End If

            '对象行操作常量
            wRow = Me.ShinkokushoInputData.HtsB08x01KankeiMeisaiData.M_HtsB08x01KankeiMeisai.NewM_HtsB08x01KankeiMeisaiRow

            ' Every row carries the office and client keys of the current user context, so the
            ' whole table belongs to that one client.
            wRow.JimushoID = Me.UserContext.JimushoID
            wRow.NaibuID = Me.UserContext.Komonsaki.NaibuID
            wRow.MeisaiID = nMeisaiId
            wRow.NKankeiName = HtsCommon.GetNValue(Me.dgdKankeiMeisai, New MPosition(i, KankeiColumnIndex.Name, 0))
            wRow.NKankeiAddress = HtsCommon.GetNValue(Me.dgdKankeiMeisai, New MPosition(i, KankeiColumnIndex.Address, 0))
            ' Both period ends come from the same columns 2, 3, 5 and 7. The two calls differ only
            ' in the last argument: 0 for the From value and 1 for the To value.
            wRow.NKankeiHoyuKikanFrom = HtsCommon.GetNDateValue(Me.dgdKankeiMeisai, i, 2, 3, 5, 7, 0)
            wRow.NKankeiHoyuKikanTo = HtsCommon.GetNDateValue(Me.dgdKankeiMeisai, i, 2, 3, 5, 7, 1)
            wRow.NKankeiHoyuRate = HtsCommon.GetNValue(Me.dgdKankeiMeisai, New MPosition(i, KankeiColumnIndex.HoyuRate, 0))
            wRow.NKankeiHaitoGaku = HtsCommon.GetNValue(Me.dgdKankeiMeisai, New MPosition(i, KankeiColumnIndex.HaitoGaku, 0))
            wRow.NKankeiEkiSannyuGaku = HtsCommon.GetNValue(Me.dgdKankeiMeisai, New MPosition(i, KankeiColumnIndex.EkiSannyuGaku, 0))

            '对象行 ADD
            Me.ShinkokushoInputData.HtsB08x01KankeiMeisaiData.M_HtsB08x01KankeiMeisai.AddM_HtsB08x01KankeiMeisaiRow(wRow)

            ' Incremented only after a row is added, so skipped blank rows leave no gap in
            ' MeisaiID.
            nMeisaiId += 1

        Next

    End Sub
#End Region

#Region "その他国外資産の所得明細行に情報を設定する"
    ''' <summary>
    ''' その他国外資産の所得明細行に情報を設定する
    ''' </summary>
    ''' <param name="isPageSelect">ページ選択場合、空明細行は保存しない</param>
    ''' <remarks>その他国外資産の所得明細行に情報を設定する</remarks>
    Private Sub GetDataOtherMeisai(ByVal isPageSelect As Boolean)

        ' Same rebuild as GetDataKankeiMeisai, for dgdOtherMeisai, but without date columns: only
        ' name, address, rate and the two amounts are copied.
        Dim wRow As HtsB08x01OtherMeisaiData.M_HtsB08x01OtherMeisaiRow

        ' クリア
        Me.dgdOtherMeisai.KeyAction(MKeyAction.EndEdit)
        ' Commit the active cell, then empty the table so the loop below is the only source of its
        ' rows.
        Me.ShinkokushoInputData.HtsB08x01OtherMeisaiData.M_HtsB08x01OtherMeisai.Clear()

        Dim nMeisaiId As Integer = 0
        For i As Integer = 0 To Me.dgdOtherMeisai.MaxMRows - 1
            ' 空行の場合は明細行は追加しない
            If isPageSelect Then
                ' Blankness here is judged by IsBlankRowOther, which has no date test because this
                ' grid holds no date.
                If IsBlankRowOther(i) Then Continue For
            End If

            '对象行操作常量
            wRow = Me.ShinkokushoInputData.HtsB08x01OtherMeisaiData.M_HtsB08x01OtherMeisai.NewM_HtsB08x01OtherMeisaiRow

            wRow.JimushoID = Me.UserContext.JimushoID
            wRow.NaibuID = Me.UserContext.Komonsaki.NaibuID
            ' Contiguous from 0 over the rows actually stored, as in GetDataKankeiMeisai.
            wRow.MeisaiID = nMeisaiId
            wRow.NOtherName = HtsCommon.GetNValue(Me.dgdOtherMeisai, New MPosition(i, OtherColumnIndex.Name, 0))
            wRow.NOtherAddress = HtsCommon.GetNValue(Me.dgdOtherMeisai, New MPosition(i, OtherColumnIndex.Address, 0))
            wRow.NOtherHoyuRate = HtsCommon.GetNValue(Me.dgdOtherMeisai, New MPosition(i, OtherColumnIndex.HoyuRate, 0))
            wRow.NOtherHaitoGaku = HtsCommon.GetNValue(Me.dgdOtherMeisai, New MPosition(i, OtherColumnIndex.HaitoGaku, 0))
            wRow.NOtherEkiSannyuGaku = HtsCommon.GetNValue(Me.dgdOtherMeisai, New MPosition(i, OtherColumnIndex.EkiSannyuGaku, 0))

            '对象行 ADD
            Me.ShinkokushoInputData.HtsB08x01OtherMeisaiData.M_HtsB08x01OtherMeisai.AddM_HtsB08x01OtherMeisaiRow(wRow)

            nMeisaiId += 1

        Next

    End Sub
#End Region

#Region "被支配会社の明細行に情報を設定する"
    ''' <summary>
    ''' 被支配会社の明細行に情報を設定する
    ''' </summary>
    ''' <param name="isPageSelect">ページ選択場合、空明細行は保存しない</param>
    ''' <remarks>被支配会社の明細行に情報を設定する</remarks>
    Private Sub GetDataHishihaiMeisai(ByVal isPageSelect As Boolean)

        ' Same rebuild for dgdHishihaiMeisai. This grid has a single reference date instead of a
        ' From/To period.
        Dim wRow As HtsB08x01HishihaiMeisaiData.M_HtsB08x01HishihaiMeisaiRow

        ' クリア
        Me.dgdHishihaiMeisai.KeyAction(MKeyAction.EndEdit)
        ' Commit the pending edit and empty the table before rebuilding.
        Me.ShinkokushoInputData.HtsB08x01HishihaiMeisaiData.M_HtsB08x01HishihaiMeisai.Clear()

        Dim nMeisaiId As Integer = 0
        For i As Integer = 0 To Me.dgdHishihaiMeisai.MaxMRows - 1
            ' 空行の場合は明細行は追加しない
            If isPageSelect Then
                ' With isPageSelect False, even a fully blank row is stored, so in that case the
                ' table ends up with exactly MaxMRows rows.
                If IsBlankRowHishihai(i) Then Continue For
            End If

            '对象行操作常量
            wRow = Me.ShinkokushoInputData.HtsB08x01HishihaiMeisaiData.M_HtsB08x01HishihaiMeisai.NewM_HtsB08x01HishihaiMeisaiRow

            wRow.JimushoID = Me.UserContext.JimushoID
            wRow.NaibuID = Me.UserContext.Komonsaki.NaibuID
            wRow.MeisaiID = nMeisaiId
            wRow.NHishihaiName = HtsCommon.GetNValue(Me.dgdHishihaiMeisai, New MPosition(i, HishihaiColumnIndex.Name, 0))
            wRow.NHishihaiAddress = HtsCommon.GetNValue(Me.dgdHishihaiMeisai, New MPosition(i, HishihaiColumnIndex.Address, 0))
            ' Only last argument 0 is used here. The date sits in the same columns 2, 3, 5 and 7
            ' that the Kankei grid uses.
            wRow.NHishihaiKijunbi = HtsCommon.GetNDateValue(Me.dgdHishihaiMeisai, i, 2, 3, 5, 7, 0)
            wRow.NHishihaiHoyuRate = HtsCommon.GetNValue(Me.dgdHishihaiMeisai, New MPosition(i, HishihaiColumnIndex.HoyuRate, 0))
            wRow.NHishihaiHaitoGaku = HtsCommon.GetNValue(Me.dgdHishihaiMeisai, New MPosition(i, HishihaiColumnIndex.HaitoGaku, 0))
            wRow.NHishihaiEkiSannyuGaku = HtsCommon.GetNValue(Me.dgdHishihaiMeisai, New MPosition(i, HishihaiColumnIndex.EkiSannyuGaku, 0))

            '对象行 ADD
            Me.ShinkokushoInputData.HtsB08x01HishihaiMeisaiData.M_HtsB08x01HishihaiMeisai.AddM_HtsB08x01HishihaiMeisaiRow(wRow)

            ' Advanced only for stored rows.
            nMeisaiId += 1
        Next

    End Sub
#End Region

#Region "空行判定"
    ''' <summary>
    ''' 空行判定(連結決算子会社)
    ''' </summary>
    ''' <param name="rowIndex">対象行</param>
    ''' <returns>True：空行 / False：空行以外</returns>
    ''' <remarks>空行判定を行う</remarks>
    Private Function IsBlankRowRenketsu(ByVal rowIndex As Integer) As Boolean

        ' Blank test for dgdRenketsuMeisai. The row is blank only when every value read below is
        ' empty at once; any single filled value keeps the row.
        Dim kaishanameStr As String
        Dim kaishaAdressStr As String
        Dim kijunFromVal As Object
        Dim kijunnitoVal As Object
        Dim haitogakuVal As Decimal

        ' NStr turns a null cell into a string so Trim can run. Trimming makes a value of only
        ' spaces count as empty.
        kaishanameStr = NullReplace.NStr(Me.dgdRenketsuMeisai.GetDBValue(New MPosition(rowIndex, RenketsuColumnIndex.Name, 0))).Trim
        kaishaAdressStr = NullReplace.NStr(Me.dgdRenketsuMeisai.GetDBValue(New MPosition(rowIndex, RenketsuColumnIndex.Address, 0))).Trim
        ' A row without dates is recognised by both reads returning DBNull.Value, as tested below.
        kijunFromVal = HtsCommon.GetNDateValue(dgdRenketsuMeisai, rowIndex, 2, 3, 5, 7, 0)
        kijunnitoVal = HtsCommon.GetNDateValue(dgdRenketsuMeisai, rowIndex, 2, 3, 5, 7, 1)
        ' On this sheet only the name, the address, both dates and the dividend amount decide blankness;
        ' the columns after 9 are never looked at.
        haitogakuVal = NullReplace.NDec(Me.dgdRenketsuMeisai.GetDBValue(New MPosition(rowIndex, RenketsuColumnIndex.HaitoGaku, 0)))

        ' 必須項目が入っていない場合は、全て入っていない
        If kaishanameStr.Equals(String.Empty) AndAlso _
           kaishaAdressStr.Equals(String.Empty) AndAlso _
           kijunFromVal Is DBNull.Value AndAlso _
           kijunnitoVal Is DBNull.Value AndAlso _
           haitogakuVal = 0 Then
            ' The checks are joined with AndAlso, so evaluation stops at the first non-empty
            ' value.
            Return True
        End If

        Return False

    End Function
    ''' <summary>
    ''' 空行判定(関係会社)
    ''' </summary>
    ''' <param name="rowIndex">対象行</param>
    ''' <returns>True：空行 / False：空行以外</returns>
    ''' <remarks>空行判定を行う</remarks>
    Private Function IsBlankRowKankei(ByVal rowIndex As Integer) As Boolean

        ' Blank test for dgdKankeiMeisai, used by GetDataKankeiMeisai when isPageSelect is True.
        ' It checks seven values: the five of IsBlankRowRenketsu plus HoyuRate and EkiSannyuGaku.
        Dim kaishanameStr As String '会社名
        Dim kaishaAdressStr As String '会社所在地
        Dim kijunFromVal As Object '期間開始
        Dim kijunnitoVal As Object '期間終了
        Dim hoyurateVal As String '保有割合
        Dim haitogakuVal As Decimal '配当額
        Dim kaishahyotekigakuVal As Decimal '会社資産金額・適用額

        ' Trimmed text, so input of only spaces is treated as nothing entered.
        kaishanameStr = NullReplace.NStr(Me.dgdKankeiMeisai.GetDBValue(New MPosition(rowIndex, KankeiColumnIndex.Name, 0))).Trim
        kaishaAdressStr = NullReplace.NStr(Me.dgdKankeiMeisai.GetDBValue(New MPosition(rowIndex, KankeiColumnIndex.Address, 0))).Trim
        ' The period is read with the same column indexes GetDataKankeiMeisai uses, so the blank
        ' test and the saved row agree on which cells hold the dates.
        kijunFromVal = HtsCommon.GetNDateValue(dgdKankeiMeisai, rowIndex, 2, 3, 5, 7, 0)
        kijunnitoVal = HtsCommon.GetNDateValue(dgdKankeiMeisai, rowIndex, 2, 3, 5, 7, 1)
        ' The rate is read as text here, so an entered 0 keeps the row. IsBlankRowRenketsu
        ' reads its dividend amount as a decimal, so on that sheet a 0 amount counts as empty.
        hoyurateVal = NullReplace.NStr(Me.dgdKankeiMeisai.GetDBValue(New MPosition(rowIndex, KankeiColumnIndex.HoyuRate, 0))).Trim
        ' Amounts go through NDec, so an entered 0 and an empty cell both become 0 and count alike
        ' as empty.
        haitogakuVal = NullReplace.NDec(Me.dgdKankeiMeisai.GetDBValue(New MPosition(rowIndex, KankeiColumnIndex.HaitoGaku, 0)))
        kaishahyotekigakuVal = NullReplace.NDec(Me.dgdKankeiMeisai.GetDBValue(New MPosition(rowIndex, KankeiColumnIndex.EkiSannyuGaku, 0)))

        ' 必須項目が入っていない場合は、全て入っていない
        If kaishanameStr.Equals(String.Empty) AndAlso _
           kaishaAdressStr.Equals(String.Empty) AndAlso _
           kijunFromVal Is DBNull.Value AndAlso _
           kijunnitoVal Is DBNull.Value AndAlso _
           hoyurateVal.Equals(String.Empty) AndAlso _
           haitogakuVal = 0 AndAlso _
           kaishahyotekigakuVal = 0 Then
            ' Reached only when all seven values are empty. Otherwise the row is kept, even if
            ' just one amount is set, e.g. HaitoGaku 1 with every other cell blank.
            Return True
        End If

        Return False

    End Function
    ''' <summary>
    ''' 空行判定(その他)
    ''' </summary>
    ''' <param name="rowIndex">対象行</param>
    ''' <returns>True：空行 / False：空行以外</returns>
    ''' <remarks>空行判定を行う</remarks>
    Private Function IsBlankRowOther(ByVal rowIndex As Integer) As Boolean

        ' Blank test for dgdOtherMeisai. Name, address and rate are checked as trimmed text and
        ' the two amounts as decimals; no date takes part.
        Dim kaishanameStr As String '（～国）法人名称
        Dim kaishaAdressStr As String '法人所在地
        Dim hoyurateStr As String '保有資産
        Dim haitogakuVal As Decimal '配当額
        Dim kaishahyotekigakuVal As Decimal '会社資産金額・適用額

        kaishanameStr = NullReplace.NStr(Me.dgdOtherMeisai.GetDBValue(New MPosition(rowIndex, OtherColumnIndex.Name, 0))).Trim
        kaishaAdressStr = NullReplace.NStr(Me.dgdOtherMeisai.GetDBValue(New MPosition(rowIndex, OtherColumnIndex.Address, 0))).Trim
        ' Read as text like the Kankei rate, so an entered 0 makes the row non-blank.
        hoyurateStr = NullReplace.NStr(Me.dgdOtherMeisai.GetDBValue(New MPosition(rowIndex, OtherColumnIndex.HoyuRate, 0))).Trim
        haitogakuVal = NullReplace.NDec(Me.dgdOtherMeisai.GetDBValue(New MPosition(rowIndex, OtherColumnIndex.HaitoGaku, 0)))
        kaishahyotekigakuVal = NullReplace.NDec(Me.dgdOtherMeisai.GetDBValue(New MPosition(rowIndex, OtherColumnIndex.EkiSannyuGaku, 0)))

        ' 必須項目が入っていない場合は、全て入っていない
        If kaishanameStr.Equals(String.Empty) AndAlso _
         kaishaAdressStr.Equals(String.Empty) AndAlso _
         hoyurateStr.Equals(String.Empty) AndAlso _
         haitogakuVal = 0 AndAlso _
         kaishahyotekigakuVal = 0 Then
            ' True only when all five values are empty.
            Return True
        End If

        Return False

    End Function
    ''' <summary>
    ''' 空行判定(被支配会社)
    ''' </summary>
    ''' <param name="rowIndex">対象行</param>
    ''' <returns>True：空行 / False：空行以外</returns>
    ''' <remarks>空行判定を行う</remarks>
    Private Function IsBlankRowHishihai(ByVal rowIndex As Integer) As Boolean

        ' Blank test for dgdHishihaiMeisai. It mirrors IsBlankRowKankei, but with the single
        ' reference date in place of the From/To pair.
        Dim kaishanameStr As String '（～国）法人名称
        Dim kaishaAdressStr As String '法人所在地
        Dim kijunbiVal As Object '基準日
        Dim hoyurateStr As String '保有割合
        Dim haitogakuVal As Decimal '配当額
        Dim kaishahyotekigakuVal As Decimal '会社資産金額・適用額

        kaishanameStr = NullReplace.NStr(Me.dgdHishihaiMeisai.GetDBValue(New MPosition(rowIndex, HishihaiColumnIndex.Name, 0))).Trim
        kaishaAdressStr = NullReplace.NStr(Me.dgdHishihaiMeisai.GetDBValue(New MPosition(rowIndex, HishihaiColumnIndex.Address, 0))).Trim
        ' Checks only the date selected by last argument 0, the same value GetDataHishihaiMeisai
        ' stores in NHishihaiKijunbi.
        kijunbiVal = HtsCommon.GetNDateValue(dgdHishihaiMeisai, rowIndex, 2, 3, 5, 7, 0)
        hoyurateStr = NullReplace.NStr(Me.dgdHishihaiMeisai.GetDBValue(New MPosition(rowIndex, HishihaiColumnIndex.HoyuRate, 0))).Trim
        haitogakuVal = NullReplace.NDec(Me.dgdHishihaiMeisai.GetDBValue(New MPosition(rowIndex, HishihaiColumnIndex.HaitoGaku, 0)))
        kaishahyotekigakuVal = NullReplace.NDec(Me.dgdHishihaiMeisai.GetDBValue(New MPosition(rowIndex, HishihaiColumnIndex.EkiSannyuGaku, 0)))

        ' 必須項目が入っていない場合は、全て入っていない
        If kaishanameStr.Equals(String.Empty) AndAlso _
           kaishaAdressStr.Equals(String.Empty) AndAlso _
           kijunbiVal Is DBNull.Value AndAlso _
           hoyurateStr.Equals(String.Empty) AndAlso _
           haitogakuVal = 0 AndAlso _
           kaishahyotekigakuVal = 0 Then
            ' True only when all six values are empty.
            Return True
        End If

        Return False

    End Function
#End Region

#Region "機能制御"
    ''' <summary>
    ''' 機能制御(有効)
    ''' </summary>
    ''' <remarks>機能ボタンのテキストや有効性を制御する</remarks>
    Private Sub EnabledFunction()

        'F6:行追加
        UclBaseFunction.F6KeyText = "行追加"
        ' EnabledFunction and DisabledFunction act on the same six keys, F6 to F8 and SF6 to SF8,
        ' so each one exactly undoes the other.
        UclBaseFunction.F6Enabled = True

        'F7:行挿入
        UclBaseFunction.F7KeyText = "行挿入"
        UclBaseFunction.F7Enabled = True

        'F8:行削除
        UclBaseFunction.F8KeyText = "行削除"
        UclBaseFunction.F8Enabled = True

        'SF6:明細前進
        UclBaseFunction.SF6KeyText = "明細前進"
        UclBaseFunction.SF6Enabled = True

        'SF7:明細後退
        UclBaseFunction.SF7KeyText = "明細後退"
        UclBaseFunction.SF7Enabled = True

        'SF8:行複写
        UclBaseFunction.SF8KeyText = "行複写"
        UclBaseFunction.SF8Enabled = True

    End Sub

    ''' <summary>
    ''' 機能制御(無効)
    ''' </summary>
    ''' <remarks>機能ボタンのテキストや有効性を制御する</remarks>
    Private Sub DisabledFunction()

        'F6:-
        UclBaseFunction.F6KeyText = String.Empty
        ' The label is cleared as well as the key disabled, so no text shows for a key that cannot
        ' be pressed.
        UclBaseFunction.F6Enabled = False

        'F7:-
        UclBaseFunction.F7KeyText = String.Empty
        UclBaseFunction.F7Enabled = False

        'F8:-
        UclBaseFunction.F8KeyText = String.Empty
        UclBaseFunction.F8Enabled = False

        'SF6:-
        UclBaseFunction.SF6KeyText = String.Empty
        UclBaseFunction.SF6Enabled = False

        'SF7:-
        UclBaseFunction.SF7KeyText = String.Empty
        UclBaseFunction.SF7Enabled = False

        'SF8:-
        UclBaseFunction.SF8KeyText = String.Empty
        UclBaseFunction.SF8Enabled = False

    End Sub

#End Region

#Region "項目計算制御"

    ''' <summary>
    ''' 項目計算制御
    ''' </summary>
    Private Sub CalcControlHtsB08x01()


        ' Converts ShinkokushoInputData to a DataSet, sends it to the gateway's CalcControl and
        ' merges the returned values back. The grids are neither read before nor redrawn after, so
        ' the caller must fill the input data first and call SetData if the screen should show the
        ' results.
        Dim B08x01CalcLogicGW As New HtsB08x01CalcLogicGW
        Dim dsShinkokushoData As New DataSet

        '入力データ⇒ＤｔｓShinkokushoData
        dsShinkokushoData = B08x01CalcLogicGW.CalcControl(
        Me.UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))

        '計算データ⇒入力データ
        HtsCommon.SetCalcData(dsShinkokushoData, Me.ShinkokushoInputData)

        ' The returned DataSet is disposed only after SetCalcData has copied its values into
        ' ShinkokushoInputData.
        dsShinkokushoData.Dispose()
        dsShinkokushoData = Nothing
        B08x01CalcLogicGW = Nothing

    End Sub

    ''' <summary>
    ''' 項目計算制御
    ''' </summary>
    Private Sub CalcBeppyoHtsB08x01()


        ' Order matters here: the grids are read into the input data, CalcBeppyo computes, the
        ' results are merged back, and only then does SetData redraw. Redrawing before SetCalcData
        ' would show values from before the calculation.
        Dim B08x01CalcLogicGW As New HtsB08x01CalcLogicGW
        Dim dsShinkokushoData As New DataSet

        '画面オブジェクト⇒入力データ
        GetData(False)

        '入力データ⇒ＤｔｓShinkokushoData
        dsShinkokushoData = B08x01CalcLogicGW.CalcBeppyo(
        Me.UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))

        '計算データ⇒入力データ
        HtsCommon.SetCalcData(dsShinkokushoData, Me.ShinkokushoInputData)

        '入力データ ⇒ 画面オブジェクト
        Call SetData()

        ' Released after SetData, since the results now live in ShinkokushoInputData and on
        ' screen.
        dsShinkokushoData.Dispose()
        dsShinkokushoData = Nothing
        B08x01CalcLogicGW = Nothing

    End Sub

#End Region

#Region "シート初期化"
    ''' <summary>
    ''' シート初期化
    ''' </summary>
    ''' <param name="dgd">初期化対象のシート</param>
    Private Sub InitializeSheet(ByVal dgd As JalnorexMultiRowSheetEx)

        '結合セルを跨ぐ移動で次のセルへ移動する時にキャレットを結合セルの先頭に移動する。
        dgd.Controller.IsFocusMoveOnEnter = False
        'Tabキー押下でセル移動する時にセル単位で移動する。
        dgd.Controller.IsCellMoveOnTab = True
        '最終行でTabキー押下した時は次のプロパティの設定に依存します。
        dgd.Controller.IsMoveOnTab = False
        'シートのクリア
        dgd.Controller.InitCell()

    End Sub
#End Region

#Region "年号入力コンボの設定"
    ''' <summary>
    ''' 年号入力コンボの設定
    ''' </summary>
    ''' <param name="dgd">設定対象のシート</param>
    ''' <param name="colIndex">設定対象のカラムIndex</param>
    ''' <param name="rowIndex">設定対象の行index</param>
    Private Sub SetEraComboEditor(ByVal dgd As JalnorexMultiRowSheetEx, ByVal colIndex As Integer, ByVal ParamArray rowIndex() As Integer)

        ''入力欄幅に合わせる
        Dim colwith As Integer = dgd.GetColumnWidth(colIndex)
        ' One editor, sized to the column width, is created and shared by every listed cell.
        Dim editor As SuperiorComboEditor = HtsCommon.SheetEraComboBoxEditor(colwith)

        ' The template is cloned so the grid's live template is not changed in place. The edited
        ' copy is applied by reloading it below.
        Dim sheetTemplate As Template = CType(dgd.Template.Clone, Template)

        ' rowIndex is a ParamArray of row indexes inside the template. If none are given, the
        ' template is reloaded unchanged.
        For Each row As Integer In rowIndex
            sheetTemplate.Cells(colIndex, row).Editor = editor
        Next

        '改行はしないでください。
        Using stream As New MemoryStream
            ' The modified copy reaches the grid by being written to an in-memory stream and
            ' loaded back with LoadTemplate. The Using block releases the stream afterwards.
            TemplateFileProcessor.Save(stream, sheetTemplate)
            dgd.LoadTemplate(stream)
        End Using

    End Sub

#End Region

#Region "日付チェック"

    ''' <summary>
    ''' 日付チェック
    ''' </summary>
    ''' <param name="dgd">対象シート</param>
    ''' <param name="isLeaveCell">True：セル移動制御
    '''                          False：セル移動制御以外</param>
    ''' <param name="newPos">isLeaveCell = Trueの場合移動先の列行数が渡される</param>
    ''' <returns>-2：エラー以外
    ''' -1：エラー(移動元セル)
    ''' 0～：列インデックス(エラーセル)</returns>
    ''' <remarks>日付チェックを行う
    ''' ※入力されている日付が存在していない日付の場合、
    '''   間違っている項目を移動対象とする
    ''' </remarks>
    Private Function ValidDateBySheet(ByVal dgd As JalnorexMultiRowSheetEx, ByVal isLeaveCell As Boolean, ByVal newPos As MPosition) As Integer

        ' Starts at -2, the no-error result, so the early return below reports no error.
        ValidDateBySheet = -2
        ' While isFunctionShoriKbn is True, the date check is skipped entirely.
        If isFunctionShoriKbn = True Then
            Return ValidDateBySheet
        End If

        ' The indexes depend on which grid is passed. dgdRenketsuMeisai, dgdKankeiMeisai and
        ' dgdHishihaiMeisai give 2, 3 and 5 for era, year and month.
        Dim gengoIndex As Integer = GetPositionGengo(dgd)
        Dim yearIndex As Integer = GetPositionYear(dgd)
        Dim monthIndex As Integer = GetPositionMonth(dgd)
        Dim dayIndex As Integer = GetPositionDay(dgd)

        '日付チェック
        ValidDateBySheet = HtsCommon.ValidDate(dgd, gengoIndex, yearIndex, monthIndex, dayIndex, _
                                                Nothing, dgd.MaxColumns, isLeaveCell, newPos)

    End Function

    ''' <summary>
    ''' シートの対象行のエラーをクリアする
    ''' </summary>
    ''' <param name="dgd">対象シート</param>
    Private Sub ClearCellError(ByVal dgd As JalnorexMultiRowSheetEx)

        '対象セル取得
        Dim cPos As MPosition = dgd.ActivePosition

        ' Errors are cleared only on the four date cells of the active record, using its MRow and
        ' inner Row, so other records keep their error marks.
        Dim nGengoIndex As Integer = GetPositionGengo(dgd)
        Dim nYearIndex As Integer = GetPositionYear(dgd)
        Dim nMonthIndex As Integer = GetPositionMonth(dgd)
        Dim nDayIndex As Integer = GetPositionDay(dgd)

        '対象行にエラーが発生している場合クリア
        dgd.Controller.ClearCellError(New MPosition(cPos.MRow, nGengoIndex, cPos.Row))
        dgd.Controller.ClearCellError(New MPosition(cPos.MRow, nYearIndex, cPos.Row))
        dgd.Controller.ClearCellError(New MPosition(cPos.MRow, nMonthIndex, cPos.Row))
        dgd.Controller.ClearCellError(New MPosition(cPos.MRow, nDayIndex, cPos.Row))

    End Sub

    ''' <summary>
    ''' 元号のカラムインデックスを返す
    ''' </summary>
    Private Function GetPositionGengo(ByVal dgd As JalnorexMultiRowSheetEx) As Integer

        ' Returns -1 for any grid not listed, for example dgdOtherMeisai, which has no date
        ' columns.
        Dim nRet As Integer = -1

        ' Select Case True with Is compares references, so the branch is chosen by which grid
        ' instance was passed, not by its contents.
        Select Case True
            Case dgd Is dgdRenketsuMeisai
                nRet = 2
            Case dgd Is dgdKankeiMeisai
                nRet = 2
            Case dgd Is dgdHishihaiMeisai
                nRet = 2
        End Select

        Return nRet

    End Function
    ''' <summary>
    ''' 年のカラムインデックスを返す
    ''' </summary>
    Private Function GetPositionYear(ByVal dgd As JalnorexMultiRowSheetEx) As Integer

        ' Year is column 3 for all three dated grids, -1 otherwise.
        Dim nRet As Integer = -1

        Select Case True
            Case dgd Is dgdRenketsuMeisai
                nRet = 3
            Case dgd Is dgdKankeiMeisai
                nRet = 3
            Case dgd Is dgdHishihaiMeisai
                nRet = 3
        End Select

        Return nRet

    End Function
    ''' <summary>
    ''' 月のカラムインデックスを返す
    ''' </summary>
    Private Function GetPositionMonth(ByVal dgd As JalnorexMultiRowSheetEx) As Integer

        ' Month is column 5 for all three dated grids, -1 otherwise. With columns 2 and 3, these
        ' match the literal indexes passed to GetNDateValue.
        Dim nRet As Integer = -1

        Select Case True
            Case dgd Is dgdRenketsuMeisai
                nRet = 5
            Case dgd Is dgdKankeiMeisai
                nRet = 5
            Case dgd Is dgdHishihaiMeisai
                nRet = 5
        End Select

        Return nRet

    End Function
#End Region

End Class
